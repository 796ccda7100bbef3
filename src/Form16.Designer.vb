<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form16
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form16))
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABENİMMORÇİÇEĞİMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACILANBIRGÜLGIBIRASTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞLAMADEĞMEZHAYATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞLAMASEVDAMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AGORAMEYHANESiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AHISTANBULAHISTANBULToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AKASYALARAÇARKENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANKARARÜZGARIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANLATAMAMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AŞKIMIZBİRROMANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATKADEHiELiNDENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYIRAMAZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BAGDATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEDDUAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENGELDiMMEYHANECiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENZEMEZKiMSESANAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRCENNETiRBUDÜNYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRDEMETYASEMENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRFiNCANKAHVEOLSANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRIHTiMALDAHAVARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRKADINTANIDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiRSEVGiISTiYORUMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.Button20.Location = New System.Drawing.Point(718, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 80
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 557)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Powered by Deniz Kaya  "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-13, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(227, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 83
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(231, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 514)
        Me.Panel1.TabIndex = 82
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
        Me.MenuStrip1.Size = New System.Drawing.Size(831, 25)
        Me.MenuStrip1.TabIndex = 81
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABENİMMORÇİÇEĞİMToolStripMenuItem, Me.ACILANBIRGÜLGIBIRASTToolStripMenuItem, Me.AĞLAMADEĞMEZHAYATToolStripMenuItem, Me.AĞLAMASEVDAMToolStripMenuItem, Me.AGORAMEYHANESiToolStripMenuItem, Me.AHISTANBULAHISTANBULToolStripMenuItem, Me.AKASYALARAÇARKENToolStripMenuItem, Me.ANIToolStripMenuItem, Me.ANKARARÜZGARIToolStripMenuItem, Me.ANLATAMAMToolStripMenuItem, Me.AŞKIMIZBİRROMANToolStripMenuItem, Me.AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem, Me.ATKADEHiELiNDENToolStripMenuItem, Me.AYIRAMAZToolStripMenuItem, Me.BAGDATToolStripMenuItem, Me.BEDDUAToolStripMenuItem, Me.BENGELDiMMEYHANECiToolStripMenuItem, Me.BENZEMEZKiMSESANAToolStripMenuItem, Me.BiRCENNETiRBUDÜNYAToolStripMenuItem, Me.BiRDEMETYASEMENToolStripMenuItem, Me.BiRFiNCANKAHVEOLSANToolStripMenuItem, Me.BiRIHTiMALDAHAVARToolStripMenuItem, Me.BiRKADINTANIDIMToolStripMenuItem, Me.BiRSEVGiISTiYORUMToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(135, 21)
        Me.ANKARAToolStripMenuItem.Text = "TSM  ( TIKLA OKU )"
        '
        'ABENİMMORÇİÇEĞİMToolStripMenuItem
        '
        Me.ABENİMMORÇİÇEĞİMToolStripMenuItem.Name = "ABENİMMORÇİÇEĞİMToolStripMenuItem"
        Me.ABENİMMORÇİÇEĞİMToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ABENİMMORÇİÇEĞİMToolStripMenuItem.Text = "A BENİM MOR ÇİÇEĞİM"
        '
        'ACILANBIRGÜLGIBIRASTToolStripMenuItem
        '
        Me.ACILANBIRGÜLGIBIRASTToolStripMenuItem.Name = "ACILANBIRGÜLGIBIRASTToolStripMenuItem"
        Me.ACILANBIRGÜLGIBIRASTToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ACILANBIRGÜLGIBIRASTToolStripMenuItem.Text = "AÇILAN BiR GÜL GiBi"
        '
        'AĞLAMADEĞMEZHAYATToolStripMenuItem
        '
        Me.AĞLAMADEĞMEZHAYATToolStripMenuItem.Name = "AĞLAMADEĞMEZHAYATToolStripMenuItem"
        Me.AĞLAMADEĞMEZHAYATToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AĞLAMADEĞMEZHAYATToolStripMenuItem.Text = "AĞLAMA DEĞMEZ HAYAT"
        '
        'AĞLAMASEVDAMToolStripMenuItem
        '
        Me.AĞLAMASEVDAMToolStripMenuItem.Name = "AĞLAMASEVDAMToolStripMenuItem"
        Me.AĞLAMASEVDAMToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AĞLAMASEVDAMToolStripMenuItem.Text = "AĞLAMA SEVDAM"
        '
        'AGORAMEYHANESiToolStripMenuItem
        '
        Me.AGORAMEYHANESiToolStripMenuItem.Name = "AGORAMEYHANESiToolStripMenuItem"
        Me.AGORAMEYHANESiToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AGORAMEYHANESiToolStripMenuItem.Text = "AGORA MEYHANESi"
        '
        'AHISTANBULAHISTANBULToolStripMenuItem
        '
        Me.AHISTANBULAHISTANBULToolStripMenuItem.Name = "AHISTANBULAHISTANBULToolStripMenuItem"
        Me.AHISTANBULAHISTANBULToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AHISTANBULAHISTANBULToolStripMenuItem.Text = "AH ISTANBUL  AH ISTANBUL"
        '
        'AKASYALARAÇARKENToolStripMenuItem
        '
        Me.AKASYALARAÇARKENToolStripMenuItem.Name = "AKASYALARAÇARKENToolStripMenuItem"
        Me.AKASYALARAÇARKENToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AKASYALARAÇARKENToolStripMenuItem.Text = "AKASYALAR AÇARKEN"
        '
        'ANIToolStripMenuItem
        '
        Me.ANIToolStripMenuItem.Name = "ANIToolStripMenuItem"
        Me.ANIToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ANIToolStripMenuItem.Text = "ANI"
        '
        'ANKARARÜZGARIToolStripMenuItem
        '
        Me.ANKARARÜZGARIToolStripMenuItem.Name = "ANKARARÜZGARIToolStripMenuItem"
        Me.ANKARARÜZGARIToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ANKARARÜZGARIToolStripMenuItem.Text = "ANKARA RÜZGARI"
        '
        'ANLATAMAMToolStripMenuItem
        '
        Me.ANLATAMAMToolStripMenuItem.Name = "ANLATAMAMToolStripMenuItem"
        Me.ANLATAMAMToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ANLATAMAMToolStripMenuItem.Text = "ANLATAMAM"
        '
        'AŞKIMIZBİRROMANToolStripMenuItem
        '
        Me.AŞKIMIZBİRROMANToolStripMenuItem.Name = "AŞKIMIZBİRROMANToolStripMenuItem"
        Me.AŞKIMIZBİRROMANToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AŞKIMIZBİRROMANToolStripMenuItem.Text = "AŞKIMIZ BİR ROMAN"
        '
        'AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem
        '
        Me.AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem.Name = "AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem"
        Me.AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem.Text = "AŞKLA BAŞIM HOŞ DEĞİL"
        '
        'ATKADEHiELiNDENToolStripMenuItem
        '
        Me.ATKADEHiELiNDENToolStripMenuItem.Name = "ATKADEHiELiNDENToolStripMenuItem"
        Me.ATKADEHiELiNDENToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ATKADEHiELiNDENToolStripMenuItem.Text = "AT KADEHi ELiNDEN"
        '
        'AYIRAMAZToolStripMenuItem
        '
        Me.AYIRAMAZToolStripMenuItem.Name = "AYIRAMAZToolStripMenuItem"
        Me.AYIRAMAZToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AYIRAMAZToolStripMenuItem.Text = "AYIRAMAZ"
        '
        'BAGDATToolStripMenuItem
        '
        Me.BAGDATToolStripMenuItem.Name = "BAGDATToolStripMenuItem"
        Me.BAGDATToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BAGDATToolStripMenuItem.Text = "BAGDAT"
        '
        'BEDDUAToolStripMenuItem
        '
        Me.BEDDUAToolStripMenuItem.Name = "BEDDUAToolStripMenuItem"
        Me.BEDDUAToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BEDDUAToolStripMenuItem.Text = "BEDDUA"
        '
        'BENGELDiMMEYHANECiToolStripMenuItem
        '
        Me.BENGELDiMMEYHANECiToolStripMenuItem.Name = "BENGELDiMMEYHANECiToolStripMenuItem"
        Me.BENGELDiMMEYHANECiToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BENGELDiMMEYHANECiToolStripMenuItem.Text = "BEN GELDiM MEYHANECi"
        '
        'BENZEMEZKiMSESANAToolStripMenuItem
        '
        Me.BENZEMEZKiMSESANAToolStripMenuItem.Name = "BENZEMEZKiMSESANAToolStripMenuItem"
        Me.BENZEMEZKiMSESANAToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BENZEMEZKiMSESANAToolStripMenuItem.Text = "BENZEMEZ KiMSE SANA"
        '
        'BiRCENNETiRBUDÜNYAToolStripMenuItem
        '
        Me.BiRCENNETiRBUDÜNYAToolStripMenuItem.Name = "BiRCENNETiRBUDÜNYAToolStripMenuItem"
        Me.BiRCENNETiRBUDÜNYAToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BiRCENNETiRBUDÜNYAToolStripMenuItem.Text = "BiR CENNETiR BU DÜNYA"
        '
        'BiRDEMETYASEMENToolStripMenuItem
        '
        Me.BiRDEMETYASEMENToolStripMenuItem.Name = "BiRDEMETYASEMENToolStripMenuItem"
        Me.BiRDEMETYASEMENToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BiRDEMETYASEMENToolStripMenuItem.Text = "BiR DEMET YASEMEN"
        '
        'BiRFiNCANKAHVEOLSANToolStripMenuItem
        '
        Me.BiRFiNCANKAHVEOLSANToolStripMenuItem.Name = "BiRFiNCANKAHVEOLSANToolStripMenuItem"
        Me.BiRFiNCANKAHVEOLSANToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BiRFiNCANKAHVEOLSANToolStripMenuItem.Text = "BiR FiNCAN KAHVE OLSAN"
        '
        'BiRIHTiMALDAHAVARToolStripMenuItem
        '
        Me.BiRIHTiMALDAHAVARToolStripMenuItem.Name = "BiRIHTiMALDAHAVARToolStripMenuItem"
        Me.BiRIHTiMALDAHAVARToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BiRIHTiMALDAHAVARToolStripMenuItem.Text = "BiR iHTiMAL DAHA VAR"
        '
        'BiRKADINTANIDIMToolStripMenuItem
        '
        Me.BiRKADINTANIDIMToolStripMenuItem.Name = "BiRKADINTANIDIMToolStripMenuItem"
        Me.BiRKADINTANIDIMToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BiRKADINTANIDIMToolStripMenuItem.Text = "BiR KADIN TANIDIM"
        '
        'BiRSEVGiISTiYORUMToolStripMenuItem
        '
        Me.BiRSEVGiISTiYORUMToolStripMenuItem.Name = "BiRSEVGiISTiYORUMToolStripMenuItem"
        Me.BiRSEVGiISTiYORUMToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.BiRSEVGiISTiYORUMToolStripMenuItem.Text = "BiR SEVGi iSTiYORUM"
        '
        'OYUNHAVASI2ToolStripMenuItem
        '
        Me.OYUNHAVASI2ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.OYUNHAVASI2ToolStripMenuItem.Name = "OYUNHAVASI2ToolStripMenuItem"
        Me.OYUNHAVASI2ToolStripMenuItem.Size = New System.Drawing.Size(22, 21)
        Me.OYUNHAVASI2ToolStripMenuItem.Text = " "
        '
        'Form16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(831, 587)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form16"
        Me.Text = "TSM"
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
    Friend WithEvents ABENİMMORÇİÇEĞİMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ACILANBIRGÜLGIBIRASTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞLAMADEĞMEZHAYATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AĞLAMASEVDAMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AGORAMEYHANESiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AHISTANBULAHISTANBULToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AKASYALARAÇARKENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANKARARÜZGARIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANLATAMAMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AŞKIMIZBİRROMANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AŞKLABAŞIMHOŞDEĞİLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATKADEHiELiNDENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYIRAMAZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BAGDATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BEDDUAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BENGELDiMMEYHANECiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BENZEMEZKiMSESANAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRCENNETiRBUDÜNYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRDEMETYASEMENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRFiNCANKAHVEOLSANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRIHTiMALDAHAVARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRKADINTANIDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiRSEVGiISTiYORUMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
