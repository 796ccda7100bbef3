<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form17))
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OYUNHAVASI2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARGUVANLIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYRILIKOLMASAYDIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRAYDOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IŞTEGiDiYORUMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DAMÜSTÜNDEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DERDiMEDERMANSINDAĞLARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOSTUMDOSTUMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EŞARBINIYANBAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GÜLÜMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ISIRGANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KARATRENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KOZANOĞLUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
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
        Me.Button20.Location = New System.Drawing.Point(708, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 85
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 561)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "Powered by Ali Demir  "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-13, 44)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(227, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 88
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(220, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 514)
        Me.Panel1.TabIndex = 87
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
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(162, 109)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(348, 140)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 35
        Me.PictureBox3.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANKARAToolStripMenuItem, Me.OYUNHAVASI2ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(821, 25)
        Me.MenuStrip1.TabIndex = 86
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARGUVANLIMToolStripMenuItem, Me.AYRILIKOLMASAYDIToolStripMenuItem, Me.BiRAYDOToolStripMenuItem, Me.IŞTEGiDiYORUMToolStripMenuItem, Me.DAMÜSTÜNDEToolStripMenuItem, Me.DERDiMEDERMANSINDAĞLARToolStripMenuItem, Me.DOSTUMDOSTUMToolStripMenuItem, Me.EŞARBINIYANBAToolStripMenuItem, Me.GÜLÜMToolStripMenuItem, Me.ISIRGANToolStripMenuItem, Me.KARATRENToolStripMenuItem, Me.KOZANOĞLUToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(150, 21)
        Me.ANKARAToolStripMenuItem.Text = "TÜRKÜ  ( TIKLA OKU )"
        '
        'OYUNHAVASI2ToolStripMenuItem
        '
        Me.OYUNHAVASI2ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.OYUNHAVASI2ToolStripMenuItem.Name = "OYUNHAVASI2ToolStripMenuItem"
        Me.OYUNHAVASI2ToolStripMenuItem.Size = New System.Drawing.Size(22, 21)
        Me.OYUNHAVASI2ToolStripMenuItem.Text = " "
        '
        'ARGUVANLIMToolStripMenuItem
        '
        Me.ARGUVANLIMToolStripMenuItem.Name = "ARGUVANLIMToolStripMenuItem"
        Me.ARGUVANLIMToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.ARGUVANLIMToolStripMenuItem.Text = "ARGUVANLIM"
        '
        'AYRILIKOLMASAYDIToolStripMenuItem
        '
        Me.AYRILIKOLMASAYDIToolStripMenuItem.Name = "AYRILIKOLMASAYDIToolStripMenuItem"
        Me.AYRILIKOLMASAYDIToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.AYRILIKOLMASAYDIToolStripMenuItem.Text = "AYRILIK OLMASAYDI"
        '
        'BiRAYDOToolStripMenuItem
        '
        Me.BiRAYDOToolStripMenuItem.Name = "BiRAYDOToolStripMenuItem"
        Me.BiRAYDOToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.BiRAYDOToolStripMenuItem.Text = "BiR AY DOĞAR"
        '
        'IŞTEGiDiYORUMToolStripMenuItem
        '
        Me.IŞTEGiDiYORUMToolStripMenuItem.Name = "IŞTEGiDiYORUMToolStripMenuItem"
        Me.IŞTEGiDiYORUMToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.IŞTEGiDiYORUMToolStripMenuItem.Text = "iŞTE GiDiYORUM ÇEŞMi-SiYAHIM "
        '
        'DAMÜSTÜNDEToolStripMenuItem
        '
        Me.DAMÜSTÜNDEToolStripMenuItem.Name = "DAMÜSTÜNDEToolStripMenuItem"
        Me.DAMÜSTÜNDEToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.DAMÜSTÜNDEToolStripMenuItem.Text = "DAM ÜSTÜNDE ÇUL SERER"
        '
        'DERDiMEDERMANSINDAĞLARToolStripMenuItem
        '
        Me.DERDiMEDERMANSINDAĞLARToolStripMenuItem.Name = "DERDiMEDERMANSINDAĞLARToolStripMenuItem"
        Me.DERDiMEDERMANSINDAĞLARToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.DERDiMEDERMANSINDAĞLARToolStripMenuItem.Text = "DERDiME DERMANSIN DAĞLAR"
        '
        'DOSTUMDOSTUMToolStripMenuItem
        '
        Me.DOSTUMDOSTUMToolStripMenuItem.Name = "DOSTUMDOSTUMToolStripMenuItem"
        Me.DOSTUMDOSTUMToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.DOSTUMDOSTUMToolStripMenuItem.Text = "DOSTUM DOSTUM "
        '
        'EŞARBINIYANBAToolStripMenuItem
        '
        Me.EŞARBINIYANBAToolStripMenuItem.Name = "EŞARBINIYANBAToolStripMenuItem"
        Me.EŞARBINIYANBAToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.EŞARBINIYANBAToolStripMenuItem.Text = "EŞARBINI YAN BAĞLAMA"
        '
        'GÜLÜMToolStripMenuItem
        '
        Me.GÜLÜMToolStripMenuItem.Name = "GÜLÜMToolStripMenuItem"
        Me.GÜLÜMToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.GÜLÜMToolStripMenuItem.Text = "GÜLÜM"
        '
        'ISIRGANToolStripMenuItem
        '
        Me.ISIRGANToolStripMenuItem.Name = "ISIRGANToolStripMenuItem"
        Me.ISIRGANToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.ISIRGANToolStripMenuItem.Text = "ISIRGAN"
        '
        'KARATRENToolStripMenuItem
        '
        Me.KARATRENToolStripMenuItem.Name = "KARATRENToolStripMenuItem"
        Me.KARATRENToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.KARATRENToolStripMenuItem.Text = "KARA TREN"
        '
        'KOZANOĞLUToolStripMenuItem
        '
        Me.KOZANOĞLUToolStripMenuItem.Name = "KOZANOĞLUToolStripMenuItem"
        Me.KOZANOĞLUToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.KOZANOĞLUToolStripMenuItem.Text = "KOZAN OĞLU"
        '
        'Form17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(821, 577)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form17"
        Me.Text = "TÜRKÜ"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ANKARAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OYUNHAVASI2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARGUVANLIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYRILIKOLMASAYDIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRAYDOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IŞTEGiDiYORUMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DAMÜSTÜNDEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DERDiMEDERMANSINDAĞLARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DOSTUMDOSTUMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EŞARBINIYANBAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GÜLÜMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ISIRGANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KARATRENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KOZANOĞLUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
