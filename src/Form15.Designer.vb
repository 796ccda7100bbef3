<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form15))
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACEMKIZIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACIÖLÜMGENCÖLÜMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AÇMAZÜLÜFLERiNYARYARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADALETiNBUMUDÜNYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADIBENDESAKLIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADINISENKOYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADIYAMANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞLAMAYARAĞLAMAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞLASAMIAĞLAMASAMIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞLATMAGELEMGELEMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞLIYORUMKAHRIMDANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞRIDAĞINETEĞiNDEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞRIDAĞINDANAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞZINIYERiMBENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHAYRILIKVAHAYRILIKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHBiRATAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHGÖNLÜMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHLEYARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHYALANDÜNYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHDIMOLSUNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHNEYLEYIMGÖNÜLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OYUNHAVASI2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.Button20.Location = New System.Drawing.Point(728, 0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 75
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(0, 556)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Powered by Ekin Arslan  "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-20, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(236, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 514)
        Me.Panel1.TabIndex = 77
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
        Me.MenuStrip1.Size = New System.Drawing.Size(841, 25)
        Me.MenuStrip1.TabIndex = 76
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ACEMKIZIToolStripMenuItem, Me.ACIÖLÜMGENCÖLÜMToolStripMenuItem, Me.AToolStripMenuItem, Me.AÇMAZÜLÜFLERiNYARYARToolStripMenuItem, Me.ADALETiNBUMUDÜNYAToolStripMenuItem, Me.ADIBENDESAKLIToolStripMenuItem, Me.ADINISENKOYToolStripMenuItem, Me.ADIYAMANToolStripMenuItem, Me.AĞLAMAYARAĞLAMAToolStripMenuItem, Me.AĞLASAMIAĞLAMASAMIToolStripMenuItem, Me.AĞLATMAGELEMGELEMToolStripMenuItem, Me.AĞLIYORUMKAHRIMDANToolStripMenuItem, Me.AĞRIDAĞINETEĞiNDEToolStripMenuItem, Me.AĞRIDAĞINDANAToolStripMenuItem, Me.AĞZINIYERiMBENToolStripMenuItem, Me.AHAYRILIKVAHAYRILIKToolStripMenuItem, Me.AHBiRATAToolStripMenuItem, Me.AHGÖNLÜMToolStripMenuItem, Me.AHLEYARToolStripMenuItem, Me.AHYALANDÜNYAToolStripMenuItem, Me.AHDIMOLSUNToolStripMenuItem, Me.AHNEYLEYIMGÖNÜLToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(138, 21)
        Me.ANKARAToolStripMenuItem.Text = "THM  ( TIKLA OKU )"
        '
        'ACEMKIZIToolStripMenuItem
        '
        Me.ACEMKIZIToolStripMenuItem.Name = "ACEMKIZIToolStripMenuItem"
        Me.ACEMKIZIToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ACEMKIZIToolStripMenuItem.Text = "ACEM KIZI"
        '
        'ACIÖLÜMGENCÖLÜMToolStripMenuItem
        '
        Me.ACIÖLÜMGENCÖLÜMToolStripMenuItem.Name = "ACIÖLÜMGENCÖLÜMToolStripMenuItem"
        Me.ACIÖLÜMGENCÖLÜMToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ACIÖLÜMGENCÖLÜMToolStripMenuItem.Text = "ACI ÖLÜM GENC ÖLÜM"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AToolStripMenuItem.Text = "AÇMA PERDELERi"
        '
        'AÇMAZÜLÜFLERiNYARYARToolStripMenuItem
        '
        Me.AÇMAZÜLÜFLERiNYARYARToolStripMenuItem.Name = "AÇMAZÜLÜFLERiNYARYARToolStripMenuItem"
        Me.AÇMAZÜLÜFLERiNYARYARToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AÇMAZÜLÜFLERiNYARYARToolStripMenuItem.Text = "AÇMA ZÜLÜFLERiN YAR YAR"
        '
        'ADALETiNBUMUDÜNYAToolStripMenuItem
        '
        Me.ADALETiNBUMUDÜNYAToolStripMenuItem.Name = "ADALETiNBUMUDÜNYAToolStripMenuItem"
        Me.ADALETiNBUMUDÜNYAToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ADALETiNBUMUDÜNYAToolStripMenuItem.Text = "ADALETiN BUMU DÜNYA"
        '
        'ADIBENDESAKLIToolStripMenuItem
        '
        Me.ADIBENDESAKLIToolStripMenuItem.Name = "ADIBENDESAKLIToolStripMenuItem"
        Me.ADIBENDESAKLIToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ADIBENDESAKLIToolStripMenuItem.Text = "ADI BENDE SAKLI"
        '
        'ADINISENKOYToolStripMenuItem
        '
        Me.ADINISENKOYToolStripMenuItem.Name = "ADINISENKOYToolStripMenuItem"
        Me.ADINISENKOYToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ADINISENKOYToolStripMenuItem.Text = "ADINI SEN KOY "
        '
        'ADIYAMANToolStripMenuItem
        '
        Me.ADIYAMANToolStripMenuItem.Name = "ADIYAMANToolStripMenuItem"
        Me.ADIYAMANToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ADIYAMANToolStripMenuItem.Text = "ADIYAMAN"
        '
        'AĞLAMAYARAĞLAMAToolStripMenuItem
        '
        Me.AĞLAMAYARAĞLAMAToolStripMenuItem.Name = "AĞLAMAYARAĞLAMAToolStripMenuItem"
        Me.AĞLAMAYARAĞLAMAToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AĞLAMAYARAĞLAMAToolStripMenuItem.Text = "AĞLAMA YAR AĞLAMA"
        '
        'AĞLASAMIAĞLAMASAMIToolStripMenuItem
        '
        Me.AĞLASAMIAĞLAMASAMIToolStripMenuItem.Name = "AĞLASAMIAĞLAMASAMIToolStripMenuItem"
        Me.AĞLASAMIAĞLAMASAMIToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AĞLASAMIAĞLAMASAMIToolStripMenuItem.Text = "AĞLASAMI AĞLAMASAMI"
        '
        'AĞLATMAGELEMGELEMToolStripMenuItem
        '
        Me.AĞLATMAGELEMGELEMToolStripMenuItem.Name = "AĞLATMAGELEMGELEMToolStripMenuItem"
        Me.AĞLATMAGELEMGELEMToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AĞLATMAGELEMGELEMToolStripMenuItem.Text = "AĞLATMA GELEM GELEM"
        '
        'AĞLIYORUMKAHRIMDANToolStripMenuItem
        '
        Me.AĞLIYORUMKAHRIMDANToolStripMenuItem.Name = "AĞLIYORUMKAHRIMDANToolStripMenuItem"
        Me.AĞLIYORUMKAHRIMDANToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AĞLIYORUMKAHRIMDANToolStripMenuItem.Text = "AĞLIYORUM KAHRIMDAN"
        '
        'AĞRIDAĞINETEĞiNDEToolStripMenuItem
        '
        Me.AĞRIDAĞINETEĞiNDEToolStripMenuItem.Name = "AĞRIDAĞINETEĞiNDEToolStripMenuItem"
        Me.AĞRIDAĞINETEĞiNDEToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AĞRIDAĞINETEĞiNDEToolStripMenuItem.Text = "AĞRI DAĞIN ETEĞiNDE"
        '
        'AĞRIDAĞINDANAToolStripMenuItem
        '
        Me.AĞRIDAĞINDANAToolStripMenuItem.Name = "AĞRIDAĞINDANAToolStripMenuItem"
        Me.AĞRIDAĞINDANAToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AĞRIDAĞINDANAToolStripMenuItem.Text = "AĞRI DAĞINDAN AŞTIM"
        '
        'AĞZINIYERiMBENToolStripMenuItem
        '
        Me.AĞZINIYERiMBENToolStripMenuItem.Name = "AĞZINIYERiMBENToolStripMenuItem"
        Me.AĞZINIYERiMBENToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AĞZINIYERiMBENToolStripMenuItem.Text = "AĞZINI YERiM BEN"
        '
        'AHAYRILIKVAHAYRILIKToolStripMenuItem
        '
        Me.AHAYRILIKVAHAYRILIKToolStripMenuItem.Name = "AHAYRILIKVAHAYRILIKToolStripMenuItem"
        Me.AHAYRILIKVAHAYRILIKToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AHAYRILIKVAHAYRILIKToolStripMenuItem.Text = "AH AYRILIK VAH AYRILIK"
        '
        'AHBiRATAToolStripMenuItem
        '
        Me.AHBiRATAToolStripMenuItem.Name = "AHBiRATAToolStripMenuItem"
        Me.AHBiRATAToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AHBiRATAToolStripMenuItem.Text = "AH BiR ATAŞ VER"
        '
        'AHGÖNLÜMToolStripMenuItem
        '
        Me.AHGÖNLÜMToolStripMenuItem.Name = "AHGÖNLÜMToolStripMenuItem"
        Me.AHGÖNLÜMToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AHGÖNLÜMToolStripMenuItem.Text = "AH GÖNLÜM"
        '
        'AHLEYARToolStripMenuItem
        '
        Me.AHLEYARToolStripMenuItem.Name = "AHLEYARToolStripMenuItem"
        Me.AHLEYARToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AHLEYARToolStripMenuItem.Text = "AH LE YAR"
        '
        'AHYALANDÜNYAToolStripMenuItem
        '
        Me.AHYALANDÜNYAToolStripMenuItem.Name = "AHYALANDÜNYAToolStripMenuItem"
        Me.AHYALANDÜNYAToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AHYALANDÜNYAToolStripMenuItem.Text = "AH YALAN DÜNYA"
        '
        'AHDIMOLSUNToolStripMenuItem
        '
        Me.AHDIMOLSUNToolStripMenuItem.Name = "AHDIMOLSUNToolStripMenuItem"
        Me.AHDIMOLSUNToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AHDIMOLSUNToolStripMenuItem.Text = "AHDIM OLSUN"
        '
        'AHNEYLEYIMGÖNÜLToolStripMenuItem
        '
        Me.AHNEYLEYIMGÖNÜLToolStripMenuItem.Name = "AHNEYLEYIMGÖNÜLToolStripMenuItem"
        Me.AHNEYLEYIMGÖNÜLToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.AHNEYLEYIMGÖNÜLToolStripMenuItem.Text = "AH NEYLEYiM GÖNÜL"
        '
        'OYUNHAVASI2ToolStripMenuItem
        '
        Me.OYUNHAVASI2ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.OYUNHAVASI2ToolStripMenuItem.Name = "OYUNHAVASI2ToolStripMenuItem"
        Me.OYUNHAVASI2ToolStripMenuItem.Size = New System.Drawing.Size(22, 21)
        Me.OYUNHAVASI2ToolStripMenuItem.Text = " "
        '
        'Form15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(841, 582)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form15"
        Me.Text = "THM"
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
    Friend WithEvents ACEMKIZIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ACIÖLÜMGENCÖLÜMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AÇMAZÜLÜFLERiNYARYARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADALETiNBUMUDÜNYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADIBENDESAKLIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADINISENKOYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADIYAMANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞLAMAYARAĞLAMAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞLASAMIAĞLAMASAMIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞLATMAGELEMGELEMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞLIYORUMKAHRIMDANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞRIDAĞINETEĞiNDEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞRIDAĞINDANAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞZINIYERiMBENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHAYRILIKVAHAYRILIKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHBiRATAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHGÖNLÜMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHLEYARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHYALANDÜNYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHDIMOLSUNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHNEYLEYIMGÖNÜLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
