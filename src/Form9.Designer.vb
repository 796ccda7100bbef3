<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form9))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ABLANKURBANOLSUNSANAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYVANINIRiSiNEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BENDEÖZLEDIMBENDEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BEYAZGÜLKIRMIZIGÜLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BÜYÜKCEViZiNDiBiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÇiLEBÜLBÜLÜMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DÖNMELiSiNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ELiNiSALLASANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FESUBANALLAHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GECELERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GÜLDÖKTÜMYOLLARINAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GÜLÜMBENiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.PictureBox1.Location = New System.Drawing.Point(1, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 57
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(267, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 514)
        Me.Panel1.TabIndex = 56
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
        Me.Button20.Location = New System.Drawing.Point(768, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 55
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANKARAToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(881, 25)
        Me.MenuStrip1.TabIndex = 54
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABLANKURBANOLSUNSANAToolStripMenuItem, Me.AYVANINIRiSiNEToolStripMenuItem, Me.BENDEÖZLEDIMBENDEToolStripMenuItem, Me.BEYAZGÜLKIRMIZIGÜLToolStripMenuItem, Me.BÜYÜKCEViZiNDiBiToolStripMenuItem, Me.ÇiLEBÜLBÜLÜMToolStripMenuItem, Me.DÖNMELiSiNToolStripMenuItem, Me.ELiNiSALLASANToolStripMenuItem, Me.FESUBANALLAHToolStripMenuItem, Me.GECELERToolStripMenuItem, Me.GÜLDÖKTÜMYOLLARINAToolStripMenuItem, Me.GÜLÜMBENiMToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(173, 21)
        Me.ANKARAToolStripMenuItem.Text = "ORYENTAL  ( TIKLA OKU )"
        '
        'ABLANKURBANOLSUNSANAToolStripMenuItem
        '
        Me.ABLANKURBANOLSUNSANAToolStripMenuItem.Name = "ABLANKURBANOLSUNSANAToolStripMenuItem"
        Me.ABLANKURBANOLSUNSANAToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.ABLANKURBANOLSUNSANAToolStripMenuItem.Text = "ABLAN KURBAN OLSUN SANA "
        '
        'AYVANINIRiSiNEToolStripMenuItem
        '
        Me.AYVANINIRiSiNEToolStripMenuItem.Name = "AYVANINIRiSiNEToolStripMenuItem"
        Me.AYVANINIRiSiNEToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.AYVANINIRiSiNEToolStripMenuItem.Text = "AYVANIN iRiSiNE"
        '
        'BENDEÖZLEDIMBENDEToolStripMenuItem
        '
        Me.BENDEÖZLEDIMBENDEToolStripMenuItem.Name = "BENDEÖZLEDIMBENDEToolStripMenuItem"
        Me.BENDEÖZLEDIMBENDEToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.BENDEÖZLEDIMBENDEToolStripMenuItem.Text = "BENDE ÖZLEDIM BENDE"
        '
        'BEYAZGÜLKIRMIZIGÜLToolStripMenuItem
        '
        Me.BEYAZGÜLKIRMIZIGÜLToolStripMenuItem.Name = "BEYAZGÜLKIRMIZIGÜLToolStripMenuItem"
        Me.BEYAZGÜLKIRMIZIGÜLToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.BEYAZGÜLKIRMIZIGÜLToolStripMenuItem.Text = "BEYAZ GÜL  KIRMIZI GÜL"
        '
        'BÜYÜKCEViZiNDiBiToolStripMenuItem
        '
        Me.BÜYÜKCEViZiNDiBiToolStripMenuItem.Name = "BÜYÜKCEViZiNDiBiToolStripMenuItem"
        Me.BÜYÜKCEViZiNDiBiToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.BÜYÜKCEViZiNDiBiToolStripMenuItem.Text = "BÜYÜK CEViZiN DiBi"
        '
        'ÇiLEBÜLBÜLÜMToolStripMenuItem
        '
        Me.ÇiLEBÜLBÜLÜMToolStripMenuItem.Name = "ÇiLEBÜLBÜLÜMToolStripMenuItem"
        Me.ÇiLEBÜLBÜLÜMToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.ÇiLEBÜLBÜLÜMToolStripMenuItem.Text = "ÇiLE BÜLBÜLÜM"
        '
        'DÖNMELiSiNToolStripMenuItem
        '
        Me.DÖNMELiSiNToolStripMenuItem.Name = "DÖNMELiSiNToolStripMenuItem"
        Me.DÖNMELiSiNToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.DÖNMELiSiNToolStripMenuItem.Text = "DÖNMELiSiN"
        '
        'ELiNiSALLASANToolStripMenuItem
        '
        Me.ELiNiSALLASANToolStripMenuItem.Name = "ELiNiSALLASANToolStripMenuItem"
        Me.ELiNiSALLASANToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.ELiNiSALLASANToolStripMenuItem.Text = "ELiNi SALLASAN"
        '
        'FESUBANALLAHToolStripMenuItem
        '
        Me.FESUBANALLAHToolStripMenuItem.Name = "FESUBANALLAHToolStripMenuItem"
        Me.FESUBANALLAHToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.FESUBANALLAHToolStripMenuItem.Text = "FESUBANALLAH"
        '
        'GECELERToolStripMenuItem
        '
        Me.GECELERToolStripMenuItem.Name = "GECELERToolStripMenuItem"
        Me.GECELERToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.GECELERToolStripMenuItem.Text = "GECELER"
        '
        'GÜLDÖKTÜMYOLLARINAToolStripMenuItem
        '
        Me.GÜLDÖKTÜMYOLLARINAToolStripMenuItem.Name = "GÜLDÖKTÜMYOLLARINAToolStripMenuItem"
        Me.GÜLDÖKTÜMYOLLARINAToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.GÜLDÖKTÜMYOLLARINAToolStripMenuItem.Text = "GÜL DÖKTÜM YOLLARINA"
        '
        'GÜLÜMBENiMToolStripMenuItem
        '
        Me.GÜLÜMBENiMToolStripMenuItem.Name = "GÜLÜMBENiMToolStripMenuItem"
        Me.GÜLÜMBENiMToolStripMenuItem.Size = New System.Drawing.Size(263, 22)
        Me.GÜLÜMBENiMToolStripMenuItem.Text = "GÜLÜM BENiM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-2, 545)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Powered by Deniz Kaya  "
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(881, 575)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form9"
        Me.Text = "ORYENTAL"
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
    Friend WithEvents ABLANKURBANOLSUNSANAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYVANINIRiSiNEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BENDEÖZLEDIMBENDEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BEYAZGÜLKIRMIZIGÜLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BÜYÜKCEViZiNDiBiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÇiLEBÜLBÜLÜMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DÖNMELiSiNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ELiNiSALLASANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FESUBANALLAHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GECELERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GÜLDÖKTÜMYOLLARINAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GÜLÜMBENiMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
