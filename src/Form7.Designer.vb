<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.KINAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BölemediFelekKuzumUzHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeldiGelinKinasiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YüksekTepelereEvKurmasinlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KINAToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(894, 25)
        Me.MenuStrip1.TabIndex = 50
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'KINAToolStripMenuItem
        '
        Me.KINAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BölemediFelekKuzumUzHToolStripMenuItem, Me.GeldiGelinKinasiToolStripMenuItem, Me.YüksekTepelereEvKurmasinlarToolStripMenuItem})
        Me.KINAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KINAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.KINAToolStripMenuItem.Name = "KINAToolStripMenuItem"
        Me.KINAToolStripMenuItem.Size = New System.Drawing.Size(132, 21)
        Me.KINAToolStripMenuItem.Text = "KINA  ( TIKLA OKU )"
        '
        'BölemediFelekKuzumUzHToolStripMenuItem
        '
        Me.BölemediFelekKuzumUzHToolStripMenuItem.Name = "BölemediFelekKuzumUzHToolStripMenuItem"
        Me.BölemediFelekKuzumUzHToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.BölemediFelekKuzumUzHToolStripMenuItem.Text = "BÖLEMEDi FELEK KUZUM (UZUN HAVA)"
        '
        'GeldiGelinKinasiToolStripMenuItem
        '
        Me.GeldiGelinKinasiToolStripMenuItem.Name = "GeldiGelinKinasiToolStripMenuItem"
        Me.GeldiGelinKinasiToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.GeldiGelinKinasiToolStripMenuItem.Text = "GELDi GELiN KINASI"
        '
        'YüksekTepelereEvKurmasinlarToolStripMenuItem
        '
        Me.YüksekTepelereEvKurmasinlarToolStripMenuItem.Name = "YüksekTepelereEvKurmasinlarToolStripMenuItem"
        Me.YüksekTepelereEvKurmasinlarToolStripMenuItem.Size = New System.Drawing.Size(300, 22)
        Me.YüksekTepelereEvKurmasinlarToolStripMenuItem.Text = "YÜKSEK TEPELERE EV KURMASINLAR"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Crimson
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button20.Location = New System.Drawing.Point(778, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 51
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(278, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 526)
        Me.Panel1.TabIndex = 52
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
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 575)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form7"
        Me.Text = "KINA"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents KINAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BölemediFelekKuzumUzHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeldiGelinKinasiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YüksekTepelereEvKurmasinlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
