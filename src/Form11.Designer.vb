<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADANAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADANAKÖPRÜBAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHMEDINMEHMEDiNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMANINKELLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANTAKYAYAVARAYIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANTEBINHAMAMLARIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARABACIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARABADA5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARAPKIZIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARPABUĞDAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AŞIKSINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ASLANMUSTAFAMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYAŞToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYVAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BACACILARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BAĞAGELBOSTANAGELToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BANADERLERKÜLHANLIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BASBASPARALARILEYLAYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BASMADAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEKARGEZELiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OYUNHAVASI2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEYOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiNDEREDENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiNNAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRARAKVERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRBiRiNEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRDALDAIKiKiRAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 61
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(257, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 514)
        Me.Panel1.TabIndex = 60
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
        'Button20
        '
        Me.Button20.AccessibleRole = System.Windows.Forms.AccessibleRole.Sound
        Me.Button20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button20.BackColor = System.Drawing.Color.Crimson
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button20.Location = New System.Drawing.Point(758, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 59
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANKARAToolStripMenuItem, Me.OYUNHAVASI2ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(871, 25)
        Me.MenuStrip1.TabIndex = 58
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem, Me.ADANAToolStripMenuItem, Me.ADANAKÖPRÜBAToolStripMenuItem, Me.AHMEDINMEHMEDiNToolStripMenuItem, Me.AMANINKELLEToolStripMenuItem, Me.ANTAKYAYAVARAYIMToolStripMenuItem, Me.ANTEBINHAMAMLARIToolStripMenuItem, Me.ARABACIToolStripMenuItem, Me.ARABADA5ToolStripMenuItem, Me.ARAPKIZIToolStripMenuItem, Me.ARPABUĞDAYToolStripMenuItem, Me.AŞIKSINToolStripMenuItem, Me.ASLANMUSTAFAMToolStripMenuItem, Me.AYAŞToolStripMenuItem, Me.AYVAToolStripMenuItem, Me.BACACILARToolStripMenuItem, Me.BAĞAGELBOSTANAGELToolStripMenuItem, Me.BANADERLERKÜLHANLIToolStripMenuItem, Me.BASBASPARALARILEYLAYAToolStripMenuItem, Me.BASMADAToolStripMenuItem, Me.BEKARGEZELiMToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(195, 21)
        Me.ANKARAToolStripMenuItem.Text = "OYUN HAVASI  ( TIKLA OKU )"
        '
        'ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem
        '
        Me.ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem.Name = "ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem"
        Me.ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem.Text = "ADASAHiLERiNDE BEKLiYORUM"
        '
        'ADANAToolStripMenuItem
        '
        Me.ADANAToolStripMenuItem.Name = "ADANAToolStripMenuItem"
        Me.ADANAToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ADANAToolStripMenuItem.Text = "ADANA ÇiFTETELLi"
        '
        'ADANAKÖPRÜBAToolStripMenuItem
        '
        Me.ADANAKÖPRÜBAToolStripMenuItem.Name = "ADANAKÖPRÜBAToolStripMenuItem"
        Me.ADANAKÖPRÜBAToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ADANAKÖPRÜBAToolStripMenuItem.Text = "ADANA KÖPRÜ BAŞI"
        '
        'AHMEDINMEHMEDiNToolStripMenuItem
        '
        Me.AHMEDINMEHMEDiNToolStripMenuItem.Name = "AHMEDINMEHMEDiNToolStripMenuItem"
        Me.AHMEDINMEHMEDiNToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.AHMEDINMEHMEDiNToolStripMenuItem.Text = "BEN DE  iSTEREM"
        '
        'AMANINKELLEToolStripMenuItem
        '
        Me.AMANINKELLEToolStripMenuItem.Name = "AMANINKELLEToolStripMenuItem"
        Me.AMANINKELLEToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.AMANINKELLEToolStripMenuItem.Text = "AMANIN KELLE "
        '
        'ANTAKYAYAVARAYIMToolStripMenuItem
        '
        Me.ANTAKYAYAVARAYIMToolStripMenuItem.Name = "ANTAKYAYAVARAYIMToolStripMenuItem"
        Me.ANTAKYAYAVARAYIMToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ANTAKYAYAVARAYIMToolStripMenuItem.Text = "ANTAKYAYA  VARAYIM"
        '
        'ANTEBINHAMAMLARIToolStripMenuItem
        '
        Me.ANTEBINHAMAMLARIToolStripMenuItem.Name = "ANTEBINHAMAMLARIToolStripMenuItem"
        Me.ANTEBINHAMAMLARIToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ANTEBINHAMAMLARIToolStripMenuItem.Text = "ANTEBIN HAMAMLARI"
        '
        'ARABACIToolStripMenuItem
        '
        Me.ARABACIToolStripMenuItem.Name = "ARABACIToolStripMenuItem"
        Me.ARABACIToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ARABACIToolStripMenuItem.Text = "ARABACI"
        '
        'ARABADA5ToolStripMenuItem
        '
        Me.ARABADA5ToolStripMenuItem.Name = "ARABADA5ToolStripMenuItem"
        Me.ARABADA5ToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ARABADA5ToolStripMenuItem.Text = "ARABADA 5"
        '
        'ARAPKIZIToolStripMenuItem
        '
        Me.ARAPKIZIToolStripMenuItem.Name = "ARAPKIZIToolStripMenuItem"
        Me.ARAPKIZIToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ARAPKIZIToolStripMenuItem.Text = "ARAP KIZI"
        '
        'ARPABUĞDAYToolStripMenuItem
        '
        Me.ARPABUĞDAYToolStripMenuItem.Name = "ARPABUĞDAYToolStripMenuItem"
        Me.ARPABUĞDAYToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ARPABUĞDAYToolStripMenuItem.Text = "ARPA BUĞDAY"
        '
        'AŞIKSINToolStripMenuItem
        '
        Me.AŞIKSINToolStripMenuItem.Name = "AŞIKSINToolStripMenuItem"
        Me.AŞIKSINToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.AŞIKSINToolStripMenuItem.Text = "AŞIKSIN"
        '
        'ASLANMUSTAFAMToolStripMenuItem
        '
        Me.ASLANMUSTAFAMToolStripMenuItem.Name = "ASLANMUSTAFAMToolStripMenuItem"
        Me.ASLANMUSTAFAMToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.ASLANMUSTAFAMToolStripMenuItem.Text = "ASLAN MUSTAFAM"
        '
        'AYAŞToolStripMenuItem
        '
        Me.AYAŞToolStripMenuItem.Name = "AYAŞToolStripMenuItem"
        Me.AYAŞToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.AYAŞToolStripMenuItem.Text = "AYAŞ YOLLARINDA"
        '
        'AYVAToolStripMenuItem
        '
        Me.AYVAToolStripMenuItem.Name = "AYVAToolStripMenuItem"
        Me.AYVAToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.AYVAToolStripMenuItem.Text = "AYVA ÇiÇEK AÇMIŞ"
        '
        'BACACILARToolStripMenuItem
        '
        Me.BACACILARToolStripMenuItem.Name = "BACACILARToolStripMenuItem"
        Me.BACACILARToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.BACACILARToolStripMenuItem.Text = "BACACILAR"
        '
        'BAĞAGELBOSTANAGELToolStripMenuItem
        '
        Me.BAĞAGELBOSTANAGELToolStripMenuItem.Name = "BAĞAGELBOSTANAGELToolStripMenuItem"
        Me.BAĞAGELBOSTANAGELToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.BAĞAGELBOSTANAGELToolStripMenuItem.Text = "BAĞA GEL BOSTANA GEL"
        '
        'BANADERLERKÜLHANLIToolStripMenuItem
        '
        Me.BANADERLERKÜLHANLIToolStripMenuItem.Name = "BANADERLERKÜLHANLIToolStripMenuItem"
        Me.BANADERLERKÜLHANLIToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.BANADERLERKÜLHANLIToolStripMenuItem.Text = "BANA DERLER KÜLHANLI"
        '
        'BASBASPARALARILEYLAYAToolStripMenuItem
        '
        Me.BASBASPARALARILEYLAYAToolStripMenuItem.Name = "BASBASPARALARILEYLAYAToolStripMenuItem"
        Me.BASBASPARALARILEYLAYAToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.BASBASPARALARILEYLAYAToolStripMenuItem.Text = "BAS BAS PARALARI LEYLAYA"
        '
        'BASMADAToolStripMenuItem
        '
        Me.BASMADAToolStripMenuItem.Name = "BASMADAToolStripMenuItem"
        Me.BASMADAToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.BASMADAToolStripMenuItem.Text = "BASMADA"
        '
        'BEKARGEZELiMToolStripMenuItem
        '
        Me.BEKARGEZELiMToolStripMenuItem.Name = "BEKARGEZELiMToolStripMenuItem"
        Me.BEKARGEZELiMToolStripMenuItem.Size = New System.Drawing.Size(265, 22)
        Me.BEKARGEZELiMToolStripMenuItem.Text = "BEKAR GEZELiM"
        '
        'OYUNHAVASI2ToolStripMenuItem
        '
        Me.OYUNHAVASI2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BEYOToolStripMenuItem, Me.BiNDEREDENToolStripMenuItem, Me.BiNNAZToolStripMenuItem, Me.BiRARAKVERToolStripMenuItem, Me.BiRBiRiNEToolStripMenuItem, Me.BiRToolStripMenuItem, Me.BiRDALDAIKiKiRAZToolStripMenuItem})
        Me.OYUNHAVASI2ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.OYUNHAVASI2ToolStripMenuItem.Name = "OYUNHAVASI2ToolStripMenuItem"
        Me.OYUNHAVASI2ToolStripMenuItem.Size = New System.Drawing.Size(113, 21)
        Me.OYUNHAVASI2ToolStripMenuItem.Text = "OYUN HAVASI (2)"
        '
        'BEYOToolStripMenuItem
        '
        Me.BEYOToolStripMenuItem.Name = "BEYOToolStripMenuItem"
        Me.BEYOToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.BEYOToolStripMenuItem.Text = "BEYOĞLUNDA GEZERSiN"
        '
        'BiNDEREDENToolStripMenuItem
        '
        Me.BiNDEREDENToolStripMenuItem.Name = "BiNDEREDENToolStripMenuItem"
        Me.BiNDEREDENToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.BiNDEREDENToolStripMenuItem.Text = "BiN DEREDEN"
        '
        'BiNNAZToolStripMenuItem
        '
        Me.BiNNAZToolStripMenuItem.Name = "BiNNAZToolStripMenuItem"
        Me.BiNNAZToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.BiNNAZToolStripMenuItem.Text = "BiNNAZ"
        '
        'BiRARAKVERToolStripMenuItem
        '
        Me.BiRARAKVERToolStripMenuItem.Name = "BiRARAKVERToolStripMenuItem"
        Me.BiRARAKVERToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.BiRARAKVERToolStripMenuItem.Text = "BiR ARAK VER"
        '
        'BiRBiRiNEToolStripMenuItem
        '
        Me.BiRBiRiNEToolStripMenuItem.Name = "BiRBiRiNEToolStripMenuItem"
        Me.BiRBiRiNEToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.BiRBiRiNEToolStripMenuItem.Text = "BiR BiR BiRiNE"
        '
        'BiRToolStripMenuItem
        '
        Me.BiRToolStripMenuItem.Name = "BiRToolStripMenuItem"
        Me.BiRToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.BiRToolStripMenuItem.Text = "BiR ÇiFT SEVDALI BAKIŞIN"
        '
        'BiRDALDAIKiKiRAZToolStripMenuItem
        '
        Me.BiRDALDAIKiKiRAZToolStripMenuItem.Name = "BiRDALDAIKiKiRAZToolStripMenuItem"
        Me.BiRDALDAIKiKiRAZToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.BiRDALDAIKiKiRAZToolStripMenuItem.Text = "BiR DALDA iKi KiRAZ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-3, 549)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "Powered by Kaan Demir  "
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(871, 571)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form11"
        Me.Text = "OYUN HAVASI"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ANKARAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADASAHiLERiNDEBEKLiYORUMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADANAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADANAKÖPRÜBAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHMEDINMEHMEDiNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMANINKELLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANTAKYAYAVARAYIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANTEBINHAMAMLARIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARABACIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARABADA5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARAPKIZIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARPABUĞDAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AŞIKSINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ASLANMUSTAFAMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYAŞToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYVAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BACACILARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BAĞAGELBOSTANAGELToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BANADERLERKÜLHANLIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BASBASPARALARILEYLAYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BASMADAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BEKARGEZELiMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OYUNHAVASI2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BEYOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiNDEREDENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiNNAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRARAKVERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRBiRiNEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRDALDAIKiKiRAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
