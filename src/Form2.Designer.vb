<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GördünmüGördünmüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HalimeninAşıklarıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HalkalıŞekerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HamÇökelekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KaraKoyunGüderimToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KesikÇayırToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MisketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MorKoyunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PancarBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PilavdanSonraTatlıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ŞekerOglanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnkaraHavalariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SevdaOlmasaydıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZühtüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button20
        '
        Me.Button20.AccessibleRole = System.Windows.Forms.AccessibleRole.Sound
        Me.Button20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button20.BackColor = System.Drawing.Color.Crimson
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button20.Location = New System.Drawing.Point(814, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 18
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(291, 34)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 547)
        Me.Panel1.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(241, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 42)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Şarkı Sözleri"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(162, 109)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(348, 140)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(452, 386)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 32
        Me.Button13.Text = "Button13"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(563, 386)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 33
        Me.Button14.Text = "Button14"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANKARAToolStripMenuItem, Me.AnkaraHavalariToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(927, 25)
        Me.MenuStrip1.TabIndex = 36
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem, Me.GördünmüGördünmüToolStripMenuItem, Me.HalimeninAşıklarıToolStripMenuItem, Me.HalkalıŞekerToolStripMenuItem, Me.HamÇökelekToolStripMenuItem, Me.KaraKoyunGüderimToolStripMenuItem, Me.KesikÇayırToolStripMenuItem, Me.MisketToolStripMenuItem, Me.MorKoyunToolStripMenuItem, Me.PancarBToolStripMenuItem, Me.PilavdanSonraTatlıToolStripMenuItem, Me.ŞekerOglanToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(222, 21)
        Me.ANKARAToolStripMenuItem.Text = "Ankara Havalari (1)  (TIKLA OKU !)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem2.Text = "&Ankaranın Bağları"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem3.Text = "&Atım Arap"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem4.Text = "&Ayaş Yollarında"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem6.Text = "&Badi Sabah Olmadan"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem7.Text = "&Biter Kırşehir'in Gülleri"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem8.Text = "&Çekirge"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem9.Text = "&Çiçekdağı"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem10.Text = "&Çiçekler Ekiliyor"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem11.Text = "&Dalları Bastı Kiraz"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem12.Text = "&Dilara"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem13.Text = "&Dokumacı Kızlar"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem14.Text = "&Fidayda (Hüdayda)"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(301, 22)
        Me.ToolStripMenuItem15.Text = "&Genç Osman "
        '
        'GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem
        '
        Me.GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem.Name = "GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem"
        Me.GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem.Text = "&Gız Pınar Başında Yatmış Uyumuş Yar"
        '
        'GördünmüGördünmüToolStripMenuItem
        '
        Me.GördünmüGördünmüToolStripMenuItem.Name = "GördünmüGördünmüToolStripMenuItem"
        Me.GördünmüGördünmüToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.GördünmüGördünmüToolStripMenuItem.Text = "&Gördünmü Gördünmü"
        '
        'HalimeninAşıklarıToolStripMenuItem
        '
        Me.HalimeninAşıklarıToolStripMenuItem.Name = "HalimeninAşıklarıToolStripMenuItem"
        Me.HalimeninAşıklarıToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.HalimeninAşıklarıToolStripMenuItem.Text = "&Halime'nin Aşıkları"
        '
        'HalkalıŞekerToolStripMenuItem
        '
        Me.HalkalıŞekerToolStripMenuItem.Name = "HalkalıŞekerToolStripMenuItem"
        Me.HalkalıŞekerToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.HalkalıŞekerToolStripMenuItem.Text = "&Halkalı Şeker"
        '
        'HamÇökelekToolStripMenuItem
        '
        Me.HamÇökelekToolStripMenuItem.Name = "HamÇökelekToolStripMenuItem"
        Me.HamÇökelekToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.HamÇökelekToolStripMenuItem.Text = "&Ham Çökelek"
        '
        'KaraKoyunGüderimToolStripMenuItem
        '
        Me.KaraKoyunGüderimToolStripMenuItem.Name = "KaraKoyunGüderimToolStripMenuItem"
        Me.KaraKoyunGüderimToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.KaraKoyunGüderimToolStripMenuItem.Text = "&Kara Koyun Güderim"
        '
        'KesikÇayırToolStripMenuItem
        '
        Me.KesikÇayırToolStripMenuItem.Name = "KesikÇayırToolStripMenuItem"
        Me.KesikÇayırToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.KesikÇayırToolStripMenuItem.Text = "&Kesik Çayır"
        '
        'MisketToolStripMenuItem
        '
        Me.MisketToolStripMenuItem.Name = "MisketToolStripMenuItem"
        Me.MisketToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.MisketToolStripMenuItem.Text = "&Misket"
        '
        'MorKoyunToolStripMenuItem
        '
        Me.MorKoyunToolStripMenuItem.Name = "MorKoyunToolStripMenuItem"
        Me.MorKoyunToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.MorKoyunToolStripMenuItem.Text = "&Mor Koyun"
        '
        'PancarBToolStripMenuItem
        '
        Me.PancarBToolStripMenuItem.Name = "PancarBToolStripMenuItem"
        Me.PancarBToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.PancarBToolStripMenuItem.Text = "&Pancar - B"
        Me.PancarBToolStripMenuItem.ToolTipText = resources.GetString("PancarBToolStripMenuItem.ToolTipText")
        '
        'PilavdanSonraTatlıToolStripMenuItem
        '
        Me.PilavdanSonraTatlıToolStripMenuItem.Name = "PilavdanSonraTatlıToolStripMenuItem"
        Me.PilavdanSonraTatlıToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.PilavdanSonraTatlıToolStripMenuItem.Text = "&Pilavdan Sonra Tatlı"
        '
        'ŞekerOglanToolStripMenuItem
        '
        Me.ŞekerOglanToolStripMenuItem.Name = "ŞekerOglanToolStripMenuItem"
        Me.ŞekerOglanToolStripMenuItem.Size = New System.Drawing.Size(301, 22)
        Me.ŞekerOglanToolStripMenuItem.Text = "&Şeker oglan"
        '
        'AnkaraHavalariToolStripMenuItem
        '
        Me.AnkaraHavalariToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SevdaOlmasaydıToolStripMenuItem, Me.ZühtüToolStripMenuItem})
        Me.AnkaraHavalariToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnkaraHavalariToolStripMenuItem.ForeColor = System.Drawing.SystemColors.Control
        Me.AnkaraHavalariToolStripMenuItem.Name = "AnkaraHavalariToolStripMenuItem"
        Me.AnkaraHavalariToolStripMenuItem.Size = New System.Drawing.Size(143, 21)
        Me.AnkaraHavalariToolStripMenuItem.Text = "(Ankara Havalari) (2)"
        '
        'SevdaOlmasaydıToolStripMenuItem
        '
        Me.SevdaOlmasaydıToolStripMenuItem.Name = "SevdaOlmasaydıToolStripMenuItem"
        Me.SevdaOlmasaydıToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.SevdaOlmasaydıToolStripMenuItem.Text = "&Sevda Olmasaydı"
        '
        'ZühtüToolStripMenuItem
        '
        Me.ZühtüToolStripMenuItem.Name = "ZühtüToolStripMenuItem"
        Me.ZühtüToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ZühtüToolStripMenuItem.Text = "&Zühtü"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 47)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(238, 534)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 584)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Powered by RalriVel  "
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(927, 601)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Ankara"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ANKARAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GızPınarBaşındaYatmışUyumuşYarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GördünmüGördünmüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HalimeninAşıklarıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HalkalıŞekerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HamÇökelekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KaraKoyunGüderimToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KesikÇayırToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MisketToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MorKoyunToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PancarBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PilavdanSonraTatlıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ŞekerOglanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnkaraHavalariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SevdaOlmasaydıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZühtüToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
