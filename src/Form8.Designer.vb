<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BölemediFelekKuzumUzHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeldiGelinKinasiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YüksekTepelereEvKurmasinlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MISIRRIGURUTUNMUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NAZMiYEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NEDEDUNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NiYAZiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NURCANIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OYEMiNEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SUZANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TABANCAMINSAPIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Black
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANKARAToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(894, 25)
        Me.MenuStrip1.TabIndex = 50
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ANKARAToolStripMenuItem
        '
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BölemediFelekKuzumUzHToolStripMenuItem, Me.GeldiGelinKinasiToolStripMenuItem, Me.YüksekTepelereEvKurmasinlarToolStripMenuItem, Me.MISIRRIGURUTUNMUToolStripMenuItem, Me.NAZMiYEToolStripMenuItem, Me.NEDEDUNToolStripMenuItem, Me.NiYAZiToolStripMenuItem, Me.NURCANIMToolStripMenuItem, Me.OYEMiNEToolStripMenuItem, Me.SUZANToolStripMenuItem, Me.TABANCAMINSAPIToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(132, 21)
        Me.ANKARAToolStripMenuItem.Text = "LAZ  ( TIKLA OKU )"
        '
        'BölemediFelekKuzumUzHToolStripMenuItem
        '
        Me.BölemediFelekKuzumUzHToolStripMenuItem.Name = "BölemediFelekKuzumUzHToolStripMenuItem"
        Me.BölemediFelekKuzumUzHToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.BölemediFelekKuzumUzHToolStripMenuItem.Text = "ÇAY ELiNDEN ÖTEYE"
        '
        'GeldiGelinKinasiToolStripMenuItem
        '
        Me.GeldiGelinKinasiToolStripMenuItem.Name = "GeldiGelinKinasiToolStripMenuItem"
        Me.GeldiGelinKinasiToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.GeldiGelinKinasiToolStripMenuItem.Text = "DENDULE"
        '
        'YüksekTepelereEvKurmasinlarToolStripMenuItem
        '
        Me.YüksekTepelereEvKurmasinlarToolStripMenuItem.Name = "YüksekTepelereEvKurmasinlarToolStripMenuItem"
        Me.YüksekTepelereEvKurmasinlarToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.YüksekTepelereEvKurmasinlarToolStripMenuItem.Text = "MACKA YOLLARI TAŞLI"
        '
        'MISIRRIGURUTUNMUToolStripMenuItem
        '
        Me.MISIRRIGURUTUNMUToolStripMenuItem.Name = "MISIRRIGURUTUNMUToolStripMenuItem"
        Me.MISIRRIGURUTUNMUToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.MISIRRIGURUTUNMUToolStripMenuItem.Text = "MISIRRI GURUTTUNMU"
        '
        'NAZMiYEToolStripMenuItem
        '
        Me.NAZMiYEToolStripMenuItem.Name = "NAZMiYEToolStripMenuItem"
        Me.NAZMiYEToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.NAZMiYEToolStripMenuItem.Text = "NAZMiYE"
        '
        'NEDEDUNToolStripMenuItem
        '
        Me.NEDEDUNToolStripMenuItem.Name = "NEDEDUNToolStripMenuItem"
        Me.NEDEDUNToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.NEDEDUNToolStripMenuItem.Text = "NEDEDUN"
        '
        'NiYAZiToolStripMenuItem
        '
        Me.NiYAZiToolStripMenuItem.Name = "NiYAZiToolStripMenuItem"
        Me.NiYAZiToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.NiYAZiToolStripMenuItem.Text = "NiYAZi"
        '
        'NURCANIMToolStripMenuItem
        '
        Me.NURCANIMToolStripMenuItem.Name = "NURCANIMToolStripMenuItem"
        Me.NURCANIMToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.NURCANIMToolStripMenuItem.Text = "NURCANIM"
        '
        'OYEMiNEToolStripMenuItem
        '
        Me.OYEMiNEToolStripMenuItem.Name = "OYEMiNEToolStripMenuItem"
        Me.OYEMiNEToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.OYEMiNEToolStripMenuItem.Text = "OY EMiNE"
        '
        'SUZANToolStripMenuItem
        '
        Me.SUZANToolStripMenuItem.Name = "SUZANToolStripMenuItem"
        Me.SUZANToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.SUZANToolStripMenuItem.Text = "SUZAN"
        '
        'TABANCAMINSAPIToolStripMenuItem
        '
        Me.TABANCAMINSAPIToolStripMenuItem.Name = "TABANCAMINSAPIToolStripMenuItem"
        Me.TABANCAMINSAPIToolStripMenuItem.Size = New System.Drawing.Size(216, 22)
        Me.TABANCAMINSAPIToolStripMenuItem.Text = "TABANCAMIN SAPI"
        '
        'Button20
        '
        Me.Button20.AccessibleRole = System.Windows.Forms.AccessibleRole.Sound
        Me.Button20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button20.BackColor = System.Drawing.Color.Crimson
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button20.Location = New System.Drawing.Point(778, -1)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 51
        Me.Button20.Tag = "Sarki sözleri"
        Me.Button20.Text = "&Programı Kapat"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(238, 513)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 53
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox3)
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 554)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Powered by Ali Demir  "
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(894, 575)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "Form8"
        Me.Text = "LAZ"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ANKARAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BölemediFelekKuzumUzHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeldiGelinKinasiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YüksekTepelereEvKurmasinlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MISIRRIGURUTUNMUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NAZMiYEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NEDEDUNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NiYAZiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NURCANIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OYEMiNEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SUZANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TABANCAMINSAPIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
