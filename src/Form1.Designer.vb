<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxIso = New System.Windows.Forms.TextBox()
        Me.TextBoxWii = New System.Windows.Forms.TextBox()
        Me.ButtonIso = New System.Windows.Forms.Button()
        Me.ButtonWii = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TextBoxOutput = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ButtonUnscramble = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButtonBurn = New System.Windows.Forms.Button()
        Me.ButtonImgBurn = New System.Windows.Forms.Button()
        Me.TextBoxImgBurn = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBoxWbfs = New System.Windows.Forms.TextBox()
        Me.TextBoxIso2 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.TextBoxWbfsOutput = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBoxIso3 = New System.Windows.Forms.TextBox()
        Me.TextBoxWbfs2 = New System.Windows.Forms.TextBox()
        Me.SaveIso2 = New System.Windows.Forms.Button()
        Me.BrowseWbfs = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar3 = New System.Windows.Forms.ProgressBar()
        Me.OutputWbfs2 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Convert2 = New System.Windows.Forms.Button()
        Me.OpenFileDialogWii = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialogIso = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialogBurn = New System.Windows.Forms.OpenFileDialog()
        Me.TimerProgressbar = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialogWbfs = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialogIso = New System.Windows.Forms.OpenFileDialog()
        Me.TimerProgressbar2 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerProgressbar3 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialogWbfs = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(504, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripMenuItem1, Me.toolStripSeparator6, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        '
        'SearchToolStripMenuItem1
        '
        Me.SearchToolStripMenuItem1.Name = "SearchToolStripMenuItem1"
        Me.SearchToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.SearchToolStripMenuItem1.Text = "&Help"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(113, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem1.Text = "&About..."
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.SearchToolStripMenuItem.Text = "&Help"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(113, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Location = New System.Drawing.Point(140, 27)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(364, 545)
        Me.TabControl2.TabIndex = 9
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.TabControl1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(356, 519)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = ".wii"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(293, 503)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Ver. 1.0.2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxIso)
        Me.GroupBox1.Controls.Add(Me.TextBoxWii)
        Me.GroupBox1.Controls.Add(Me.ButtonIso)
        Me.GroupBox1.Controls.Add(Me.ButtonWii)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(333, 98)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input"
        '
        'TextBoxIso
        '
        Me.TextBoxIso.AllowDrop = True
        Me.TextBoxIso.Location = New System.Drawing.Point(18, 58)
        Me.TextBoxIso.Name = "TextBoxIso"
        Me.TextBoxIso.Size = New System.Drawing.Size(228, 20)
        Me.TextBoxIso.TabIndex = 3
        '
        'TextBoxWii
        '
        Me.TextBoxWii.Location = New System.Drawing.Point(18, 22)
        Me.TextBoxWii.Name = "TextBoxWii"
        Me.TextBoxWii.Size = New System.Drawing.Size(228, 20)
        Me.TextBoxWii.TabIndex = 2
        '
        'ButtonIso
        '
        Me.ButtonIso.Location = New System.Drawing.Point(252, 56)
        Me.ButtonIso.Name = "ButtonIso"
        Me.ButtonIso.Size = New System.Drawing.Size(75, 23)
        Me.ButtonIso.TabIndex = 1
        Me.ButtonIso.Text = "Save .iso"
        Me.ButtonIso.UseVisualStyleBackColor = True
        '
        'ButtonWii
        '
        Me.ButtonWii.Location = New System.Drawing.Point(252, 19)
        Me.ButtonWii.Name = "ButtonWii"
        Me.ButtonWii.Size = New System.Drawing.Size(75, 23)
        Me.ButtonWii.TabIndex = 0
        Me.ButtonWii.Text = "Browse .wii"
        Me.ButtonWii.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Controls.Add(Me.TextBoxOutput)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(333, 233)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Output"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(19, 200)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(296, 22)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 5
        '
        'TextBoxOutput
        '
        Me.TextBoxOutput.Location = New System.Drawing.Point(18, 19)
        Me.TextBoxOutput.Multiline = True
        Me.TextBoxOutput.Name = "TextBoxOutput"
        Me.TextBoxOutput.ReadOnly = True
        Me.TextBoxOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxOutput.Size = New System.Drawing.Size(297, 169)
        Me.TextBoxOutput.TabIndex = 4
        Me.TextBoxOutput.Text = resources.GetString("TextBoxOutput.Text")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 346)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(331, 152)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ButtonUnscramble)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(323, 126)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Unscramble"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ButtonUnscramble
        '
        Me.ButtonUnscramble.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnscramble.Location = New System.Drawing.Point(13, 20)
        Me.ButtonUnscramble.Name = "ButtonUnscramble"
        Me.ButtonUnscramble.Size = New System.Drawing.Size(297, 86)
        Me.ButtonUnscramble.TabIndex = 2
        Me.ButtonUnscramble.Text = "Unscramble to ISO"
        Me.ButtonUnscramble.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(226, -16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "|   Ver. 1.0.1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonBurn)
        Me.TabPage2.Controls.Add(Me.ButtonImgBurn)
        Me.TabPage2.Controls.Add(Me.TextBoxImgBurn)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(323, 126)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Burn using ImgBurn"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButtonBurn
        '
        Me.ButtonBurn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBurn.Location = New System.Drawing.Point(13, 56)
        Me.ButtonBurn.Name = "ButtonBurn"
        Me.ButtonBurn.Size = New System.Drawing.Size(297, 50)
        Me.ButtonBurn.TabIndex = 6
        Me.ButtonBurn.Text = "Burn using ImgBurn"
        Me.ButtonBurn.UseVisualStyleBackColor = True
        '
        'ButtonImgBurn
        '
        Me.ButtonImgBurn.Location = New System.Drawing.Point(197, 15)
        Me.ButtonImgBurn.Name = "ButtonImgBurn"
        Me.ButtonImgBurn.Size = New System.Drawing.Size(113, 23)
        Me.ButtonImgBurn.TabIndex = 5
        Me.ButtonImgBurn.Text = "Select ImgBurn.exe"
        Me.ButtonImgBurn.UseVisualStyleBackColor = True
        '
        'TextBoxImgBurn
        '
        Me.TextBoxImgBurn.Location = New System.Drawing.Point(13, 17)
        Me.TextBoxImgBurn.Name = "TextBoxImgBurn"
        Me.TextBoxImgBurn.Size = New System.Drawing.Size(178, 20)
        Me.TextBoxImgBurn.TabIndex = 4
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TabControl3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(356, 519)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = ".wbfs"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Location = New System.Drawing.Point(0, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(353, 513)
        Me.TabControl3.TabIndex = 8
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox3)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(345, 487)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = ".wbfs"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxWbfs)
        Me.GroupBox3.Controls.Add(Me.TextBoxIso2)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(332, 98)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Input"
        '
        'TextBoxWbfs
        '
        Me.TextBoxWbfs.AllowDrop = True
        Me.TextBoxWbfs.Location = New System.Drawing.Point(18, 58)
        Me.TextBoxWbfs.Name = "TextBoxWbfs"
        Me.TextBoxWbfs.Size = New System.Drawing.Size(216, 20)
        Me.TextBoxWbfs.TabIndex = 3
        '
        'TextBoxIso2
        '
        Me.TextBoxIso2.Location = New System.Drawing.Point(18, 22)
        Me.TextBoxIso2.Name = "TextBoxIso2"
        Me.TextBoxIso2.Size = New System.Drawing.Size(216, 20)
        Me.TextBoxIso2.TabIndex = 2
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(240, 56)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(82, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Save .wbfs"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(240, 19)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(82, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Browse .iso"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ProgressBar2)
        Me.GroupBox4.Controls.Add(Me.TextBoxWbfsOutput)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(332, 212)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Output"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(6, 179)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(309, 22)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 5
        '
        'TextBoxWbfsOutput
        '
        Me.TextBoxWbfsOutput.Location = New System.Drawing.Point(6, 19)
        Me.TextBoxWbfsOutput.Multiline = True
        Me.TextBoxWbfsOutput.Name = "TextBoxWbfsOutput"
        Me.TextBoxWbfsOutput.ReadOnly = True
        Me.TextBoxWbfsOutput.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxWbfsOutput.Size = New System.Drawing.Size(309, 154)
        Me.TextBoxWbfsOutput.TabIndex = 4
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button5)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 421)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(332, 63)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Convert"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 16)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(309, 41)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Convert"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(97, 90)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Size Split"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.Text = "Don't Split"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "4GB-32kb"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "2GB-32kb"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton5)
        Me.GroupBox6.Controls.Add(Me.RadioButton4)
        Me.GroupBox6.Controls.Add(Me.RadioButton3)
        Me.GroupBox6.Location = New System.Drawing.Point(109, 107)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(141, 90)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Convert Options"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(6, 65)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton5.TabIndex = 3
        Me.RadioButton5.Text = "1:1 Converting From Iso"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(6, 42)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(123, 17)
        Me.RadioButton4.TabIndex = 2
        Me.RadioButton4.Text = "Only Game Partitions"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(82, 17)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "All Partitions"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox7)
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(345, 487)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = ".iso"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBoxIso3)
        Me.GroupBox7.Controls.Add(Me.TextBoxWbfs2)
        Me.GroupBox7.Controls.Add(Me.SaveIso2)
        Me.GroupBox7.Controls.Add(Me.BrowseWbfs)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(332, 98)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Input"
        '
        'TextBoxIso3
        '
        Me.TextBoxIso3.AllowDrop = True
        Me.TextBoxIso3.Location = New System.Drawing.Point(18, 58)
        Me.TextBoxIso3.Name = "TextBoxIso3"
        Me.TextBoxIso3.Size = New System.Drawing.Size(216, 20)
        Me.TextBoxIso3.TabIndex = 3
        '
        'TextBoxWbfs2
        '
        Me.TextBoxWbfs2.Location = New System.Drawing.Point(18, 22)
        Me.TextBoxWbfs2.Name = "TextBoxWbfs2"
        Me.TextBoxWbfs2.Size = New System.Drawing.Size(216, 20)
        Me.TextBoxWbfs2.TabIndex = 2
        '
        'SaveIso2
        '
        Me.SaveIso2.Location = New System.Drawing.Point(240, 56)
        Me.SaveIso2.Name = "SaveIso2"
        Me.SaveIso2.Size = New System.Drawing.Size(82, 23)
        Me.SaveIso2.TabIndex = 1
        Me.SaveIso2.Text = "Save .iso"
        Me.SaveIso2.UseVisualStyleBackColor = True
        '
        'BrowseWbfs
        '
        Me.BrowseWbfs.Location = New System.Drawing.Point(240, 19)
        Me.BrowseWbfs.Name = "BrowseWbfs"
        Me.BrowseWbfs.Size = New System.Drawing.Size(82, 23)
        Me.BrowseWbfs.TabIndex = 0
        Me.BrowseWbfs.Text = "Browse .wbfs"
        Me.BrowseWbfs.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ProgressBar3)
        Me.GroupBox9.Controls.Add(Me.OutputWbfs2)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 107)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(332, 212)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Output"
        '
        'ProgressBar3
        '
        Me.ProgressBar3.Location = New System.Drawing.Point(6, 179)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(309, 22)
        Me.ProgressBar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar3.TabIndex = 5
        '
        'OutputWbfs2
        '
        Me.OutputWbfs2.Location = New System.Drawing.Point(6, 19)
        Me.OutputWbfs2.Multiline = True
        Me.OutputWbfs2.Name = "OutputWbfs2"
        Me.OutputWbfs2.ReadOnly = True
        Me.OutputWbfs2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.OutputWbfs2.Size = New System.Drawing.Size(309, 154)
        Me.OutputWbfs2.TabIndex = 4
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Convert2)
        Me.GroupBox10.Location = New System.Drawing.Point(7, 325)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(332, 90)
        Me.GroupBox10.TabIndex = 11
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Convert"
        '
        'Convert2
        '
        Me.Convert2.Location = New System.Drawing.Point(6, 16)
        Me.Convert2.Name = "Convert2"
        Me.Convert2.Size = New System.Drawing.Size(309, 60)
        Me.Convert2.TabIndex = 0
        Me.Convert2.Text = "Convert"
        Me.Convert2.UseVisualStyleBackColor = True
        '
        'OpenFileDialogWii
        '
        Me.OpenFileDialogWii.Filter = "(*.wii)|*.wii"
        '
        'SaveFileDialogIso
        '
        Me.SaveFileDialogIso.Filter = "(*.iso)|*.iso"
        '
        'OpenFileDialogBurn
        '
        Me.OpenFileDialogBurn.Filter = "(*.exe)|*.exe"
        '
        'TimerProgressbar
        '
        Me.TimerProgressbar.Interval = 3400
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.unscramblerGUI
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(135, 569)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.Location = New System.Drawing.Point(18, 58)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(228, 20)
        Me.TextBox1.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(18, 22)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(228, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(252, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Save .iso"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(252, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Browse .wii"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialogIso
        '
        Me.OpenFileDialogIso.Filter = "(*.iso)|*.iso"
        '
        'TimerProgressbar2
        '
        Me.TimerProgressbar2.Interval = 1000
        '
        'TimerProgressbar3
        '
        Me.TimerProgressbar3.Interval = 2000
        '
        'OpenFileDialogWbfs
        '
        Me.OpenFileDialogWbfs.Filter = "(*.wbfs)|*.wbfs"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 577)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Wii Unscrambler GUI"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxIso As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWii As System.Windows.Forms.TextBox
    Friend WithEvents ButtonWii As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBoxOutput As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonBurn As System.Windows.Forms.Button
    Friend WithEvents ButtonImgBurn As System.Windows.Forms.Button
    Friend WithEvents TextBoxImgBurn As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialogWii As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialogIso As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialogBurn As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TimerProgressbar As System.Windows.Forms.Timer
    Public WithEvents ButtonIso As System.Windows.Forms.Button
    Public WithEvents ButtonUnscramble As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxWbfs As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIso2 As System.Windows.Forms.TextBox
    Public WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Public WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialogWbfs As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialogIso As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TimerProgressbar2 As System.Windows.Forms.Timer
    Public WithEvents TextBoxWbfsOutput As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxIso3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWbfs2 As System.Windows.Forms.TextBox
    Public WithEvents SaveIso2 As System.Windows.Forms.Button
    Friend WithEvents BrowseWbfs As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Public WithEvents OutputWbfs2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Convert2 As System.Windows.Forms.Button
    Friend WithEvents TimerProgressbar3 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialogWbfs As System.Windows.Forms.OpenFileDialog

End Class
