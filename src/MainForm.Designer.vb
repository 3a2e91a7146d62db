<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearAllSoundsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearAllButtonLabelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateDesktopShortcutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewEULAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxIntro = New System.Windows.Forms.ComboBox()
        Me.ComboBoxBump = New System.Windows.Forms.ComboBox()
        Me.ComboBoxExit = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxSponsors = New System.Windows.Forms.ComboBox()
        Me.btnPlaySponsors = New System.Windows.Forms.Button()
        Me.btnPlayExit = New System.Windows.Forms.Button()
        Me.btnPlayBump = New System.Windows.Forms.Button()
        Me.btnPlayIntro = New System.Windows.Forms.Button()
        Me.pathCB1 = New System.Windows.Forms.ComboBox()
        Me.HiddenComboBoxes = New System.Windows.Forms.GroupBox()
        Me.pathCBexit = New System.Windows.Forms.ComboBox()
        Me.pathCBsponsors = New System.Windows.Forms.ComboBox()
        Me.pathCBbump = New System.Windows.Forms.ComboBox()
        Me.pathCBintro = New System.Windows.Forms.ComboBox()
        Me.pathCB12 = New System.Windows.Forms.ComboBox()
        Me.pathCB11 = New System.Windows.Forms.ComboBox()
        Me.pathCB10 = New System.Windows.Forms.ComboBox()
        Me.pathCB9 = New System.Windows.Forms.ComboBox()
        Me.pathCB8 = New System.Windows.Forms.ComboBox()
        Me.pathCB7 = New System.Windows.Forms.ComboBox()
        Me.pathCB6 = New System.Windows.Forms.ComboBox()
        Me.pathCB5 = New System.Windows.Forms.ComboBox()
        Me.pathCB4 = New System.Windows.Forms.ComboBox()
        Me.pathCB3 = New System.Windows.Forms.ComboBox()
        Me.pathCB2 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnPlay12 = New System.Windows.Forms.Button()
        Me.btnPlay11 = New System.Windows.Forms.Button()
        Me.btnPlay7 = New System.Windows.Forms.Button()
        Me.btnPlay3 = New System.Windows.Forms.Button()
        Me.btnPlay8 = New System.Windows.Forms.Button()
        Me.btnPlay4 = New System.Windows.Forms.Button()
        Me.btnPlay10 = New System.Windows.Forms.Button()
        Me.btnPlay6 = New System.Windows.Forms.Button()
        Me.btnPlay2 = New System.Windows.Forms.Button()
        Me.btnPlay9 = New System.Windows.Forms.Button()
        Me.btnPlay5 = New System.Windows.Forms.Button()
        Me.btnPlay1 = New System.Windows.Forms.Button()
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.HiddenComboBoxes.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(171, 37)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(375, 140)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        Me.AxWindowsMediaPlayer1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(805, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeToolStripMenuItem, Me.ThemesToolStripMenuItem, Me.OptionsToolStripMenuItem1})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Setup"
        '
        'ThemesToolStripMenuItem
        '
        Me.ThemesToolStripMenuItem.Name = "ThemesToolStripMenuItem"
        Me.ThemesToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.ThemesToolStripMenuItem.Text = "T&hemes"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.OptionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearAllSoundsToolStripMenuItem, Me.ClearAllButtonLabelsToolStripMenuItem, Me.CreateDesktopShortcutToolStripMenuItem})
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(116, 22)
        Me.OptionsToolStripMenuItem1.Text = "&Options"
        '
        'ClearAllSoundsToolStripMenuItem
        '
        Me.ClearAllSoundsToolStripMenuItem.Name = "ClearAllSoundsToolStripMenuItem"
        Me.ClearAllSoundsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ClearAllSoundsToolStripMenuItem.Text = "Clear All Sounds"
        '
        'ClearAllButtonLabelsToolStripMenuItem
        '
        Me.ClearAllButtonLabelsToolStripMenuItem.Name = "ClearAllButtonLabelsToolStripMenuItem"
        Me.ClearAllButtonLabelsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ClearAllButtonLabelsToolStripMenuItem.Text = "Clear All Button Labels"
        '
        'CreateDesktopShortcutToolStripMenuItem
        '
        Me.CreateDesktopShortcutToolStripMenuItem.Name = "CreateDesktopShortcutToolStripMenuItem"
        Me.CreateDesktopShortcutToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CreateDesktopShortcutToolStripMenuItem.Text = "Create Desktop Shortcut"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpFileToolStripMenuItem, Me.toolStripSeparator5, Me.ViewEULAToolStripMenuItem, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem1.Text = "&Info"
        '
        'HelpFileToolStripMenuItem
        '
        Me.HelpFileToolStripMenuItem.Name = "HelpFileToolStripMenuItem"
        Me.HelpFileToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.HelpFileToolStripMenuItem.Text = "&Help File"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(127, 6)
        '
        'ViewEULAToolStripMenuItem
        '
        Me.ViewEULAToolStripMenuItem.Name = "ViewEULAToolStripMenuItem"
        Me.ViewEULAToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ViewEULAToolStripMenuItem.Text = "View EULA"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(127, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(243, 464)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.AllowDrop = True
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(15, 226)
        Me.ComboBox1.MaxDropDownItems = 100
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 5
        '
        'ComboBox2
        '
        Me.ComboBox2.AllowDrop = True
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(151, 226)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox2.TabIndex = 7
        '
        'ComboBox3
        '
        Me.ComboBox3.AllowDrop = True
        Me.ComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox3.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(288, 226)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox3.TabIndex = 9
        '
        'ComboBox4
        '
        Me.ComboBox4.AllowDrop = True
        Me.ComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox4.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(425, 226)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 11
        '
        'ComboBox5
        '
        Me.ComboBox5.AllowDrop = True
        Me.ComboBox5.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox5.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(15, 282)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox5.TabIndex = 13
        '
        'ComboBox6
        '
        Me.ComboBox6.AllowDrop = True
        Me.ComboBox6.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox6.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(151, 282)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox6.TabIndex = 15
        '
        'ComboBox7
        '
        Me.ComboBox7.AllowDrop = True
        Me.ComboBox7.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox7.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(288, 282)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox7.TabIndex = 17
        '
        'ComboBox8
        '
        Me.ComboBox8.AllowDrop = True
        Me.ComboBox8.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox8.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(425, 282)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox8.TabIndex = 19
        '
        'ComboBox9
        '
        Me.ComboBox9.AllowDrop = True
        Me.ComboBox9.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox9.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(15, 338)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox9.TabIndex = 21
        '
        'ComboBox10
        '
        Me.ComboBox10.AllowDrop = True
        Me.ComboBox10.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox10.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(151, 338)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox10.TabIndex = 23
        '
        'ComboBox11
        '
        Me.ComboBox11.AllowDrop = True
        Me.ComboBox11.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox11.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(288, 338)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox11.TabIndex = 25
        '
        'ComboBox12
        '
        Me.ComboBox12.AllowDrop = True
        Me.ComboBox12.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox12.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(425, 338)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox12.TabIndex = 27
        '
        'ComboBoxIntro
        '
        Me.ComboBoxIntro.AllowDrop = True
        Me.ComboBoxIntro.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxIntro.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBoxIntro.FormattingEnabled = True
        Me.ComboBoxIntro.Location = New System.Drawing.Point(6, 46)
        Me.ComboBoxIntro.Name = "ComboBoxIntro"
        Me.ComboBoxIntro.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxIntro.TabIndex = 29
        '
        'ComboBoxBump
        '
        Me.ComboBoxBump.AllowDrop = True
        Me.ComboBoxBump.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBump.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBoxBump.FormattingEnabled = True
        Me.ComboBoxBump.Location = New System.Drawing.Point(136, 46)
        Me.ComboBoxBump.Name = "ComboBoxBump"
        Me.ComboBoxBump.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxBump.TabIndex = 31
        '
        'ComboBoxExit
        '
        Me.ComboBoxExit.AllowDrop = True
        Me.ComboBoxExit.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxExit.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBoxExit.FormattingEnabled = True
        Me.ComboBoxExit.Location = New System.Drawing.Point(404, 46)
        Me.ComboBoxExit.Name = "ComboBoxExit"
        Me.ComboBoxExit.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxExit.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(570, 313)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 17)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "play"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.ComboBoxSponsors)
        Me.GroupBox1.Controls.Add(Me.btnPlaySponsors)
        Me.GroupBox1.Controls.Add(Me.ComboBoxExit)
        Me.GroupBox1.Controls.Add(Me.btnPlayExit)
        Me.GroupBox1.Controls.Add(Me.ComboBoxBump)
        Me.GroupBox1.Controls.Add(Me.btnPlayBump)
        Me.GroupBox1.Controls.Add(Me.ComboBoxIntro)
        Me.GroupBox1.Controls.Add(Me.btnPlayIntro)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox1.Location = New System.Drawing.Point(15, 369)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(531, 84)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        '
        'ComboBoxSponsors
        '
        Me.ComboBoxSponsors.AllowDrop = True
        Me.ComboBoxSponsors.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxSponsors.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBoxSponsors.FormattingEnabled = True
        Me.ComboBoxSponsors.Location = New System.Drawing.Point(273, 46)
        Me.ComboBoxSponsors.Name = "ComboBoxSponsors"
        Me.ComboBoxSponsors.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxSponsors.TabIndex = 35
        '
        'btnPlaySponsors
        '
        Me.btnPlaySponsors.Image = CType(resources.GetObject("btnPlaySponsors.Image"), System.Drawing.Image)
        Me.btnPlaySponsors.Location = New System.Drawing.Point(273, 19)
        Me.btnPlaySponsors.Name = "btnPlaySponsors"
        Me.btnPlaySponsors.Size = New System.Drawing.Size(121, 21)
        Me.btnPlaySponsors.TabIndex = 34
        Me.btnPlaySponsors.Text = "Sponsors"
        Me.btnPlaySponsors.UseVisualStyleBackColor = True
        '
        'btnPlayExit
        '
        Me.btnPlayExit.Image = CType(resources.GetObject("btnPlayExit.Image"), System.Drawing.Image)
        Me.btnPlayExit.Location = New System.Drawing.Point(404, 19)
        Me.btnPlayExit.Name = "btnPlayExit"
        Me.btnPlayExit.Size = New System.Drawing.Size(121, 21)
        Me.btnPlayExit.TabIndex = 32
        Me.btnPlayExit.Text = "Outro"
        Me.btnPlayExit.UseVisualStyleBackColor = True
        '
        'btnPlayBump
        '
        Me.btnPlayBump.Image = CType(resources.GetObject("btnPlayBump.Image"), System.Drawing.Image)
        Me.btnPlayBump.Location = New System.Drawing.Point(136, 19)
        Me.btnPlayBump.Name = "btnPlayBump"
        Me.btnPlayBump.Size = New System.Drawing.Size(121, 21)
        Me.btnPlayBump.TabIndex = 30
        Me.btnPlayBump.Text = "Bump"
        Me.btnPlayBump.UseVisualStyleBackColor = True
        '
        'btnPlayIntro
        '
        Me.btnPlayIntro.Image = CType(resources.GetObject("btnPlayIntro.Image"), System.Drawing.Image)
        Me.btnPlayIntro.Location = New System.Drawing.Point(6, 19)
        Me.btnPlayIntro.Name = "btnPlayIntro"
        Me.btnPlayIntro.Size = New System.Drawing.Size(121, 21)
        Me.btnPlayIntro.TabIndex = 28
        Me.btnPlayIntro.Text = "Intro"
        Me.btnPlayIntro.UseVisualStyleBackColor = True
        '
        'pathCB1
        '
        Me.pathCB1.FormattingEnabled = True
        Me.pathCB1.Location = New System.Drawing.Point(6, 36)
        Me.pathCB1.MaxDropDownItems = 100
        Me.pathCB1.Name = "pathCB1"
        Me.pathCB1.Size = New System.Drawing.Size(105, 21)
        Me.pathCB1.TabIndex = 36
        '
        'HiddenComboBoxes
        '
        Me.HiddenComboBoxes.Controls.Add(Me.pathCBexit)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCBsponsors)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCBbump)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCBintro)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB12)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB11)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB10)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB9)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB8)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB7)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB6)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB5)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB4)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB3)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB2)
        Me.HiddenComboBoxes.Controls.Add(Me.pathCB1)
        Me.HiddenComboBoxes.Location = New System.Drawing.Point(564, 37)
        Me.HiddenComboBoxes.Name = "HiddenComboBoxes"
        Me.HiddenComboBoxes.Size = New System.Drawing.Size(229, 266)
        Me.HiddenComboBoxes.TabIndex = 39
        Me.HiddenComboBoxes.TabStop = False
        Me.HiddenComboBoxes.Text = "Hidden ComboBoxes Hold Path Info For Sound File ComboBoxes"
        Me.HiddenComboBoxes.Visible = False
        '
        'pathCBexit
        '
        Me.pathCBexit.FormattingEnabled = True
        Me.pathCBexit.Location = New System.Drawing.Point(117, 225)
        Me.pathCBexit.MaxDropDownItems = 100
        Me.pathCBexit.Name = "pathCBexit"
        Me.pathCBexit.Size = New System.Drawing.Size(105, 21)
        Me.pathCBexit.TabIndex = 51
        '
        'pathCBsponsors
        '
        Me.pathCBsponsors.FormattingEnabled = True
        Me.pathCBsponsors.Location = New System.Drawing.Point(6, 225)
        Me.pathCBsponsors.MaxDropDownItems = 100
        Me.pathCBsponsors.Name = "pathCBsponsors"
        Me.pathCBsponsors.Size = New System.Drawing.Size(105, 21)
        Me.pathCBsponsors.TabIndex = 50
        '
        'pathCBbump
        '
        Me.pathCBbump.FormattingEnabled = True
        Me.pathCBbump.Location = New System.Drawing.Point(117, 198)
        Me.pathCBbump.MaxDropDownItems = 100
        Me.pathCBbump.Name = "pathCBbump"
        Me.pathCBbump.Size = New System.Drawing.Size(105, 21)
        Me.pathCBbump.TabIndex = 49
        '
        'pathCBintro
        '
        Me.pathCBintro.FormattingEnabled = True
        Me.pathCBintro.Location = New System.Drawing.Point(6, 198)
        Me.pathCBintro.MaxDropDownItems = 100
        Me.pathCBintro.Name = "pathCBintro"
        Me.pathCBintro.Size = New System.Drawing.Size(105, 21)
        Me.pathCBintro.TabIndex = 48
        '
        'pathCB12
        '
        Me.pathCB12.FormattingEnabled = True
        Me.pathCB12.Location = New System.Drawing.Point(117, 171)
        Me.pathCB12.MaxDropDownItems = 100
        Me.pathCB12.Name = "pathCB12"
        Me.pathCB12.Size = New System.Drawing.Size(105, 21)
        Me.pathCB12.TabIndex = 47
        '
        'pathCB11
        '
        Me.pathCB11.FormattingEnabled = True
        Me.pathCB11.Location = New System.Drawing.Point(6, 171)
        Me.pathCB11.MaxDropDownItems = 100
        Me.pathCB11.Name = "pathCB11"
        Me.pathCB11.Size = New System.Drawing.Size(105, 21)
        Me.pathCB11.TabIndex = 46
        '
        'pathCB10
        '
        Me.pathCB10.FormattingEnabled = True
        Me.pathCB10.Location = New System.Drawing.Point(117, 144)
        Me.pathCB10.MaxDropDownItems = 100
        Me.pathCB10.Name = "pathCB10"
        Me.pathCB10.Size = New System.Drawing.Size(105, 21)
        Me.pathCB10.TabIndex = 45
        '
        'pathCB9
        '
        Me.pathCB9.FormattingEnabled = True
        Me.pathCB9.Location = New System.Drawing.Point(6, 144)
        Me.pathCB9.MaxDropDownItems = 100
        Me.pathCB9.Name = "pathCB9"
        Me.pathCB9.Size = New System.Drawing.Size(105, 21)
        Me.pathCB9.TabIndex = 44
        '
        'pathCB8
        '
        Me.pathCB8.FormattingEnabled = True
        Me.pathCB8.Location = New System.Drawing.Point(117, 117)
        Me.pathCB8.MaxDropDownItems = 100
        Me.pathCB8.Name = "pathCB8"
        Me.pathCB8.Size = New System.Drawing.Size(105, 21)
        Me.pathCB8.TabIndex = 43
        '
        'pathCB7
        '
        Me.pathCB7.FormattingEnabled = True
        Me.pathCB7.Location = New System.Drawing.Point(6, 117)
        Me.pathCB7.MaxDropDownItems = 100
        Me.pathCB7.Name = "pathCB7"
        Me.pathCB7.Size = New System.Drawing.Size(105, 21)
        Me.pathCB7.TabIndex = 42
        '
        'pathCB6
        '
        Me.pathCB6.FormattingEnabled = True
        Me.pathCB6.Location = New System.Drawing.Point(117, 90)
        Me.pathCB6.MaxDropDownItems = 100
        Me.pathCB6.Name = "pathCB6"
        Me.pathCB6.Size = New System.Drawing.Size(105, 21)
        Me.pathCB6.TabIndex = 41
        '
        'pathCB5
        '
        Me.pathCB5.FormattingEnabled = True
        Me.pathCB5.Location = New System.Drawing.Point(6, 90)
        Me.pathCB5.MaxDropDownItems = 100
        Me.pathCB5.Name = "pathCB5"
        Me.pathCB5.Size = New System.Drawing.Size(105, 21)
        Me.pathCB5.TabIndex = 40
        '
        'pathCB4
        '
        Me.pathCB4.FormattingEnabled = True
        Me.pathCB4.Location = New System.Drawing.Point(117, 63)
        Me.pathCB4.MaxDropDownItems = 100
        Me.pathCB4.Name = "pathCB4"
        Me.pathCB4.Size = New System.Drawing.Size(105, 21)
        Me.pathCB4.TabIndex = 39
        '
        'pathCB3
        '
        Me.pathCB3.FormattingEnabled = True
        Me.pathCB3.Location = New System.Drawing.Point(6, 63)
        Me.pathCB3.MaxDropDownItems = 100
        Me.pathCB3.Name = "pathCB3"
        Me.pathCB3.Size = New System.Drawing.Size(105, 21)
        Me.pathCB3.TabIndex = 38
        '
        'pathCB2
        '
        Me.pathCB2.FormattingEnabled = True
        Me.pathCB2.Location = New System.Drawing.Point(117, 36)
        Me.pathCB2.MaxDropDownItems = 100
        Me.pathCB2.Name = "pathCB2"
        Me.pathCB2.Size = New System.Drawing.Size(105, 21)
        Me.pathCB2.TabIndex = 37
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(570, 430)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(145, 23)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "Show Hidden Comboboxes"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Silver
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 500)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(805, 22)
        Me.StatusStrip1.TabIndex = 41
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(151, 17)
        Me.ToolStripStatusLabel1.Text = "Total Available Sound Files "
        '
        'btnPlay12
        '
        Me.btnPlay12.Image = CType(resources.GetObject("btnPlay12.Image"), System.Drawing.Image)
        Me.btnPlay12.Location = New System.Drawing.Point(425, 309)
        Me.btnPlay12.Name = "btnPlay12"
        Me.btnPlay12.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay12.TabIndex = 26
        Me.btnPlay12.UseVisualStyleBackColor = True
        '
        'btnPlay11
        '
        Me.btnPlay11.Image = CType(resources.GetObject("btnPlay11.Image"), System.Drawing.Image)
        Me.btnPlay11.Location = New System.Drawing.Point(288, 309)
        Me.btnPlay11.Name = "btnPlay11"
        Me.btnPlay11.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay11.TabIndex = 24
        Me.btnPlay11.UseVisualStyleBackColor = True
        '
        'btnPlay7
        '
        Me.btnPlay7.Image = CType(resources.GetObject("btnPlay7.Image"), System.Drawing.Image)
        Me.btnPlay7.Location = New System.Drawing.Point(288, 253)
        Me.btnPlay7.Name = "btnPlay7"
        Me.btnPlay7.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay7.TabIndex = 22
        Me.btnPlay7.UseVisualStyleBackColor = True
        '
        'btnPlay3
        '
        Me.btnPlay3.Image = CType(resources.GetObject("btnPlay3.Image"), System.Drawing.Image)
        Me.btnPlay3.Location = New System.Drawing.Point(288, 197)
        Me.btnPlay3.Name = "btnPlay3"
        Me.btnPlay3.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay3.TabIndex = 20
        Me.btnPlay3.UseVisualStyleBackColor = True
        '
        'btnPlay8
        '
        Me.btnPlay8.Image = CType(resources.GetObject("btnPlay8.Image"), System.Drawing.Image)
        Me.btnPlay8.Location = New System.Drawing.Point(425, 253)
        Me.btnPlay8.Name = "btnPlay8"
        Me.btnPlay8.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay8.TabIndex = 18
        Me.btnPlay8.UseVisualStyleBackColor = True
        '
        'btnPlay4
        '
        Me.btnPlay4.Image = CType(resources.GetObject("btnPlay4.Image"), System.Drawing.Image)
        Me.btnPlay4.Location = New System.Drawing.Point(425, 197)
        Me.btnPlay4.Name = "btnPlay4"
        Me.btnPlay4.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay4.TabIndex = 16
        Me.btnPlay4.UseVisualStyleBackColor = True
        '
        'btnPlay10
        '
        Me.btnPlay10.Image = CType(resources.GetObject("btnPlay10.Image"), System.Drawing.Image)
        Me.btnPlay10.Location = New System.Drawing.Point(151, 309)
        Me.btnPlay10.Name = "btnPlay10"
        Me.btnPlay10.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay10.TabIndex = 14
        Me.btnPlay10.UseVisualStyleBackColor = True
        '
        'btnPlay6
        '
        Me.btnPlay6.Image = CType(resources.GetObject("btnPlay6.Image"), System.Drawing.Image)
        Me.btnPlay6.Location = New System.Drawing.Point(151, 253)
        Me.btnPlay6.Name = "btnPlay6"
        Me.btnPlay6.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay6.TabIndex = 12
        Me.btnPlay6.UseVisualStyleBackColor = True
        '
        'btnPlay2
        '
        Me.btnPlay2.Image = CType(resources.GetObject("btnPlay2.Image"), System.Drawing.Image)
        Me.btnPlay2.Location = New System.Drawing.Point(151, 197)
        Me.btnPlay2.Name = "btnPlay2"
        Me.btnPlay2.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay2.TabIndex = 10
        Me.btnPlay2.UseVisualStyleBackColor = True
        '
        'btnPlay9
        '
        Me.btnPlay9.Image = CType(resources.GetObject("btnPlay9.Image"), System.Drawing.Image)
        Me.btnPlay9.Location = New System.Drawing.Point(15, 309)
        Me.btnPlay9.Name = "btnPlay9"
        Me.btnPlay9.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay9.TabIndex = 8
        Me.btnPlay9.UseVisualStyleBackColor = True
        '
        'btnPlay5
        '
        Me.btnPlay5.Image = CType(resources.GetObject("btnPlay5.Image"), System.Drawing.Image)
        Me.btnPlay5.Location = New System.Drawing.Point(15, 253)
        Me.btnPlay5.Name = "btnPlay5"
        Me.btnPlay5.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay5.TabIndex = 6
        Me.btnPlay5.UseVisualStyleBackColor = True
        '
        'btnPlay1
        '
        Me.btnPlay1.Image = CType(resources.GetObject("btnPlay1.Image"), System.Drawing.Image)
        Me.btnPlay1.Location = New System.Drawing.Point(15, 197)
        Me.btnPlay1.Name = "btnPlay1"
        Me.btnPlay1.Size = New System.Drawing.Size(121, 21)
        Me.btnPlay1.TabIndex = 0
        Me.btnPlay1.UseVisualStyleBackColor = True
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.Image = My.Resources.Resources.RentaVan
        Me.PictureBoxLogo.Location = New System.Drawing.Point(15, 37)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(141, 138)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxLogo.TabIndex = 3
        Me.PictureBoxLogo.TabStop = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(805, 522)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.HiddenComboBoxes)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox12)
        Me.Controls.Add(Me.btnPlay12)
        Me.Controls.Add(Me.ComboBox11)
        Me.Controls.Add(Me.btnPlay11)
        Me.Controls.Add(Me.ComboBox10)
        Me.Controls.Add(Me.btnPlay7)
        Me.Controls.Add(Me.ComboBox9)
        Me.Controls.Add(Me.btnPlay3)
        Me.Controls.Add(Me.ComboBox8)
        Me.Controls.Add(Me.btnPlay8)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.btnPlay4)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.btnPlay10)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.btnPlay6)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.btnPlay2)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.btnPlay9)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.btnPlay5)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnPlay1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.PictureBoxLogo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RentaVan Soundboard"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.HiddenComboBoxes.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay9 As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay6 As System.Windows.Forms.Button
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay10 As System.Windows.Forms.Button
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay4 As System.Windows.Forms.Button
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay8 As System.Windows.Forms.Button
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay7 As System.Windows.Forms.Button
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay11 As System.Windows.Forms.Button
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlay12 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxIntro As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlayIntro As System.Windows.Forms.Button
    Friend WithEvents ComboBoxBump As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlayBump As System.Windows.Forms.Button
    Friend WithEvents ComboBoxExit As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlayExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxSponsors As System.Windows.Forms.ComboBox
    Friend WithEvents btnPlaySponsors As System.Windows.Forms.Button
    Friend WithEvents ClearAllSoundsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents btnPlay1 As System.Windows.Forms.Button
    Friend WithEvents pathCB1 As System.Windows.Forms.ComboBox
    Friend WithEvents HiddenComboBoxes As System.Windows.Forms.GroupBox
    Friend WithEvents pathCBexit As System.Windows.Forms.ComboBox
    Friend WithEvents pathCBsponsors As System.Windows.Forms.ComboBox
    Friend WithEvents pathCBbump As System.Windows.Forms.ComboBox
    Friend WithEvents pathCBintro As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB12 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB11 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB10 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB9 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB8 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB7 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB6 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB5 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB4 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB3 As System.Windows.Forms.ComboBox
    Friend WithEvents pathCB2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ClearAllButtonLabelsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewEULAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CreateDesktopShortcutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
