<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form14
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABEKAYNANAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARABIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYILANAGAZOZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiZiMMAHALLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BURSANINUFAKTEFEKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÇADIRIMINÜSTÜNEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CAMKESTiCAMKESTiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DEREGELiYORDEREToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EVREŞEYOLLARIDARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FARKETMEZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GAZOZCUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GELANAYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GEYiKHASANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GÜLALiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GÜMGÜMCAMAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HABERiNOLSUNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HAMAMCITEYZEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HARBiROMANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ILLEDEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IZMiRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KARAALiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OYUNHAVASI2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POP2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KASIMPAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KiMGÖRECEKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KIZANCIKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KUDURKUDURToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiMONCUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MAHMUREHANIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MASTiKAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MAViLiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MUMYAKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MUMSÖNDÜToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ODAYIBOYADIMSARIYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ROMENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ŞAKŞUKAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SENDÜNYALARGÜZELiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SÜPÜRGESiYONCADANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SÜRÜSÜRÜToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.Button20.Location = New System.Drawing.Point(738, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 70
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 558)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Powered by Dorrira Obvelor  "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-15, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 73
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(241, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 514)
        Me.Panel1.TabIndex = 72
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANKARAToolStripMenuItem, Me.OYUNHAVASI2ToolStripMenuItem, Me.POP2ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(851, 25)
        Me.MenuStrip1.TabIndex = 71
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABEKAYNANAToolStripMenuItem, Me.ARABIMToolStripMenuItem, Me.AYILANAGAZOZToolStripMenuItem, Me.BiZiMMAHALLEToolStripMenuItem, Me.BURSANINUFAKTEFEKToolStripMenuItem, Me.ÇADIRIMINÜSTÜNEToolStripMenuItem, Me.CAMKESTiCAMKESTiToolStripMenuItem, Me.CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem, Me.DEREGELiYORDEREToolStripMenuItem, Me.DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem, Me.EVREŞEYOLLARIDARToolStripMenuItem, Me.FARKETMEZToolStripMenuItem, Me.GAZOZCUToolStripMenuItem, Me.GELANAYAToolStripMenuItem, Me.GEYiKHASANToolStripMenuItem, Me.GÜLALiToolStripMenuItem, Me.GÜMGÜMCAMAToolStripMenuItem, Me.HABERiNOLSUNToolStripMenuItem, Me.HAMAMCITEYZEToolStripMenuItem, Me.HARBiROMANToolStripMenuItem, Me.ILLEDEToolStripMenuItem, Me.IZMiRToolStripMenuItem, Me.KARAALiToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(154, 21)
        Me.ANKARAToolStripMenuItem.Text = "ROMAN ( TIKLA OKU )"
        '
        'ABEKAYNANAToolStripMenuItem
        '
        Me.ABEKAYNANAToolStripMenuItem.Name = "ABEKAYNANAToolStripMenuItem"
        Me.ABEKAYNANAToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.ABEKAYNANAToolStripMenuItem.Text = "ABE KAYNANA"
        '
        'ARABIMToolStripMenuItem
        '
        Me.ARABIMToolStripMenuItem.Name = "ARABIMToolStripMenuItem"
        Me.ARABIMToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.ARABIMToolStripMenuItem.Text = "ARABIM"
        '
        'AYILANAGAZOZToolStripMenuItem
        '
        Me.AYILANAGAZOZToolStripMenuItem.Name = "AYILANAGAZOZToolStripMenuItem"
        Me.AYILANAGAZOZToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.AYILANAGAZOZToolStripMenuItem.Text = "AYILANA GAZOZ"
        '
        'BiZiMMAHALLEToolStripMenuItem
        '
        Me.BiZiMMAHALLEToolStripMenuItem.Name = "BiZiMMAHALLEToolStripMenuItem"
        Me.BiZiMMAHALLEToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.BiZiMMAHALLEToolStripMenuItem.Text = "BiZiM MAHALLE"
        '
        'BURSANINUFAKTEFEKToolStripMenuItem
        '
        Me.BURSANINUFAKTEFEKToolStripMenuItem.Name = "BURSANINUFAKTEFEKToolStripMenuItem"
        Me.BURSANINUFAKTEFEKToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.BURSANINUFAKTEFEKToolStripMenuItem.Text = "BURSANIN UFAK TEFEK  TAŞLARI"
        '
        'ÇADIRIMINÜSTÜNEToolStripMenuItem
        '
        Me.ÇADIRIMINÜSTÜNEToolStripMenuItem.Name = "ÇADIRIMINÜSTÜNEToolStripMenuItem"
        Me.ÇADIRIMINÜSTÜNEToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.ÇADIRIMINÜSTÜNEToolStripMenuItem.Text = "ÇADIRIMIN ÜSTÜNE"
        '
        'CAMKESTiCAMKESTiToolStripMenuItem
        '
        Me.CAMKESTiCAMKESTiToolStripMenuItem.Name = "CAMKESTiCAMKESTiToolStripMenuItem"
        Me.CAMKESTiCAMKESTiToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.CAMKESTiCAMKESTiToolStripMenuItem.Text = "CAM KESTi CAM KESTi"
        '
        'CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem
        '
        Me.CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem.Name = "CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem"
        Me.CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem.Text = "CEMiLE´MiN GEZDiĞi DAĞLAR  MEŞELi"
        '
        'DEREGELiYORDEREToolStripMenuItem
        '
        Me.DEREGELiYORDEREToolStripMenuItem.Name = "DEREGELiYORDEREToolStripMenuItem"
        Me.DEREGELiYORDEREToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.DEREGELiYORDEREToolStripMenuItem.Text = "DERE GELiYOR DERE "
        '
        'DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem
        '
        Me.DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem.Name = "DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem"
        Me.DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem.Text = "DÜRÜYEMiN GÜĞÜMLERi"
        '
        'EVREŞEYOLLARIDARToolStripMenuItem
        '
        Me.EVREŞEYOLLARIDARToolStripMenuItem.Name = "EVREŞEYOLLARIDARToolStripMenuItem"
        Me.EVREŞEYOLLARIDARToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.EVREŞEYOLLARIDARToolStripMenuItem.Text = "EVREŞE YOLLARI DAR "
        '
        'FARKETMEZToolStripMenuItem
        '
        Me.FARKETMEZToolStripMenuItem.Name = "FARKETMEZToolStripMenuItem"
        Me.FARKETMEZToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.FARKETMEZToolStripMenuItem.Text = "FARKETMEZ"
        '
        'GAZOZCUToolStripMenuItem
        '
        Me.GAZOZCUToolStripMenuItem.Name = "GAZOZCUToolStripMenuItem"
        Me.GAZOZCUToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.GAZOZCUToolStripMenuItem.Text = "GAZOZCU"
        '
        'GELANAYAToolStripMenuItem
        '
        Me.GELANAYAToolStripMenuItem.Name = "GELANAYAToolStripMenuItem"
        Me.GELANAYAToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.GELANAYAToolStripMenuItem.Text = "GEL ANAYA "
        '
        'GEYiKHASANToolStripMenuItem
        '
        Me.GEYiKHASANToolStripMenuItem.Name = "GEYiKHASANToolStripMenuItem"
        Me.GEYiKHASANToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.GEYiKHASANToolStripMenuItem.Text = "GEYiK HASAN"
        '
        'GÜLALiToolStripMenuItem
        '
        Me.GÜLALiToolStripMenuItem.Name = "GÜLALiToolStripMenuItem"
        Me.GÜLALiToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.GÜLALiToolStripMenuItem.Text = "GÜL ALi"
        '
        'GÜMGÜMCAMAToolStripMenuItem
        '
        Me.GÜMGÜMCAMAToolStripMenuItem.Name = "GÜMGÜMCAMAToolStripMenuItem"
        Me.GÜMGÜMCAMAToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.GÜMGÜMCAMAToolStripMenuItem.Text = "GÜM GÜM CAMA "
        '
        'HABERiNOLSUNToolStripMenuItem
        '
        Me.HABERiNOLSUNToolStripMenuItem.Name = "HABERiNOLSUNToolStripMenuItem"
        Me.HABERiNOLSUNToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.HABERiNOLSUNToolStripMenuItem.Text = "HABERiN OLSUN"
        '
        'HAMAMCITEYZEToolStripMenuItem
        '
        Me.HAMAMCITEYZEToolStripMenuItem.Name = "HAMAMCITEYZEToolStripMenuItem"
        Me.HAMAMCITEYZEToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.HAMAMCITEYZEToolStripMenuItem.Text = "HAMAMCI TEYZE"
        '
        'HARBiROMANToolStripMenuItem
        '
        Me.HARBiROMANToolStripMenuItem.Name = "HARBiROMANToolStripMenuItem"
        Me.HARBiROMANToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.HARBiROMANToolStripMenuItem.Text = "HARBi ROMAN"
        '
        'ILLEDEToolStripMenuItem
        '
        Me.ILLEDEToolStripMenuItem.Name = "ILLEDEToolStripMenuItem"
        Me.ILLEDEToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.ILLEDEToolStripMenuItem.Text = "iLLEDE ROMAN OLSUN"
        '
        'IZMiRToolStripMenuItem
        '
        Me.IZMiRToolStripMenuItem.Name = "IZMiRToolStripMenuItem"
        Me.IZMiRToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.IZMiRToolStripMenuItem.Text = "iZMiR"
        '
        'KARAALiToolStripMenuItem
        '
        Me.KARAALiToolStripMenuItem.Name = "KARAALiToolStripMenuItem"
        Me.KARAALiToolStripMenuItem.Size = New System.Drawing.Size(304, 22)
        Me.KARAALiToolStripMenuItem.Text = "KARA ALi"
        '
        'OYUNHAVASI2ToolStripMenuItem
        '
        Me.OYUNHAVASI2ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.OYUNHAVASI2ToolStripMenuItem.Name = "OYUNHAVASI2ToolStripMenuItem"
        Me.OYUNHAVASI2ToolStripMenuItem.Size = New System.Drawing.Size(22, 21)
        Me.OYUNHAVASI2ToolStripMenuItem.Text = " "
        '
        'POP2ToolStripMenuItem
        '
        Me.POP2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KASIMPAToolStripMenuItem, Me.KiMGÖRECEKToolStripMenuItem, Me.KIZANCIKToolStripMenuItem, Me.KUDURKUDURToolStripMenuItem, Me.LiMONCUToolStripMenuItem, Me.MAHMUREHANIMToolStripMenuItem, Me.MASTiKAToolStripMenuItem, Me.MAViLiMToolStripMenuItem, Me.MUMYAKToolStripMenuItem, Me.MUMSÖNDÜToolStripMenuItem, Me.ODAYIBOYADIMSARIYAToolStripMenuItem, Me.ROMENToolStripMenuItem, Me.ŞAKŞUKAToolStripMenuItem, Me.SENDÜNYALARGÜZELiToolStripMenuItem, Me.SÜPÜRGESiYONCADANToolStripMenuItem, Me.SÜRÜSÜRÜToolStripMenuItem})
        Me.POP2ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.POP2ToolStripMenuItem.Name = "POP2ToolStripMenuItem"
        Me.POP2ToolStripMenuItem.Size = New System.Drawing.Size(83, 21)
        Me.POP2ToolStripMenuItem.Text = "ROMAN  (2)"
        '
        'KASIMPAToolStripMenuItem
        '
        Me.KASIMPAToolStripMenuItem.Name = "KASIMPAToolStripMenuItem"
        Me.KASIMPAToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.KASIMPAToolStripMenuItem.Text = "KASIM PAŞA"
        '
        'KiMGÖRECEKToolStripMenuItem
        '
        Me.KiMGÖRECEKToolStripMenuItem.Name = "KiMGÖRECEKToolStripMenuItem"
        Me.KiMGÖRECEKToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.KiMGÖRECEKToolStripMenuItem.Text = "KiM GÖRECEK 9/8"
        '
        'KIZANCIKToolStripMenuItem
        '
        Me.KIZANCIKToolStripMenuItem.Name = "KIZANCIKToolStripMenuItem"
        Me.KIZANCIKToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.KIZANCIKToolStripMenuItem.Text = "KIZANCIK"
        '
        'KUDURKUDURToolStripMenuItem
        '
        Me.KUDURKUDURToolStripMenuItem.Name = "KUDURKUDURToolStripMenuItem"
        Me.KUDURKUDURToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.KUDURKUDURToolStripMenuItem.Text = "KUDUR KUDUR"
        '
        'LiMONCUToolStripMenuItem
        '
        Me.LiMONCUToolStripMenuItem.Name = "LiMONCUToolStripMenuItem"
        Me.LiMONCUToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.LiMONCUToolStripMenuItem.Text = "LiMONCU"
        '
        'MAHMUREHANIMToolStripMenuItem
        '
        Me.MAHMUREHANIMToolStripMenuItem.Name = "MAHMUREHANIMToolStripMenuItem"
        Me.MAHMUREHANIMToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.MAHMUREHANIMToolStripMenuItem.Text = "MAHMURE HANIM"
        '
        'MASTiKAToolStripMenuItem
        '
        Me.MASTiKAToolStripMenuItem.Name = "MASTiKAToolStripMenuItem"
        Me.MASTiKAToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.MASTiKAToolStripMenuItem.Text = "MASTiKA"
        '
        'MAViLiMToolStripMenuItem
        '
        Me.MAViLiMToolStripMenuItem.Name = "MAViLiMToolStripMenuItem"
        Me.MAViLiMToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.MAViLiMToolStripMenuItem.Text = "MAViLiM"
        '
        'MUMYAKToolStripMenuItem
        '
        Me.MUMYAKToolStripMenuItem.Name = "MUMYAKToolStripMenuItem"
        Me.MUMYAKToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.MUMYAKToolStripMenuItem.Text = "A R T I K   M U M  Y A K T A  A R A"
        '
        'MUMSÖNDÜToolStripMenuItem
        '
        Me.MUMSÖNDÜToolStripMenuItem.Name = "MUMSÖNDÜToolStripMenuItem"
        Me.MUMSÖNDÜToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.MUMSÖNDÜToolStripMenuItem.Text = "MUM SÖNDÜ"
        '
        'ODAYIBOYADIMSARIYAToolStripMenuItem
        '
        Me.ODAYIBOYADIMSARIYAToolStripMenuItem.Name = "ODAYIBOYADIMSARIYAToolStripMenuItem"
        Me.ODAYIBOYADIMSARIYAToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ODAYIBOYADIMSARIYAToolStripMenuItem.Text = "ODAYI BOYADIM SARIYA"
        '
        'ROMENToolStripMenuItem
        '
        Me.ROMENToolStripMenuItem.Name = "ROMENToolStripMenuItem"
        Me.ROMENToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ROMENToolStripMenuItem.Text = "ROMEN"
        '
        'ŞAKŞUKAToolStripMenuItem
        '
        Me.ŞAKŞUKAToolStripMenuItem.Name = "ŞAKŞUKAToolStripMenuItem"
        Me.ŞAKŞUKAToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ŞAKŞUKAToolStripMenuItem.Text = "ŞAKŞUKA"
        '
        'SENDÜNYALARGÜZELiToolStripMenuItem
        '
        Me.SENDÜNYALARGÜZELiToolStripMenuItem.Name = "SENDÜNYALARGÜZELiToolStripMenuItem"
        Me.SENDÜNYALARGÜZELiToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.SENDÜNYALARGÜZELiToolStripMenuItem.Text = "SEN DÜNYALAR GÜZELi"
        '
        'SÜPÜRGESiYONCADANToolStripMenuItem
        '
        Me.SÜPÜRGESiYONCADANToolStripMenuItem.Name = "SÜPÜRGESiYONCADANToolStripMenuItem"
        Me.SÜPÜRGESiYONCADANToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.SÜPÜRGESiYONCADANToolStripMenuItem.Text = "SÜPÜRGESi YONCADAN"
        '
        'SÜRÜSÜRÜToolStripMenuItem
        '
        Me.SÜRÜSÜRÜToolStripMenuItem.Name = "SÜRÜSÜRÜToolStripMenuItem"
        Me.SÜRÜSÜRÜToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.SÜRÜSÜRÜToolStripMenuItem.Text = "SÜRÜ SÜRÜ"
        '
        'Form14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(851, 576)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form14"
        Me.Text = "ROMAN"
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
    Friend WithEvents POP2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABEKAYNANAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARABIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYILANAGAZOZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiZiMMAHALLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BURSANINUFAKTEFEKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇADIRIMINÜSTÜNEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CAMKESTiCAMKESTiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CEMiLEMiNGEZDiĞiDAĞLARMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEREGELiYORDEREToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DÜRÜYEMiNGÜĞÜMLERiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EVREŞEYOLLARIDARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FARKETMEZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GAZOZCUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GELANAYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GEYiKHASANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GÜLALiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GÜMGÜMCAMAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HABERiNOLSUNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HAMAMCITEYZEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HARBiROMANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ILLEDEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IZMiRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KARAALiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KASIMPAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KiMGÖRECEKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KIZANCIKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KUDURKUDURToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiMONCUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MAHMUREHANIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MASTiKAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MAViLiMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MUMYAKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MUMSÖNDÜToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ODAYIBOYADIMSARIYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ROMENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ŞAKŞUKAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SENDÜNYALARGÜZELiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SÜPÜRGESiYONCADANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SÜRÜSÜRÜToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
