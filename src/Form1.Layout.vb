Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me.Roll = New System.Windows.Forms.Button
		Me.die1 = New System.Windows.Forms.PictureBox
		Me.die2 = New System.Windows.Forms.PictureBox
		Me.die3 = New System.Windows.Forms.PictureBox
		Me.die4 = New System.Windows.Forms.PictureBox
		Me.die5 = New System.Windows.Forms.PictureBox
		Me.hold1 = New System.Windows.Forms.PictureBox
		Me.hold2 = New System.Windows.Forms.PictureBox
		Me.hold3 = New System.Windows.Forms.PictureBox
		Me.hold4 = New System.Windows.Forms.PictureBox
		Me.hold5 = New System.Windows.Forms.PictureBox
		Me.Label51 = New System.Windows.Forms.Label
		Me.count = New System.Windows.Forms.Label
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SoundToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.JeopardyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.SoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.NoSoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AlwaysOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DeleteScoreFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
		Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.NameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.namebox = New System.Windows.Forms.ToolStripTextBox
		Me.ChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.PresetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.FenmenixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ElsavexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.DorranorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Player4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
		Me.FenmenixToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ElsavexToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.DorranorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
		Me.OtherApplicationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ClockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ShowTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.TextEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.LockAllMenusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.Button3 = New System.Windows.Forms.Button
		Me.Button4 = New System.Windows.Forms.Button
		Me.Button5 = New System.Windows.Forms.Button
		Me.Button6 = New System.Windows.Forms.Button
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.TOPSCORE = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.LabelSub = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.ones = New System.Windows.Forms.Label
		Me.twos = New System.Windows.Forms.Label
		Me.threes = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.fours = New System.Windows.Forms.Label
		Me.fives = New System.Windows.Forms.Label
		Me.sixes = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.Button7 = New System.Windows.Forms.Button
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.ButtonBonusY = New System.Windows.Forms.Button
		Me.Label3K = New System.Windows.Forms.Label
		Me.ButtonCh = New System.Windows.Forms.Button
		Me.BOTTOMSCORE = New System.Windows.Forms.Label
		Me.LabelBonusY = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.ButtonY = New System.Windows.Forms.Button
		Me.ButtonLg = New System.Windows.Forms.Button
		Me.ButtonSm = New System.Windows.Forms.Button
		Me.ButtonFull = New System.Windows.Forms.Button
		Me.LabelCh = New System.Windows.Forms.Label
		Me.Button4K = New System.Windows.Forms.Button
		Me.LabelY = New System.Windows.Forms.Label
		Me.Button3K = New System.Windows.Forms.Button
		Me.LabelLg = New System.Windows.Forms.Label
		Me.Label4K = New System.Windows.Forms.Label
		Me.LabelSm = New System.Windows.Forms.Label
		Me.LabelFull = New System.Windows.Forms.Label
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.GrandTotal = New System.Windows.Forms.Label
		Me.TotalBottom = New System.Windows.Forms.Label
		Me.TotalTop = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.Delete = New System.Windows.Forms.Button
		Me.recent = New System.Windows.Forms.TextBox
		Me.Label19 = New System.Windows.Forms.Label
		Me.Minute = New System.Windows.Forms.Label
		Me.Second = New System.Windows.Forms.Label
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.SaveScoreFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
		Me.ImageBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		CType(Me.die1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.die2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.die3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.die4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.die5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.hold1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.hold2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.hold3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.hold4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.hold5, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MenuStrip1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.SuspendLayout()
		'
		'Roll
		'
		Me.Roll.Location = New System.Drawing.Point(16, 40)
		Me.Roll.Name = "Roll"
		Me.Roll.Size = New System.Drawing.Size(75, 33)
		Me.Roll.TabIndex = 0
		Me.Roll.Text = "Roll Dice"
		Me.Roll.UseVisualStyleBackColor = True
		'
		'die1
		'
		Me.die1.Cursor = System.Windows.Forms.Cursors.Hand
		Me.die1.Image = CType(resources.GetObject("die1.Image"), System.Drawing.Image)
		Me.die1.Location = New System.Drawing.Point(112, 40)
		Me.die1.Name = "die1"
		Me.die1.Size = New System.Drawing.Size(33, 33)
		Me.die1.TabIndex = 1
		Me.die1.TabStop = False
		'
		'die2
		'
		Me.die2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.die2.Image = CType(resources.GetObject("die2.Image"), System.Drawing.Image)
		Me.die2.Location = New System.Drawing.Point(160, 40)
		Me.die2.Name = "die2"
		Me.die2.Size = New System.Drawing.Size(33, 33)
		Me.die2.TabIndex = 1
		Me.die2.TabStop = False
		'
		'die3
		'
		Me.die3.Cursor = System.Windows.Forms.Cursors.Hand
		Me.die3.Image = CType(resources.GetObject("die3.Image"), System.Drawing.Image)
		Me.die3.Location = New System.Drawing.Point(208, 40)
		Me.die3.Name = "die3"
		Me.die3.Size = New System.Drawing.Size(33, 33)
		Me.die3.TabIndex = 1
		Me.die3.TabStop = False
		'
		'die4
		'
		Me.die4.Cursor = System.Windows.Forms.Cursors.Hand
		Me.die4.Image = CType(resources.GetObject("die4.Image"), System.Drawing.Image)
		Me.die4.Location = New System.Drawing.Point(256, 40)
		Me.die4.Name = "die4"
		Me.die4.Size = New System.Drawing.Size(33, 33)
		Me.die4.TabIndex = 1
		Me.die4.TabStop = False
		'
		'die5
		'
		Me.die5.Cursor = System.Windows.Forms.Cursors.Hand
		Me.die5.Image = CType(resources.GetObject("die5.Image"), System.Drawing.Image)
		Me.die5.Location = New System.Drawing.Point(304, 40)
		Me.die5.Name = "die5"
		Me.die5.Size = New System.Drawing.Size(33, 33)
		Me.die5.TabIndex = 1
		Me.die5.TabStop = False
		'
		'hold1
		'
		Me.hold1.Image = CType(resources.GetObject("hold1.Image"), System.Drawing.Image)
		Me.hold1.Location = New System.Drawing.Point(112, 80)
		Me.hold1.Name = "hold1"
		Me.hold1.Size = New System.Drawing.Size(33, 13)
		Me.hold1.TabIndex = 2
		Me.hold1.TabStop = False
		Me.hold1.Visible = False
		'
		'hold2
		'
		Me.hold2.Image = CType(resources.GetObject("hold2.Image"), System.Drawing.Image)
		Me.hold2.Location = New System.Drawing.Point(160, 80)
		Me.hold2.Name = "hold2"
		Me.hold2.Size = New System.Drawing.Size(33, 13)
		Me.hold2.TabIndex = 2
		Me.hold2.TabStop = False
		Me.hold2.Visible = False
		'
		'hold3
		'
		Me.hold3.Image = CType(resources.GetObject("hold3.Image"), System.Drawing.Image)
		Me.hold3.Location = New System.Drawing.Point(208, 80)
		Me.hold3.Name = "hold3"
		Me.hold3.Size = New System.Drawing.Size(33, 13)
		Me.hold3.TabIndex = 2
		Me.hold3.TabStop = False
		Me.hold3.Visible = False
		'
		'hold4
		'
		Me.hold4.Image = CType(resources.GetObject("hold4.Image"), System.Drawing.Image)
		Me.hold4.Location = New System.Drawing.Point(256, 80)
		Me.hold4.Name = "hold4"
		Me.hold4.Size = New System.Drawing.Size(33, 13)
		Me.hold4.TabIndex = 2
		Me.hold4.TabStop = False
		Me.hold4.Visible = False
		'
		'hold5
		'
		Me.hold5.Image = CType(resources.GetObject("hold5.Image"), System.Drawing.Image)
		Me.hold5.Location = New System.Drawing.Point(304, 80)
		Me.hold5.Name = "hold5"
		Me.hold5.Size = New System.Drawing.Size(33, 13)
		Me.hold5.TabIndex = 2
		Me.hold5.TabStop = False
		Me.hold5.Visible = False
		'
		'Label51
		'
		Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label51.Location = New System.Drawing.Point(368, 48)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(96, 32)
		Me.Label51.TabIndex = 3
		Me.Label51.Text = "Roll:"
		'
		'count
		'
		Me.count.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.count.Location = New System.Drawing.Point(432, 48)
		Me.count.Name = "count"
		Me.count.Size = New System.Drawing.Size(32, 32)
		Me.count.TabIndex = 4
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.NameToolStripMenuItem, Me.OtherApplicationsToolStripMenuItem, Me.LockAllMenusToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(528, 24)
		Me.MenuStrip1.TabIndex = 5
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'MenuToolStripMenuItem
		'
		Me.MenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoundToolStripMenuItem1, Me.AlwaysOnTopToolStripMenuItem, Me.ResetToolStripMenuItem, Me.ToolStripMenuItem3, Me.SaveScoreFileToolStripMenuItem, Me.DeleteScoreFileToolStripMenuItem, Me.ToolStripMenuItem2, Me.QuitToolStripMenuItem})
		Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
		Me.MenuToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
		Me.MenuToolStripMenuItem.Text = "&Main"
		'
		'SoundToolStripMenuItem1
		'
		Me.SoundToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JeopardyToolStripMenuItem, Me.SoundToolStripMenuItem, Me.NoSoundToolStripMenuItem})
		Me.SoundToolStripMenuItem1.Name = "SoundToolStripMenuItem1"
		Me.SoundToolStripMenuItem1.Size = New System.Drawing.Size(198, 22)
		Me.SoundToolStripMenuItem1.Text = "&Sound"
		'
		'JeopardyToolStripMenuItem
		'
		Me.JeopardyToolStripMenuItem.Name = "JeopardyToolStripMenuItem"
		Me.JeopardyToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
		Me.JeopardyToolStripMenuItem.Text = "&Jeopardy"
		'
		'SoundToolStripMenuItem
		'
		Me.SoundToolStripMenuItem.Checked = True
		Me.SoundToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
		Me.SoundToolStripMenuItem.Name = "SoundToolStripMenuItem"
		Me.SoundToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
		Me.SoundToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
		Me.SoundToolStripMenuItem.Text = "&Dice Roll"
		'
		'NoSoundToolStripMenuItem
		'
		Me.NoSoundToolStripMenuItem.Name = "NoSoundToolStripMenuItem"
		Me.NoSoundToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
		Me.NoSoundToolStripMenuItem.Text = "&No Sound"
		'
		'AlwaysOnTopToolStripMenuItem
		'
		Me.AlwaysOnTopToolStripMenuItem.Name = "AlwaysOnTopToolStripMenuItem"
		Me.AlwaysOnTopToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
		Me.AlwaysOnTopToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
		Me.AlwaysOnTopToolStripMenuItem.Text = "Always on &Top"
		'
		'DeleteScoreFileToolStripMenuItem
		'
		Me.DeleteScoreFileToolStripMenuItem.Name = "DeleteScoreFileToolStripMenuItem"
		Me.DeleteScoreFileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
		Me.DeleteScoreFileToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
		Me.DeleteScoreFileToolStripMenuItem.Text = "&Delete Score File"
		'
		'ToolStripMenuItem2
		'
		Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
		Me.ToolStripMenuItem2.Size = New System.Drawing.Size(195, 6)
		'
		'ResetToolStripMenuItem
		'
		Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
		Me.ResetToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
		Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
		Me.ResetToolStripMenuItem.Text = "&Reset"
		'
		'QuitToolStripMenuItem
		'
		Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
		Me.QuitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
		Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
		Me.QuitToolStripMenuItem.Text = "&Quit"
		'
		'NameToolStripMenuItem
		'
		Me.NameToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.namebox, Me.ChangeToolStripMenuItem, Me.PresetToolStripMenuItem})
		Me.NameToolStripMenuItem.Name = "NameToolStripMenuItem"
		Me.NameToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
		Me.NameToolStripMenuItem.Text = "&Name"
		'
		'namebox
		'
		Me.namebox.Name = "namebox"
		Me.namebox.ReadOnly = True
		Me.namebox.Size = New System.Drawing.Size(100, 20)
		Me.namebox.Text = "NoName"
		'
		'ChangeToolStripMenuItem
		'
		Me.ChangeToolStripMenuItem.Name = "ChangeToolStripMenuItem"
		Me.ChangeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
		Me.ChangeToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
		Me.ChangeToolStripMenuItem.Text = "&Change"
		'
		'PresetToolStripMenuItem
		'
		Me.PresetToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FenmenixToolStripMenuItem, Me.ElsavexToolStripMenuItem, Me.DorranorToolStripMenuItem, Me.Player4ToolStripMenuItem, Me.ToolStripMenuItem1, Me.FenmenixToolStripMenuItem1, Me.ElsavexToolStripMenuItem1, Me.DorranorToolStripMenuItem1, Me.ToolStripMenuItem4})
		Me.PresetToolStripMenuItem.Name = "PresetToolStripMenuItem"
		Me.PresetToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
		Me.PresetToolStripMenuItem.Text = "&Preset"
		'
		'FenmenixToolStripMenuItem
		'
		Me.FenmenixToolStripMenuItem.Name = "FenmenixToolStripMenuItem"
		Me.FenmenixToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
		Me.FenmenixToolStripMenuItem.Text = "Player &1"
		'
		'ElsavexToolStripMenuItem
		'
		Me.ElsavexToolStripMenuItem.Name = "ElsavexToolStripMenuItem"
		Me.ElsavexToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
		Me.ElsavexToolStripMenuItem.Text = "Player &2"
		'
		'DorranorToolStripMenuItem
		'
		Me.DorranorToolStripMenuItem.Name = "DorranorToolStripMenuItem"
		Me.DorranorToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
		Me.DorranorToolStripMenuItem.Text = "Player &3"
		'
		'Player4ToolStripMenuItem
		'
		Me.Player4ToolStripMenuItem.Name = "Player4ToolStripMenuItem"
		Me.Player4ToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
		Me.Player4ToolStripMenuItem.Text = "Player &4"
		'
		'ToolStripMenuItem1
		'
		Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
		Me.ToolStripMenuItem1.Size = New System.Drawing.Size(116, 6)
		'
		'FenmenixToolStripMenuItem1
		'
		Me.FenmenixToolStripMenuItem1.Name = "FenmenixToolStripMenuItem1"
		Me.FenmenixToolStripMenuItem1.Size = New System.Drawing.Size(119, 22)
		Me.FenmenixToolStripMenuItem1.Text = "&Sam"
		'
		'ElsavexToolStripMenuItem1
		'
		Me.ElsavexToolStripMenuItem1.Name = "ElsavexToolStripMenuItem1"
		Me.ElsavexToolStripMenuItem1.Size = New System.Drawing.Size(119, 22)
		Me.ElsavexToolStripMenuItem1.Text = "&Jordan"
		'
		'DorranorToolStripMenuItem1
		'
		Me.DorranorToolStripMenuItem1.Name = "DorranorToolStripMenuItem1"
		Me.DorranorToolStripMenuItem1.Size = New System.Drawing.Size(119, 22)
		Me.DorranorToolStripMenuItem1.Text = "&Morgan"
		'
		'ToolStripMenuItem4
		'
		Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
		Me.ToolStripMenuItem4.Size = New System.Drawing.Size(119, 22)
		Me.ToolStripMenuItem4.Text = "&NoName"
		'
		'OtherApplicationsToolStripMenuItem
		'
		Me.OtherApplicationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClockToolStripMenuItem, Me.TextEditorToolStripMenuItem, Me.ImageBrowserToolStripMenuItem})
		Me.OtherApplicationsToolStripMenuItem.Name = "OtherApplicationsToolStripMenuItem"
		Me.OtherApplicationsToolStripMenuItem.Size = New System.Drawing.Size(105, 20)
		Me.OtherApplicationsToolStripMenuItem.Text = "&Other Applications"
		'
		'ClockToolStripMenuItem
		'
		Me.ClockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.ShowTimerToolStripMenuItem})
		Me.ClockToolStripMenuItem.Name = "ClockToolStripMenuItem"
		Me.ClockToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
		Me.ClockToolStripMenuItem.Text = "&Clock"
		'
		'ShowToolStripMenuItem
		'
		Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
		Me.ShowToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
		Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
		Me.ShowToolStripMenuItem.Text = "Show &Clock"
		'
		'ShowTimerToolStripMenuItem
		'
		Me.ShowTimerToolStripMenuItem.Name = "ShowTimerToolStripMenuItem"
		Me.ShowTimerToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
		Me.ShowTimerToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
		Me.ShowTimerToolStripMenuItem.Text = "Show &Timer"
		'
		'TextEditorToolStripMenuItem
		'
		Me.TextEditorToolStripMenuItem.Name = "TextEditorToolStripMenuItem"
		Me.TextEditorToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
		Me.TextEditorToolStripMenuItem.Text = "&Text Editor"
		'
		'LockAllMenusToolStripMenuItem
		'
		Me.LockAllMenusToolStripMenuItem.Name = "LockAllMenusToolStripMenuItem"
		Me.LockAllMenusToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
		Me.LockAllMenusToolStripMenuItem.Text = "&Lock All Menus"
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(8, 24)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(80, 23)
		Me.Button1.TabIndex = 1
		Me.Button1.Text = "Aces"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(8, 48)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(80, 23)
		Me.Button2.TabIndex = 2
		Me.Button2.Text = "Twos"
		Me.Button2.UseVisualStyleBackColor = True
		'
		'Button3
		'
		Me.Button3.Location = New System.Drawing.Point(8, 72)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(80, 23)
		Me.Button3.TabIndex = 3
		Me.Button3.Text = "Threes"
		Me.Button3.UseVisualStyleBackColor = True
		'
		'Button4
		'
		Me.Button4.Location = New System.Drawing.Point(8, 96)
		Me.Button4.Name = "Button4"
		Me.Button4.Size = New System.Drawing.Size(80, 23)
		Me.Button4.TabIndex = 4
		Me.Button4.Text = "Fours"
		Me.Button4.UseVisualStyleBackColor = True
		'
		'Button5
		'
		Me.Button5.Location = New System.Drawing.Point(8, 120)
		Me.Button5.Name = "Button5"
		Me.Button5.Size = New System.Drawing.Size(80, 23)
		Me.Button5.TabIndex = 5
		Me.Button5.Text = "Fives"
		Me.Button5.UseVisualStyleBackColor = True
		'
		'Button6
		'
		Me.Button6.Location = New System.Drawing.Point(8, 144)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(80, 23)
		Me.Button6.TabIndex = 6
		Me.Button6.Text = "Sixes"
		Me.Button6.UseVisualStyleBackColor = True
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Controls.Add(Me.TOPSCORE)
		Me.GroupBox1.Controls.Add(Me.Label35)
		Me.GroupBox1.Controls.Add(Me.Label13)
		Me.GroupBox1.Controls.Add(Me.Label12)
		Me.GroupBox1.Controls.Add(Me.Label11)
		Me.GroupBox1.Controls.Add(Me.LabelSub)
		Me.GroupBox1.Controls.Add(Me.Label6)
		Me.GroupBox1.Controls.Add(Me.Label5)
		Me.GroupBox1.Controls.Add(Me.Label4)
		Me.GroupBox1.Controls.Add(Me.Label3)
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.Button6)
		Me.GroupBox1.Controls.Add(Me.Button5)
		Me.GroupBox1.Controls.Add(Me.Button4)
		Me.GroupBox1.Controls.Add(Me.Button3)
		Me.GroupBox1.Controls.Add(Me.Button2)
		Me.GroupBox1.Controls.Add(Me.Button1)
		Me.GroupBox1.Enabled = False
		Me.GroupBox1.Location = New System.Drawing.Point(8, 120)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(144, 256)
		Me.GroupBox1.TabIndex = 7
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Top Section"
		'
		'Label1
		'
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label1.Location = New System.Drawing.Point(96, 24)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(40, 25)
		Me.Label1.TabIndex = 7
		Me.Label1.Text = "0"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TOPSCORE
		'
		Me.TOPSCORE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TOPSCORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TOPSCORE.Location = New System.Drawing.Point(96, 216)
		Me.TOPSCORE.Name = "TOPSCORE"
		Me.TOPSCORE.Size = New System.Drawing.Size(40, 25)
		Me.TOPSCORE.TabIndex = 7
		Me.TOPSCORE.Text = "0"
		Me.TOPSCORE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label35
		'
		Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label35.Location = New System.Drawing.Point(96, 192)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(40, 25)
		Me.Label35.TabIndex = 7
		Me.Label35.Text = "0"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label13
		'
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.Location = New System.Drawing.Point(16, 216)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(72, 24)
		Me.Label13.TabIndex = 7
		Me.Label13.Text = "Top Total:"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label12
		'
		Me.Label12.Location = New System.Drawing.Point(16, 192)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(72, 24)
		Me.Label12.TabIndex = 7
		Me.Label12.Text = "Bonus 35:"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label11
		'
		Me.Label11.Location = New System.Drawing.Point(16, 168)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(72, 24)
		Me.Label11.TabIndex = 7
		Me.Label11.Text = "Subtotal:"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LabelSub
		'
		Me.LabelSub.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LabelSub.Location = New System.Drawing.Point(96, 168)
		Me.LabelSub.Name = "LabelSub"
		Me.LabelSub.Size = New System.Drawing.Size(40, 25)
		Me.LabelSub.TabIndex = 7
		Me.LabelSub.Text = "0"
		Me.LabelSub.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label6
		'
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label6.Location = New System.Drawing.Point(96, 144)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(40, 25)
		Me.Label6.TabIndex = 7
		Me.Label6.Text = "0"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label5
		'
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label5.Location = New System.Drawing.Point(96, 120)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(40, 25)
		Me.Label5.TabIndex = 7
		Me.Label5.Text = "0"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label4
		'
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label4.Location = New System.Drawing.Point(96, 96)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(40, 25)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "0"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label3
		'
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3.Location = New System.Drawing.Point(96, 72)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(40, 25)
		Me.Label3.TabIndex = 7
		Me.Label3.Text = "0"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label2
		'
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label2.Location = New System.Drawing.Point(96, 48)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(40, 25)
		Me.Label2.TabIndex = 7
		Me.Label2.Text = "0"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label7
		'
		Me.Label7.Location = New System.Drawing.Point(8, 16)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(48, 13)
		Me.Label7.TabIndex = 8
		Me.Label7.Text = "Ones:"
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'ones
		'
		Me.ones.AutoSize = True
		Me.ones.Location = New System.Drawing.Point(56, 16)
		Me.ones.Name = "ones"
		Me.ones.Size = New System.Drawing.Size(13, 13)
		Me.ones.TabIndex = 9
		Me.ones.Text = "0"
		'
		'twos
		'
		Me.twos.AutoSize = True
		Me.twos.Location = New System.Drawing.Point(56, 32)
		Me.twos.Name = "twos"
		Me.twos.Size = New System.Drawing.Size(13, 13)
		Me.twos.TabIndex = 9
		Me.twos.Text = "0"
		'
		'threes
		'
		Me.threes.AutoSize = True
		Me.threes.Location = New System.Drawing.Point(56, 48)
		Me.threes.Name = "threes"
		Me.threes.Size = New System.Drawing.Size(13, 13)
		Me.threes.TabIndex = 9
		Me.threes.Text = "0"
		'
		'Label14
		'
		Me.Label14.Location = New System.Drawing.Point(8, 32)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(48, 13)
		Me.Label14.TabIndex = 8
		Me.Label14.Text = "Twos:"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label15
		'
		Me.Label15.Location = New System.Drawing.Point(8, 48)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(48, 13)
		Me.Label15.TabIndex = 8
		Me.Label15.Text = "Threes:"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label16
		'
		Me.Label16.Location = New System.Drawing.Point(8, 64)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(48, 13)
		Me.Label16.TabIndex = 8
		Me.Label16.Text = "Fours:"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label17
		'
		Me.Label17.Location = New System.Drawing.Point(8, 80)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(48, 13)
		Me.Label17.TabIndex = 8
		Me.Label17.Text = "Fives"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label18
		'
		Me.Label18.Location = New System.Drawing.Point(8, 96)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(48, 13)
		Me.Label18.TabIndex = 8
		Me.Label18.Text = "Sixes:"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'fours
		'
		Me.fours.AutoSize = True
		Me.fours.Location = New System.Drawing.Point(56, 64)
		Me.fours.Name = "fours"
		Me.fours.Size = New System.Drawing.Size(13, 13)
		Me.fours.TabIndex = 9
		Me.fours.Text = "0"
		'
		'fives
		'
		Me.fives.AutoSize = True
		Me.fives.Location = New System.Drawing.Point(56, 80)
		Me.fives.Name = "fives"
		Me.fives.Size = New System.Drawing.Size(13, 13)
		Me.fives.TabIndex = 9
		Me.fives.Text = "0"
		'
		'sixes
		'
		Me.sixes.AutoSize = True
		Me.sixes.Location = New System.Drawing.Point(56, 96)
		Me.sixes.Name = "sixes"
		Me.sixes.Size = New System.Drawing.Size(13, 13)
		Me.sixes.TabIndex = 9
		Me.sixes.Text = "0"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.sixes)
		Me.GroupBox3.Controls.Add(Me.fives)
		Me.GroupBox3.Controls.Add(Me.fours)
		Me.GroupBox3.Controls.Add(Me.threes)
		Me.GroupBox3.Controls.Add(Me.twos)
		Me.GroupBox3.Controls.Add(Me.ones)
		Me.GroupBox3.Controls.Add(Me.Label18)
		Me.GroupBox3.Controls.Add(Me.Label17)
		Me.GroupBox3.Controls.Add(Me.Label16)
		Me.GroupBox3.Controls.Add(Me.Label15)
		Me.GroupBox3.Controls.Add(Me.Label14)
		Me.GroupBox3.Controls.Add(Me.Label7)
		Me.GroupBox3.Location = New System.Drawing.Point(320, 256)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(80, 120)
		Me.GroupBox3.TabIndex = 10
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Count"
		'
		'Button7
		'
		Me.Button7.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Button7.Location = New System.Drawing.Point(408, 488)
		Me.Button7.Name = "Button7"
		Me.Button7.Size = New System.Drawing.Size(75, 23)
		Me.Button7.TabIndex = 100
		Me.Button7.Text = "Exit"
		Me.Button7.UseVisualStyleBackColor = True
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.ButtonBonusY)
		Me.GroupBox2.Controls.Add(Me.Label3K)
		Me.GroupBox2.Controls.Add(Me.ButtonCh)
		Me.GroupBox2.Controls.Add(Me.BOTTOMSCORE)
		Me.GroupBox2.Controls.Add(Me.LabelBonusY)
		Me.GroupBox2.Controls.Add(Me.Label29)
		Me.GroupBox2.Controls.Add(Me.ButtonY)
		Me.GroupBox2.Controls.Add(Me.ButtonLg)
		Me.GroupBox2.Controls.Add(Me.ButtonSm)
		Me.GroupBox2.Controls.Add(Me.ButtonFull)
		Me.GroupBox2.Controls.Add(Me.LabelCh)
		Me.GroupBox2.Controls.Add(Me.Button4K)
		Me.GroupBox2.Controls.Add(Me.LabelY)
		Me.GroupBox2.Controls.Add(Me.Button3K)
		Me.GroupBox2.Controls.Add(Me.LabelLg)
		Me.GroupBox2.Controls.Add(Me.Label4K)
		Me.GroupBox2.Controls.Add(Me.LabelSm)
		Me.GroupBox2.Controls.Add(Me.LabelFull)
		Me.GroupBox2.Enabled = False
		Me.GroupBox2.Location = New System.Drawing.Point(160, 120)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(152, 256)
		Me.GroupBox2.TabIndex = 12
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Lower Section"
		'
		'ButtonBonusY
		'
		Me.ButtonBonusY.Enabled = False
		Me.ButtonBonusY.Location = New System.Drawing.Point(8, 168)
		Me.ButtonBonusY.Name = "ButtonBonusY"
		Me.ButtonBonusY.Size = New System.Drawing.Size(88, 24)
		Me.ButtonBonusY.TabIndex = 13
		Me.ButtonBonusY.Text = "Yahtzee Bonus"
		Me.ButtonBonusY.UseVisualStyleBackColor = True
		'
		'Label3K
		'
		Me.Label3K.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label3K.Location = New System.Drawing.Point(104, 24)
		Me.Label3K.Name = "Label3K"
		Me.Label3K.Size = New System.Drawing.Size(40, 25)
		Me.Label3K.TabIndex = 7
		Me.Label3K.Text = "0"
		Me.Label3K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ButtonCh
		'
		Me.ButtonCh.Location = New System.Drawing.Point(8, 192)
		Me.ButtonCh.Name = "ButtonCh"
		Me.ButtonCh.Size = New System.Drawing.Size(88, 23)
		Me.ButtonCh.TabIndex = 14
		Me.ButtonCh.Text = "Chance"
		Me.ButtonCh.UseVisualStyleBackColor = True
		'
		'BOTTOMSCORE
		'
		Me.BOTTOMSCORE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.BOTTOMSCORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BOTTOMSCORE.Location = New System.Drawing.Point(104, 216)
		Me.BOTTOMSCORE.Name = "BOTTOMSCORE"
		Me.BOTTOMSCORE.Size = New System.Drawing.Size(40, 25)
		Me.BOTTOMSCORE.TabIndex = 7
		Me.BOTTOMSCORE.Text = "0"
		Me.BOTTOMSCORE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LabelBonusY
		'
		Me.LabelBonusY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LabelBonusY.Location = New System.Drawing.Point(104, 168)
		Me.LabelBonusY.Name = "LabelBonusY"
		Me.LabelBonusY.Size = New System.Drawing.Size(40, 25)
		Me.LabelBonusY.TabIndex = 7
		Me.LabelBonusY.Text = "0"
		Me.LabelBonusY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label29
		'
		Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.Location = New System.Drawing.Point(8, 216)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(88, 24)
		Me.Label29.TabIndex = 7
		Me.Label29.Text = "Bottom Total:"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ButtonY
		'
		Me.ButtonY.Location = New System.Drawing.Point(8, 144)
		Me.ButtonY.Name = "ButtonY"
		Me.ButtonY.Size = New System.Drawing.Size(88, 23)
		Me.ButtonY.TabIndex = 12
		Me.ButtonY.Text = "Yahtzee"
		Me.ButtonY.UseVisualStyleBackColor = True
		'
		'ButtonLg
		'
		Me.ButtonLg.Location = New System.Drawing.Point(8, 120)
		Me.ButtonLg.Name = "ButtonLg"
		Me.ButtonLg.Size = New System.Drawing.Size(88, 23)
		Me.ButtonLg.TabIndex = 11
		Me.ButtonLg.Text = "Large Straight"
		Me.ButtonLg.UseVisualStyleBackColor = True
		'
		'ButtonSm
		'
		Me.ButtonSm.Location = New System.Drawing.Point(8, 96)
		Me.ButtonSm.Name = "ButtonSm"
		Me.ButtonSm.Size = New System.Drawing.Size(88, 23)
		Me.ButtonSm.TabIndex = 10
		Me.ButtonSm.Text = "Small Straight"
		Me.ButtonSm.UseVisualStyleBackColor = True
		'
		'ButtonFull
		'
		Me.ButtonFull.Location = New System.Drawing.Point(8, 72)
		Me.ButtonFull.Name = "ButtonFull"
		Me.ButtonFull.Size = New System.Drawing.Size(88, 23)
		Me.ButtonFull.TabIndex = 9
		Me.ButtonFull.Text = "Full House"
		Me.ButtonFull.UseVisualStyleBackColor = True
		'
		'LabelCh
		'
		Me.LabelCh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LabelCh.Location = New System.Drawing.Point(104, 192)
		Me.LabelCh.Name = "LabelCh"
		Me.LabelCh.Size = New System.Drawing.Size(40, 25)
		Me.LabelCh.TabIndex = 7
		Me.LabelCh.Text = "0"
		Me.LabelCh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Button4K
		'
		Me.Button4K.Location = New System.Drawing.Point(8, 48)
		Me.Button4K.Name = "Button4K"
		Me.Button4K.Size = New System.Drawing.Size(88, 23)
		Me.Button4K.TabIndex = 8
		Me.Button4K.Text = "4 of a Kind"
		Me.Button4K.UseVisualStyleBackColor = True
		'
		'LabelY
		'
		Me.LabelY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LabelY.Location = New System.Drawing.Point(104, 144)
		Me.LabelY.Name = "LabelY"
		Me.LabelY.Size = New System.Drawing.Size(40, 25)
		Me.LabelY.TabIndex = 7
		Me.LabelY.Text = "0"
		Me.LabelY.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Button3K
		'
		Me.Button3K.Location = New System.Drawing.Point(8, 24)
		Me.Button3K.Name = "Button3K"
		Me.Button3K.Size = New System.Drawing.Size(88, 23)
		Me.Button3K.TabIndex = 7
		Me.Button3K.Text = "3 of a Kind"
		Me.Button3K.UseVisualStyleBackColor = True
		'
		'LabelLg
		'
		Me.LabelLg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LabelLg.Location = New System.Drawing.Point(104, 120)
		Me.LabelLg.Name = "LabelLg"
		Me.LabelLg.Size = New System.Drawing.Size(40, 25)
		Me.LabelLg.TabIndex = 7
		Me.LabelLg.Text = "0"
		Me.LabelLg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label4K
		'
		Me.Label4K.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label4K.Location = New System.Drawing.Point(104, 48)
		Me.Label4K.Name = "Label4K"
		Me.Label4K.Size = New System.Drawing.Size(40, 25)
		Me.Label4K.TabIndex = 7
		Me.Label4K.Text = "0"
		Me.Label4K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LabelSm
		'
		Me.LabelSm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LabelSm.Location = New System.Drawing.Point(104, 96)
		Me.LabelSm.Name = "LabelSm"
		Me.LabelSm.Size = New System.Drawing.Size(40, 25)
		Me.LabelSm.TabIndex = 7
		Me.LabelSm.Text = "0"
		Me.LabelSm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'LabelFull
		'
		Me.LabelFull.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.LabelFull.Location = New System.Drawing.Point(104, 72)
		Me.LabelFull.Name = "LabelFull"
		Me.LabelFull.Size = New System.Drawing.Size(40, 25)
		Me.LabelFull.TabIndex = 7
		Me.LabelFull.Text = "0"
		Me.LabelFull.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.GrandTotal)
		Me.GroupBox4.Controls.Add(Me.TotalBottom)
		Me.GroupBox4.Controls.Add(Me.TotalTop)
		Me.GroupBox4.Controls.Add(Me.Label9)
		Me.GroupBox4.Controls.Add(Me.Label8)
		Me.GroupBox4.Controls.Add(Me.Label10)
		Me.GroupBox4.Location = New System.Drawing.Point(320, 120)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(200, 120)
		Me.GroupBox4.TabIndex = 13
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "Total"
		'
		'GrandTotal
		'
		Me.GrandTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.GrandTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GrandTotal.Location = New System.Drawing.Point(120, 80)
		Me.GrandTotal.Name = "GrandTotal"
		Me.GrandTotal.Size = New System.Drawing.Size(72, 32)
		Me.GrandTotal.TabIndex = 7
		Me.GrandTotal.Text = "0"
		Me.GrandTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TotalBottom
		'
		Me.TotalBottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TotalBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TotalBottom.Location = New System.Drawing.Point(120, 48)
		Me.TotalBottom.Name = "TotalBottom"
		Me.TotalBottom.Size = New System.Drawing.Size(72, 24)
		Me.TotalBottom.TabIndex = 7
		Me.TotalBottom.Text = "0"
		Me.TotalBottom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TotalTop
		'
		Me.TotalTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TotalTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TotalTop.Location = New System.Drawing.Point(120, 16)
		Me.TotalTop.Name = "TotalTop"
		Me.TotalTop.Size = New System.Drawing.Size(72, 24)
		Me.TotalTop.TabIndex = 7
		Me.TotalTop.Text = "0"
		Me.TotalTop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label9
		'
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(40, 48)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(80, 24)
		Me.Label9.TabIndex = 7
		Me.Label9.Text = "Bottom:"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label8
		'
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(48, 16)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(72, 24)
		Me.Label8.TabIndex = 7
		Me.Label8.Text = "Top:"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label10
		'
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(8, 80)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(112, 32)
		Me.Label10.TabIndex = 7
		Me.Label10.Text = "Grand Total:"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.Delete)
		Me.GroupBox5.Controls.Add(Me.recent)
		Me.GroupBox5.Location = New System.Drawing.Point(408, 256)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(112, 120)
		Me.GroupBox5.TabIndex = 14
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = "Scores"
		'
		'Delete
		'
		Me.Delete.Location = New System.Drawing.Point(4, 92)
		Me.Delete.Name = "Delete"
		Me.Delete.Size = New System.Drawing.Size(104, 24)
		Me.Delete.TabIndex = 1
		Me.Delete.Text = "Delete"
		Me.Delete.UseVisualStyleBackColor = True
		'
		'recent
		'
		Me.recent.AcceptsReturn = True
		Me.recent.Location = New System.Drawing.Point(3, 16)
		Me.recent.MaxLength = 100000
		Me.recent.Multiline = True
		Me.recent.Name = "recent"
		Me.recent.ReadOnly = True
		Me.recent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.recent.Size = New System.Drawing.Size(106, 72)
		Me.recent.TabIndex = 0
		Me.recent.Text = "Scores:"
		Me.recent.WordWrap = False
		'
		'Label19
		'
		Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.Location = New System.Drawing.Point(352, 88)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(100, 23)
		Me.Label19.TabIndex = 15
		Me.Label19.Text = "Play Time:"
		'
		'Minute
		'
		Me.Minute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Minute.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Minute.Location = New System.Drawing.Point(448, 88)
		Me.Minute.Name = "Minute"
		Me.Minute.Size = New System.Drawing.Size(32, 24)
		Me.Minute.TabIndex = 7
		Me.Minute.Text = "00"
		Me.Minute.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Second
		'
		Me.Second.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Second.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Second.Location = New System.Drawing.Point(479, 88)
		Me.Second.Name = "Second"
		Me.Second.Size = New System.Drawing.Size(32, 24)
		Me.Second.TabIndex = 7
		Me.Second.Text = "00"
		Me.Second.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Timer1
		'
		Me.Timer1.Interval = 1000
		'
		'SaveScoreFileToolStripMenuItem
		'
		Me.SaveScoreFileToolStripMenuItem.Name = "SaveScoreFileToolStripMenuItem"
		Me.SaveScoreFileToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
		Me.SaveScoreFileToolStripMenuItem.Text = "Save Score &File"
		'
		'ToolStripMenuItem3
		'
		Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
		Me.ToolStripMenuItem3.Size = New System.Drawing.Size(195, 6)
		'
		'ImageBrowserToolStripMenuItem
		'
		Me.ImageBrowserToolStripMenuItem.Name = "ImageBrowserToolStripMenuItem"
		Me.ImageBrowserToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
		Me.ImageBrowserToolStripMenuItem.Text = "&Image Browser"
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(528, 382)
		Me.Controls.Add(Me.Second)
		Me.Controls.Add(Me.Minute)
		Me.Controls.Add(Me.GroupBox4)
		Me.Controls.Add(Me.GroupBox5)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.Button7)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.count)
		Me.Controls.Add(Me.Label51)
		Me.Controls.Add(Me.hold5)
		Me.Controls.Add(Me.hold4)
		Me.Controls.Add(Me.hold3)
		Me.Controls.Add(Me.hold2)
		Me.Controls.Add(Me.hold1)
		Me.Controls.Add(Me.die5)
		Me.Controls.Add(Me.die4)
		Me.Controls.Add(Me.die3)
		Me.Controls.Add(Me.die2)
		Me.Controls.Add(Me.die1)
		Me.Controls.Add(Me.Roll)
		Me.Controls.Add(Me.MenuStrip1)
		Me.Controls.Add(Me.Label19)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.Name = "Form1"
		Me.ShowIcon = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Yahtzee"
		CType(Me.die1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.die2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.die3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.die4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.die5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.hold1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.hold2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.hold3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.hold4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.hold5, System.ComponentModel.ISupportInitialize).EndInit()
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox5.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

#End Region


End Class 'Form1
