<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ANKARAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdanaCiftetelliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllahCezaniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtGitsinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AyvaninIrisineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DallamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FosforluCevriyeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HAYDiCiFTETELLiYEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HOPDEBAKiMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.ANKARAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdanaCiftetelliToolStripMenuItem, Me.AllahCezaniToolStripMenuItem, Me.AtGitsinToolStripMenuItem, Me.AyvaninIrisineToolStripMenuItem, Me.DallamToolStripMenuItem, Me.FosforluCevriyeToolStripMenuItem, Me.HAYDiCiFTETELLiYEToolStripMenuItem, Me.HOPDEBAKiMToolStripMenuItem})
        Me.ANKARAToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ANKARAToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ANKARAToolStripMenuItem.Name = "ANKARAToolStripMenuItem"
        Me.ANKARAToolStripMenuItem.Size = New System.Drawing.Size(153, 21)
        Me.ANKARAToolStripMenuItem.Text = "Ciftetelli ( TIKLA OKU )"
        '
        'AdanaCiftetelliToolStripMenuItem
        '
        Me.AdanaCiftetelliToolStripMenuItem.Name = "AdanaCiftetelliToolStripMenuItem"
        Me.AdanaCiftetelliToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AdanaCiftetelliToolStripMenuItem.Text = "ADANA CIFTETELLi"
        '
        'AllahCezaniToolStripMenuItem
        '
        Me.AllahCezaniToolStripMenuItem.Name = "AllahCezaniToolStripMenuItem"
        Me.AllahCezaniToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AllahCezaniToolStripMenuItem.Text = "ALLAH CEZANI"
        '
        'AtGitsinToolStripMenuItem
        '
        Me.AtGitsinToolStripMenuItem.Name = "AtGitsinToolStripMenuItem"
        Me.AtGitsinToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AtGitsinToolStripMenuItem.Text = "AT GiTSiN"
        '
        'AyvaninIrisineToolStripMenuItem
        '
        Me.AyvaninIrisineToolStripMenuItem.Name = "AyvaninIrisineToolStripMenuItem"
        Me.AyvaninIrisineToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.AyvaninIrisineToolStripMenuItem.Text = "AYVANIN iRiSiNE"
        '
        'DallamToolStripMenuItem
        '
        Me.DallamToolStripMenuItem.Name = "DallamToolStripMenuItem"
        Me.DallamToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DallamToolStripMenuItem.Text = "DALLAM"
        '
        'FosforluCevriyeToolStripMenuItem
        '
        Me.FosforluCevriyeToolStripMenuItem.Name = "FosforluCevriyeToolStripMenuItem"
        Me.FosforluCevriyeToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.FosforluCevriyeToolStripMenuItem.Text = "FORSFORLU CEVRiYEM"
        '
        'HAYDiCiFTETELLiYEToolStripMenuItem
        '
        Me.HAYDiCiFTETELLiYEToolStripMenuItem.Name = "HAYDiCiFTETELLiYEToolStripMenuItem"
        Me.HAYDiCiFTETELLiYEToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.HAYDiCiFTETELLiYEToolStripMenuItem.Text = "HAYDi CiFTETELLiYE"
        '
        'HOPDEBAKiMToolStripMenuItem
        '
        Me.HOPDEBAKiMToolStripMenuItem.Name = "HOPDEBAKiMToolStripMenuItem"
        Me.HOPDEBAKiMToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.HOPDEBAKiMToolStripMenuItem.Text = "KADiFEDEN KESESi"
        '
        'Button20
        '
        Me.Button20.AccessibleRole = System.Windows.Forms.AccessibleRole.Sound
        Me.Button20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button20.BackColor = System.Drawing.Color.Crimson
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button20.Location = New System.Drawing.Point(804, 0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(113, 26)
        Me.Button20.TabIndex = 45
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
        Me.Label2.Text = "Powered by Kaan Ersoy  "
        '
        'Form5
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
        Me.Name = "Form5"
        Me.Text = "Ciftetelli"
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
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents AdanaCiftetelliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllahCezaniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtGitsinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyvaninIrisineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DallamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FosforluCevriyeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HAYDiCiFTETELLiYEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HOPDEBAKiMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
