<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ALDANDIYARALDANDIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARASDAVURDUMTESTiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ARDAHANINYOLARINDAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ASMAYAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ATABARIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYGiBiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYDiLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BERABERBERABERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BELALIYIMBELALIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENCiFTATIMCiFTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENDEISTEREMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiNGÖLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BUTEPEKUMLUTEPEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaldırKüldürHalayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CANiKOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CARiYARCARiYARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÇekinHalayBaşınıToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-309, -130)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(238, 534)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 43
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(7, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 534)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(286, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 547)
        Me.Panel1.TabIndex = 44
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANKARAToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(917, 25)
        Me.MenuStrip1.TabIndex = 46
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem7, Me.ToolStripMenuItem9, Me.ALDANDIYARALDANDIToolStripMenuItem, Me.ARASDAVURDUMTESTiToolStripMenuItem, Me.ARDAHANINYOLARINDAToolStripMenuItem, Me.ASMAYAToolStripMenuItem, Me.ATABARIToolStripMenuItem, Me.AYGiBiToolStripMenuItem, Me.AYDiLToolStripMenuItem, Me.BERABERBERABERToolStripMenuItem, Me.BELALIYIMBELALIToolStripMenuItem, Me.BENCiFTATIMCiFTToolStripMenuItem, Me.BENDEISTEREMToolStripMenuItem, Me.BiNGÖLToolStripMenuItem, Me.BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem, Me.BUTEPEKUMLUTEPEToolStripMenuItem, Me.BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem, Me.PaldırKüldürHalayToolStripMenuItem, Me.CANiKOToolStripMenuItem, Me.CARiYARCARiYARToolStripMenuItem, Me.ÇekinHalayBaşınıToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(139, 21)
        Me.ANKARAToolStripMenuItem.Text = "Halay ( TIKLA OKU )"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(303, 22)
        Me.ToolStripMenuItem4.Text = "AGRI DAGINDAN UCTUM"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(303, 22)
        Me.ToolStripMenuItem7.Text = "AH LEDE NARE"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(303, 22)
        Me.ToolStripMenuItem9.Text = "AHLATIN"
        '
        'ALDANDIYARALDANDIToolStripMenuItem
        '
        Me.ALDANDIYARALDANDIToolStripMenuItem.Name = "ALDANDIYARALDANDIToolStripMenuItem"
        Me.ALDANDIYARALDANDIToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.ALDANDIYARALDANDIToolStripMenuItem.Text = "ALDANDI YAR ALDANDI"
        '
        'ARASDAVURDUMTESTiToolStripMenuItem
        '
        Me.ARASDAVURDUMTESTiToolStripMenuItem.Name = "ARASDAVURDUMTESTiToolStripMenuItem"
        Me.ARASDAVURDUMTESTiToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.ARASDAVURDUMTESTiToolStripMenuItem.Text = "ARASDA VURDUM TESTi"
        '
        'ARDAHANINYOLARINDAToolStripMenuItem
        '
        Me.ARDAHANINYOLARINDAToolStripMenuItem.Name = "ARDAHANINYOLARINDAToolStripMenuItem"
        Me.ARDAHANINYOLARINDAToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.ARDAHANINYOLARINDAToolStripMenuItem.Text = "ARDAHANIN YOLARINDA"
        '
        'ASMAYAToolStripMenuItem
        '
        Me.ASMAYAToolStripMenuItem.Name = "ASMAYAToolStripMenuItem"
        Me.ASMAYAToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.ASMAYAToolStripMenuItem.Text = "ASMAYA "
        '
        'ATABARIToolStripMenuItem
        '
        Me.ATABARIToolStripMenuItem.Name = "ATABARIToolStripMenuItem"
        Me.ATABARIToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.ATABARIToolStripMenuItem.Text = "ATABARI"
        '
        'AYGiBiToolStripMenuItem
        '
        Me.AYGiBiToolStripMenuItem.Name = "AYGiBiToolStripMenuItem"
        Me.AYGiBiToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.AYGiBiToolStripMenuItem.Text = "AY GiBi"
        '
        'AYDiLToolStripMenuItem
        '
        Me.AYDiLToolStripMenuItem.Name = "AYDiLToolStripMenuItem"
        Me.AYDiLToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.AYDiLToolStripMenuItem.Text = "AYDiL"
        '
        'BERABERBERABERToolStripMenuItem
        '
        Me.BERABERBERABERToolStripMenuItem.Name = "BERABERBERABERToolStripMenuItem"
        Me.BERABERBERABERToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BERABERBERABERToolStripMenuItem.Text = "BERABER BERABER"
        '
        'BELALIYIMBELALIToolStripMenuItem
        '
        Me.BELALIYIMBELALIToolStripMenuItem.Name = "BELALIYIMBELALIToolStripMenuItem"
        Me.BELALIYIMBELALIToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BELALIYIMBELALIToolStripMenuItem.Text = "BELALIYIM BELALI"
        '
        'BENCiFTATIMCiFTToolStripMenuItem
        '
        Me.BENCiFTATIMCiFTToolStripMenuItem.Name = "BENCiFTATIMCiFTToolStripMenuItem"
        Me.BENCiFTATIMCiFTToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BENCiFTATIMCiFTToolStripMenuItem.Text = "BEN CiFT ATIM  "
        '
        'BENDEISTEREMToolStripMenuItem
        '
        Me.BENDEISTEREMToolStripMenuItem.Name = "BENDEISTEREMToolStripMenuItem"
        Me.BENDEISTEREMToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BENDEISTEREMToolStripMenuItem.Text = "BENDE  iSTEREM"
        '
        'BiNGÖLToolStripMenuItem
        '
        Me.BiNGÖLToolStripMenuItem.Name = "BiNGÖLToolStripMenuItem"
        Me.BiNGÖLToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BiNGÖLToolStripMenuItem.Text = "BiNGÖL DÖRT DAG iCiNDE"
        '
        'BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem
        '
        Me.BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem.Name = "BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem"
        Me.BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem.Text = "BITLISIN ÖNÜNDE HANIM EY LEY LEY"
        '
        'BUTEPEKUMLUTEPEToolStripMenuItem
        '
        Me.BUTEPEKUMLUTEPEToolStripMenuItem.Name = "BUTEPEKUMLUTEPEToolStripMenuItem"
        Me.BUTEPEKUMLUTEPEToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BUTEPEKUMLUTEPEToolStripMenuItem.Text = "BU TEPE KUMLU TEPE"
        '
        'BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem
        '
        Me.BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem.Name = "BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem"
        Me.BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem.Text = "BÜYÜK CEVIZIN DIBI_4.4 Halay"
        '
        'PaldırKüldürHalayToolStripMenuItem
        '
        Me.PaldırKüldürHalayToolStripMenuItem.Name = "PaldırKüldürHalayToolStripMenuItem"
        Me.PaldırKüldürHalayToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.PaldırKüldürHalayToolStripMenuItem.Text = "CANEY  CANEY"
        '
        'CANiKOToolStripMenuItem
        '
        Me.CANiKOToolStripMenuItem.Name = "CANiKOToolStripMenuItem"
        Me.CANiKOToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.CANiKOToolStripMenuItem.Text = "CANiKO"
        '
        'CARiYARCARiYARToolStripMenuItem
        '
        Me.CARiYARCARiYARToolStripMenuItem.Name = "CARiYARCARiYARToolStripMenuItem"
        Me.CARiYARCARiYARToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.CARiYARCARiYARToolStripMenuItem.Text = "CARiYAR CARi YAR"
        '
        'ÇekinHalayBaşınıToolStripMenuItem
        '
        Me.ÇekinHalayBaşınıToolStripMenuItem.Name = "ÇekinHalayBaşınıToolStripMenuItem"
        Me.ÇekinHalayBaşınıToolStripMenuItem.Size = New System.Drawing.Size(303, 22)
        Me.ÇekinHalayBaşınıToolStripMenuItem.Text = "ÇEKiN HALAY BAŞINI"
        '
        'Button20
        '
        Me.Button20.AccessibleRole = System.Windows.Forms.AccessibleRole.Sound
        Me.Button20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button20.BackColor = System.Drawing.Color.Crimson
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button20.Location = New System.Drawing.Point(804, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 44
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 572)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Powered by Kerem Aksoy  "
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(917, 591)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form6"
        Me.Text = "Halay"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ANKARAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents ALDANDIYARALDANDIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARASDAVURDUMTESTiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ARDAHANINYOLARINDAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ASMAYAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ATABARIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYGiBiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYDiLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BERABERBERABERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BELALIYIMBELALIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BENCiFTATIMCiFTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BENDEISTEREMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiNGÖLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BITLISINÖNÜNDEHANIMEYLEYLEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BUTEPEKUMLUTEPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BÜYÜKCEVIZINDIBI44HalayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaldırKüldürHalayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CANiKOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CARiYARCARiYARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇekinHalayBaşınıToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
