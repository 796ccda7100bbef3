<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADIBAHTiYARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AGLADIKCAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞLADIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AĞLAMABEBEĞiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYRILIĞINHEDiYESiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEKLEBiZiISTANBULToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENiBULANNEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BUADAMBENiMBABAMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BÜYÜDÜNBEBEĞiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÇiÇEKÇiÇEKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DERSiMDÖRTDAĞIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiDEMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiTMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HANiBENiMGENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KAFAMASIKARGiDERiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UDAĞLARDAKAROLSAYDiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YAKAMOZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OYUNHAVASI2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(256, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 514)
        Me.Panel1.TabIndex = 62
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
        Me.MenuStrip1.Size = New System.Drawing.Size(871, 25)
        Me.MenuStrip1.TabIndex = 61
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ADIBAHTiYARToolStripMenuItem, Me.AGLADIKCAToolStripMenuItem, Me.AĞLADIMToolStripMenuItem, Me.AĞLAMABEBEĞiMToolStripMenuItem, Me.AYRILIĞINHEDiYESiToolStripMenuItem, Me.BEKLEBiZiISTANBULToolStripMenuItem, Me.BENiBULANNEToolStripMenuItem, Me.BUADAMBENiMBABAMToolStripMenuItem, Me.BÜYÜDÜNBEBEĞiMToolStripMenuItem, Me.ÇiÇEKÇiÇEKToolStripMenuItem, Me.DERSiMDÖRTDAĞIToolStripMenuItem, Me.DiDEMToolStripMenuItem, Me.DOToolStripMenuItem, Me.GiTMEToolStripMenuItem, Me.HANiBENiMGENToolStripMenuItem, Me.KAFAMASIKARGiDERiMToolStripMenuItem, Me.UDAĞLARDAKAROLSAYDiMToolStripMenuItem, Me.YAKAMOZToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(155, 21)
        Me.ANKARAToolStripMenuItem.Text = "ÖZGÜN  ( TIKLA OKU )"
        '
        'ADIBAHTiYARToolStripMenuItem
        '
        Me.ADIBAHTiYARToolStripMenuItem.Name = "ADIBAHTiYARToolStripMenuItem"
        Me.ADIBAHTiYARToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ADIBAHTiYARToolStripMenuItem.Text = "ADI BAHTiYAR"
        '
        'AGLADIKCAToolStripMenuItem
        '
        Me.AGLADIKCAToolStripMenuItem.Name = "AGLADIKCAToolStripMenuItem"
        Me.AGLADIKCAToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.AGLADIKCAToolStripMenuItem.Text = "AĞLADIKÇA"
        '
        'AĞLADIMToolStripMenuItem
        '
        Me.AĞLADIMToolStripMenuItem.Name = "AĞLADIMToolStripMenuItem"
        Me.AĞLADIMToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.AĞLADIMToolStripMenuItem.Text = "AĞLADIM"
        '
        'AĞLAMABEBEĞiMToolStripMenuItem
        '
        Me.AĞLAMABEBEĞiMToolStripMenuItem.Name = "AĞLAMABEBEĞiMToolStripMenuItem"
        Me.AĞLAMABEBEĞiMToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.AĞLAMABEBEĞiMToolStripMenuItem.Text = "AĞLAMA BEBEĞiM"
        '
        'AYRILIĞINHEDiYESiToolStripMenuItem
        '
        Me.AYRILIĞINHEDiYESiToolStripMenuItem.Name = "AYRILIĞINHEDiYESiToolStripMenuItem"
        Me.AYRILIĞINHEDiYESiToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.AYRILIĞINHEDiYESiToolStripMenuItem.Text = "AYRILIĞIN HEDiYESi"
        '
        'BEKLEBiZiISTANBULToolStripMenuItem
        '
        Me.BEKLEBiZiISTANBULToolStripMenuItem.Name = "BEKLEBiZiISTANBULToolStripMenuItem"
        Me.BEKLEBiZiISTANBULToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.BEKLEBiZiISTANBULToolStripMenuItem.Text = "BEKLE BiZi iSTANBUL"
        '
        'BENiBULANNEToolStripMenuItem
        '
        Me.BENiBULANNEToolStripMenuItem.Name = "BENiBULANNEToolStripMenuItem"
        Me.BENiBULANNEToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.BENiBULANNEToolStripMenuItem.Text = "BENi BUL ANNE"
        '
        'BUADAMBENiMBABAMToolStripMenuItem
        '
        Me.BUADAMBENiMBABAMToolStripMenuItem.Name = "BUADAMBENiMBABAMToolStripMenuItem"
        Me.BUADAMBENiMBABAMToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.BUADAMBENiMBABAMToolStripMenuItem.Text = "BU ADAM BENiM BABAM"
        '
        'BÜYÜDÜNBEBEĞiMToolStripMenuItem
        '
        Me.BÜYÜDÜNBEBEĞiMToolStripMenuItem.Name = "BÜYÜDÜNBEBEĞiMToolStripMenuItem"
        Me.BÜYÜDÜNBEBEĞiMToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.BÜYÜDÜNBEBEĞiMToolStripMenuItem.Text = "BÜYÜDÜN BEBEĞiM"
        '
        'ÇiÇEKÇiÇEKToolStripMenuItem
        '
        Me.ÇiÇEKÇiÇEKToolStripMenuItem.Name = "ÇiÇEKÇiÇEKToolStripMenuItem"
        Me.ÇiÇEKÇiÇEKToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ÇiÇEKÇiÇEKToolStripMenuItem.Text = "ÇiÇEK ÇiÇEK"
        '
        'DERSiMDÖRTDAĞIToolStripMenuItem
        '
        Me.DERSiMDÖRTDAĞIToolStripMenuItem.Name = "DERSiMDÖRTDAĞIToolStripMenuItem"
        Me.DERSiMDÖRTDAĞIToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.DERSiMDÖRTDAĞIToolStripMenuItem.Text = "DERSiM DÖRT DAĞ iÇiNDE"
        '
        'DiDEMToolStripMenuItem
        '
        Me.DiDEMToolStripMenuItem.Name = "DiDEMToolStripMenuItem"
        Me.DiDEMToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.DiDEMToolStripMenuItem.Text = "DiDEM"
        '
        'DOToolStripMenuItem
        '
        Me.DOToolStripMenuItem.Name = "DOToolStripMenuItem"
        Me.DOToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.DOToolStripMenuItem.Text = "DOĞUM GÜNÜ"
        '
        'GiTMEToolStripMenuItem
        '
        Me.GiTMEToolStripMenuItem.Name = "GiTMEToolStripMenuItem"
        Me.GiTMEToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.GiTMEToolStripMenuItem.Text = "GiTME"
        '
        'HANiBENiMGENToolStripMenuItem
        '
        Me.HANiBENiMGENToolStripMenuItem.Name = "HANiBENiMGENToolStripMenuItem"
        Me.HANiBENiMGENToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.HANiBENiMGENToolStripMenuItem.Text = "HANi BENiM GENÇLiĞiM NERDE"
        '
        'KAFAMASIKARGiDERiMToolStripMenuItem
        '
        Me.KAFAMASIKARGiDERiMToolStripMenuItem.Name = "KAFAMASIKARGiDERiMToolStripMenuItem"
        Me.KAFAMASIKARGiDERiMToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.KAFAMASIKARGiDERiMToolStripMenuItem.Text = "KAFAMA SIKAR GiDERiM"
        '
        'UDAĞLARDAKAROLSAYDiMToolStripMenuItem
        '
        Me.UDAĞLARDAKAROLSAYDiMToolStripMenuItem.Name = "UDAĞLARDAKAROLSAYDiMToolStripMenuItem"
        Me.UDAĞLARDAKAROLSAYDiMToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.UDAĞLARDAKAROLSAYDiMToolStripMenuItem.Text = "ŞU DAĞLARDA KAR OLSAYDIM"
        '
        'YAKAMOZToolStripMenuItem
        '
        Me.YAKAMOZToolStripMenuItem.Name = "YAKAMOZToolStripMenuItem"
        Me.YAKAMOZToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.YAKAMOZToolStripMenuItem.Text = "YAKAMOZ"
        '
        'OYUNHAVASI2ToolStripMenuItem
        '
        Me.OYUNHAVASI2ToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.OYUNHAVASI2ToolStripMenuItem.Name = "OYUNHAVASI2ToolStripMenuItem"
        Me.OYUNHAVASI2ToolStripMenuItem.Size = New System.Drawing.Size(22, 21)
        Me.OYUNHAVASI2ToolStripMenuItem.Text = " "
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 63
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-3, 549)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "Powered by Deniz Örnekoğlu  "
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
        Me.Button20.TabIndex = 60
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(871, 571)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form12"
        Me.Text = "ÖZGÜN"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ANKARAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OYUNHAVASI2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents ADIBAHTiYARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AGLADIKCAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AĞLADIMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AĞLAMABEBEĞiMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AYRILIĞINHEDiYESiToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BEKLEBiZiISTANBULToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BENiBULANNEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BUADAMBENiMBABAMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BÜYÜDÜNBEBEĞiMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÇiÇEKÇiÇEKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DERSiMDÖRTDAĞIToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiDEMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GiTMEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HANiBENiMGENToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KAFAMASIKARGiDERiMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UDAĞLARDAKAROLSAYDiMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YAKAMOZToolStripMenuItem As ToolStripMenuItem
End Class
