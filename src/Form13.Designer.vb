<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABONEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACAiPSiNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACEMiBALIKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACILARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADAVAPURUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADAMOLMAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AFEDERSiNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHBiRJOKERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHBUHAYATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHGECELERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AKDENiZAKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AKŞAMOLDUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ALLADIPULLADIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ALLAHVERSiNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMAYALANIMYOKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMANCEVRiYEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANDIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANSIZINÇEKTiNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARABENiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARABAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARADINMIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARAMASANARAMAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OYUNHAVASI2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.POP2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARNAVUTKALDIRIMIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARTIKSEVMEYECEĞiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AŞKAYÜREKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AŞKIMAŞKIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AŞKIMIZBURAYAKADARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AŞKINKANUNUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ASRINHATASIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATEŞBÖCEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATEŞiNiYOLLABANAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATEŞTEYiMATEŞTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATINBENiDENiZLEREToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYINANMIYORUMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYABENZERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AZARAZARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BARMENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEBEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEKARGEZELiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENiMIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENiMLEOYNAMAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENiUNUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeniUnutmayaÖmrümYeterMiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.Button20.Location = New System.Drawing.Point(750, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 65
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 551)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "Powered by Emre Aydın  "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-8, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(248, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 514)
        Me.Panel1.TabIndex = 67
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
        Me.MenuStrip1.Size = New System.Drawing.Size(861, 25)
        Me.MenuStrip1.TabIndex = 66
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABONEToolStripMenuItem, Me.ACAiPSiNToolStripMenuItem, Me.ACEMiBALIKToolStripMenuItem, Me.ACILARAToolStripMenuItem, Me.ADAVAPURUToolStripMenuItem, Me.ADAMOLMAToolStripMenuItem, Me.AFEDERSiNToolStripMenuItem, Me.AToolStripMenuItem, Me.AHBiRJOKERToolStripMenuItem, Me.AHBUHAYATToolStripMenuItem, Me.AHGECELERToolStripMenuItem, Me.AKDENiZAKToolStripMenuItem, Me.AKŞAMOLDUToolStripMenuItem, Me.ALLADIPULLADIToolStripMenuItem, Me.ALLAHVERSiNToolStripMenuItem, Me.AMAYALANIMYOKToolStripMenuItem, Me.AMANCEVRiYEToolStripMenuItem, Me.ANDIToolStripMenuItem, Me.ANSIZINÇEKTiNToolStripMenuItem, Me.ARABENiToolStripMenuItem, Me.ARABAToolStripMenuItem, Me.ARADINMIToolStripMenuItem, Me.ARAMASANARAMAToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(131, 21)
        Me.ANKARAToolStripMenuItem.Text = "POP ( TIKLA OKU )"
        '
        'ABONEToolStripMenuItem
        '
        Me.ABONEToolStripMenuItem.Name = "ABONEToolStripMenuItem"
        Me.ABONEToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ABONEToolStripMenuItem.Text = "ABONE"
        '
        'ACAiPSiNToolStripMenuItem
        '
        Me.ACAiPSiNToolStripMenuItem.Name = "ACAiPSiNToolStripMenuItem"
        Me.ACAiPSiNToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ACAiPSiNToolStripMenuItem.Text = "ACAiPSiN"
        '
        'ACEMiBALIKToolStripMenuItem
        '
        Me.ACEMiBALIKToolStripMenuItem.Name = "ACEMiBALIKToolStripMenuItem"
        Me.ACEMiBALIKToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ACEMiBALIKToolStripMenuItem.Text = "ZOR DOSTUM"
        '
        'ACILARAToolStripMenuItem
        '
        Me.ACILARAToolStripMenuItem.Name = "ACILARAToolStripMenuItem"
        Me.ACILARAToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ACILARAToolStripMenuItem.Text = "ACILARA  TUTUNMAK"
        '
        'ADAVAPURUToolStripMenuItem
        '
        Me.ADAVAPURUToolStripMenuItem.Name = "ADAVAPURUToolStripMenuItem"
        Me.ADAVAPURUToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ADAVAPURUToolStripMenuItem.Text = "ŞiNANAY"
        '
        'ADAMOLMAToolStripMenuItem
        '
        Me.ADAMOLMAToolStripMenuItem.Name = "ADAMOLMAToolStripMenuItem"
        Me.ADAMOLMAToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ADAMOLMAToolStripMenuItem.Text = "ZENUBE"
        '
        'AFEDERSiNToolStripMenuItem
        '
        Me.AFEDERSiNToolStripMenuItem.Name = "AFEDERSiNToolStripMenuItem"
        Me.AFEDERSiNToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AFEDERSiNToolStripMenuItem.Text = "AFEDERSiN"
        '
        'AToolStripMenuItem
        '
        Me.AToolStripMenuItem.Name = "AToolStripMenuItem"
        Me.AToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AToolStripMenuItem.Text = "AĞZINI YERiM BEN"
        '
        'AHBiRJOKERToolStripMenuItem
        '
        Me.AHBiRJOKERToolStripMenuItem.Name = "AHBiRJOKERToolStripMenuItem"
        Me.AHBiRJOKERToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AHBiRJOKERToolStripMenuItem.Text = "AH BiR JOKER"
        '
        'AHBUHAYATToolStripMenuItem
        '
        Me.AHBUHAYATToolStripMenuItem.Name = "AHBUHAYATToolStripMenuItem"
        Me.AHBUHAYATToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AHBUHAYATToolStripMenuItem.Text = "SEVDAN OLMASA "
        '
        'AHGECELERToolStripMenuItem
        '
        Me.AHGECELERToolStripMenuItem.Name = "AHGECELERToolStripMenuItem"
        Me.AHGECELERToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AHGECELERToolStripMenuItem.Text = "AH GECELER"
        '
        'AKDENiZAKToolStripMenuItem
        '
        Me.AKDENiZAKToolStripMenuItem.Name = "AKDENiZAKToolStripMenuItem"
        Me.AKDENiZAKToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AKDENiZAKToolStripMenuItem.Text = "AKDENiZ AKŞAMLARI"
        '
        'AKŞAMOLDUToolStripMenuItem
        '
        Me.AKŞAMOLDUToolStripMenuItem.Name = "AKŞAMOLDUToolStripMenuItem"
        Me.AKŞAMOLDUToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AKŞAMOLDUToolStripMenuItem.Text = "AKŞAM OLDU"
        '
        'ALLADIPULLADIToolStripMenuItem
        '
        Me.ALLADIPULLADIToolStripMenuItem.Name = "ALLADIPULLADIToolStripMenuItem"
        Me.ALLADIPULLADIToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ALLADIPULLADIToolStripMenuItem.Text = "ALLADI PULLADI"
        '
        'ALLAHVERSiNToolStripMenuItem
        '
        Me.ALLAHVERSiNToolStripMenuItem.Name = "ALLAHVERSiNToolStripMenuItem"
        Me.ALLAHVERSiNToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ALLAHVERSiNToolStripMenuItem.Text = "ALLAH VERSiN"
        '
        'AMAYALANIMYOKToolStripMenuItem
        '
        Me.AMAYALANIMYOKToolStripMenuItem.Name = "AMAYALANIMYOKToolStripMenuItem"
        Me.AMAYALANIMYOKToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AMAYALANIMYOKToolStripMenuItem.Text = "AMA YALANIM YOK"
        '
        'AMANCEVRiYEToolStripMenuItem
        '
        Me.AMANCEVRiYEToolStripMenuItem.Name = "AMANCEVRiYEToolStripMenuItem"
        Me.AMANCEVRiYEToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.AMANCEVRiYEToolStripMenuItem.Text = "CEVRiYE HANIM"
        '
        'ANDIToolStripMenuItem
        '
        Me.ANDIToolStripMenuItem.Name = "ANDIToolStripMenuItem"
        Me.ANDIToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ANDIToolStripMenuItem.Text = "AND iÇELiM"
        '
        'ANSIZINÇEKTiNToolStripMenuItem
        '
        Me.ANSIZINÇEKTiNToolStripMenuItem.Name = "ANSIZINÇEKTiNToolStripMenuItem"
        Me.ANSIZINÇEKTiNToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ANSIZINÇEKTiNToolStripMenuItem.Text = "ANSIZIN ÇEKTiN GiTTiN"
        '
        'ARABENiToolStripMenuItem
        '
        Me.ARABENiToolStripMenuItem.Name = "ARABENiToolStripMenuItem"
        Me.ARABENiToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ARABENiToolStripMenuItem.Text = "ARA BENi"
        '
        'ARABAToolStripMenuItem
        '
        Me.ARABAToolStripMenuItem.Name = "ARABAToolStripMenuItem"
        Me.ARABAToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ARABAToolStripMenuItem.Text = "ARABA"
        '
        'ARADINMIToolStripMenuItem
        '
        Me.ARADINMIToolStripMenuItem.Name = "ARADINMIToolStripMenuItem"
        Me.ARADINMIToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ARADINMIToolStripMenuItem.Text = "ARADINMI"
        '
        'ARAMASANARAMAToolStripMenuItem
        '
        Me.ARAMASANARAMAToolStripMenuItem.Name = "ARAMASANARAMAToolStripMenuItem"
        Me.ARAMASANARAMAToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.ARAMASANARAMAToolStripMenuItem.Text = "ARAMASAN ARAMA "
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
        Me.POP2ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARNAVUTKALDIRIMIToolStripMenuItem, Me.ARTIKSEVMEYECEĞiMToolStripMenuItem, Me.AŞKAYÜREKToolStripMenuItem, Me.AŞKIMAŞKIMToolStripMenuItem, Me.AŞKIMIZBURAYAKADARToolStripMenuItem, Me.AŞKINKANUNUToolStripMenuItem, Me.ASRINHATASIToolStripMenuItem, Me.ATEŞBÖCEToolStripMenuItem, Me.ATEŞiNiYOLLABANAToolStripMenuItem, Me.ATEŞTEYiMATEŞTEToolStripMenuItem, Me.ATINBENiDENiZLEREToolStripMenuItem, Me.AYINANMIYORUMToolStripMenuItem, Me.AYABENZERToolStripMenuItem, Me.AZARAZARToolStripMenuItem, Me.BARMENToolStripMenuItem, Me.BEBEToolStripMenuItem, Me.BEKARGEZELiMToolStripMenuItem, Me.BENiMIToolStripMenuItem, Me.BENiMLEOYNAMAToolStripMenuItem, Me.BENiUNUTToolStripMenuItem, Me.SeniUnutmayaÖmrümYeterMiToolStripMenuItem})
        Me.POP2ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.POP2ToolStripMenuItem.Name = "POP2ToolStripMenuItem"
        Me.POP2ToolStripMenuItem.Size = New System.Drawing.Size(59, 21)
        Me.POP2ToolStripMenuItem.Text = "POP (2)"
        '
        'ARNAVUTKALDIRIMIToolStripMenuItem
        '
        Me.ARNAVUTKALDIRIMIToolStripMenuItem.Name = "ARNAVUTKALDIRIMIToolStripMenuItem"
        Me.ARNAVUTKALDIRIMIToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ARNAVUTKALDIRIMIToolStripMenuItem.Text = "ARNAVUT KALDIRIMI"
        '
        'ARTIKSEVMEYECEĞiMToolStripMenuItem
        '
        Me.ARTIKSEVMEYECEĞiMToolStripMenuItem.Name = "ARTIKSEVMEYECEĞiMToolStripMenuItem"
        Me.ARTIKSEVMEYECEĞiMToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ARTIKSEVMEYECEĞiMToolStripMenuItem.Text = "ARTIK SEVMEYECEĞiM"
        '
        'AŞKAYÜREKToolStripMenuItem
        '
        Me.AŞKAYÜREKToolStripMenuItem.Name = "AŞKAYÜREKToolStripMenuItem"
        Me.AŞKAYÜREKToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AŞKAYÜREKToolStripMenuItem.Text = "AŞKA YÜREK "
        '
        'AŞKIMAŞKIMToolStripMenuItem
        '
        Me.AŞKIMAŞKIMToolStripMenuItem.Name = "AŞKIMAŞKIMToolStripMenuItem"
        Me.AŞKIMAŞKIMToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AŞKIMAŞKIMToolStripMenuItem.Text = "AŞKIM AŞKIM"
        '
        'AŞKIMIZBURAYAKADARToolStripMenuItem
        '
        Me.AŞKIMIZBURAYAKADARToolStripMenuItem.Name = "AŞKIMIZBURAYAKADARToolStripMenuItem"
        Me.AŞKIMIZBURAYAKADARToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AŞKIMIZBURAYAKADARToolStripMenuItem.Text = "AŞKIMIZ BURAYA KADAR"
        '
        'AŞKINKANUNUToolStripMenuItem
        '
        Me.AŞKINKANUNUToolStripMenuItem.Name = "AŞKINKANUNUToolStripMenuItem"
        Me.AŞKINKANUNUToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AŞKINKANUNUToolStripMenuItem.Text = "AŞKIN KANUNU"
        '
        'ASRINHATASIToolStripMenuItem
        '
        Me.ASRINHATASIToolStripMenuItem.Name = "ASRINHATASIToolStripMenuItem"
        Me.ASRINHATASIToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ASRINHATASIToolStripMenuItem.Text = "ASRIN HATASI"
        '
        'ATEŞBÖCEToolStripMenuItem
        '
        Me.ATEŞBÖCEToolStripMenuItem.Name = "ATEŞBÖCEToolStripMenuItem"
        Me.ATEŞBÖCEToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ATEŞBÖCEToolStripMenuItem.Text = "ATEŞ BÖCEĞi"
        '
        'ATEŞiNiYOLLABANAToolStripMenuItem
        '
        Me.ATEŞiNiYOLLABANAToolStripMenuItem.Name = "ATEŞiNiYOLLABANAToolStripMenuItem"
        Me.ATEŞiNiYOLLABANAToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ATEŞiNiYOLLABANAToolStripMenuItem.Text = "ATEŞiNi YOLLA BANA"
        '
        'ATEŞTEYiMATEŞTEToolStripMenuItem
        '
        Me.ATEŞTEYiMATEŞTEToolStripMenuItem.Name = "ATEŞTEYiMATEŞTEToolStripMenuItem"
        Me.ATEŞTEYiMATEŞTEToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ATEŞTEYiMATEŞTEToolStripMenuItem.Text = "ATEŞTEYiM ATEŞTE"
        '
        'ATINBENiDENiZLEREToolStripMenuItem
        '
        Me.ATINBENiDENiZLEREToolStripMenuItem.Name = "ATINBENiDENiZLEREToolStripMenuItem"
        Me.ATINBENiDENiZLEREToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ATINBENiDENiZLEREToolStripMenuItem.Text = "ATIN BENi DENiZLERE"
        '
        'AYINANMIYORUMToolStripMenuItem
        '
        Me.AYINANMIYORUMToolStripMenuItem.Name = "AYINANMIYORUMToolStripMenuItem"
        Me.AYINANMIYORUMToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AYINANMIYORUMToolStripMenuItem.Text = "AY iNANMIYORUM"
        '
        'AYABENZERToolStripMenuItem
        '
        Me.AYABENZERToolStripMenuItem.Name = "AYABENZERToolStripMenuItem"
        Me.AYABENZERToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AYABENZERToolStripMenuItem.Text = "AYA BENZER"
        '
        'AZARAZARToolStripMenuItem
        '
        Me.AZARAZARToolStripMenuItem.Name = "AZARAZARToolStripMenuItem"
        Me.AZARAZARToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AZARAZARToolStripMenuItem.Text = "AZAR AZAR"
        '
        'BARMENToolStripMenuItem
        '
        Me.BARMENToolStripMenuItem.Name = "BARMENToolStripMenuItem"
        Me.BARMENToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.BARMENToolStripMenuItem.Text = "BARMEN"
        '
        'BEBEToolStripMenuItem
        '
        Me.BEBEToolStripMenuItem.Name = "BEBEToolStripMenuItem"
        Me.BEBEToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.BEBEToolStripMenuItem.Text = "BEBEĞiM BENiM"
        '
        'BEKARGEZELiMToolStripMenuItem
        '
        Me.BEKARGEZELiMToolStripMenuItem.Name = "BEKARGEZELiMToolStripMenuItem"
        Me.BEKARGEZELiMToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.BEKARGEZELiMToolStripMenuItem.Text = "BEKAR GEZELiM"
        '
        'BENiMIToolStripMenuItem
        '
        Me.BENiMIToolStripMenuItem.Name = "BENiMIToolStripMenuItem"
        Me.BENiMIToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.BENiMIToolStripMenuItem.Text = "BENiM iÇiN ÜZÜLME"
        '
        'BENiMLEOYNAMAToolStripMenuItem
        '
        Me.BENiMLEOYNAMAToolStripMenuItem.Name = "BENiMLEOYNAMAToolStripMenuItem"
        Me.BENiMLEOYNAMAToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.BENiMLEOYNAMAToolStripMenuItem.Text = "BENiMLE OYNAMA"
        '
        'BENiUNUTToolStripMenuItem
        '
        Me.BENiUNUTToolStripMenuItem.Name = "BENiUNUTToolStripMenuItem"
        Me.BENiUNUTToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.BENiUNUTToolStripMenuItem.Text = "BENi UNUT"
        '
        'SeniUnutmayaÖmrümYeterMiToolStripMenuItem
        '
        Me.SeniUnutmayaÖmrümYeterMiToolStripMenuItem.Name = "SeniUnutmayaÖmrümYeterMiToolStripMenuItem"
        Me.SeniUnutmayaÖmrümYeterMiToolStripMenuItem.Size = New System.Drawing.Size(269, 22)
        Me.SeniUnutmayaÖmrümYeterMiToolStripMenuItem.Text = "SENi UNUTMAYA  ÖMRÜM YETERMi"
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(861, 586)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form13"
        Me.Text = "POP"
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
    Friend WithEvents ABONEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ACAiPSiNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ACEMiBALIKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ACILARAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADAVAPURUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ADAMOLMAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AFEDERSiNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHBiRJOKERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHBUHAYATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHGECELERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AKDENiZAKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AKŞAMOLDUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALLADIPULLADIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ALLAHVERSiNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMAYALANIMYOKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMANCEVRiYEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANDIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANSIZINÇEKTiNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARABENiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARABAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARADINMIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARAMASANARAMAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents POP2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARNAVUTKALDIRIMIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARTIKSEVMEYECEĞiMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AŞKAYÜREKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AŞKIMAŞKIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AŞKIMIZBURAYAKADARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AŞKINKANUNUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ASRINHATASIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATEŞBÖCEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATEŞiNiYOLLABANAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATEŞTEYiMATEŞTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATINBENiDENiZLEREToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYINANMIYORUMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYABENZERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AZARAZARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BARMENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BEBEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BEKARGEZELiMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BENiMIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BENiMLEOYNAMAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BENiUNUTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeniUnutmayaÖmrümYeterMiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
