''' <summary>
''' The song pages, one class a menu item, in number order. Each shows its song's title.
''' </summary>
Public Class menu1
    Inherits LyricsPage
    ''' <summary>
    ''' Public and parameterless, so a caller can write New menu1() with no arguments. The
    ''' constructor has no logic of its own and exists only to pick the title, because LyricsPage's
    ''' constructor is Protected and the base class is MustInherit.
    ''' </summary>
    Public Sub New()
        ' VB requires MyBase.New to be the first statement here. LyricsPage's constructor then
        ' runs InitializeComponent before it assigns this string to Label1.Text, so Label1 already
        ' exists when the title is written.
        MyBase.New("Ankaranın Bağları")
    End Sub
End Class

''' <summary>
''' Like menu1, this class declares no fields, events or overrides. Two pages therefore differ only
''' in the string passed up, and any change to layout or behaviour belongs in LyricsPage rather than
''' here.
''' </summary>
Public Class menu2
    Inherits LyricsPage
    Public Sub New()
        ' The literal goes to Label1.Text unchanged. LyricsPage does no trimming, case change or
        ' lookup, so what is typed here is exactly what the page shows.
        MyBase.New("Atım Arap")
    End Sub
End Class

Public Class menu3
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Ayaş Yollarında")
    End Sub
End Class

Public Class menu4
    Inherits LyricsPage
    Public Sub New()
        ' To retitle a page, edit only this literal. No other code shown reads the string back or
        ' compares it with a menu item's text.
        MyBase.New("Badi Sabah Olmadan")
    End Sub
End Class

Public Class menu5
    Inherits LyricsPage
    Public Sub New()
        ' The apostrophe sits inside the double quotes, so VB reads it as part of the string, not
        ' as the start of a comment. Outside quotes the rest of the line would be ignored.
        MyBase.New("Biter Kırşehir'in Gülleri")
    End Sub
End Class

Public Class menu6
    Inherits LyricsPage
    Public Sub New()
        ' Non-ASCII letters such as Ç are ordinary characters in a .NET string. They reach the
        ' label as written, with no escaping needed.
        MyBase.New("Çekirge")
    End Sub
End Class

Public Class menu7
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Çiçekdağı")
    End Sub
End Class

Public Class menu8
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Çiçekler Ekiliyor")
    End Sub
End Class

Public Class menu9
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Dalları Bastı Kiraz")
    End Sub
End Class

Public Class menu10
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Dilara")
    End Sub
End Class

Public Class menu11
    Inherits LyricsPage
    Public Sub New()
        ' The parentheses and the second name inside them are part of the one title string.
        ' Nothing splits the text into a title and an alternative.
        MyBase.New("Dokumacı Kızlar")
    End Sub
End Class

Public Class menu12
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Fidayda (Hüdayda)")
    End Sub
End Class

Public Class menu13
    Inherits LyricsPage
    Public Sub New()
        ' The trailing space is kept. For example, Label1.Text becomes "Genç Osman " with eleven
        ' characters rather than ten, because LyricsPage assigns the argument without trimming it.
        MyBase.New("Genç Osman ")
    End Sub
End Class

Public Class menu14
    Inherits LyricsPage
    Public Sub New()
        ' A long title is handled no differently from a short one. This code neither wraps nor
        ' shortens it, so how it fits depends only on Label1's own settings in LyricsPage.
        MyBase.New("Gız Pınar Başında Yatmış Uyumuş Yar")
    End Sub
End Class

Public Class menu15
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Gördünmü Gördünmü")
    End Sub
End Class

Public Class menu16
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Halime'nin Aşıkları")
    End Sub
End Class

Public Class menu17
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Halkalı Şeker")
    End Sub
End Class

Public Class menu18
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Ham Çökelek")
    End Sub
End Class

Public Class menu19
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Kara Koyun Güderim")
    End Sub
End Class

Public Class menu20
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Kesik Çayır")
    End Sub
End Class

Public Class menu21
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Misket")
    End Sub
End Class

Public Class menu22
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Mor Koyun")
    End Sub
End Class

Public Class menu23
    Inherits LyricsPage
    Public Sub New()
        ' The hyphen and the trailing letter are plain text inside the literal, not a separator
        ' that any shown code parses.
        MyBase.New("Pancar - B")
    End Sub
End Class

Public Class menu24
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Pilavdan Sonra Tatlı")
    End Sub
End Class

Public Class menu25
    Inherits LyricsPage
    Public Sub New()
        ' The mixed case is kept as written. Unlike most titles further down, this one is not
        ' upper-case, and LyricsPage does not normalise case.
        MyBase.New("Şeker oglan")
    End Sub
End Class

Public Class menu26
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Sevda Olmasaydı")
    End Sub
End Class

Public Class menu27
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Zühtü")
    End Sub
End Class

''' <summary>
''' Each class is independent. A page built from one menuN shares no state with pages built from the
''' others, since LyricsPage keeps nothing beyond its designer controls and the label text.
''' </summary>
Public Class menu28
    Inherits LyricsPage
    Public Sub New()
        ' The same string, trailing space included, is passed by menu232. The two pages stay
        ' separate classes with separate instances and identical labels, and nothing here links or
        ' deduplicates them.
        MyBase.New("ADINI SEN KOY ")
    End Sub
End Class

Public Class menu29
    Inherits LyricsPage
    Public Sub New()
        ' The lower-case i inside an otherwise upper-case title is shown exactly as typed. The
        ' label text is not upper-cased anywhere in this code.
        MyBase.New("AFFET SEVGiLiM")
    End Sub
End Class

Public Class menu30
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLA AĞLA")
    End Sub
End Class

Public Class menu31
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLAMA")
    End Sub
End Class

Public Class menu32
    Inherits LyricsPage
    Public Sub New()
        ' Two spaces between the words are part of the literal and reach the label. Collapsing
        ' them would need a change to the string itself.
        MyBase.New("AĞLAMAM  ONDAN")
    End Sub
End Class

Public Class menu33
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLIYORUM")
    End Sub
End Class

Public Class menu34
    Inherits LyricsPage
    Public Sub New()
        ' menu243 passes the identical title "AH GÖNLÜM". The label alone cannot show which of the
        ' two classes built a page.
        MyBase.New("AH GÖNLÜM")
    End Sub
End Class

Public Class menu35
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Ala Gözüm")
    End Sub
End Class

Public Class menu36
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Araz Üste")
    End Sub
End Class

Public Class menu37
    Inherits LyricsPage
    Public Sub New()
        ' menu54 passes the same "ATABARI" string. Because each subclass is a distinct type, both
        ' pages can exist at once even though their labels match.
        MyBase.New("ATABARI")
    End Sub
End Class

Public Class menu38
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("Atem Tutam Ben")
    End Sub
End Class

Public Class menu39
    Inherits LyricsPage
    Public Sub New()
        ' This uses a plain C, while menu97 writes "ADANA ÇiFTETELLi" with Ç. The two strings are
        ' different, so an ordinal comparison of the titles would treat them as distinct songs.
        MyBase.New("ADANA CIFTETELLi")
    End Sub
End Class

Public Class menu40
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ALLAH CEZANI")
    End Sub
End Class

Public Class menu41
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AT GiTSiN")
    End Sub
End Class

Public Class menu42
    Inherits LyricsPage
    Public Sub New()
        ' The same title is passed again by menu85. As with the other repeated titles, each class
        ' still runs its own constructor and gets its own Label1.
        MyBase.New("AYVANIN iRiSiNE")
    End Sub
End Class

Public Class menu43
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DALLAM")
    End Sub
End Class

Public Class menu44
    Inherits LyricsPage
    Public Sub New()
        ' Mis-typed or non-standard spellings in titles are data. The code copies them to the
        ' label exactly, so a correction means editing this literal.
        MyBase.New("FORSFORLU CEVRiYEM")
    End Sub
End Class

Public Class menu45
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("HAYDi CiFTETELLiYE")
    End Sub
End Class

Public Class menu46
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("KADiFEDEN KESESi")
    End Sub
End Class

Public Class menu47
    Inherits LyricsPage
    Public Sub New()
        ' Letters here are unaccented ASCII, such as G for Ğ, while other titles use Turkish
        ' letters. Both forms are valid .NET strings and are displayed as given.
        MyBase.New("AGRI DAGINDAN UCTUM")
    End Sub
End Class

Public Class menu48
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH LEDE NARE")
    End Sub
End Class

Public Class menu49
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AHLATIN")
    End Sub
End Class

Public Class menu50
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ALDANDI YAR ALDANDI")
    End Sub
End Class

Public Class menu51
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARASDA VURDUM TESTi")
    End Sub
End Class

Public Class menu52
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARDAHANIN YOLARINDA")
    End Sub
End Class

Public Class menu53
    Inherits LyricsPage
    Public Sub New()
        ' This title also ends in one space, which stays in Label1.Text. For example, the text is
        ' seven characters long for a six-letter word.
        MyBase.New("ASMAYA ")
    End Sub
End Class

Public Class menu54
    Inherits LyricsPage
    Public Sub New()
        ' This repeats menu37's title. Each class is constructed on its own, so changing one of
        ' them does not change the other.
        MyBase.New("ATABARI")
    End Sub
End Class

Public Class menu55
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AY GiBi")
    End Sub
End Class

Public Class menu56
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AYDiL")
    End Sub
End Class

Public Class menu57
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BERABER BERABER")
    End Sub
End Class

Public Class menu58
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BELALIYIM BELALI")
    End Sub
End Class

Public Class menu59
    Inherits LyricsPage
    Public Sub New()
        ' Two trailing spaces are part of the title. LyricsPage copies them, giving a label text
        ' two characters longer than the visible letters.
        MyBase.New("BEN CiFT ATIM  ")
    End Sub
End Class

''' <summary>
''' Compare menu99, whose title "BEN DE  iSTEREM" differs from this class's title only by a space
''' between BEN and DE. The two are different strings and produce different labels.
''' </summary>
Public Class menu60
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BENDE  iSTEREM")
    End Sub
End Class

Public Class menu61
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiNGÖL DÖRT DAG iCiNDE")
    End Sub
End Class

Public Class menu62
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BITLISIN ÖNÜNDE HANIM EY LEY LEY")
    End Sub
End Class

Public Class menu63
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BU TEPE KUMLU TEPE")
    End Sub
End Class

Public Class menu64
    Inherits LyricsPage
    Public Sub New()
        ' The underscore, the "4.4" and the word after it are all literal text. Nothing in this
        ' file or in LyricsPage treats the underscore as a separator.
        MyBase.New("BÜYÜK CEVIZIN DIBI_4.4 Halay")
    End Sub
End Class

Public Class menu65
    Inherits LyricsPage
    Public Sub New()
        ' The double space between the repeated words is preserved character for character.
        MyBase.New("CANEY  CANEY")
    End Sub
End Class

Public Class menu66
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("CANiKO")
    End Sub
End Class

Public Class menu67
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("CARiYAR CARi YAR")
    End Sub
End Class

Public Class menu68
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ÇEKiN HALAY BAŞINI")
    End Sub
End Class

''' <summary>
''' Form7's BölemediFelekKuzumUzHToolStripMenuItem_Click passes menu69 to switchPanel. That method
''' clears Panel1, sets TopLevel to False so the form can be hosted as a child control, adds it to
''' Panel1 and calls Show.
''' </summary>
Public Class menu69
    Inherits LyricsPage
    Public Sub New()
        ' The page Form7 shows under this menu item carries this upper-case title. The item's own
        ' text is not read by this code, so the two are kept in step only by hand.
        MyBase.New("BÖLEMEDi FELEK KUZUM (UZUN HAVA)")
    End Sub
End Class

''' <summary>
''' Form7's GeldiGelinKinasiToolStripMenuItem_Click hands menu70 to switchPanel, so choosing that
''' item replaces whatever Panel1 held with this page.
''' </summary>
Public Class menu70
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GELDi GELiN KINASI")
    End Sub
End Class

''' <summary>
''' Form7's YüksekTepelereEvKurmasinlarToolStripMenuItem_Click passes menu71 to switchPanel.
''' TopLevel must be False before the Controls.Add call, because a top-level form cannot be added as
''' a child control.
''' </summary>
Public Class menu71
    Inherits LyricsPage
    Public Sub New()
        ' Controls.Clear in switchPanel removes the previous page from Panel1 but does not dispose
        ' it. Switching between menu69, menu70 and menu71 therefore detaches pages rather than
        ' destroying them.
        MyBase.New("YÜKSEK TEPELERE EV KURMASINLAR")
    End Sub
End Class

''' <summary>
''' From here the class numbers no longer follow one after another. The number in a class name is
''' used only as part of that name, and no shown code computes or iterates over it.
''' </summary>
Public Class menu73
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ÇAY ELiNDEN ÖTEYE")
    End Sub
End Class

Public Class menu74
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DENDULE")
    End Sub
End Class

Public Class menu75
    Inherits LyricsPage
    Public Sub New()
        ' Title words without Turkish letters, such as MACKA, are displayed exactly as spelled
        ' here, because no transliteration takes place.
        MyBase.New("MACKA YOLLARI TAŞLI")
    End Sub
End Class

Public Class menu76
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("MISIRRI GURUTTUNMU")
    End Sub
End Class

Public Class menu77
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("NAZMiYE")
    End Sub
End Class

Public Class menu78
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("NEDEDUN")
    End Sub
End Class

Public Class menu79
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("NiYAZi")
    End Sub
End Class

Public Class menu80
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("NURCANIM")
    End Sub
End Class

Public Class menu81
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("OY EMiNE")
    End Sub
End Class

Public Class menu82
    Inherits LyricsPage
    Public Sub New()
        ' Short titles and long ones take the same path: the constructor forwards the string, and
        ' LyricsPage sets Label1.Text once during construction.
        MyBase.New("SUZAN")
    End Sub
End Class

Public Class menu83
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("TABANCAMIN SAPI")
    End Sub
End Class

Public Class menu84
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ABLAN KURBAN OLSUN SANA ")
    End Sub
End Class

Public Class menu85
    Inherits LyricsPage
    Public Sub New()
        ' This is the second class passing "AYVANIN iRiSiNE", after menu42. A search by title
        ' would find both, so the class name is what tells them apart.
        MyBase.New("AYVANIN iRiSiNE")
    End Sub
End Class

Public Class menu86
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BENDE ÖZLEDIM BENDE")
    End Sub
End Class

Public Class menu87
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BEYAZ GÜL  KIRMIZI GÜL")
    End Sub
End Class

Public Class menu88
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BÜYÜK CEViZiN DiBi")
    End Sub
End Class

Public Class menu89
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ÇiLE BÜLBÜLÜM")
    End Sub
End Class

Public Class menu90
    Inherits LyricsPage
    Public Sub New()
        ' Label1.Text is set only inside the LyricsPage constructor. After construction, the title
        ' stays fixed unless other code assigns the label again.
        MyBase.New("DÖNMELiSiN")
    End Sub
End Class

Public Class menu91
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ELiNi SALLASAN")
    End Sub
End Class

Public Class menu92
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("FESUBANALLAH")
    End Sub
End Class

Public Class menu93
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GECELER")
    End Sub
End Class

Public Class menu94
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GÜL DÖKTÜM YOLLARINA")
    End Sub
End Class

Public Class menu95
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GÜLÜM BENiM")
    End Sub
End Class

Public Class menu96
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ADASAHiLERiNDE BEKLiYORUM")
    End Sub
End Class

Public Class menu97
    Inherits LyricsPage
    Public Sub New()
        ' The Ç spelling here differs from menu39's "ADANA CIFTETELLi", so the two labels read
        ' differently even though the words are close.
        MyBase.New("ADANA ÇiFTETELLi")
    End Sub
End Class

Public Class menu98
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ADANA KÖPRÜ BAŞI")
    End Sub
End Class

Public Class menu99
    Inherits LyricsPage
    Public Sub New()
        ' Compare menu60's "BENDE  iSTEREM". This title has one more space, after BEN, so the
        ' strings differ in length by one character.
        MyBase.New("BEN DE  iSTEREM")
    End Sub
End Class

Public Class menu100
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AMANIN KELLE ")
    End Sub
End Class

Public Class menu101
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ANTAKYAYA  VARAYIM")
    End Sub
End Class

Public Class menu102
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ANTEBIN HAMAMLARI")
    End Sub
End Class

Public Class menu103
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARABACI")
    End Sub
End Class

Public Class menu104
    Inherits LyricsPage
    Public Sub New()
        ' The digit is part of the title text. Nothing parses it as a number or uses it as an
        ' index.
        MyBase.New("ARABADA 5")
    End Sub
End Class

Public Class menu105
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARAP KIZI")
    End Sub
End Class

Public Class menu106
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARPA BUĞDAY")
    End Sub
End Class

Public Class menu107
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AŞIKSIN")
    End Sub
End Class

Public Class menu108
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ASLAN MUSTAFAM")
    End Sub
End Class

Public Class menu109
    Inherits LyricsPage
    Public Sub New()
        ' The same words appear in menu3 as "Ayaş Yollarında" in mixed case. An ordinal string
        ' comparison treats the two as different, while a case-insensitive comparison under
        ' Turkish culture would match them.
        MyBase.New("AYAŞ YOLLARINDA")
    End Sub
End Class

Public Class menu110
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AYVA ÇiÇEK AÇMIŞ")
    End Sub
End Class

Public Class menu111
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BACACILAR")
    End Sub
End Class

Public Class menu112
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BAĞA GEL BOSTANA GEL")
    End Sub
End Class

Public Class menu113
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BANA DERLER KÜLHANLI")
    End Sub
End Class

Public Class menu114
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BAS BAS PARALARI LEYLAYA")
    End Sub
End Class

Public Class menu115
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BASMADA")
    End Sub
End Class

Public Class menu116
    Inherits LyricsPage
    Public Sub New()
        ' menu182 passes "BEKAR GEZELiM" as well. Both pages carry identical labels, and each
        ' class must be edited separately to change them.
        MyBase.New("BEKAR GEZELiM")
    End Sub
End Class

Public Class menu117
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BEYOĞLUNDA GEZERSiN")
    End Sub
End Class

Public Class menu118
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiN DEREDEN")
    End Sub
End Class

Public Class menu119
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiNNAZ")
    End Sub
End Class

Public Class menu120
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR ARAK VER")
    End Sub
End Class

Public Class menu121
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR BiR BiRiNE")
    End Sub
End Class

Public Class menu122
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR ÇiFT SEVDALI BAKIŞIN")
    End Sub
End Class

Public Class menu123
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR DALDA iKi KiRAZ")
    End Sub
End Class

Public Class menu124
    Inherits LyricsPage
    Public Sub New()
        ' A page gets its title only through this base-constructor argument. LyricsPage exposes no
        ' other member, among those shown, for setting it.
        MyBase.New("ADI BAHTiYAR")
    End Sub
End Class

Public Class menu125
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLADIKÇA")
    End Sub
End Class

Public Class menu126
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLADIM")
    End Sub
End Class

Public Class menu127
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLAMA BEBEĞiM")
    End Sub
End Class

Public Class menu128
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AYRILIĞIN HEDiYESi")
    End Sub
End Class

Public Class menu129
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BEKLE BiZi iSTANBUL")
    End Sub
End Class

Public Class menu130
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BENi BUL ANNE")
    End Sub
End Class

Public Class menu131
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BU ADAM BENiM BABAM")
    End Sub
End Class

Public Class menu132
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BÜYÜDÜN BEBEĞiM")
    End Sub
End Class

Public Class menu133
    Inherits LyricsPage
    Public Sub New()
        ' A repeated word inside a title is just part of the string. No splitting or deduplication
        ' happens at the word level.
        MyBase.New("ÇiÇEK ÇiÇEK")
    End Sub
End Class

Public Class menu134
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DERSiM DÖRT DAĞ iÇiNDE")
    End Sub
End Class

Public Class menu135
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DiDEM")
    End Sub
End Class

Public Class menu136
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DOĞUM GÜNÜ")
    End Sub
End Class

Public Class menu137
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GiTME")
    End Sub
End Class

Public Class menu138
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("HANi BENiM GENÇLiĞiM NERDE")
    End Sub
End Class

Public Class menu139
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("KAFAMA SIKAR GiDERiM")
    End Sub
End Class

Public Class menu140
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ŞU DAĞLARDA KAR OLSAYDIM")
    End Sub
End Class

Public Class menu141
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("YAKAMOZ")
    End Sub
End Class

Public Class menu142
    Inherits LyricsPage
    Public Sub New()
        ' The constructor cannot fail on its own account, because the argument is a non-empty
        ' literal. Any exception would come from InitializeComponent in LyricsPage.
        MyBase.New("ABONE")
    End Sub
End Class

Public Class menu143
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ACAiPSiN")
    End Sub
End Class

Public Class menu144
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ZOR DOSTUM")
    End Sub
End Class

Public Class menu145
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ACILARA  TUTUNMAK")
    End Sub
End Class

Public Class menu146
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ŞiNANAY")
    End Sub
End Class

Public Class menu147
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ZENUBE")
    End Sub
End Class

Public Class menu148
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AFEDERSiN")
    End Sub
End Class

Public Class menu149
    Inherits LyricsPage
    Public Sub New()
        ' This title is repeated by menu240. Editing one copy leaves the other page's label
        ' unchanged.
        MyBase.New("AĞZINI YERiM BEN")
    End Sub
End Class

Public Class menu150
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH BiR JOKER")
    End Sub
End Class

Public Class menu151
    Inherits LyricsPage
    Public Sub New()
        ' A trailing space again. Label1.Text becomes "SEVDAN OLMASA " with the space kept.
        MyBase.New("SEVDAN OLMASA ")
    End Sub
End Class

Public Class menu152
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH GECELER")
    End Sub
End Class

''' <summary>
''' The class is named menu154 and comes straight after menu152 in this file. Code that builds pages
''' by name must use the names exactly as declared.
''' </summary>
Public Class menu154
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AKDENiZ AKŞAMLARI")
    End Sub
End Class

Public Class menu155
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AKŞAM OLDU")
    End Sub
End Class

Public Class menu156
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ALLADI PULLADI")
    End Sub
End Class

Public Class menu157
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ALLAH VERSiN")
    End Sub
End Class

Public Class menu158
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AMA YALANIM YOK")
    End Sub
End Class

Public Class menu159
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("CEVRiYE HANIM")
    End Sub
End Class

Public Class menu160
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AND iÇELiM")
    End Sub
End Class

Public Class menu161
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ANSIZIN ÇEKTiN GiTTiN")
    End Sub
End Class

Public Class menu162
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARA BENi")
    End Sub
End Class

Public Class menu163
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARABA")
    End Sub
End Class

Public Class menu164
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARADINMI")
    End Sub
End Class

Public Class menu165
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARAMASAN ARAMA ")
    End Sub
End Class

Public Class menu166
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARNAVUT KALDIRIMI")
    End Sub
End Class

Public Class menu167
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARTIK SEVMEYECEĞiM")
    End Sub
End Class

Public Class menu168
    Inherits LyricsPage
    Public Sub New()
        ' The trailing space after YÜREK reaches the label unchanged.
        MyBase.New("AŞKA YÜREK ")
    End Sub
End Class

Public Class menu169
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AŞKIM AŞKIM")
    End Sub
End Class

Public Class menu170
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AŞKIMIZ BURAYA KADAR")
    End Sub
End Class

Public Class menu171
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AŞKIN KANUNU")
    End Sub
End Class

Public Class menu172
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ASRIN HATASI")
    End Sub
End Class

Public Class menu173
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ATEŞ BÖCEĞi")
    End Sub
End Class

Public Class menu174
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ATEŞiNi YOLLA BANA")
    End Sub
End Class

Public Class menu175
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ATEŞTEYiM ATEŞTE")
    End Sub
End Class

Public Class menu176
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ATIN BENi DENiZLERE")
    End Sub
End Class

Public Class menu177
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AY iNANMIYORUM")
    End Sub
End Class

Public Class menu178
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AYA BENZER")
    End Sub
End Class

Public Class menu179
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AZAR AZAR")
    End Sub
End Class

Public Class menu180
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BARMEN")
    End Sub
End Class

Public Class menu181
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BEBEĞiM BENiM")
    End Sub
End Class

Public Class menu182
    Inherits LyricsPage
    Public Sub New()
        ' This repeats menu116's title character for character, including the lower-case i.
        MyBase.New("BEKAR GEZELiM")
    End Sub
End Class

Public Class menu183
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BENiM iÇiN ÜZÜLME")
    End Sub
End Class

Public Class menu184
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BENiMLE OYNAMA")
    End Sub
End Class

Public Class menu185
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BENi UNUT")
    End Sub
End Class

Public Class menu186
    Inherits LyricsPage
    Public Sub New()
        ' The double space between the two halves of the title is kept, so the label shows a wider
        ' gap there than between the other words.
        MyBase.New("SENi UNUTMAYA  ÖMRÜM YETERMi")
    End Sub
End Class

Public Class menu187
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ABE KAYNANA")
    End Sub
End Class

Public Class menu188
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARABIM")
    End Sub
End Class

Public Class menu189
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AYILANA GAZOZ")
    End Sub
End Class

Public Class menu190
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiZiM MAHALLE")
    End Sub
End Class

Public Class menu191
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BURSANIN UFAK TEFEK  TAŞLARI")
    End Sub
End Class

Public Class menu192
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ÇADIRIMIN ÜSTÜNE")
    End Sub
End Class

Public Class menu193
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("CAM KESTi CAM KESTi")
    End Sub
End Class

Public Class menu194
    Inherits LyricsPage
    Public Sub New()
        ' The mark between CEMiLE and MiN is an acute accent character, not the ASCII apostrophe
        ' menu5 uses. The two are different characters, and the label shows whichever one the
        ' literal holds.
        MyBase.New("CEMiLE´MiN GEZDiĞi DAĞLAR  MEŞELi")
    End Sub
End Class

Public Class menu195
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DERE GELiYOR DERE ")
    End Sub
End Class

Public Class menu196
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DÜRÜYEMiN GÜĞÜMLERi")
    End Sub
End Class

Public Class menu197
    Inherits LyricsPage
    Public Sub New()
        ' The trailing space after DAR is copied into Label1.Text like every other character.
        MyBase.New("EVREŞE YOLLARI DAR ")
    End Sub
End Class

Public Class menu198
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("FARKETMEZ")
    End Sub
End Class

Public Class menu199
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GAZOZCU")
    End Sub
End Class

Public Class menu200
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GEL ANAYA ")
    End Sub
End Class

Public Class menu201
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GEYiK HASAN")
    End Sub
End Class

Public Class menu202
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GÜL ALi")
    End Sub
End Class

Public Class menu203
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GÜM GÜM CAMA ")
    End Sub
End Class

Public Class menu204
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("HABERiN OLSUN")
    End Sub
End Class

Public Class menu205
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("HAMAMCI TEYZE")
    End Sub
End Class

Public Class menu206
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("HARBi ROMAN")
    End Sub
End Class

Public Class menu207
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("iLLEDE ROMAN OLSUN")
    End Sub
End Class

Public Class menu208
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("iZMiR")
    End Sub
End Class

Public Class menu209
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("KARA ALi")
    End Sub
End Class

Public Class menu210
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("KASIM PAŞA")
    End Sub
End Class

Public Class menu211
    Inherits LyricsPage
    Public Sub New()
        ' The slash and the numbers are plain title text and are not read as a path or a fraction.
        MyBase.New("KiM GÖRECEK 9/8")
    End Sub
End Class

Public Class menu212
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("KIZANCIK")
    End Sub
End Class

Public Class menu213
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("KUDUR KUDUR")
    End Sub
End Class

Public Class menu214
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("LiMONCU")
    End Sub
End Class

Public Class menu215
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("MAHMURE HANIM")
    End Sub
End Class

Public Class menu216
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("MASTiKA")
    End Sub
End Class

Public Class menu217
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("MAViLiM")
    End Sub
End Class

Public Class menu218
    Inherits LyricsPage
    Public Sub New()
        ' The spaces between the letters are part of the string. For example, "A R T I K" is nine
        ' characters, and all of them go to the label.
        MyBase.New("A R T I K   M U M  Y A K T A  A R A")
    End Sub
End Class

Public Class menu219
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("MUM SÖNDÜ")
    End Sub
End Class

Public Class menu220
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ODAYI BOYADIM SARIYA")
    End Sub
End Class

Public Class menu221
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ROMEN")
    End Sub
End Class

Public Class menu222
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ŞAKŞUKA")
    End Sub
End Class

Public Class menu223
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("SEN DÜNYALAR GÜZELi")
    End Sub
End Class

Public Class menu224
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("SÜPÜRGESi YONCADAN")
    End Sub
End Class

Public Class menu225
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("SÜRÜ SÜRÜ")
    End Sub
End Class

Public Class menu226
    Inherits LyricsPage
    Public Sub New()
        ' Titles contain no ampersand. A Windows Forms Label with its default UseMnemonic setting
        ' would turn an & into an access-key underline instead of showing it.
        MyBase.New("ACEM KIZI")
    End Sub
End Class

Public Class menu227
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ACI ÖLÜM GENC ÖLÜM")
    End Sub
End Class

Public Class menu228
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AÇMA PERDELERi")
    End Sub
End Class

Public Class menu229
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AÇMA ZÜLÜFLERiN YAR YAR")
    End Sub
End Class

Public Class menu230
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ADALETiN BUMU DÜNYA")
    End Sub
End Class

Public Class menu231
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ADI BENDE SAKLI")
    End Sub
End Class

Public Class menu232
    Inherits LyricsPage
    Public Sub New()
        ' The same string, trailing space included, is passed by menu28.
        MyBase.New("ADINI SEN KOY ")
    End Sub
End Class

Public Class menu233
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ADIYAMAN")
    End Sub
End Class

Public Class menu234
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLAMA YAR AĞLAMA")
    End Sub
End Class

Public Class menu235
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLASAMI AĞLAMASAMI")
    End Sub
End Class

Public Class menu236
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLATMA GELEM GELEM")
    End Sub
End Class

Public Class menu237
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLIYORUM KAHRIMDAN")
    End Sub
End Class

Public Class menu238
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞRI DAĞIN ETEĞiNDE")
    End Sub
End Class

Public Class menu239
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞRI DAĞINDAN AŞTIM")
    End Sub
End Class

Public Class menu240
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞZINI YERiM BEN")
    End Sub
End Class

Public Class menu241
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH AYRILIK VAH AYRILIK")
    End Sub
End Class

Public Class menu242
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH BiR ATAŞ VER")
    End Sub
End Class

Public Class menu243
    Inherits LyricsPage
    Public Sub New()
        ' This title repeats menu34's.
        MyBase.New("AH GÖNLÜM")
    End Sub
End Class

Public Class menu244
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH LE YAR")
    End Sub
End Class

Public Class menu245
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH YALAN DÜNYA")
    End Sub
End Class

Public Class menu246
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AHDIM OLSUN")
    End Sub
End Class

Public Class menu247
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH NEYLEYiM GÖNÜL")
    End Sub
End Class

Public Class menu248
    Inherits LyricsPage
    Public Sub New()
        ' This title uses the dotted capital İ, while most titles write a lower-case i among
        ' capitals. The two are different characters, and the label shows them as typed.
        MyBase.New("A BENİM MOR ÇİÇEĞİM")
    End Sub
End Class

Public Class menu249
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AÇILAN BiR GÜL GiBi")
    End Sub
End Class

Public Class menu250
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLAMA DEĞMEZ HAYAT")
    End Sub
End Class

Public Class menu251
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AĞLAMA SEVDAM")
    End Sub
End Class

Public Class menu252
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AGORA MEYHANESi")
    End Sub
End Class

Public Class menu253
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AH ISTANBUL  AH ISTANBUL")
    End Sub
End Class

Public Class menu254
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AKASYALAR AÇARKEN")
    End Sub
End Class

Public Class menu255
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ANI")
    End Sub
End Class

Public Class menu256
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ANKARA RÜZGARI")
    End Sub
End Class

Public Class menu257
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ANLATAMAM")
    End Sub
End Class

Public Class menu258
    Inherits LyricsPage
    Public Sub New()
        ' Here too the dotted capital İ is used, so this title's letters differ from those of
        ' titles spelled with i even where the words match.
        MyBase.New("AŞKIMIZ BİR ROMAN")
    End Sub
End Class

Public Class menu259
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AŞKLA BAŞIM HOŞ DEĞİL")
    End Sub
End Class

Public Class menu260
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AT KADEHi ELiNDEN")
    End Sub
End Class

Public Class menu261
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AYIRAMAZ")
    End Sub
End Class

Public Class menu262
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BAGDAT")
    End Sub
End Class

Public Class menu263
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BEDDUA")
    End Sub
End Class

Public Class menu264
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BEN GELDiM MEYHANECi")
    End Sub
End Class

Public Class menu265
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BENZEMEZ KiMSE SANA")
    End Sub
End Class

Public Class menu266
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR CENNETiR BU DÜNYA")
    End Sub
End Class

Public Class menu267
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR DEMET YASEMEN")
    End Sub
End Class

Public Class menu268
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR FiNCAN KAHVE OLSAN")
    End Sub
End Class

Public Class menu269
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR iHTiMAL DAHA VAR")
    End Sub
End Class

Public Class menu270
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR KADIN TANIDIM")
    End Sub
End Class

Public Class menu271
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR SEVGi iSTiYORUM")
    End Sub
End Class

Public Class menu272
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ARGUVANLIM")
    End Sub
End Class

Public Class menu273
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("AYRILIK OLMASAYDI")
    End Sub
End Class

Public Class menu274
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("BiR AY DOĞAR")
    End Sub
End Class

Public Class menu275
    Inherits LyricsPage
    Public Sub New()
        ' The hyphen joins two words inside the title, and a trailing space follows. LyricsPage
        ' keeps both as they are.
        MyBase.New("iŞTE GiDiYORUM ÇEŞMi-SiYAHIM ")
    End Sub
End Class

Public Class menu276
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DAM ÜSTÜNDE ÇUL SERER")
    End Sub
End Class

Public Class menu277
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DERDiME DERMANSIN DAĞLAR")
    End Sub
End Class

Public Class menu278
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("DOSTUM DOSTUM ")
    End Sub
End Class

Public Class menu279
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("EŞARBINI YAN BAĞLAMA")
    End Sub
End Class

Public Class menu280
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("GÜLÜM")
    End Sub
End Class

Public Class menu281
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("ISIRGAN")
    End Sub
End Class

Public Class menu282
    Inherits LyricsPage
    Public Sub New()
        ' Each page object holds its own designer controls. Constructing many of these classes
        ' creates many independent control trees, one per instance.
        MyBase.New("KARA TREN")
    End Sub
End Class

Public Class menu283
    Inherits LyricsPage
    Public Sub New()
        MyBase.New("KOZAN OĞLU")
    End Sub
End Class

Public Class menu284
    Inherits LyricsPage
    Public Sub New()
        ' This title is displayed exactly as written, with no trimming or case change, as for
        ' every title in this file.
        MyBase.New("NE AĞLARSIN BENiM")
    End Sub
End Class
