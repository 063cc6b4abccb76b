<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainFrm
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopGame = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutAgonTheQueensGuardsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_status = New System.Windows.Forms.StatusStrip()
        Me.status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.die5 = New System.Windows.Forms.PictureBox()
        Me.die4 = New System.Windows.Forms.PictureBox()
        Me.die2 = New System.Windows.Forms.PictureBox()
        Me.die3 = New System.Windows.Forms.PictureBox()
        Me.die1 = New System.Windows.Forms.PictureBox()
        Me.pb_noteer_1 = New System.Windows.Forms.PictureBox()
        Me.pb_noteer_2 = New System.Windows.Forms.PictureBox()
        Me.pb_noteer_5 = New System.Windows.Forms.PictureBox()
        Me.pb_noteer_3 = New System.Windows.Forms.PictureBox()
        Me.pb_noteer_4 = New System.Windows.Forms.PictureBox()
        Me.pb_cast = New System.Windows.Forms.PictureBox()
        Me.txt_1a_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_1a_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_1a_06 = New System.Windows.Forms.TextBox()
        Me.txt_1a_05 = New System.Windows.Forms.TextBox()
        Me.txt_1a_04 = New System.Windows.Forms.TextBox()
        Me.txt_1a_03 = New System.Windows.Forms.TextBox()
        Me.txt_1a_02 = New System.Windows.Forms.TextBox()
        Me.txt_1a_bottom = New System.Windows.Forms.TextBox()
        Me.txt_1a_13 = New System.Windows.Forms.TextBox()
        Me.txt_1a_12 = New System.Windows.Forms.TextBox()
        Me.txt_1a_11 = New System.Windows.Forms.TextBox()
        Me.txt_1a_10 = New System.Windows.Forms.TextBox()
        Me.txt_1a_09 = New System.Windows.Forms.TextBox()
        Me.txt_1a_08 = New System.Windows.Forms.TextBox()
        Me.txt_1a_07 = New System.Windows.Forms.TextBox()
        Me.txt_1a_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_1a_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_1a_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_2a_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_2a_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_2a_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_2a_07 = New System.Windows.Forms.TextBox()
        Me.txt_2a_08 = New System.Windows.Forms.TextBox()
        Me.txt_2a_09 = New System.Windows.Forms.TextBox()
        Me.txt_2a_10 = New System.Windows.Forms.TextBox()
        Me.txt_2a_11 = New System.Windows.Forms.TextBox()
        Me.txt_2a_12 = New System.Windows.Forms.TextBox()
        Me.txt_2a_13 = New System.Windows.Forms.TextBox()
        Me.txt_2a_bottom = New System.Windows.Forms.TextBox()
        Me.txt_2a_02 = New System.Windows.Forms.TextBox()
        Me.txt_2a_03 = New System.Windows.Forms.TextBox()
        Me.txt_2a_04 = New System.Windows.Forms.TextBox()
        Me.txt_2a_05 = New System.Windows.Forms.TextBox()
        Me.txt_2a_06 = New System.Windows.Forms.TextBox()
        Me.txt_2a_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_2a_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_2a_01 = New System.Windows.Forms.TextBox()
        Me.txt_3a_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_3a_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_3a_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_3a_07 = New System.Windows.Forms.TextBox()
        Me.txt_3a_08 = New System.Windows.Forms.TextBox()
        Me.txt_3a_09 = New System.Windows.Forms.TextBox()
        Me.txt_3a_10 = New System.Windows.Forms.TextBox()
        Me.txt_3a_11 = New System.Windows.Forms.TextBox()
        Me.txt_3a_12 = New System.Windows.Forms.TextBox()
        Me.txt_3a_13 = New System.Windows.Forms.TextBox()
        Me.txt_3a_bottom = New System.Windows.Forms.TextBox()
        Me.txt_3a_02 = New System.Windows.Forms.TextBox()
        Me.txt_3a_03 = New System.Windows.Forms.TextBox()
        Me.txt_3a_04 = New System.Windows.Forms.TextBox()
        Me.txt_3a_05 = New System.Windows.Forms.TextBox()
        Me.txt_3a_06 = New System.Windows.Forms.TextBox()
        Me.txt_3a_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_3a_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_3a_01 = New System.Windows.Forms.TextBox()
        Me.txt_4a_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_4a_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_4a_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_4a_07 = New System.Windows.Forms.TextBox()
        Me.txt_4a_08 = New System.Windows.Forms.TextBox()
        Me.txt_4a_09 = New System.Windows.Forms.TextBox()
        Me.txt_4a_10 = New System.Windows.Forms.TextBox()
        Me.txt_4a_11 = New System.Windows.Forms.TextBox()
        Me.txt_4a_12 = New System.Windows.Forms.TextBox()
        Me.txt_4a_13 = New System.Windows.Forms.TextBox()
        Me.txt_4a_bottom = New System.Windows.Forms.TextBox()
        Me.txt_4a_02 = New System.Windows.Forms.TextBox()
        Me.txt_4a_03 = New System.Windows.Forms.TextBox()
        Me.txt_4a_04 = New System.Windows.Forms.TextBox()
        Me.txt_4a_05 = New System.Windows.Forms.TextBox()
        Me.txt_4a_06 = New System.Windows.Forms.TextBox()
        Me.txt_4a_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_4a_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_4a_01 = New System.Windows.Forms.TextBox()
        Me.txt_5a_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_5a_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_5a_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_5a_07 = New System.Windows.Forms.TextBox()
        Me.txt_5a_08 = New System.Windows.Forms.TextBox()
        Me.txt_5a_09 = New System.Windows.Forms.TextBox()
        Me.txt_5a_10 = New System.Windows.Forms.TextBox()
        Me.txt_5a_11 = New System.Windows.Forms.TextBox()
        Me.txt_5a_12 = New System.Windows.Forms.TextBox()
        Me.txt_5a_13 = New System.Windows.Forms.TextBox()
        Me.txt_5a_bottom = New System.Windows.Forms.TextBox()
        Me.txt_5a_02 = New System.Windows.Forms.TextBox()
        Me.txt_5a_03 = New System.Windows.Forms.TextBox()
        Me.txt_5a_04 = New System.Windows.Forms.TextBox()
        Me.txt_5a_05 = New System.Windows.Forms.TextBox()
        Me.txt_5a_06 = New System.Windows.Forms.TextBox()
        Me.txt_5a_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_5a_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_5a_01 = New System.Windows.Forms.TextBox()
        Me.txt_6a_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_6a_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_6a_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_6a_07 = New System.Windows.Forms.TextBox()
        Me.txt_6a_08 = New System.Windows.Forms.TextBox()
        Me.txt_6a_09 = New System.Windows.Forms.TextBox()
        Me.txt_6a_10 = New System.Windows.Forms.TextBox()
        Me.txt_6a_11 = New System.Windows.Forms.TextBox()
        Me.txt_6a_12 = New System.Windows.Forms.TextBox()
        Me.txt_6a_13 = New System.Windows.Forms.TextBox()
        Me.txt_6a_bottom = New System.Windows.Forms.TextBox()
        Me.txt_6a_02 = New System.Windows.Forms.TextBox()
        Me.txt_6a_03 = New System.Windows.Forms.TextBox()
        Me.txt_6a_04 = New System.Windows.Forms.TextBox()
        Me.txt_6a_05 = New System.Windows.Forms.TextBox()
        Me.txt_6a_06 = New System.Windows.Forms.TextBox()
        Me.txt_6a_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_6a_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_6a_01 = New System.Windows.Forms.TextBox()
        Me.txt_6b_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_6b_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_6b_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_6b_07 = New System.Windows.Forms.TextBox()
        Me.txt_6b_08 = New System.Windows.Forms.TextBox()
        Me.txt_6b_09 = New System.Windows.Forms.TextBox()
        Me.txt_6b_10 = New System.Windows.Forms.TextBox()
        Me.txt_6b_11 = New System.Windows.Forms.TextBox()
        Me.txt_6b_12 = New System.Windows.Forms.TextBox()
        Me.txt_6b_13 = New System.Windows.Forms.TextBox()
        Me.txt_6b_bottom = New System.Windows.Forms.TextBox()
        Me.txt_6b_02 = New System.Windows.Forms.TextBox()
        Me.txt_6b_03 = New System.Windows.Forms.TextBox()
        Me.txt_6b_04 = New System.Windows.Forms.TextBox()
        Me.txt_6b_05 = New System.Windows.Forms.TextBox()
        Me.txt_6b_06 = New System.Windows.Forms.TextBox()
        Me.txt_6b_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_6b_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_6b_01 = New System.Windows.Forms.TextBox()
        Me.txt_5b_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_5b_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_5b_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_5b_07 = New System.Windows.Forms.TextBox()
        Me.txt_5b_08 = New System.Windows.Forms.TextBox()
        Me.txt_5b_09 = New System.Windows.Forms.TextBox()
        Me.txt_5b_10 = New System.Windows.Forms.TextBox()
        Me.txt_5b_11 = New System.Windows.Forms.TextBox()
        Me.txt_5b_12 = New System.Windows.Forms.TextBox()
        Me.txt_5b_13 = New System.Windows.Forms.TextBox()
        Me.txt_5b_bottom = New System.Windows.Forms.TextBox()
        Me.txt_5b_02 = New System.Windows.Forms.TextBox()
        Me.txt_5b_03 = New System.Windows.Forms.TextBox()
        Me.txt_5b_04 = New System.Windows.Forms.TextBox()
        Me.txt_5b_05 = New System.Windows.Forms.TextBox()
        Me.txt_5b_06 = New System.Windows.Forms.TextBox()
        Me.txt_5b_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_5b_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_5b_01 = New System.Windows.Forms.TextBox()
        Me.txt_4b_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_4b_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_4b_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_4b_07 = New System.Windows.Forms.TextBox()
        Me.txt_4b_08 = New System.Windows.Forms.TextBox()
        Me.txt_4b_09 = New System.Windows.Forms.TextBox()
        Me.txt_4b_10 = New System.Windows.Forms.TextBox()
        Me.txt_4b_11 = New System.Windows.Forms.TextBox()
        Me.txt_4b_12 = New System.Windows.Forms.TextBox()
        Me.txt_4b_13 = New System.Windows.Forms.TextBox()
        Me.txt_4b_bottom = New System.Windows.Forms.TextBox()
        Me.txt_4b_02 = New System.Windows.Forms.TextBox()
        Me.txt_4b_03 = New System.Windows.Forms.TextBox()
        Me.txt_4b_04 = New System.Windows.Forms.TextBox()
        Me.txt_4b_05 = New System.Windows.Forms.TextBox()
        Me.txt_4b_06 = New System.Windows.Forms.TextBox()
        Me.txt_4b_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_4b_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_4b_01 = New System.Windows.Forms.TextBox()
        Me.txt_3b_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_3b_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_3b_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_3b_07 = New System.Windows.Forms.TextBox()
        Me.txt_3b_08 = New System.Windows.Forms.TextBox()
        Me.txt_3b_09 = New System.Windows.Forms.TextBox()
        Me.txt_3b_10 = New System.Windows.Forms.TextBox()
        Me.txt_3b_11 = New System.Windows.Forms.TextBox()
        Me.txt_3b_12 = New System.Windows.Forms.TextBox()
        Me.txt_3b_13 = New System.Windows.Forms.TextBox()
        Me.txt_3b_bottom = New System.Windows.Forms.TextBox()
        Me.txt_3b_02 = New System.Windows.Forms.TextBox()
        Me.txt_3b_03 = New System.Windows.Forms.TextBox()
        Me.txt_3b_04 = New System.Windows.Forms.TextBox()
        Me.txt_3b_05 = New System.Windows.Forms.TextBox()
        Me.txt_3b_06 = New System.Windows.Forms.TextBox()
        Me.txt_3b_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_3b_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_3b_01 = New System.Windows.Forms.TextBox()
        Me.txt_2b_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_2b_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_2b_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_2b_07 = New System.Windows.Forms.TextBox()
        Me.txt_2b_08 = New System.Windows.Forms.TextBox()
        Me.txt_2b_09 = New System.Windows.Forms.TextBox()
        Me.txt_2b_10 = New System.Windows.Forms.TextBox()
        Me.txt_2b_11 = New System.Windows.Forms.TextBox()
        Me.txt_2b_12 = New System.Windows.Forms.TextBox()
        Me.txt_2b_13 = New System.Windows.Forms.TextBox()
        Me.txt_2b_bottom = New System.Windows.Forms.TextBox()
        Me.txt_2b_02 = New System.Windows.Forms.TextBox()
        Me.txt_2b_03 = New System.Windows.Forms.TextBox()
        Me.txt_2b_04 = New System.Windows.Forms.TextBox()
        Me.txt_2b_05 = New System.Windows.Forms.TextBox()
        Me.txt_2b_06 = New System.Windows.Forms.TextBox()
        Me.txt_2b_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_2b_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_2b_01 = New System.Windows.Forms.TextBox()
        Me.txt_1b_totaaltop2 = New System.Windows.Forms.TextBox()
        Me.txt_1b_totaalGT = New System.Windows.Forms.TextBox()
        Me.txt_1b_totaaltop = New System.Windows.Forms.TextBox()
        Me.txt_1b_07 = New System.Windows.Forms.TextBox()
        Me.txt_1b_08 = New System.Windows.Forms.TextBox()
        Me.txt_1b_09 = New System.Windows.Forms.TextBox()
        Me.txt_1b_10 = New System.Windows.Forms.TextBox()
        Me.txt_1b_11 = New System.Windows.Forms.TextBox()
        Me.txt_1b_12 = New System.Windows.Forms.TextBox()
        Me.txt_1b_13 = New System.Windows.Forms.TextBox()
        Me.txt_1b_bottom = New System.Windows.Forms.TextBox()
        Me.txt_1b_02 = New System.Windows.Forms.TextBox()
        Me.txt_1b_03 = New System.Windows.Forms.TextBox()
        Me.txt_1b_04 = New System.Windows.Forms.TextBox()
        Me.txt_1b_05 = New System.Windows.Forms.TextBox()
        Me.txt_1b_06 = New System.Windows.Forms.TextBox()
        Me.txt_1b_subtotaal = New System.Windows.Forms.TextBox()
        Me.txt_1b_extrabonus = New System.Windows.Forms.TextBox()
        Me.txt_1b_01 = New System.Windows.Forms.TextBox()
        Me.txt_info = New System.Windows.Forms.TextBox()
        Me.lst_keuze = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Dice_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.pb_noteer = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.pctCurrPlayer = New System.Windows.Forms.PictureBox()
        Me.pb_swap = New System.Windows.Forms.PictureBox()
        Me.txt_1a_01 = New System.Windows.Forms.TextBox()
        Me.tba_name = New System.Windows.Forms.TextBox()
        Me.tba_score = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbb_score = New System.Windows.Forms.TextBox()
        Me.tbb_naam = New System.Windows.Forms.TextBox()
        Me.HighScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HighScoresToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.lbl_status.SuspendLayout()
        CType(Me.die5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.die4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.die2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.die3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.die1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_noteer_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_noteer_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_noteer_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_noteer_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_noteer_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_cast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_noteer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctCurrPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_swap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolStripMenuItem4, Me.HighScoresToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1382, 24)
        Me.MenuStrip.TabIndex = 1
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.StopGame, Me.ToolStripMenuItem1, Me.ExitGameToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.FileToolStripMenuItem.Text = "&Spel"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NewGameToolStripMenuItem.Text = "&Nieuw spel"
        '
        'StopGame
        '
        Me.StopGame.Enabled = False
        Me.StopGame.Name = "StopGame"
        Me.StopGame.Size = New System.Drawing.Size(180, 22)
        Me.StopGame.Text = "Spel &stoppen"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(177, 6)
        '
        'ExitGameToolStripMenuItem
        '
        Me.ExitGameToolStripMenuItem.Name = "ExitGameToolStripMenuItem"
        Me.ExitGameToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExitGameToolStripMenuItem.Text = "&Afsluiten"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(60, 20)
        Me.ToolStripMenuItem4.Text = "&Extra"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SettingsToolStripMenuItem.Text = "&Instellingen"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutAgonTheQueensGuardsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutAgonTheQueensGuardsToolStripMenuItem
        '
        Me.AboutAgonTheQueensGuardsToolStripMenuItem.Name = "AboutAgonTheQueensGuardsToolStripMenuItem"
        Me.AboutAgonTheQueensGuardsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AboutAgonTheQueensGuardsToolStripMenuItem.Text = "&Over Yahtzee"
        '
        'lbl_status
        '
        Me.lbl_status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.status})
        Me.lbl_status.Location = New System.Drawing.Point(0, 538)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(1382, 22)
        Me.lbl_status.TabIndex = 2
        Me.lbl_status.Text = "lbl_status"
        '
        'status
        '
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(100, 17)
        Me.status.Text = "Kies Spel > Nieuw spel"
        '
        'die5
        '
        Me.die5.BackColor = System.Drawing.Color.Transparent
        Me.die5.Location = New System.Drawing.Point(264, 100)
        Me.die5.Name = "die5"
        Me.die5.Size = New System.Drawing.Size(40, 40)
        Me.die5.TabIndex = 16
        Me.die5.TabStop = False
        '
        'die4
        '
        Me.die4.BackColor = System.Drawing.Color.Transparent
        Me.die4.Location = New System.Drawing.Point(219, 100)
        Me.die4.Name = "die4"
        Me.die4.Size = New System.Drawing.Size(40, 40)
        Me.die4.TabIndex = 15
        Me.die4.TabStop = False
        '
        'die2
        '
        Me.die2.BackColor = System.Drawing.Color.Transparent
        Me.die2.Location = New System.Drawing.Point(129, 100)
        Me.die2.Name = "die2"
        Me.die2.Size = New System.Drawing.Size(40, 40)
        Me.die2.TabIndex = 13
        Me.die2.TabStop = False
        '
        'die3
        '
        Me.die3.BackColor = System.Drawing.Color.Transparent
        Me.die3.Location = New System.Drawing.Point(174, 100)
        Me.die3.Name = "die3"
        Me.die3.Size = New System.Drawing.Size(40, 40)
        Me.die3.TabIndex = 14
        Me.die3.TabStop = False
        '
        'die1
        '
        Me.die1.BackColor = System.Drawing.Color.Transparent
        Me.die1.Location = New System.Drawing.Point(84, 100)
        Me.die1.Name = "die1"
        Me.die1.Size = New System.Drawing.Size(40, 40)
        Me.die1.TabIndex = 12
        Me.die1.TabStop = False
        '
        'pb_noteer_1
        '
        Me.pb_noteer_1.BackColor = System.Drawing.Color.Transparent
        Me.pb_noteer_1.Location = New System.Drawing.Point(84, 190)
        Me.pb_noteer_1.Name = "pb_noteer_1"
        Me.pb_noteer_1.Size = New System.Drawing.Size(40, 40)
        Me.pb_noteer_1.TabIndex = 19
        Me.pb_noteer_1.TabStop = False
        '
        'pb_noteer_2
        '
        Me.pb_noteer_2.BackColor = System.Drawing.Color.Transparent
        Me.pb_noteer_2.Location = New System.Drawing.Point(129, 190)
        Me.pb_noteer_2.Name = "pb_noteer_2"
        Me.pb_noteer_2.Size = New System.Drawing.Size(40, 40)
        Me.pb_noteer_2.TabIndex = 20
        Me.pb_noteer_2.TabStop = False
        '
        'pb_noteer_5
        '
        Me.pb_noteer_5.BackColor = System.Drawing.Color.Transparent
        Me.pb_noteer_5.Location = New System.Drawing.Point(264, 190)
        Me.pb_noteer_5.Name = "pb_noteer_5"
        Me.pb_noteer_5.Size = New System.Drawing.Size(40, 40)
        Me.pb_noteer_5.TabIndex = 23
        Me.pb_noteer_5.TabStop = False
        '
        'pb_noteer_3
        '
        Me.pb_noteer_3.BackColor = System.Drawing.Color.Transparent
        Me.pb_noteer_3.Location = New System.Drawing.Point(174, 190)
        Me.pb_noteer_3.Name = "pb_noteer_3"
        Me.pb_noteer_3.Size = New System.Drawing.Size(40, 40)
        Me.pb_noteer_3.TabIndex = 21
        Me.pb_noteer_3.TabStop = False
        '
        'pb_noteer_4
        '
        Me.pb_noteer_4.BackColor = System.Drawing.Color.Transparent
        Me.pb_noteer_4.Location = New System.Drawing.Point(219, 190)
        Me.pb_noteer_4.Name = "pb_noteer_4"
        Me.pb_noteer_4.Size = New System.Drawing.Size(40, 40)
        Me.pb_noteer_4.TabIndex = 22
        Me.pb_noteer_4.TabStop = False
        '
        'pb_cast
        '
        Me.pb_cast.BackColor = System.Drawing.Color.Transparent
        Me.pb_cast.Location = New System.Drawing.Point(115, 150)
        Me.pb_cast.Name = "pb_cast"
        Me.pb_cast.Size = New System.Drawing.Size(158, 26)
        Me.pb_cast.TabIndex = 18
        Me.pb_cast.TabStop = False
        '
        'txt_1a_extrabonus
        '
        Me.txt_1a_extrabonus.Location = New System.Drawing.Point(396, 217)
        Me.txt_1a_extrabonus.Name = "txt_1a_extrabonus"
        Me.txt_1a_extrabonus.ReadOnly = True
        Me.txt_1a_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_extrabonus.TabIndex = 37
        Me.txt_1a_extrabonus.TabStop = False
        Me.txt_1a_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_subtotaal
        '
        Me.txt_1a_subtotaal.Location = New System.Drawing.Point(396, 191)
        Me.txt_1a_subtotaal.Name = "txt_1a_subtotaal"
        Me.txt_1a_subtotaal.ReadOnly = True
        Me.txt_1a_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_subtotaal.TabIndex = 36
        Me.txt_1a_subtotaal.TabStop = False
        Me.txt_1a_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_06
        '
        Me.txt_1a_06.Location = New System.Drawing.Point(396, 165)
        Me.txt_1a_06.Name = "txt_1a_06"
        Me.txt_1a_06.ReadOnly = True
        Me.txt_1a_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_06.TabIndex = 35
        Me.txt_1a_06.TabStop = False
        Me.txt_1a_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_05
        '
        Me.txt_1a_05.Location = New System.Drawing.Point(396, 139)
        Me.txt_1a_05.Name = "txt_1a_05"
        Me.txt_1a_05.ReadOnly = True
        Me.txt_1a_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_05.TabIndex = 34
        Me.txt_1a_05.TabStop = False
        Me.txt_1a_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_04
        '
        Me.txt_1a_04.Location = New System.Drawing.Point(396, 113)
        Me.txt_1a_04.Name = "txt_1a_04"
        Me.txt_1a_04.ReadOnly = True
        Me.txt_1a_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_04.TabIndex = 33
        Me.txt_1a_04.TabStop = False
        Me.txt_1a_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_03
        '
        Me.txt_1a_03.Location = New System.Drawing.Point(396, 87)
        Me.txt_1a_03.Name = "txt_1a_03"
        Me.txt_1a_03.ReadOnly = True
        Me.txt_1a_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_03.TabIndex = 32
        Me.txt_1a_03.TabStop = False
        Me.txt_1a_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_02
        '
        Me.txt_1a_02.Location = New System.Drawing.Point(396, 61)
        Me.txt_1a_02.Name = "txt_1a_02"
        Me.txt_1a_02.ReadOnly = True
        Me.txt_1a_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_02.TabIndex = 31
        Me.txt_1a_02.TabStop = False
        Me.txt_1a_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_bottom
        '
        Me.txt_1a_bottom.Location = New System.Drawing.Point(396, 451)
        Me.txt_1a_bottom.Name = "txt_1a_bottom"
        Me.txt_1a_bottom.ReadOnly = True
        Me.txt_1a_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_bottom.TabIndex = 46
        Me.txt_1a_bottom.TabStop = False
        Me.txt_1a_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_13
        '
        Me.txt_1a_13.Location = New System.Drawing.Point(396, 425)
        Me.txt_1a_13.Name = "txt_1a_13"
        Me.txt_1a_13.ReadOnly = True
        Me.txt_1a_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_13.TabIndex = 45
        Me.txt_1a_13.TabStop = False
        Me.txt_1a_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_12
        '
        Me.txt_1a_12.Location = New System.Drawing.Point(396, 399)
        Me.txt_1a_12.Name = "txt_1a_12"
        Me.txt_1a_12.ReadOnly = True
        Me.txt_1a_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_12.TabIndex = 44
        Me.txt_1a_12.TabStop = False
        Me.txt_1a_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_11
        '
        Me.txt_1a_11.Location = New System.Drawing.Point(396, 373)
        Me.txt_1a_11.Name = "txt_1a_11"
        Me.txt_1a_11.ReadOnly = True
        Me.txt_1a_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_11.TabIndex = 43
        Me.txt_1a_11.TabStop = False
        Me.txt_1a_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_10
        '
        Me.txt_1a_10.Location = New System.Drawing.Point(396, 347)
        Me.txt_1a_10.Name = "txt_1a_10"
        Me.txt_1a_10.ReadOnly = True
        Me.txt_1a_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_10.TabIndex = 42
        Me.txt_1a_10.TabStop = False
        Me.txt_1a_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_09
        '
        Me.txt_1a_09.Location = New System.Drawing.Point(396, 321)
        Me.txt_1a_09.Name = "txt_1a_09"
        Me.txt_1a_09.ReadOnly = True
        Me.txt_1a_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_09.TabIndex = 41
        Me.txt_1a_09.TabStop = False
        Me.txt_1a_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_08
        '
        Me.txt_1a_08.Location = New System.Drawing.Point(396, 295)
        Me.txt_1a_08.Name = "txt_1a_08"
        Me.txt_1a_08.ReadOnly = True
        Me.txt_1a_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_08.TabIndex = 40
        Me.txt_1a_08.TabStop = False
        Me.txt_1a_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_07
        '
        Me.txt_1a_07.Location = New System.Drawing.Point(396, 269)
        Me.txt_1a_07.Name = "txt_1a_07"
        Me.txt_1a_07.ReadOnly = True
        Me.txt_1a_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_07.TabIndex = 39
        Me.txt_1a_07.TabStop = False
        Me.txt_1a_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_totaaltop
        '
        Me.txt_1a_totaaltop.Location = New System.Drawing.Point(396, 243)
        Me.txt_1a_totaaltop.Name = "txt_1a_totaaltop"
        Me.txt_1a_totaaltop.ReadOnly = True
        Me.txt_1a_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_totaaltop.TabIndex = 38
        Me.txt_1a_totaaltop.TabStop = False
        Me.txt_1a_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_totaalGT
        '
        Me.txt_1a_totaalGT.Location = New System.Drawing.Point(396, 503)
        Me.txt_1a_totaalGT.Name = "txt_1a_totaalGT"
        Me.txt_1a_totaalGT.ReadOnly = True
        Me.txt_1a_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_totaalGT.TabIndex = 48
        Me.txt_1a_totaalGT.TabStop = False
        Me.txt_1a_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1a_totaaltop2
        '
        Me.txt_1a_totaaltop2.Location = New System.Drawing.Point(396, 477)
        Me.txt_1a_totaaltop2.Name = "txt_1a_totaaltop2"
        Me.txt_1a_totaaltop2.ReadOnly = True
        Me.txt_1a_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_totaaltop2.TabIndex = 47
        Me.txt_1a_totaaltop2.TabStop = False
        Me.txt_1a_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_totaaltop2
        '
        Me.txt_2a_totaaltop2.Location = New System.Drawing.Point(458, 477)
        Me.txt_2a_totaaltop2.Name = "txt_2a_totaaltop2"
        Me.txt_2a_totaaltop2.ReadOnly = True
        Me.txt_2a_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_totaaltop2.TabIndex = 66
        Me.txt_2a_totaaltop2.TabStop = False
        Me.txt_2a_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_totaalGT
        '
        Me.txt_2a_totaalGT.Location = New System.Drawing.Point(458, 503)
        Me.txt_2a_totaalGT.Name = "txt_2a_totaalGT"
        Me.txt_2a_totaalGT.ReadOnly = True
        Me.txt_2a_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_totaalGT.TabIndex = 67
        Me.txt_2a_totaalGT.TabStop = False
        Me.txt_2a_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_totaaltop
        '
        Me.txt_2a_totaaltop.Location = New System.Drawing.Point(458, 243)
        Me.txt_2a_totaaltop.Name = "txt_2a_totaaltop"
        Me.txt_2a_totaaltop.ReadOnly = True
        Me.txt_2a_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_totaaltop.TabIndex = 57
        Me.txt_2a_totaaltop.TabStop = False
        Me.txt_2a_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_07
        '
        Me.txt_2a_07.Location = New System.Drawing.Point(458, 269)
        Me.txt_2a_07.Name = "txt_2a_07"
        Me.txt_2a_07.ReadOnly = True
        Me.txt_2a_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_07.TabIndex = 58
        Me.txt_2a_07.TabStop = False
        Me.txt_2a_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_08
        '
        Me.txt_2a_08.Location = New System.Drawing.Point(458, 295)
        Me.txt_2a_08.Name = "txt_2a_08"
        Me.txt_2a_08.ReadOnly = True
        Me.txt_2a_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_08.TabIndex = 59
        Me.txt_2a_08.TabStop = False
        Me.txt_2a_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_09
        '
        Me.txt_2a_09.Location = New System.Drawing.Point(458, 321)
        Me.txt_2a_09.Name = "txt_2a_09"
        Me.txt_2a_09.ReadOnly = True
        Me.txt_2a_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_09.TabIndex = 60
        Me.txt_2a_09.TabStop = False
        Me.txt_2a_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_10
        '
        Me.txt_2a_10.Location = New System.Drawing.Point(458, 347)
        Me.txt_2a_10.Name = "txt_2a_10"
        Me.txt_2a_10.ReadOnly = True
        Me.txt_2a_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_10.TabIndex = 61
        Me.txt_2a_10.TabStop = False
        Me.txt_2a_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_11
        '
        Me.txt_2a_11.Location = New System.Drawing.Point(458, 373)
        Me.txt_2a_11.Name = "txt_2a_11"
        Me.txt_2a_11.ReadOnly = True
        Me.txt_2a_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_11.TabIndex = 62
        Me.txt_2a_11.TabStop = False
        Me.txt_2a_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_12
        '
        Me.txt_2a_12.Location = New System.Drawing.Point(458, 399)
        Me.txt_2a_12.Name = "txt_2a_12"
        Me.txt_2a_12.ReadOnly = True
        Me.txt_2a_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_12.TabIndex = 63
        Me.txt_2a_12.TabStop = False
        Me.txt_2a_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_13
        '
        Me.txt_2a_13.Location = New System.Drawing.Point(458, 425)
        Me.txt_2a_13.Name = "txt_2a_13"
        Me.txt_2a_13.ReadOnly = True
        Me.txt_2a_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_13.TabIndex = 64
        Me.txt_2a_13.TabStop = False
        Me.txt_2a_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_bottom
        '
        Me.txt_2a_bottom.Location = New System.Drawing.Point(458, 451)
        Me.txt_2a_bottom.Name = "txt_2a_bottom"
        Me.txt_2a_bottom.ReadOnly = True
        Me.txt_2a_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_bottom.TabIndex = 65
        Me.txt_2a_bottom.TabStop = False
        Me.txt_2a_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_02
        '
        Me.txt_2a_02.Location = New System.Drawing.Point(458, 61)
        Me.txt_2a_02.Name = "txt_2a_02"
        Me.txt_2a_02.ReadOnly = True
        Me.txt_2a_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_02.TabIndex = 50
        Me.txt_2a_02.TabStop = False
        Me.txt_2a_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_03
        '
        Me.txt_2a_03.Location = New System.Drawing.Point(458, 87)
        Me.txt_2a_03.Name = "txt_2a_03"
        Me.txt_2a_03.ReadOnly = True
        Me.txt_2a_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_03.TabIndex = 51
        Me.txt_2a_03.TabStop = False
        Me.txt_2a_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_04
        '
        Me.txt_2a_04.Location = New System.Drawing.Point(458, 113)
        Me.txt_2a_04.Name = "txt_2a_04"
        Me.txt_2a_04.ReadOnly = True
        Me.txt_2a_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_04.TabIndex = 52
        Me.txt_2a_04.TabStop = False
        Me.txt_2a_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_05
        '
        Me.txt_2a_05.Location = New System.Drawing.Point(458, 139)
        Me.txt_2a_05.Name = "txt_2a_05"
        Me.txt_2a_05.ReadOnly = True
        Me.txt_2a_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_05.TabIndex = 53
        Me.txt_2a_05.TabStop = False
        Me.txt_2a_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_06
        '
        Me.txt_2a_06.Location = New System.Drawing.Point(458, 165)
        Me.txt_2a_06.Name = "txt_2a_06"
        Me.txt_2a_06.ReadOnly = True
        Me.txt_2a_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_06.TabIndex = 54
        Me.txt_2a_06.TabStop = False
        Me.txt_2a_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_subtotaal
        '
        Me.txt_2a_subtotaal.Location = New System.Drawing.Point(458, 191)
        Me.txt_2a_subtotaal.Name = "txt_2a_subtotaal"
        Me.txt_2a_subtotaal.ReadOnly = True
        Me.txt_2a_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_subtotaal.TabIndex = 55
        Me.txt_2a_subtotaal.TabStop = False
        Me.txt_2a_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_extrabonus
        '
        Me.txt_2a_extrabonus.Location = New System.Drawing.Point(458, 217)
        Me.txt_2a_extrabonus.Name = "txt_2a_extrabonus"
        Me.txt_2a_extrabonus.ReadOnly = True
        Me.txt_2a_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_extrabonus.TabIndex = 56
        Me.txt_2a_extrabonus.TabStop = False
        Me.txt_2a_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2a_01
        '
        Me.txt_2a_01.Location = New System.Drawing.Point(458, 35)
        Me.txt_2a_01.Name = "txt_2a_01"
        Me.txt_2a_01.ReadOnly = True
        Me.txt_2a_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_2a_01.TabIndex = 49
        Me.txt_2a_01.TabStop = False
        Me.txt_2a_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_totaaltop2
        '
        Me.txt_3a_totaaltop2.Location = New System.Drawing.Point(520, 477)
        Me.txt_3a_totaaltop2.Name = "txt_3a_totaaltop2"
        Me.txt_3a_totaaltop2.ReadOnly = True
        Me.txt_3a_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_totaaltop2.TabIndex = 85
        Me.txt_3a_totaaltop2.TabStop = False
        Me.txt_3a_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_totaalGT
        '
        Me.txt_3a_totaalGT.Location = New System.Drawing.Point(520, 503)
        Me.txt_3a_totaalGT.Name = "txt_3a_totaalGT"
        Me.txt_3a_totaalGT.ReadOnly = True
        Me.txt_3a_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_totaalGT.TabIndex = 86
        Me.txt_3a_totaalGT.TabStop = False
        Me.txt_3a_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_totaaltop
        '
        Me.txt_3a_totaaltop.Location = New System.Drawing.Point(520, 243)
        Me.txt_3a_totaaltop.Name = "txt_3a_totaaltop"
        Me.txt_3a_totaaltop.ReadOnly = True
        Me.txt_3a_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_totaaltop.TabIndex = 76
        Me.txt_3a_totaaltop.TabStop = False
        Me.txt_3a_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_07
        '
        Me.txt_3a_07.Location = New System.Drawing.Point(520, 269)
        Me.txt_3a_07.Name = "txt_3a_07"
        Me.txt_3a_07.ReadOnly = True
        Me.txt_3a_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_07.TabIndex = 77
        Me.txt_3a_07.TabStop = False
        Me.txt_3a_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_08
        '
        Me.txt_3a_08.Location = New System.Drawing.Point(520, 295)
        Me.txt_3a_08.Name = "txt_3a_08"
        Me.txt_3a_08.ReadOnly = True
        Me.txt_3a_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_08.TabIndex = 78
        Me.txt_3a_08.TabStop = False
        Me.txt_3a_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_09
        '
        Me.txt_3a_09.Location = New System.Drawing.Point(520, 321)
        Me.txt_3a_09.Name = "txt_3a_09"
        Me.txt_3a_09.ReadOnly = True
        Me.txt_3a_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_09.TabIndex = 79
        Me.txt_3a_09.TabStop = False
        Me.txt_3a_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_10
        '
        Me.txt_3a_10.Location = New System.Drawing.Point(520, 347)
        Me.txt_3a_10.Name = "txt_3a_10"
        Me.txt_3a_10.ReadOnly = True
        Me.txt_3a_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_10.TabIndex = 80
        Me.txt_3a_10.TabStop = False
        Me.txt_3a_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_11
        '
        Me.txt_3a_11.Location = New System.Drawing.Point(520, 373)
        Me.txt_3a_11.Name = "txt_3a_11"
        Me.txt_3a_11.ReadOnly = True
        Me.txt_3a_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_11.TabIndex = 81
        Me.txt_3a_11.TabStop = False
        Me.txt_3a_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_12
        '
        Me.txt_3a_12.Location = New System.Drawing.Point(520, 399)
        Me.txt_3a_12.Name = "txt_3a_12"
        Me.txt_3a_12.ReadOnly = True
        Me.txt_3a_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_12.TabIndex = 82
        Me.txt_3a_12.TabStop = False
        Me.txt_3a_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_13
        '
        Me.txt_3a_13.Location = New System.Drawing.Point(520, 425)
        Me.txt_3a_13.Name = "txt_3a_13"
        Me.txt_3a_13.ReadOnly = True
        Me.txt_3a_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_13.TabIndex = 83
        Me.txt_3a_13.TabStop = False
        Me.txt_3a_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_bottom
        '
        Me.txt_3a_bottom.Location = New System.Drawing.Point(520, 451)
        Me.txt_3a_bottom.Name = "txt_3a_bottom"
        Me.txt_3a_bottom.ReadOnly = True
        Me.txt_3a_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_bottom.TabIndex = 84
        Me.txt_3a_bottom.TabStop = False
        Me.txt_3a_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_02
        '
        Me.txt_3a_02.Location = New System.Drawing.Point(520, 61)
        Me.txt_3a_02.Name = "txt_3a_02"
        Me.txt_3a_02.ReadOnly = True
        Me.txt_3a_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_02.TabIndex = 69
        Me.txt_3a_02.TabStop = False
        Me.txt_3a_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_03
        '
        Me.txt_3a_03.Location = New System.Drawing.Point(520, 87)
        Me.txt_3a_03.Name = "txt_3a_03"
        Me.txt_3a_03.ReadOnly = True
        Me.txt_3a_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_03.TabIndex = 70
        Me.txt_3a_03.TabStop = False
        Me.txt_3a_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_04
        '
        Me.txt_3a_04.Location = New System.Drawing.Point(520, 113)
        Me.txt_3a_04.Name = "txt_3a_04"
        Me.txt_3a_04.ReadOnly = True
        Me.txt_3a_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_04.TabIndex = 71
        Me.txt_3a_04.TabStop = False
        Me.txt_3a_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_05
        '
        Me.txt_3a_05.Location = New System.Drawing.Point(520, 139)
        Me.txt_3a_05.Name = "txt_3a_05"
        Me.txt_3a_05.ReadOnly = True
        Me.txt_3a_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_05.TabIndex = 72
        Me.txt_3a_05.TabStop = False
        Me.txt_3a_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_06
        '
        Me.txt_3a_06.Location = New System.Drawing.Point(520, 165)
        Me.txt_3a_06.Name = "txt_3a_06"
        Me.txt_3a_06.ReadOnly = True
        Me.txt_3a_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_06.TabIndex = 73
        Me.txt_3a_06.TabStop = False
        Me.txt_3a_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_subtotaal
        '
        Me.txt_3a_subtotaal.Location = New System.Drawing.Point(520, 191)
        Me.txt_3a_subtotaal.Name = "txt_3a_subtotaal"
        Me.txt_3a_subtotaal.ReadOnly = True
        Me.txt_3a_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_subtotaal.TabIndex = 74
        Me.txt_3a_subtotaal.TabStop = False
        Me.txt_3a_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_extrabonus
        '
        Me.txt_3a_extrabonus.Location = New System.Drawing.Point(520, 217)
        Me.txt_3a_extrabonus.Name = "txt_3a_extrabonus"
        Me.txt_3a_extrabonus.ReadOnly = True
        Me.txt_3a_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_extrabonus.TabIndex = 75
        Me.txt_3a_extrabonus.TabStop = False
        Me.txt_3a_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3a_01
        '
        Me.txt_3a_01.Location = New System.Drawing.Point(520, 35)
        Me.txt_3a_01.Name = "txt_3a_01"
        Me.txt_3a_01.ReadOnly = True
        Me.txt_3a_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_3a_01.TabIndex = 68
        Me.txt_3a_01.TabStop = False
        Me.txt_3a_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_totaaltop2
        '
        Me.txt_4a_totaaltop2.Location = New System.Drawing.Point(582, 477)
        Me.txt_4a_totaaltop2.Name = "txt_4a_totaaltop2"
        Me.txt_4a_totaaltop2.ReadOnly = True
        Me.txt_4a_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_totaaltop2.TabIndex = 104
        Me.txt_4a_totaaltop2.TabStop = False
        Me.txt_4a_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_totaalGT
        '
        Me.txt_4a_totaalGT.Location = New System.Drawing.Point(582, 503)
        Me.txt_4a_totaalGT.Name = "txt_4a_totaalGT"
        Me.txt_4a_totaalGT.ReadOnly = True
        Me.txt_4a_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_totaalGT.TabIndex = 105
        Me.txt_4a_totaalGT.TabStop = False
        Me.txt_4a_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_totaaltop
        '
        Me.txt_4a_totaaltop.Location = New System.Drawing.Point(582, 243)
        Me.txt_4a_totaaltop.Name = "txt_4a_totaaltop"
        Me.txt_4a_totaaltop.ReadOnly = True
        Me.txt_4a_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_totaaltop.TabIndex = 95
        Me.txt_4a_totaaltop.TabStop = False
        Me.txt_4a_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_07
        '
        Me.txt_4a_07.Location = New System.Drawing.Point(582, 269)
        Me.txt_4a_07.Name = "txt_4a_07"
        Me.txt_4a_07.ReadOnly = True
        Me.txt_4a_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_07.TabIndex = 96
        Me.txt_4a_07.TabStop = False
        Me.txt_4a_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_08
        '
        Me.txt_4a_08.Location = New System.Drawing.Point(582, 295)
        Me.txt_4a_08.Name = "txt_4a_08"
        Me.txt_4a_08.ReadOnly = True
        Me.txt_4a_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_08.TabIndex = 97
        Me.txt_4a_08.TabStop = False
        Me.txt_4a_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_09
        '
        Me.txt_4a_09.Location = New System.Drawing.Point(582, 321)
        Me.txt_4a_09.Name = "txt_4a_09"
        Me.txt_4a_09.ReadOnly = True
        Me.txt_4a_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_09.TabIndex = 98
        Me.txt_4a_09.TabStop = False
        Me.txt_4a_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_10
        '
        Me.txt_4a_10.Location = New System.Drawing.Point(582, 347)
        Me.txt_4a_10.Name = "txt_4a_10"
        Me.txt_4a_10.ReadOnly = True
        Me.txt_4a_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_10.TabIndex = 99
        Me.txt_4a_10.TabStop = False
        Me.txt_4a_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_11
        '
        Me.txt_4a_11.Location = New System.Drawing.Point(582, 373)
        Me.txt_4a_11.Name = "txt_4a_11"
        Me.txt_4a_11.ReadOnly = True
        Me.txt_4a_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_11.TabIndex = 100
        Me.txt_4a_11.TabStop = False
        Me.txt_4a_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_12
        '
        Me.txt_4a_12.Location = New System.Drawing.Point(582, 399)
        Me.txt_4a_12.Name = "txt_4a_12"
        Me.txt_4a_12.ReadOnly = True
        Me.txt_4a_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_12.TabIndex = 101
        Me.txt_4a_12.TabStop = False
        Me.txt_4a_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_13
        '
        Me.txt_4a_13.Location = New System.Drawing.Point(582, 425)
        Me.txt_4a_13.Name = "txt_4a_13"
        Me.txt_4a_13.ReadOnly = True
        Me.txt_4a_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_13.TabIndex = 102
        Me.txt_4a_13.TabStop = False
        Me.txt_4a_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_bottom
        '
        Me.txt_4a_bottom.Location = New System.Drawing.Point(582, 451)
        Me.txt_4a_bottom.Name = "txt_4a_bottom"
        Me.txt_4a_bottom.ReadOnly = True
        Me.txt_4a_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_bottom.TabIndex = 103
        Me.txt_4a_bottom.TabStop = False
        Me.txt_4a_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_02
        '
        Me.txt_4a_02.Location = New System.Drawing.Point(582, 61)
        Me.txt_4a_02.Name = "txt_4a_02"
        Me.txt_4a_02.ReadOnly = True
        Me.txt_4a_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_02.TabIndex = 88
        Me.txt_4a_02.TabStop = False
        Me.txt_4a_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_03
        '
        Me.txt_4a_03.Location = New System.Drawing.Point(582, 87)
        Me.txt_4a_03.Name = "txt_4a_03"
        Me.txt_4a_03.ReadOnly = True
        Me.txt_4a_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_03.TabIndex = 89
        Me.txt_4a_03.TabStop = False
        Me.txt_4a_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_04
        '
        Me.txt_4a_04.Location = New System.Drawing.Point(582, 113)
        Me.txt_4a_04.Name = "txt_4a_04"
        Me.txt_4a_04.ReadOnly = True
        Me.txt_4a_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_04.TabIndex = 90
        Me.txt_4a_04.TabStop = False
        Me.txt_4a_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_05
        '
        Me.txt_4a_05.Location = New System.Drawing.Point(582, 139)
        Me.txt_4a_05.Name = "txt_4a_05"
        Me.txt_4a_05.ReadOnly = True
        Me.txt_4a_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_05.TabIndex = 91
        Me.txt_4a_05.TabStop = False
        Me.txt_4a_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_06
        '
        Me.txt_4a_06.Location = New System.Drawing.Point(582, 165)
        Me.txt_4a_06.Name = "txt_4a_06"
        Me.txt_4a_06.ReadOnly = True
        Me.txt_4a_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_06.TabIndex = 92
        Me.txt_4a_06.TabStop = False
        Me.txt_4a_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_subtotaal
        '
        Me.txt_4a_subtotaal.Location = New System.Drawing.Point(582, 191)
        Me.txt_4a_subtotaal.Name = "txt_4a_subtotaal"
        Me.txt_4a_subtotaal.ReadOnly = True
        Me.txt_4a_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_subtotaal.TabIndex = 93
        Me.txt_4a_subtotaal.TabStop = False
        Me.txt_4a_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_extrabonus
        '
        Me.txt_4a_extrabonus.Location = New System.Drawing.Point(582, 217)
        Me.txt_4a_extrabonus.Name = "txt_4a_extrabonus"
        Me.txt_4a_extrabonus.ReadOnly = True
        Me.txt_4a_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_extrabonus.TabIndex = 94
        Me.txt_4a_extrabonus.TabStop = False
        Me.txt_4a_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4a_01
        '
        Me.txt_4a_01.Location = New System.Drawing.Point(582, 35)
        Me.txt_4a_01.Name = "txt_4a_01"
        Me.txt_4a_01.ReadOnly = True
        Me.txt_4a_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_4a_01.TabIndex = 87
        Me.txt_4a_01.TabStop = False
        Me.txt_4a_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_totaaltop2
        '
        Me.txt_5a_totaaltop2.Location = New System.Drawing.Point(644, 477)
        Me.txt_5a_totaaltop2.Name = "txt_5a_totaaltop2"
        Me.txt_5a_totaaltop2.ReadOnly = True
        Me.txt_5a_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_totaaltop2.TabIndex = 123
        Me.txt_5a_totaaltop2.TabStop = False
        Me.txt_5a_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_totaalGT
        '
        Me.txt_5a_totaalGT.Location = New System.Drawing.Point(644, 503)
        Me.txt_5a_totaalGT.Name = "txt_5a_totaalGT"
        Me.txt_5a_totaalGT.ReadOnly = True
        Me.txt_5a_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_totaalGT.TabIndex = 124
        Me.txt_5a_totaalGT.TabStop = False
        Me.txt_5a_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_totaaltop
        '
        Me.txt_5a_totaaltop.Location = New System.Drawing.Point(644, 243)
        Me.txt_5a_totaaltop.Name = "txt_5a_totaaltop"
        Me.txt_5a_totaaltop.ReadOnly = True
        Me.txt_5a_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_totaaltop.TabIndex = 114
        Me.txt_5a_totaaltop.TabStop = False
        Me.txt_5a_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_07
        '
        Me.txt_5a_07.Location = New System.Drawing.Point(644, 269)
        Me.txt_5a_07.Name = "txt_5a_07"
        Me.txt_5a_07.ReadOnly = True
        Me.txt_5a_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_07.TabIndex = 115
        Me.txt_5a_07.TabStop = False
        Me.txt_5a_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_08
        '
        Me.txt_5a_08.Location = New System.Drawing.Point(644, 295)
        Me.txt_5a_08.Name = "txt_5a_08"
        Me.txt_5a_08.ReadOnly = True
        Me.txt_5a_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_08.TabIndex = 116
        Me.txt_5a_08.TabStop = False
        Me.txt_5a_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_09
        '
        Me.txt_5a_09.Location = New System.Drawing.Point(644, 321)
        Me.txt_5a_09.Name = "txt_5a_09"
        Me.txt_5a_09.ReadOnly = True
        Me.txt_5a_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_09.TabIndex = 117
        Me.txt_5a_09.TabStop = False
        Me.txt_5a_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_10
        '
        Me.txt_5a_10.Location = New System.Drawing.Point(644, 347)
        Me.txt_5a_10.Name = "txt_5a_10"
        Me.txt_5a_10.ReadOnly = True
        Me.txt_5a_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_10.TabIndex = 118
        Me.txt_5a_10.TabStop = False
        Me.txt_5a_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_11
        '
        Me.txt_5a_11.Location = New System.Drawing.Point(644, 373)
        Me.txt_5a_11.Name = "txt_5a_11"
        Me.txt_5a_11.ReadOnly = True
        Me.txt_5a_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_11.TabIndex = 119
        Me.txt_5a_11.TabStop = False
        Me.txt_5a_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_12
        '
        Me.txt_5a_12.Location = New System.Drawing.Point(644, 399)
        Me.txt_5a_12.Name = "txt_5a_12"
        Me.txt_5a_12.ReadOnly = True
        Me.txt_5a_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_12.TabIndex = 120
        Me.txt_5a_12.TabStop = False
        Me.txt_5a_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_13
        '
        Me.txt_5a_13.Location = New System.Drawing.Point(644, 425)
        Me.txt_5a_13.Name = "txt_5a_13"
        Me.txt_5a_13.ReadOnly = True
        Me.txt_5a_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_13.TabIndex = 121
        Me.txt_5a_13.TabStop = False
        Me.txt_5a_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_bottom
        '
        Me.txt_5a_bottom.Location = New System.Drawing.Point(644, 451)
        Me.txt_5a_bottom.Name = "txt_5a_bottom"
        Me.txt_5a_bottom.ReadOnly = True
        Me.txt_5a_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_bottom.TabIndex = 122
        Me.txt_5a_bottom.TabStop = False
        Me.txt_5a_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_02
        '
        Me.txt_5a_02.Location = New System.Drawing.Point(644, 61)
        Me.txt_5a_02.Name = "txt_5a_02"
        Me.txt_5a_02.ReadOnly = True
        Me.txt_5a_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_02.TabIndex = 107
        Me.txt_5a_02.TabStop = False
        Me.txt_5a_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_03
        '
        Me.txt_5a_03.Location = New System.Drawing.Point(644, 87)
        Me.txt_5a_03.Name = "txt_5a_03"
        Me.txt_5a_03.ReadOnly = True
        Me.txt_5a_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_03.TabIndex = 108
        Me.txt_5a_03.TabStop = False
        Me.txt_5a_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_04
        '
        Me.txt_5a_04.Location = New System.Drawing.Point(644, 113)
        Me.txt_5a_04.Name = "txt_5a_04"
        Me.txt_5a_04.ReadOnly = True
        Me.txt_5a_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_04.TabIndex = 109
        Me.txt_5a_04.TabStop = False
        Me.txt_5a_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_05
        '
        Me.txt_5a_05.Location = New System.Drawing.Point(644, 139)
        Me.txt_5a_05.Name = "txt_5a_05"
        Me.txt_5a_05.ReadOnly = True
        Me.txt_5a_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_05.TabIndex = 110
        Me.txt_5a_05.TabStop = False
        Me.txt_5a_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_06
        '
        Me.txt_5a_06.Location = New System.Drawing.Point(644, 165)
        Me.txt_5a_06.Name = "txt_5a_06"
        Me.txt_5a_06.ReadOnly = True
        Me.txt_5a_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_06.TabIndex = 111
        Me.txt_5a_06.TabStop = False
        Me.txt_5a_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_subtotaal
        '
        Me.txt_5a_subtotaal.Location = New System.Drawing.Point(644, 191)
        Me.txt_5a_subtotaal.Name = "txt_5a_subtotaal"
        Me.txt_5a_subtotaal.ReadOnly = True
        Me.txt_5a_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_subtotaal.TabIndex = 112
        Me.txt_5a_subtotaal.TabStop = False
        Me.txt_5a_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_extrabonus
        '
        Me.txt_5a_extrabonus.Location = New System.Drawing.Point(644, 217)
        Me.txt_5a_extrabonus.Name = "txt_5a_extrabonus"
        Me.txt_5a_extrabonus.ReadOnly = True
        Me.txt_5a_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_extrabonus.TabIndex = 113
        Me.txt_5a_extrabonus.TabStop = False
        Me.txt_5a_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5a_01
        '
        Me.txt_5a_01.Location = New System.Drawing.Point(644, 35)
        Me.txt_5a_01.Name = "txt_5a_01"
        Me.txt_5a_01.ReadOnly = True
        Me.txt_5a_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_5a_01.TabIndex = 106
        Me.txt_5a_01.TabStop = False
        Me.txt_5a_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_totaaltop2
        '
        Me.txt_6a_totaaltop2.Location = New System.Drawing.Point(706, 477)
        Me.txt_6a_totaaltop2.Name = "txt_6a_totaaltop2"
        Me.txt_6a_totaaltop2.ReadOnly = True
        Me.txt_6a_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_totaaltop2.TabIndex = 142
        Me.txt_6a_totaaltop2.TabStop = False
        Me.txt_6a_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_totaalGT
        '
        Me.txt_6a_totaalGT.Location = New System.Drawing.Point(706, 503)
        Me.txt_6a_totaalGT.Name = "txt_6a_totaalGT"
        Me.txt_6a_totaalGT.ReadOnly = True
        Me.txt_6a_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_totaalGT.TabIndex = 143
        Me.txt_6a_totaalGT.TabStop = False
        Me.txt_6a_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_totaaltop
        '
        Me.txt_6a_totaaltop.Location = New System.Drawing.Point(706, 243)
        Me.txt_6a_totaaltop.Name = "txt_6a_totaaltop"
        Me.txt_6a_totaaltop.ReadOnly = True
        Me.txt_6a_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_totaaltop.TabIndex = 133
        Me.txt_6a_totaaltop.TabStop = False
        Me.txt_6a_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_07
        '
        Me.txt_6a_07.Location = New System.Drawing.Point(706, 269)
        Me.txt_6a_07.Name = "txt_6a_07"
        Me.txt_6a_07.ReadOnly = True
        Me.txt_6a_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_07.TabIndex = 134
        Me.txt_6a_07.TabStop = False
        Me.txt_6a_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_08
        '
        Me.txt_6a_08.Location = New System.Drawing.Point(706, 295)
        Me.txt_6a_08.Name = "txt_6a_08"
        Me.txt_6a_08.ReadOnly = True
        Me.txt_6a_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_08.TabIndex = 135
        Me.txt_6a_08.TabStop = False
        Me.txt_6a_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_09
        '
        Me.txt_6a_09.Location = New System.Drawing.Point(706, 321)
        Me.txt_6a_09.Name = "txt_6a_09"
        Me.txt_6a_09.ReadOnly = True
        Me.txt_6a_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_09.TabIndex = 136
        Me.txt_6a_09.TabStop = False
        Me.txt_6a_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_10
        '
        Me.txt_6a_10.Location = New System.Drawing.Point(706, 347)
        Me.txt_6a_10.Name = "txt_6a_10"
        Me.txt_6a_10.ReadOnly = True
        Me.txt_6a_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_10.TabIndex = 137
        Me.txt_6a_10.TabStop = False
        Me.txt_6a_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_11
        '
        Me.txt_6a_11.Location = New System.Drawing.Point(706, 373)
        Me.txt_6a_11.Name = "txt_6a_11"
        Me.txt_6a_11.ReadOnly = True
        Me.txt_6a_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_11.TabIndex = 138
        Me.txt_6a_11.TabStop = False
        Me.txt_6a_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_12
        '
        Me.txt_6a_12.Location = New System.Drawing.Point(706, 399)
        Me.txt_6a_12.Name = "txt_6a_12"
        Me.txt_6a_12.ReadOnly = True
        Me.txt_6a_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_12.TabIndex = 139
        Me.txt_6a_12.TabStop = False
        Me.txt_6a_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_13
        '
        Me.txt_6a_13.Location = New System.Drawing.Point(706, 425)
        Me.txt_6a_13.Name = "txt_6a_13"
        Me.txt_6a_13.ReadOnly = True
        Me.txt_6a_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_13.TabIndex = 140
        Me.txt_6a_13.TabStop = False
        Me.txt_6a_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_bottom
        '
        Me.txt_6a_bottom.Location = New System.Drawing.Point(706, 451)
        Me.txt_6a_bottom.Name = "txt_6a_bottom"
        Me.txt_6a_bottom.ReadOnly = True
        Me.txt_6a_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_bottom.TabIndex = 141
        Me.txt_6a_bottom.TabStop = False
        Me.txt_6a_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_02
        '
        Me.txt_6a_02.Location = New System.Drawing.Point(706, 61)
        Me.txt_6a_02.Name = "txt_6a_02"
        Me.txt_6a_02.ReadOnly = True
        Me.txt_6a_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_02.TabIndex = 126
        Me.txt_6a_02.TabStop = False
        Me.txt_6a_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_03
        '
        Me.txt_6a_03.Location = New System.Drawing.Point(706, 87)
        Me.txt_6a_03.Name = "txt_6a_03"
        Me.txt_6a_03.ReadOnly = True
        Me.txt_6a_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_03.TabIndex = 127
        Me.txt_6a_03.TabStop = False
        Me.txt_6a_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_04
        '
        Me.txt_6a_04.Location = New System.Drawing.Point(706, 113)
        Me.txt_6a_04.Name = "txt_6a_04"
        Me.txt_6a_04.ReadOnly = True
        Me.txt_6a_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_04.TabIndex = 128
        Me.txt_6a_04.TabStop = False
        Me.txt_6a_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_05
        '
        Me.txt_6a_05.Location = New System.Drawing.Point(706, 139)
        Me.txt_6a_05.Name = "txt_6a_05"
        Me.txt_6a_05.ReadOnly = True
        Me.txt_6a_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_05.TabIndex = 129
        Me.txt_6a_05.TabStop = False
        Me.txt_6a_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_06
        '
        Me.txt_6a_06.Location = New System.Drawing.Point(706, 165)
        Me.txt_6a_06.Name = "txt_6a_06"
        Me.txt_6a_06.ReadOnly = True
        Me.txt_6a_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_06.TabIndex = 130
        Me.txt_6a_06.TabStop = False
        Me.txt_6a_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_subtotaal
        '
        Me.txt_6a_subtotaal.Location = New System.Drawing.Point(706, 191)
        Me.txt_6a_subtotaal.Name = "txt_6a_subtotaal"
        Me.txt_6a_subtotaal.ReadOnly = True
        Me.txt_6a_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_subtotaal.TabIndex = 131
        Me.txt_6a_subtotaal.TabStop = False
        Me.txt_6a_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_extrabonus
        '
        Me.txt_6a_extrabonus.Location = New System.Drawing.Point(706, 217)
        Me.txt_6a_extrabonus.Name = "txt_6a_extrabonus"
        Me.txt_6a_extrabonus.ReadOnly = True
        Me.txt_6a_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_extrabonus.TabIndex = 132
        Me.txt_6a_extrabonus.TabStop = False
        Me.txt_6a_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6a_01
        '
        Me.txt_6a_01.Location = New System.Drawing.Point(706, 35)
        Me.txt_6a_01.Name = "txt_6a_01"
        Me.txt_6a_01.ReadOnly = True
        Me.txt_6a_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_6a_01.TabIndex = 125
        Me.txt_6a_01.TabStop = False
        Me.txt_6a_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_totaaltop2
        '
        Me.txt_6b_totaaltop2.Location = New System.Drawing.Point(1110, 477)
        Me.txt_6b_totaaltop2.Name = "txt_6b_totaaltop2"
        Me.txt_6b_totaaltop2.ReadOnly = True
        Me.txt_6b_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_totaaltop2.TabIndex = 256
        Me.txt_6b_totaaltop2.TabStop = False
        Me.txt_6b_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_totaalGT
        '
        Me.txt_6b_totaalGT.Location = New System.Drawing.Point(1110, 503)
        Me.txt_6b_totaalGT.Name = "txt_6b_totaalGT"
        Me.txt_6b_totaalGT.ReadOnly = True
        Me.txt_6b_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_totaalGT.TabIndex = 257
        Me.txt_6b_totaalGT.TabStop = False
        Me.txt_6b_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_totaaltop
        '
        Me.txt_6b_totaaltop.Location = New System.Drawing.Point(1110, 243)
        Me.txt_6b_totaaltop.Name = "txt_6b_totaaltop"
        Me.txt_6b_totaaltop.ReadOnly = True
        Me.txt_6b_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_totaaltop.TabIndex = 247
        Me.txt_6b_totaaltop.TabStop = False
        Me.txt_6b_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_07
        '
        Me.txt_6b_07.Location = New System.Drawing.Point(1110, 269)
        Me.txt_6b_07.Name = "txt_6b_07"
        Me.txt_6b_07.ReadOnly = True
        Me.txt_6b_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_07.TabIndex = 248
        Me.txt_6b_07.TabStop = False
        Me.txt_6b_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_08
        '
        Me.txt_6b_08.Location = New System.Drawing.Point(1110, 295)
        Me.txt_6b_08.Name = "txt_6b_08"
        Me.txt_6b_08.ReadOnly = True
        Me.txt_6b_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_08.TabIndex = 249
        Me.txt_6b_08.TabStop = False
        Me.txt_6b_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_09
        '
        Me.txt_6b_09.Location = New System.Drawing.Point(1110, 321)
        Me.txt_6b_09.Name = "txt_6b_09"
        Me.txt_6b_09.ReadOnly = True
        Me.txt_6b_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_09.TabIndex = 250
        Me.txt_6b_09.TabStop = False
        Me.txt_6b_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_10
        '
        Me.txt_6b_10.Location = New System.Drawing.Point(1110, 347)
        Me.txt_6b_10.Name = "txt_6b_10"
        Me.txt_6b_10.ReadOnly = True
        Me.txt_6b_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_10.TabIndex = 251
        Me.txt_6b_10.TabStop = False
        Me.txt_6b_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_11
        '
        Me.txt_6b_11.Location = New System.Drawing.Point(1110, 373)
        Me.txt_6b_11.Name = "txt_6b_11"
        Me.txt_6b_11.ReadOnly = True
        Me.txt_6b_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_11.TabIndex = 252
        Me.txt_6b_11.TabStop = False
        Me.txt_6b_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_12
        '
        Me.txt_6b_12.Location = New System.Drawing.Point(1110, 399)
        Me.txt_6b_12.Name = "txt_6b_12"
        Me.txt_6b_12.ReadOnly = True
        Me.txt_6b_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_12.TabIndex = 253
        Me.txt_6b_12.TabStop = False
        Me.txt_6b_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_13
        '
        Me.txt_6b_13.Location = New System.Drawing.Point(1110, 425)
        Me.txt_6b_13.Name = "txt_6b_13"
        Me.txt_6b_13.ReadOnly = True
        Me.txt_6b_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_13.TabIndex = 254
        Me.txt_6b_13.TabStop = False
        Me.txt_6b_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_bottom
        '
        Me.txt_6b_bottom.Location = New System.Drawing.Point(1110, 451)
        Me.txt_6b_bottom.Name = "txt_6b_bottom"
        Me.txt_6b_bottom.ReadOnly = True
        Me.txt_6b_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_bottom.TabIndex = 255
        Me.txt_6b_bottom.TabStop = False
        Me.txt_6b_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_02
        '
        Me.txt_6b_02.Location = New System.Drawing.Point(1110, 61)
        Me.txt_6b_02.Name = "txt_6b_02"
        Me.txt_6b_02.ReadOnly = True
        Me.txt_6b_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_02.TabIndex = 240
        Me.txt_6b_02.TabStop = False
        Me.txt_6b_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_03
        '
        Me.txt_6b_03.Location = New System.Drawing.Point(1110, 87)
        Me.txt_6b_03.Name = "txt_6b_03"
        Me.txt_6b_03.ReadOnly = True
        Me.txt_6b_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_03.TabIndex = 241
        Me.txt_6b_03.TabStop = False
        Me.txt_6b_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_04
        '
        Me.txt_6b_04.Location = New System.Drawing.Point(1110, 113)
        Me.txt_6b_04.Name = "txt_6b_04"
        Me.txt_6b_04.ReadOnly = True
        Me.txt_6b_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_04.TabIndex = 242
        Me.txt_6b_04.TabStop = False
        Me.txt_6b_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_05
        '
        Me.txt_6b_05.Location = New System.Drawing.Point(1110, 139)
        Me.txt_6b_05.Name = "txt_6b_05"
        Me.txt_6b_05.ReadOnly = True
        Me.txt_6b_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_05.TabIndex = 243
        Me.txt_6b_05.TabStop = False
        Me.txt_6b_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_06
        '
        Me.txt_6b_06.Location = New System.Drawing.Point(1110, 165)
        Me.txt_6b_06.Name = "txt_6b_06"
        Me.txt_6b_06.ReadOnly = True
        Me.txt_6b_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_06.TabIndex = 244
        Me.txt_6b_06.TabStop = False
        Me.txt_6b_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_subtotaal
        '
        Me.txt_6b_subtotaal.Location = New System.Drawing.Point(1110, 191)
        Me.txt_6b_subtotaal.Name = "txt_6b_subtotaal"
        Me.txt_6b_subtotaal.ReadOnly = True
        Me.txt_6b_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_subtotaal.TabIndex = 245
        Me.txt_6b_subtotaal.TabStop = False
        Me.txt_6b_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_extrabonus
        '
        Me.txt_6b_extrabonus.Location = New System.Drawing.Point(1110, 217)
        Me.txt_6b_extrabonus.Name = "txt_6b_extrabonus"
        Me.txt_6b_extrabonus.ReadOnly = True
        Me.txt_6b_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_extrabonus.TabIndex = 246
        Me.txt_6b_extrabonus.TabStop = False
        Me.txt_6b_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_6b_01
        '
        Me.txt_6b_01.Location = New System.Drawing.Point(1110, 35)
        Me.txt_6b_01.Name = "txt_6b_01"
        Me.txt_6b_01.ReadOnly = True
        Me.txt_6b_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_6b_01.TabIndex = 239
        Me.txt_6b_01.TabStop = False
        Me.txt_6b_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_totaaltop2
        '
        Me.txt_5b_totaaltop2.Location = New System.Drawing.Point(1048, 477)
        Me.txt_5b_totaaltop2.Name = "txt_5b_totaaltop2"
        Me.txt_5b_totaaltop2.ReadOnly = True
        Me.txt_5b_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_totaaltop2.TabIndex = 237
        Me.txt_5b_totaaltop2.TabStop = False
        Me.txt_5b_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_totaalGT
        '
        Me.txt_5b_totaalGT.Location = New System.Drawing.Point(1048, 503)
        Me.txt_5b_totaalGT.Name = "txt_5b_totaalGT"
        Me.txt_5b_totaalGT.ReadOnly = True
        Me.txt_5b_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_totaalGT.TabIndex = 238
        Me.txt_5b_totaalGT.TabStop = False
        Me.txt_5b_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_totaaltop
        '
        Me.txt_5b_totaaltop.Location = New System.Drawing.Point(1048, 243)
        Me.txt_5b_totaaltop.Name = "txt_5b_totaaltop"
        Me.txt_5b_totaaltop.ReadOnly = True
        Me.txt_5b_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_totaaltop.TabIndex = 228
        Me.txt_5b_totaaltop.TabStop = False
        Me.txt_5b_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_07
        '
        Me.txt_5b_07.Location = New System.Drawing.Point(1048, 269)
        Me.txt_5b_07.Name = "txt_5b_07"
        Me.txt_5b_07.ReadOnly = True
        Me.txt_5b_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_07.TabIndex = 229
        Me.txt_5b_07.TabStop = False
        Me.txt_5b_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_08
        '
        Me.txt_5b_08.Location = New System.Drawing.Point(1048, 295)
        Me.txt_5b_08.Name = "txt_5b_08"
        Me.txt_5b_08.ReadOnly = True
        Me.txt_5b_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_08.TabIndex = 230
        Me.txt_5b_08.TabStop = False
        Me.txt_5b_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_09
        '
        Me.txt_5b_09.Location = New System.Drawing.Point(1048, 321)
        Me.txt_5b_09.Name = "txt_5b_09"
        Me.txt_5b_09.ReadOnly = True
        Me.txt_5b_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_09.TabIndex = 231
        Me.txt_5b_09.TabStop = False
        Me.txt_5b_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_10
        '
        Me.txt_5b_10.Location = New System.Drawing.Point(1048, 347)
        Me.txt_5b_10.Name = "txt_5b_10"
        Me.txt_5b_10.ReadOnly = True
        Me.txt_5b_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_10.TabIndex = 232
        Me.txt_5b_10.TabStop = False
        Me.txt_5b_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_11
        '
        Me.txt_5b_11.Location = New System.Drawing.Point(1048, 373)
        Me.txt_5b_11.Name = "txt_5b_11"
        Me.txt_5b_11.ReadOnly = True
        Me.txt_5b_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_11.TabIndex = 233
        Me.txt_5b_11.TabStop = False
        Me.txt_5b_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_12
        '
        Me.txt_5b_12.Location = New System.Drawing.Point(1048, 399)
        Me.txt_5b_12.Name = "txt_5b_12"
        Me.txt_5b_12.ReadOnly = True
        Me.txt_5b_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_12.TabIndex = 234
        Me.txt_5b_12.TabStop = False
        Me.txt_5b_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_13
        '
        Me.txt_5b_13.Location = New System.Drawing.Point(1048, 425)
        Me.txt_5b_13.Name = "txt_5b_13"
        Me.txt_5b_13.ReadOnly = True
        Me.txt_5b_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_13.TabIndex = 235
        Me.txt_5b_13.TabStop = False
        Me.txt_5b_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_bottom
        '
        Me.txt_5b_bottom.Location = New System.Drawing.Point(1048, 451)
        Me.txt_5b_bottom.Name = "txt_5b_bottom"
        Me.txt_5b_bottom.ReadOnly = True
        Me.txt_5b_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_bottom.TabIndex = 236
        Me.txt_5b_bottom.TabStop = False
        Me.txt_5b_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_02
        '
        Me.txt_5b_02.Location = New System.Drawing.Point(1048, 61)
        Me.txt_5b_02.Name = "txt_5b_02"
        Me.txt_5b_02.ReadOnly = True
        Me.txt_5b_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_02.TabIndex = 221
        Me.txt_5b_02.TabStop = False
        Me.txt_5b_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_03
        '
        Me.txt_5b_03.Location = New System.Drawing.Point(1048, 87)
        Me.txt_5b_03.Name = "txt_5b_03"
        Me.txt_5b_03.ReadOnly = True
        Me.txt_5b_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_03.TabIndex = 222
        Me.txt_5b_03.TabStop = False
        Me.txt_5b_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_04
        '
        Me.txt_5b_04.Location = New System.Drawing.Point(1048, 113)
        Me.txt_5b_04.Name = "txt_5b_04"
        Me.txt_5b_04.ReadOnly = True
        Me.txt_5b_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_04.TabIndex = 223
        Me.txt_5b_04.TabStop = False
        Me.txt_5b_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_05
        '
        Me.txt_5b_05.Location = New System.Drawing.Point(1048, 139)
        Me.txt_5b_05.Name = "txt_5b_05"
        Me.txt_5b_05.ReadOnly = True
        Me.txt_5b_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_05.TabIndex = 224
        Me.txt_5b_05.TabStop = False
        Me.txt_5b_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_06
        '
        Me.txt_5b_06.Location = New System.Drawing.Point(1048, 165)
        Me.txt_5b_06.Name = "txt_5b_06"
        Me.txt_5b_06.ReadOnly = True
        Me.txt_5b_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_06.TabIndex = 225
        Me.txt_5b_06.TabStop = False
        Me.txt_5b_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_subtotaal
        '
        Me.txt_5b_subtotaal.Location = New System.Drawing.Point(1048, 191)
        Me.txt_5b_subtotaal.Name = "txt_5b_subtotaal"
        Me.txt_5b_subtotaal.ReadOnly = True
        Me.txt_5b_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_subtotaal.TabIndex = 226
        Me.txt_5b_subtotaal.TabStop = False
        Me.txt_5b_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_extrabonus
        '
        Me.txt_5b_extrabonus.Location = New System.Drawing.Point(1048, 217)
        Me.txt_5b_extrabonus.Name = "txt_5b_extrabonus"
        Me.txt_5b_extrabonus.ReadOnly = True
        Me.txt_5b_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_extrabonus.TabIndex = 227
        Me.txt_5b_extrabonus.TabStop = False
        Me.txt_5b_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_5b_01
        '
        Me.txt_5b_01.Location = New System.Drawing.Point(1048, 35)
        Me.txt_5b_01.Name = "txt_5b_01"
        Me.txt_5b_01.ReadOnly = True
        Me.txt_5b_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_5b_01.TabIndex = 220
        Me.txt_5b_01.TabStop = False
        Me.txt_5b_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_totaaltop2
        '
        Me.txt_4b_totaaltop2.Location = New System.Drawing.Point(986, 477)
        Me.txt_4b_totaaltop2.Name = "txt_4b_totaaltop2"
        Me.txt_4b_totaaltop2.ReadOnly = True
        Me.txt_4b_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_totaaltop2.TabIndex = 218
        Me.txt_4b_totaaltop2.TabStop = False
        Me.txt_4b_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_totaalGT
        '
        Me.txt_4b_totaalGT.Location = New System.Drawing.Point(986, 503)
        Me.txt_4b_totaalGT.Name = "txt_4b_totaalGT"
        Me.txt_4b_totaalGT.ReadOnly = True
        Me.txt_4b_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_totaalGT.TabIndex = 219
        Me.txt_4b_totaalGT.TabStop = False
        Me.txt_4b_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_totaaltop
        '
        Me.txt_4b_totaaltop.Location = New System.Drawing.Point(986, 243)
        Me.txt_4b_totaaltop.Name = "txt_4b_totaaltop"
        Me.txt_4b_totaaltop.ReadOnly = True
        Me.txt_4b_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_totaaltop.TabIndex = 209
        Me.txt_4b_totaaltop.TabStop = False
        Me.txt_4b_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_07
        '
        Me.txt_4b_07.Location = New System.Drawing.Point(986, 269)
        Me.txt_4b_07.Name = "txt_4b_07"
        Me.txt_4b_07.ReadOnly = True
        Me.txt_4b_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_07.TabIndex = 210
        Me.txt_4b_07.TabStop = False
        Me.txt_4b_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_08
        '
        Me.txt_4b_08.Location = New System.Drawing.Point(986, 295)
        Me.txt_4b_08.Name = "txt_4b_08"
        Me.txt_4b_08.ReadOnly = True
        Me.txt_4b_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_08.TabIndex = 211
        Me.txt_4b_08.TabStop = False
        Me.txt_4b_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_09
        '
        Me.txt_4b_09.Location = New System.Drawing.Point(986, 321)
        Me.txt_4b_09.Name = "txt_4b_09"
        Me.txt_4b_09.ReadOnly = True
        Me.txt_4b_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_09.TabIndex = 212
        Me.txt_4b_09.TabStop = False
        Me.txt_4b_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_10
        '
        Me.txt_4b_10.Location = New System.Drawing.Point(986, 347)
        Me.txt_4b_10.Name = "txt_4b_10"
        Me.txt_4b_10.ReadOnly = True
        Me.txt_4b_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_10.TabIndex = 213
        Me.txt_4b_10.TabStop = False
        Me.txt_4b_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_11
        '
        Me.txt_4b_11.Location = New System.Drawing.Point(986, 373)
        Me.txt_4b_11.Name = "txt_4b_11"
        Me.txt_4b_11.ReadOnly = True
        Me.txt_4b_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_11.TabIndex = 214
        Me.txt_4b_11.TabStop = False
        Me.txt_4b_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_12
        '
        Me.txt_4b_12.Location = New System.Drawing.Point(986, 399)
        Me.txt_4b_12.Name = "txt_4b_12"
        Me.txt_4b_12.ReadOnly = True
        Me.txt_4b_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_12.TabIndex = 215
        Me.txt_4b_12.TabStop = False
        Me.txt_4b_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_13
        '
        Me.txt_4b_13.Location = New System.Drawing.Point(986, 425)
        Me.txt_4b_13.Name = "txt_4b_13"
        Me.txt_4b_13.ReadOnly = True
        Me.txt_4b_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_13.TabIndex = 216
        Me.txt_4b_13.TabStop = False
        Me.txt_4b_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_bottom
        '
        Me.txt_4b_bottom.Location = New System.Drawing.Point(986, 451)
        Me.txt_4b_bottom.Name = "txt_4b_bottom"
        Me.txt_4b_bottom.ReadOnly = True
        Me.txt_4b_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_bottom.TabIndex = 217
        Me.txt_4b_bottom.TabStop = False
        Me.txt_4b_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_02
        '
        Me.txt_4b_02.Location = New System.Drawing.Point(986, 61)
        Me.txt_4b_02.Name = "txt_4b_02"
        Me.txt_4b_02.ReadOnly = True
        Me.txt_4b_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_02.TabIndex = 202
        Me.txt_4b_02.TabStop = False
        Me.txt_4b_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_03
        '
        Me.txt_4b_03.Location = New System.Drawing.Point(986, 87)
        Me.txt_4b_03.Name = "txt_4b_03"
        Me.txt_4b_03.ReadOnly = True
        Me.txt_4b_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_03.TabIndex = 203
        Me.txt_4b_03.TabStop = False
        Me.txt_4b_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_04
        '
        Me.txt_4b_04.Location = New System.Drawing.Point(986, 113)
        Me.txt_4b_04.Name = "txt_4b_04"
        Me.txt_4b_04.ReadOnly = True
        Me.txt_4b_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_04.TabIndex = 204
        Me.txt_4b_04.TabStop = False
        Me.txt_4b_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_05
        '
        Me.txt_4b_05.Location = New System.Drawing.Point(986, 139)
        Me.txt_4b_05.Name = "txt_4b_05"
        Me.txt_4b_05.ReadOnly = True
        Me.txt_4b_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_05.TabIndex = 205
        Me.txt_4b_05.TabStop = False
        Me.txt_4b_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_06
        '
        Me.txt_4b_06.Location = New System.Drawing.Point(986, 165)
        Me.txt_4b_06.Name = "txt_4b_06"
        Me.txt_4b_06.ReadOnly = True
        Me.txt_4b_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_06.TabIndex = 206
        Me.txt_4b_06.TabStop = False
        Me.txt_4b_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_subtotaal
        '
        Me.txt_4b_subtotaal.Location = New System.Drawing.Point(986, 191)
        Me.txt_4b_subtotaal.Name = "txt_4b_subtotaal"
        Me.txt_4b_subtotaal.ReadOnly = True
        Me.txt_4b_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_subtotaal.TabIndex = 207
        Me.txt_4b_subtotaal.TabStop = False
        Me.txt_4b_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_extrabonus
        '
        Me.txt_4b_extrabonus.Location = New System.Drawing.Point(986, 217)
        Me.txt_4b_extrabonus.Name = "txt_4b_extrabonus"
        Me.txt_4b_extrabonus.ReadOnly = True
        Me.txt_4b_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_extrabonus.TabIndex = 208
        Me.txt_4b_extrabonus.TabStop = False
        Me.txt_4b_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_4b_01
        '
        Me.txt_4b_01.Location = New System.Drawing.Point(986, 35)
        Me.txt_4b_01.Name = "txt_4b_01"
        Me.txt_4b_01.ReadOnly = True
        Me.txt_4b_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_4b_01.TabIndex = 201
        Me.txt_4b_01.TabStop = False
        Me.txt_4b_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_totaaltop2
        '
        Me.txt_3b_totaaltop2.Location = New System.Drawing.Point(924, 477)
        Me.txt_3b_totaaltop2.Name = "txt_3b_totaaltop2"
        Me.txt_3b_totaaltop2.ReadOnly = True
        Me.txt_3b_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_totaaltop2.TabIndex = 199
        Me.txt_3b_totaaltop2.TabStop = False
        Me.txt_3b_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_totaalGT
        '
        Me.txt_3b_totaalGT.Location = New System.Drawing.Point(924, 503)
        Me.txt_3b_totaalGT.Name = "txt_3b_totaalGT"
        Me.txt_3b_totaalGT.ReadOnly = True
        Me.txt_3b_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_totaalGT.TabIndex = 200
        Me.txt_3b_totaalGT.TabStop = False
        Me.txt_3b_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_totaaltop
        '
        Me.txt_3b_totaaltop.Location = New System.Drawing.Point(924, 243)
        Me.txt_3b_totaaltop.Name = "txt_3b_totaaltop"
        Me.txt_3b_totaaltop.ReadOnly = True
        Me.txt_3b_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_totaaltop.TabIndex = 190
        Me.txt_3b_totaaltop.TabStop = False
        Me.txt_3b_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_07
        '
        Me.txt_3b_07.Location = New System.Drawing.Point(924, 269)
        Me.txt_3b_07.Name = "txt_3b_07"
        Me.txt_3b_07.ReadOnly = True
        Me.txt_3b_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_07.TabIndex = 191
        Me.txt_3b_07.TabStop = False
        Me.txt_3b_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_08
        '
        Me.txt_3b_08.Location = New System.Drawing.Point(924, 295)
        Me.txt_3b_08.Name = "txt_3b_08"
        Me.txt_3b_08.ReadOnly = True
        Me.txt_3b_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_08.TabIndex = 192
        Me.txt_3b_08.TabStop = False
        Me.txt_3b_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_09
        '
        Me.txt_3b_09.Location = New System.Drawing.Point(924, 321)
        Me.txt_3b_09.Name = "txt_3b_09"
        Me.txt_3b_09.ReadOnly = True
        Me.txt_3b_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_09.TabIndex = 193
        Me.txt_3b_09.TabStop = False
        Me.txt_3b_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_10
        '
        Me.txt_3b_10.Location = New System.Drawing.Point(924, 347)
        Me.txt_3b_10.Name = "txt_3b_10"
        Me.txt_3b_10.ReadOnly = True
        Me.txt_3b_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_10.TabIndex = 194
        Me.txt_3b_10.TabStop = False
        Me.txt_3b_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_11
        '
        Me.txt_3b_11.Location = New System.Drawing.Point(924, 373)
        Me.txt_3b_11.Name = "txt_3b_11"
        Me.txt_3b_11.ReadOnly = True
        Me.txt_3b_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_11.TabIndex = 195
        Me.txt_3b_11.TabStop = False
        Me.txt_3b_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_12
        '
        Me.txt_3b_12.Location = New System.Drawing.Point(924, 399)
        Me.txt_3b_12.Name = "txt_3b_12"
        Me.txt_3b_12.ReadOnly = True
        Me.txt_3b_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_12.TabIndex = 196
        Me.txt_3b_12.TabStop = False
        Me.txt_3b_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_13
        '
        Me.txt_3b_13.Location = New System.Drawing.Point(924, 425)
        Me.txt_3b_13.Name = "txt_3b_13"
        Me.txt_3b_13.ReadOnly = True
        Me.txt_3b_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_13.TabIndex = 197
        Me.txt_3b_13.TabStop = False
        Me.txt_3b_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_bottom
        '
        Me.txt_3b_bottom.Location = New System.Drawing.Point(924, 451)
        Me.txt_3b_bottom.Name = "txt_3b_bottom"
        Me.txt_3b_bottom.ReadOnly = True
        Me.txt_3b_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_bottom.TabIndex = 198
        Me.txt_3b_bottom.TabStop = False
        Me.txt_3b_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_02
        '
        Me.txt_3b_02.Location = New System.Drawing.Point(924, 61)
        Me.txt_3b_02.Name = "txt_3b_02"
        Me.txt_3b_02.ReadOnly = True
        Me.txt_3b_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_02.TabIndex = 183
        Me.txt_3b_02.TabStop = False
        Me.txt_3b_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_03
        '
        Me.txt_3b_03.Location = New System.Drawing.Point(924, 87)
        Me.txt_3b_03.Name = "txt_3b_03"
        Me.txt_3b_03.ReadOnly = True
        Me.txt_3b_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_03.TabIndex = 184
        Me.txt_3b_03.TabStop = False
        Me.txt_3b_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_04
        '
        Me.txt_3b_04.Location = New System.Drawing.Point(924, 113)
        Me.txt_3b_04.Name = "txt_3b_04"
        Me.txt_3b_04.ReadOnly = True
        Me.txt_3b_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_04.TabIndex = 185
        Me.txt_3b_04.TabStop = False
        Me.txt_3b_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_05
        '
        Me.txt_3b_05.Location = New System.Drawing.Point(924, 139)
        Me.txt_3b_05.Name = "txt_3b_05"
        Me.txt_3b_05.ReadOnly = True
        Me.txt_3b_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_05.TabIndex = 186
        Me.txt_3b_05.TabStop = False
        Me.txt_3b_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_06
        '
        Me.txt_3b_06.Location = New System.Drawing.Point(924, 165)
        Me.txt_3b_06.Name = "txt_3b_06"
        Me.txt_3b_06.ReadOnly = True
        Me.txt_3b_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_06.TabIndex = 187
        Me.txt_3b_06.TabStop = False
        Me.txt_3b_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_subtotaal
        '
        Me.txt_3b_subtotaal.Location = New System.Drawing.Point(924, 191)
        Me.txt_3b_subtotaal.Name = "txt_3b_subtotaal"
        Me.txt_3b_subtotaal.ReadOnly = True
        Me.txt_3b_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_subtotaal.TabIndex = 188
        Me.txt_3b_subtotaal.TabStop = False
        Me.txt_3b_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_extrabonus
        '
        Me.txt_3b_extrabonus.Location = New System.Drawing.Point(924, 217)
        Me.txt_3b_extrabonus.Name = "txt_3b_extrabonus"
        Me.txt_3b_extrabonus.ReadOnly = True
        Me.txt_3b_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_extrabonus.TabIndex = 189
        Me.txt_3b_extrabonus.TabStop = False
        Me.txt_3b_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_3b_01
        '
        Me.txt_3b_01.Location = New System.Drawing.Point(924, 35)
        Me.txt_3b_01.Name = "txt_3b_01"
        Me.txt_3b_01.ReadOnly = True
        Me.txt_3b_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_3b_01.TabIndex = 182
        Me.txt_3b_01.TabStop = False
        Me.txt_3b_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_totaaltop2
        '
        Me.txt_2b_totaaltop2.Location = New System.Drawing.Point(862, 477)
        Me.txt_2b_totaaltop2.Name = "txt_2b_totaaltop2"
        Me.txt_2b_totaaltop2.ReadOnly = True
        Me.txt_2b_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_totaaltop2.TabIndex = 180
        Me.txt_2b_totaaltop2.TabStop = False
        Me.txt_2b_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_totaalGT
        '
        Me.txt_2b_totaalGT.Location = New System.Drawing.Point(862, 503)
        Me.txt_2b_totaalGT.Name = "txt_2b_totaalGT"
        Me.txt_2b_totaalGT.ReadOnly = True
        Me.txt_2b_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_totaalGT.TabIndex = 181
        Me.txt_2b_totaalGT.TabStop = False
        Me.txt_2b_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_totaaltop
        '
        Me.txt_2b_totaaltop.Location = New System.Drawing.Point(862, 243)
        Me.txt_2b_totaaltop.Name = "txt_2b_totaaltop"
        Me.txt_2b_totaaltop.ReadOnly = True
        Me.txt_2b_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_totaaltop.TabIndex = 171
        Me.txt_2b_totaaltop.TabStop = False
        Me.txt_2b_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_07
        '
        Me.txt_2b_07.Location = New System.Drawing.Point(862, 269)
        Me.txt_2b_07.Name = "txt_2b_07"
        Me.txt_2b_07.ReadOnly = True
        Me.txt_2b_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_07.TabIndex = 172
        Me.txt_2b_07.TabStop = False
        Me.txt_2b_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_08
        '
        Me.txt_2b_08.Location = New System.Drawing.Point(862, 295)
        Me.txt_2b_08.Name = "txt_2b_08"
        Me.txt_2b_08.ReadOnly = True
        Me.txt_2b_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_08.TabIndex = 173
        Me.txt_2b_08.TabStop = False
        Me.txt_2b_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_09
        '
        Me.txt_2b_09.Location = New System.Drawing.Point(862, 321)
        Me.txt_2b_09.Name = "txt_2b_09"
        Me.txt_2b_09.ReadOnly = True
        Me.txt_2b_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_09.TabIndex = 174
        Me.txt_2b_09.TabStop = False
        Me.txt_2b_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_10
        '
        Me.txt_2b_10.Location = New System.Drawing.Point(862, 347)
        Me.txt_2b_10.Name = "txt_2b_10"
        Me.txt_2b_10.ReadOnly = True
        Me.txt_2b_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_10.TabIndex = 175
        Me.txt_2b_10.TabStop = False
        Me.txt_2b_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_11
        '
        Me.txt_2b_11.Location = New System.Drawing.Point(862, 373)
        Me.txt_2b_11.Name = "txt_2b_11"
        Me.txt_2b_11.ReadOnly = True
        Me.txt_2b_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_11.TabIndex = 176
        Me.txt_2b_11.TabStop = False
        Me.txt_2b_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_12
        '
        Me.txt_2b_12.Location = New System.Drawing.Point(862, 399)
        Me.txt_2b_12.Name = "txt_2b_12"
        Me.txt_2b_12.ReadOnly = True
        Me.txt_2b_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_12.TabIndex = 177
        Me.txt_2b_12.TabStop = False
        Me.txt_2b_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_13
        '
        Me.txt_2b_13.Location = New System.Drawing.Point(862, 425)
        Me.txt_2b_13.Name = "txt_2b_13"
        Me.txt_2b_13.ReadOnly = True
        Me.txt_2b_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_13.TabIndex = 178
        Me.txt_2b_13.TabStop = False
        Me.txt_2b_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_bottom
        '
        Me.txt_2b_bottom.Location = New System.Drawing.Point(862, 451)
        Me.txt_2b_bottom.Name = "txt_2b_bottom"
        Me.txt_2b_bottom.ReadOnly = True
        Me.txt_2b_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_bottom.TabIndex = 179
        Me.txt_2b_bottom.TabStop = False
        Me.txt_2b_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_02
        '
        Me.txt_2b_02.Location = New System.Drawing.Point(862, 61)
        Me.txt_2b_02.Name = "txt_2b_02"
        Me.txt_2b_02.ReadOnly = True
        Me.txt_2b_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_02.TabIndex = 164
        Me.txt_2b_02.TabStop = False
        Me.txt_2b_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_03
        '
        Me.txt_2b_03.Location = New System.Drawing.Point(862, 87)
        Me.txt_2b_03.Name = "txt_2b_03"
        Me.txt_2b_03.ReadOnly = True
        Me.txt_2b_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_03.TabIndex = 165
        Me.txt_2b_03.TabStop = False
        Me.txt_2b_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_04
        '
        Me.txt_2b_04.Location = New System.Drawing.Point(862, 113)
        Me.txt_2b_04.Name = "txt_2b_04"
        Me.txt_2b_04.ReadOnly = True
        Me.txt_2b_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_04.TabIndex = 166
        Me.txt_2b_04.TabStop = False
        Me.txt_2b_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_05
        '
        Me.txt_2b_05.Location = New System.Drawing.Point(862, 139)
        Me.txt_2b_05.Name = "txt_2b_05"
        Me.txt_2b_05.ReadOnly = True
        Me.txt_2b_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_05.TabIndex = 167
        Me.txt_2b_05.TabStop = False
        Me.txt_2b_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_06
        '
        Me.txt_2b_06.Location = New System.Drawing.Point(862, 165)
        Me.txt_2b_06.Name = "txt_2b_06"
        Me.txt_2b_06.ReadOnly = True
        Me.txt_2b_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_06.TabIndex = 168
        Me.txt_2b_06.TabStop = False
        Me.txt_2b_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_subtotaal
        '
        Me.txt_2b_subtotaal.Location = New System.Drawing.Point(862, 191)
        Me.txt_2b_subtotaal.Name = "txt_2b_subtotaal"
        Me.txt_2b_subtotaal.ReadOnly = True
        Me.txt_2b_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_subtotaal.TabIndex = 169
        Me.txt_2b_subtotaal.TabStop = False
        Me.txt_2b_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_extrabonus
        '
        Me.txt_2b_extrabonus.Location = New System.Drawing.Point(862, 217)
        Me.txt_2b_extrabonus.Name = "txt_2b_extrabonus"
        Me.txt_2b_extrabonus.ReadOnly = True
        Me.txt_2b_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_extrabonus.TabIndex = 170
        Me.txt_2b_extrabonus.TabStop = False
        Me.txt_2b_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_2b_01
        '
        Me.txt_2b_01.Location = New System.Drawing.Point(862, 35)
        Me.txt_2b_01.Name = "txt_2b_01"
        Me.txt_2b_01.ReadOnly = True
        Me.txt_2b_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_2b_01.TabIndex = 163
        Me.txt_2b_01.TabStop = False
        Me.txt_2b_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_totaaltop2
        '
        Me.txt_1b_totaaltop2.Location = New System.Drawing.Point(800, 477)
        Me.txt_1b_totaaltop2.Name = "txt_1b_totaaltop2"
        Me.txt_1b_totaaltop2.ReadOnly = True
        Me.txt_1b_totaaltop2.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_totaaltop2.TabIndex = 161
        Me.txt_1b_totaaltop2.TabStop = False
        Me.txt_1b_totaaltop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_totaalGT
        '
        Me.txt_1b_totaalGT.Location = New System.Drawing.Point(800, 503)
        Me.txt_1b_totaalGT.Name = "txt_1b_totaalGT"
        Me.txt_1b_totaalGT.ReadOnly = True
        Me.txt_1b_totaalGT.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_totaalGT.TabIndex = 162
        Me.txt_1b_totaalGT.TabStop = False
        Me.txt_1b_totaalGT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_totaaltop
        '
        Me.txt_1b_totaaltop.Location = New System.Drawing.Point(800, 243)
        Me.txt_1b_totaaltop.Name = "txt_1b_totaaltop"
        Me.txt_1b_totaaltop.ReadOnly = True
        Me.txt_1b_totaaltop.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_totaaltop.TabIndex = 152
        Me.txt_1b_totaaltop.TabStop = False
        Me.txt_1b_totaaltop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_07
        '
        Me.txt_1b_07.Location = New System.Drawing.Point(800, 269)
        Me.txt_1b_07.Name = "txt_1b_07"
        Me.txt_1b_07.ReadOnly = True
        Me.txt_1b_07.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_07.TabIndex = 153
        Me.txt_1b_07.TabStop = False
        Me.txt_1b_07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_08
        '
        Me.txt_1b_08.Location = New System.Drawing.Point(800, 295)
        Me.txt_1b_08.Name = "txt_1b_08"
        Me.txt_1b_08.ReadOnly = True
        Me.txt_1b_08.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_08.TabIndex = 154
        Me.txt_1b_08.TabStop = False
        Me.txt_1b_08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_09
        '
        Me.txt_1b_09.Location = New System.Drawing.Point(800, 321)
        Me.txt_1b_09.Name = "txt_1b_09"
        Me.txt_1b_09.ReadOnly = True
        Me.txt_1b_09.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_09.TabIndex = 155
        Me.txt_1b_09.TabStop = False
        Me.txt_1b_09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_10
        '
        Me.txt_1b_10.Location = New System.Drawing.Point(800, 347)
        Me.txt_1b_10.Name = "txt_1b_10"
        Me.txt_1b_10.ReadOnly = True
        Me.txt_1b_10.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_10.TabIndex = 156
        Me.txt_1b_10.TabStop = False
        Me.txt_1b_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_11
        '
        Me.txt_1b_11.Location = New System.Drawing.Point(800, 373)
        Me.txt_1b_11.Name = "txt_1b_11"
        Me.txt_1b_11.ReadOnly = True
        Me.txt_1b_11.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_11.TabIndex = 157
        Me.txt_1b_11.TabStop = False
        Me.txt_1b_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_12
        '
        Me.txt_1b_12.Location = New System.Drawing.Point(800, 399)
        Me.txt_1b_12.Name = "txt_1b_12"
        Me.txt_1b_12.ReadOnly = True
        Me.txt_1b_12.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_12.TabIndex = 158
        Me.txt_1b_12.TabStop = False
        Me.txt_1b_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_13
        '
        Me.txt_1b_13.Location = New System.Drawing.Point(800, 425)
        Me.txt_1b_13.Name = "txt_1b_13"
        Me.txt_1b_13.ReadOnly = True
        Me.txt_1b_13.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_13.TabIndex = 159
        Me.txt_1b_13.TabStop = False
        Me.txt_1b_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_bottom
        '
        Me.txt_1b_bottom.Location = New System.Drawing.Point(800, 451)
        Me.txt_1b_bottom.Name = "txt_1b_bottom"
        Me.txt_1b_bottom.ReadOnly = True
        Me.txt_1b_bottom.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_bottom.TabIndex = 160
        Me.txt_1b_bottom.TabStop = False
        Me.txt_1b_bottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_02
        '
        Me.txt_1b_02.Location = New System.Drawing.Point(800, 61)
        Me.txt_1b_02.Name = "txt_1b_02"
        Me.txt_1b_02.ReadOnly = True
        Me.txt_1b_02.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_02.TabIndex = 145
        Me.txt_1b_02.TabStop = False
        Me.txt_1b_02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_03
        '
        Me.txt_1b_03.Location = New System.Drawing.Point(800, 87)
        Me.txt_1b_03.Name = "txt_1b_03"
        Me.txt_1b_03.ReadOnly = True
        Me.txt_1b_03.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_03.TabIndex = 146
        Me.txt_1b_03.TabStop = False
        Me.txt_1b_03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_04
        '
        Me.txt_1b_04.Location = New System.Drawing.Point(800, 113)
        Me.txt_1b_04.Name = "txt_1b_04"
        Me.txt_1b_04.ReadOnly = True
        Me.txt_1b_04.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_04.TabIndex = 147
        Me.txt_1b_04.TabStop = False
        Me.txt_1b_04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_05
        '
        Me.txt_1b_05.Location = New System.Drawing.Point(800, 139)
        Me.txt_1b_05.Name = "txt_1b_05"
        Me.txt_1b_05.ReadOnly = True
        Me.txt_1b_05.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_05.TabIndex = 148
        Me.txt_1b_05.TabStop = False
        Me.txt_1b_05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_06
        '
        Me.txt_1b_06.Location = New System.Drawing.Point(800, 165)
        Me.txt_1b_06.Name = "txt_1b_06"
        Me.txt_1b_06.ReadOnly = True
        Me.txt_1b_06.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_06.TabIndex = 149
        Me.txt_1b_06.TabStop = False
        Me.txt_1b_06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_subtotaal
        '
        Me.txt_1b_subtotaal.Location = New System.Drawing.Point(800, 191)
        Me.txt_1b_subtotaal.Name = "txt_1b_subtotaal"
        Me.txt_1b_subtotaal.ReadOnly = True
        Me.txt_1b_subtotaal.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_subtotaal.TabIndex = 150
        Me.txt_1b_subtotaal.TabStop = False
        Me.txt_1b_subtotaal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_extrabonus
        '
        Me.txt_1b_extrabonus.Location = New System.Drawing.Point(800, 217)
        Me.txt_1b_extrabonus.Name = "txt_1b_extrabonus"
        Me.txt_1b_extrabonus.ReadOnly = True
        Me.txt_1b_extrabonus.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_extrabonus.TabIndex = 151
        Me.txt_1b_extrabonus.TabStop = False
        Me.txt_1b_extrabonus.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_1b_01
        '
        Me.txt_1b_01.Location = New System.Drawing.Point(800, 35)
        Me.txt_1b_01.Name = "txt_1b_01"
        Me.txt_1b_01.ReadOnly = True
        Me.txt_1b_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_1b_01.TabIndex = 144
        Me.txt_1b_01.TabStop = False
        Me.txt_1b_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_info
        '
        Me.txt_info.Location = New System.Drawing.Point(12, 468)
        Me.txt_info.Multiline = True
        Me.txt_info.Name = "txt_info"
        Me.txt_info.ReadOnly = True
        Me.txt_info.Size = New System.Drawing.Size(288, 60)
        Me.txt_info.TabIndex = 28
        '
        'lst_keuze
        '
        Me.lst_keuze.FormattingEnabled = True
        Me.lst_keuze.Location = New System.Drawing.Point(12, 276)
        Me.lst_keuze.Name = "lst_keuze"
        Me.lst_keuze.Size = New System.Drawing.Size(288, 186)
        Me.lst_keuze.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(312, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 494)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Enen" & vbCrLf & vbCrLf & "Tweeën" & vbCrLf & vbCrLf & "Drieën" & vbCrLf & vbCrLf & "Vieren" & vbCrLf & vbCrLf & "Vijfen" & vbCrLf & vbCrLf & "Zessen" & vbCrLf & vbCrLf & "Subtotaal" & vbCrLf & vbCrLf & "Bonus (63+)" & vbCrLf & vbCrLf & "Totaal boven" & vbCrLf & vbCrLf & "Three of a Kind" & vbCrLf & vbCrLf & "Carré" & vbCrLf & vbCrLf & "Full House" & vbCrLf & vbCrLf & "Kleine Straat" & vbCrLf & vbCrLf & "Grote Straat" & vbCrLf & vbCrLf & "Yahtzee" & vbCrLf & vbCrLf & "Chance" & vbCrLf & vbCrLf & "Totaal onder" & vbCrLf & vbCrLf & "Totaal boven" & vbCrLf & vbCrLf & "Totaal"
        '
        'Dice_Timer
        '
        Me.Dice_Timer.Interval = 500
        '
        'pb_noteer
        '
        Me.pb_noteer.BackColor = System.Drawing.Color.Transparent
        Me.pb_noteer.Location = New System.Drawing.Point(102, 240)
        Me.pb_noteer.Name = "pb_noteer"
        Me.pb_noteer.Size = New System.Drawing.Size(184, 26)
        Me.pb_noteer.Enabled = False
        Me.pb_noteer.TabIndex = 25
        Me.pb_noteer.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Location = New System.Drawing.Point(78, 96)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(230, 48)
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.TabIndex = 17
        Me.PictureBox12.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox57.Location = New System.Drawing.Point(78, 186)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(230, 48)
        Me.PictureBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox57.TabIndex = 24
        Me.PictureBox57.TabStop = False
        '
        'pctCurrPlayer
        '
        Me.pctCurrPlayer.BackColor = System.Drawing.Color.Transparent
        Me.pctCurrPlayer.Location = New System.Drawing.Point(12, 95)
        Me.pctCurrPlayer.Name = "pctCurrPlayer"
        Me.pctCurrPlayer.Size = New System.Drawing.Size(60, 60)
        Me.pctCurrPlayer.TabIndex = 11
        Me.pctCurrPlayer.TabStop = False
        '
        'pb_swap
        '
        Me.pb_swap.BackColor = System.Drawing.Color.Transparent
        Me.pb_swap.Location = New System.Drawing.Point(12, 190)
        Me.pb_swap.Name = "pb_swap"
        Me.pb_swap.Size = New System.Drawing.Size(40, 40)
        Me.pb_swap.Visible = False
        Me.pb_swap.TabIndex = 26
        Me.pb_swap.TabStop = False
        '
        'txt_1a_01
        '
        Me.txt_1a_01.Location = New System.Drawing.Point(396, 35)
        Me.txt_1a_01.Name = "txt_1a_01"
        Me.txt_1a_01.ReadOnly = True
        Me.txt_1a_01.Size = New System.Drawing.Size(58, 20)
        Me.txt_1a_01.TabIndex = 30
        Me.txt_1a_01.TabStop = False
        Me.txt_1a_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tba_name
        '
        Me.tba_name.Location = New System.Drawing.Point(70, 35)
        Me.tba_name.Name = "tba_name"
        Me.tba_name.ReadOnly = True
        Me.tba_name.Size = New System.Drawing.Size(140, 20)
        Me.tba_name.TabIndex = 4
        '
        'tba_score
        '
        Me.tba_score.Location = New System.Drawing.Point(250, 35)
        Me.tba_score.Name = "tba_score"
        Me.tba_score.ReadOnly = True
        Me.tba_score.Size = New System.Drawing.Size(50, 20)
        Me.tba_score.TabIndex = 6
        Me.tba_score.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Speler 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(212, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Score"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Speler 2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(212, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Score"
        '
        'tbb_score
        '
        Me.tbb_score.Location = New System.Drawing.Point(250, 61)
        Me.tbb_score.Name = "tbb_score"
        Me.tbb_score.ReadOnly = True
        Me.tbb_score.Size = New System.Drawing.Size(50, 20)
        Me.tbb_score.TabIndex = 10
        Me.tbb_score.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbb_naam
        '
        Me.tbb_naam.Location = New System.Drawing.Point(70, 61)
        Me.tbb_naam.Name = "tbb_naam"
        Me.tbb_naam.ReadOnly = True
        Me.tbb_naam.Size = New System.Drawing.Size(140, 20)
        Me.tbb_naam.TabIndex = 8
        '
        'HighScoresToolStripMenuItem
        '
        Me.HighScoresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HighScoresToolStripMenuItem1})
        Me.HighScoresToolStripMenuItem.Name = "HighScoresToolStripMenuItem"
        Me.HighScoresToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.HighScoresToolStripMenuItem.Text = "&Scores"
        '
        'HighScoresToolStripMenuItem1
        '
        Me.HighScoresToolStripMenuItem1.Name = "HighScoresToolStripMenuItem1"
        Me.HighScoresToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.HighScoresToolStripMenuItem1.Text = "&Hoogste scores"
        '
        'MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1382, 560)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.die5)
        Me.Controls.Add(Me.die4)
        Me.Controls.Add(Me.die2)
        Me.Controls.Add(Me.die3)
        Me.Controls.Add(Me.die1)
        Me.Controls.Add(Me.pb_noteer_1)
        Me.Controls.Add(Me.pb_noteer_2)
        Me.Controls.Add(Me.pb_noteer_5)
        Me.Controls.Add(Me.pb_noteer_3)
        Me.Controls.Add(Me.pb_noteer_4)
        Me.Controls.Add(Me.pb_cast)
        Me.Controls.Add(Me.txt_1a_extrabonus)
        Me.Controls.Add(Me.txt_1a_subtotaal)
        Me.Controls.Add(Me.txt_1a_06)
        Me.Controls.Add(Me.txt_1a_05)
        Me.Controls.Add(Me.txt_1a_04)
        Me.Controls.Add(Me.txt_1a_03)
        Me.Controls.Add(Me.txt_1a_02)
        Me.Controls.Add(Me.txt_1a_bottom)
        Me.Controls.Add(Me.txt_1a_13)
        Me.Controls.Add(Me.txt_1a_12)
        Me.Controls.Add(Me.txt_1a_11)
        Me.Controls.Add(Me.txt_1a_10)
        Me.Controls.Add(Me.txt_1a_09)
        Me.Controls.Add(Me.txt_1a_08)
        Me.Controls.Add(Me.txt_1a_07)
        Me.Controls.Add(Me.txt_1a_totaaltop)
        Me.Controls.Add(Me.txt_1a_totaalGT)
        Me.Controls.Add(Me.txt_1a_totaaltop2)
        Me.Controls.Add(Me.txt_2a_totaaltop2)
        Me.Controls.Add(Me.txt_2a_totaalGT)
        Me.Controls.Add(Me.txt_2a_totaaltop)
        Me.Controls.Add(Me.txt_2a_07)
        Me.Controls.Add(Me.txt_2a_08)
        Me.Controls.Add(Me.txt_2a_09)
        Me.Controls.Add(Me.txt_2a_10)
        Me.Controls.Add(Me.txt_2a_11)
        Me.Controls.Add(Me.txt_2a_12)
        Me.Controls.Add(Me.txt_2a_13)
        Me.Controls.Add(Me.txt_2a_bottom)
        Me.Controls.Add(Me.txt_2a_02)
        Me.Controls.Add(Me.txt_2a_03)
        Me.Controls.Add(Me.txt_2a_04)
        Me.Controls.Add(Me.txt_2a_05)
        Me.Controls.Add(Me.txt_2a_06)
        Me.Controls.Add(Me.txt_2a_subtotaal)
        Me.Controls.Add(Me.txt_2a_extrabonus)
        Me.Controls.Add(Me.txt_2a_01)
        Me.Controls.Add(Me.txt_3a_totaaltop2)
        Me.Controls.Add(Me.txt_3a_totaalGT)
        Me.Controls.Add(Me.txt_3a_totaaltop)
        Me.Controls.Add(Me.txt_3a_07)
        Me.Controls.Add(Me.txt_3a_08)
        Me.Controls.Add(Me.txt_3a_09)
        Me.Controls.Add(Me.txt_3a_10)
        Me.Controls.Add(Me.txt_3a_11)
        Me.Controls.Add(Me.txt_3a_12)
        Me.Controls.Add(Me.txt_3a_13)
        Me.Controls.Add(Me.txt_3a_bottom)
        Me.Controls.Add(Me.txt_3a_02)
        Me.Controls.Add(Me.txt_3a_03)
        Me.Controls.Add(Me.txt_3a_04)
        Me.Controls.Add(Me.txt_3a_05)
        Me.Controls.Add(Me.txt_3a_06)
        Me.Controls.Add(Me.txt_3a_subtotaal)
        Me.Controls.Add(Me.txt_3a_extrabonus)
        Me.Controls.Add(Me.txt_3a_01)
        Me.Controls.Add(Me.txt_4a_totaaltop2)
        Me.Controls.Add(Me.txt_4a_totaalGT)
        Me.Controls.Add(Me.txt_4a_totaaltop)
        Me.Controls.Add(Me.txt_4a_07)
        Me.Controls.Add(Me.txt_4a_08)
        Me.Controls.Add(Me.txt_4a_09)
        Me.Controls.Add(Me.txt_4a_10)
        Me.Controls.Add(Me.txt_4a_11)
        Me.Controls.Add(Me.txt_4a_12)
        Me.Controls.Add(Me.txt_4a_13)
        Me.Controls.Add(Me.txt_4a_bottom)
        Me.Controls.Add(Me.txt_4a_02)
        Me.Controls.Add(Me.txt_4a_03)
        Me.Controls.Add(Me.txt_4a_04)
        Me.Controls.Add(Me.txt_4a_05)
        Me.Controls.Add(Me.txt_4a_06)
        Me.Controls.Add(Me.txt_4a_subtotaal)
        Me.Controls.Add(Me.txt_4a_extrabonus)
        Me.Controls.Add(Me.txt_4a_01)
        Me.Controls.Add(Me.txt_5a_totaaltop2)
        Me.Controls.Add(Me.txt_5a_totaalGT)
        Me.Controls.Add(Me.txt_5a_totaaltop)
        Me.Controls.Add(Me.txt_5a_07)
        Me.Controls.Add(Me.txt_5a_08)
        Me.Controls.Add(Me.txt_5a_09)
        Me.Controls.Add(Me.txt_5a_10)
        Me.Controls.Add(Me.txt_5a_11)
        Me.Controls.Add(Me.txt_5a_12)
        Me.Controls.Add(Me.txt_5a_13)
        Me.Controls.Add(Me.txt_5a_bottom)
        Me.Controls.Add(Me.txt_5a_02)
        Me.Controls.Add(Me.txt_5a_03)
        Me.Controls.Add(Me.txt_5a_04)
        Me.Controls.Add(Me.txt_5a_05)
        Me.Controls.Add(Me.txt_5a_06)
        Me.Controls.Add(Me.txt_5a_subtotaal)
        Me.Controls.Add(Me.txt_5a_extrabonus)
        Me.Controls.Add(Me.txt_5a_01)
        Me.Controls.Add(Me.txt_6a_totaaltop2)
        Me.Controls.Add(Me.txt_6a_totaalGT)
        Me.Controls.Add(Me.txt_6a_totaaltop)
        Me.Controls.Add(Me.txt_6a_07)
        Me.Controls.Add(Me.txt_6a_08)
        Me.Controls.Add(Me.txt_6a_09)
        Me.Controls.Add(Me.txt_6a_10)
        Me.Controls.Add(Me.txt_6a_11)
        Me.Controls.Add(Me.txt_6a_12)
        Me.Controls.Add(Me.txt_6a_13)
        Me.Controls.Add(Me.txt_6a_bottom)
        Me.Controls.Add(Me.txt_6a_02)
        Me.Controls.Add(Me.txt_6a_03)
        Me.Controls.Add(Me.txt_6a_04)
        Me.Controls.Add(Me.txt_6a_05)
        Me.Controls.Add(Me.txt_6a_06)
        Me.Controls.Add(Me.txt_6a_subtotaal)
        Me.Controls.Add(Me.txt_6a_extrabonus)
        Me.Controls.Add(Me.txt_6a_01)
        Me.Controls.Add(Me.txt_6b_totaaltop2)
        Me.Controls.Add(Me.txt_6b_totaalGT)
        Me.Controls.Add(Me.txt_6b_totaaltop)
        Me.Controls.Add(Me.txt_6b_07)
        Me.Controls.Add(Me.txt_6b_08)
        Me.Controls.Add(Me.txt_6b_09)
        Me.Controls.Add(Me.txt_6b_10)
        Me.Controls.Add(Me.txt_6b_11)
        Me.Controls.Add(Me.txt_6b_12)
        Me.Controls.Add(Me.txt_6b_13)
        Me.Controls.Add(Me.txt_6b_bottom)
        Me.Controls.Add(Me.txt_6b_02)
        Me.Controls.Add(Me.txt_6b_03)
        Me.Controls.Add(Me.txt_6b_04)
        Me.Controls.Add(Me.txt_6b_05)
        Me.Controls.Add(Me.txt_6b_06)
        Me.Controls.Add(Me.txt_6b_subtotaal)
        Me.Controls.Add(Me.txt_6b_extrabonus)
        Me.Controls.Add(Me.txt_6b_01)
        Me.Controls.Add(Me.txt_5b_totaaltop2)
        Me.Controls.Add(Me.txt_5b_totaalGT)
        Me.Controls.Add(Me.txt_5b_totaaltop)
        Me.Controls.Add(Me.txt_5b_07)
        Me.Controls.Add(Me.txt_5b_08)
        Me.Controls.Add(Me.txt_5b_09)
        Me.Controls.Add(Me.txt_5b_10)
        Me.Controls.Add(Me.txt_5b_11)
        Me.Controls.Add(Me.txt_5b_12)
        Me.Controls.Add(Me.txt_5b_13)
        Me.Controls.Add(Me.txt_5b_bottom)
        Me.Controls.Add(Me.txt_5b_02)
        Me.Controls.Add(Me.txt_5b_03)
        Me.Controls.Add(Me.txt_5b_04)
        Me.Controls.Add(Me.txt_5b_05)
        Me.Controls.Add(Me.txt_5b_06)
        Me.Controls.Add(Me.txt_5b_subtotaal)
        Me.Controls.Add(Me.txt_5b_extrabonus)
        Me.Controls.Add(Me.txt_5b_01)
        Me.Controls.Add(Me.txt_4b_totaaltop2)
        Me.Controls.Add(Me.txt_4b_totaalGT)
        Me.Controls.Add(Me.txt_4b_totaaltop)
        Me.Controls.Add(Me.txt_4b_07)
        Me.Controls.Add(Me.txt_4b_08)
        Me.Controls.Add(Me.txt_4b_09)
        Me.Controls.Add(Me.txt_4b_10)
        Me.Controls.Add(Me.txt_4b_11)
        Me.Controls.Add(Me.txt_4b_12)
        Me.Controls.Add(Me.txt_4b_13)
        Me.Controls.Add(Me.txt_4b_bottom)
        Me.Controls.Add(Me.txt_4b_02)
        Me.Controls.Add(Me.txt_4b_03)
        Me.Controls.Add(Me.txt_4b_04)
        Me.Controls.Add(Me.txt_4b_05)
        Me.Controls.Add(Me.txt_4b_06)
        Me.Controls.Add(Me.txt_4b_subtotaal)
        Me.Controls.Add(Me.txt_4b_extrabonus)
        Me.Controls.Add(Me.txt_4b_01)
        Me.Controls.Add(Me.txt_3b_totaaltop2)
        Me.Controls.Add(Me.txt_3b_totaalGT)
        Me.Controls.Add(Me.txt_3b_totaaltop)
        Me.Controls.Add(Me.txt_3b_07)
        Me.Controls.Add(Me.txt_3b_08)
        Me.Controls.Add(Me.txt_3b_09)
        Me.Controls.Add(Me.txt_3b_10)
        Me.Controls.Add(Me.txt_3b_11)
        Me.Controls.Add(Me.txt_3b_12)
        Me.Controls.Add(Me.txt_3b_13)
        Me.Controls.Add(Me.txt_3b_bottom)
        Me.Controls.Add(Me.txt_3b_02)
        Me.Controls.Add(Me.txt_3b_03)
        Me.Controls.Add(Me.txt_3b_04)
        Me.Controls.Add(Me.txt_3b_05)
        Me.Controls.Add(Me.txt_3b_06)
        Me.Controls.Add(Me.txt_3b_subtotaal)
        Me.Controls.Add(Me.txt_3b_extrabonus)
        Me.Controls.Add(Me.txt_3b_01)
        Me.Controls.Add(Me.txt_2b_totaaltop2)
        Me.Controls.Add(Me.txt_2b_totaalGT)
        Me.Controls.Add(Me.txt_2b_totaaltop)
        Me.Controls.Add(Me.txt_2b_07)
        Me.Controls.Add(Me.txt_2b_08)
        Me.Controls.Add(Me.txt_2b_09)
        Me.Controls.Add(Me.txt_2b_10)
        Me.Controls.Add(Me.txt_2b_11)
        Me.Controls.Add(Me.txt_2b_12)
        Me.Controls.Add(Me.txt_2b_13)
        Me.Controls.Add(Me.txt_2b_bottom)
        Me.Controls.Add(Me.txt_2b_02)
        Me.Controls.Add(Me.txt_2b_03)
        Me.Controls.Add(Me.txt_2b_04)
        Me.Controls.Add(Me.txt_2b_05)
        Me.Controls.Add(Me.txt_2b_06)
        Me.Controls.Add(Me.txt_2b_subtotaal)
        Me.Controls.Add(Me.txt_2b_extrabonus)
        Me.Controls.Add(Me.txt_2b_01)
        Me.Controls.Add(Me.txt_1b_totaaltop2)
        Me.Controls.Add(Me.txt_1b_totaalGT)
        Me.Controls.Add(Me.txt_1b_totaaltop)
        Me.Controls.Add(Me.txt_1b_07)
        Me.Controls.Add(Me.txt_1b_08)
        Me.Controls.Add(Me.txt_1b_09)
        Me.Controls.Add(Me.txt_1b_10)
        Me.Controls.Add(Me.txt_1b_11)
        Me.Controls.Add(Me.txt_1b_12)
        Me.Controls.Add(Me.txt_1b_13)
        Me.Controls.Add(Me.txt_1b_bottom)
        Me.Controls.Add(Me.txt_1b_02)
        Me.Controls.Add(Me.txt_1b_03)
        Me.Controls.Add(Me.txt_1b_04)
        Me.Controls.Add(Me.txt_1b_05)
        Me.Controls.Add(Me.txt_1b_06)
        Me.Controls.Add(Me.txt_1b_subtotaal)
        Me.Controls.Add(Me.txt_1b_extrabonus)
        Me.Controls.Add(Me.txt_1b_01)
        Me.Controls.Add(Me.txt_info)
        Me.Controls.Add(Me.lst_keuze)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pb_noteer)
        Me.Controls.Add(Me.pctCurrPlayer)
        Me.Controls.Add(Me.pb_swap)
        Me.Controls.Add(Me.txt_1a_01)
        Me.Controls.Add(Me.tba_name)
        Me.Controls.Add(Me.tba_score)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tbb_score)
        Me.Controls.Add(Me.tbb_naam)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox57)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "MainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Yahtzee"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.lbl_status.ResumeLayout(False)
        Me.lbl_status.PerformLayout()
        CType(Me.die5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.die4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.die2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.die3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.die1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_noteer_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_noteer_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_noteer_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_noteer_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_noteer_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_cast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_noteer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctCurrPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_swap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewGameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StopGame As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents ExitGameToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutAgonTheQueensGuardsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lbl_status As StatusStrip
    Friend WithEvents status As ToolStripStatusLabel
    Friend WithEvents die5 As PictureBox
    Friend WithEvents die4 As PictureBox
    Friend WithEvents die2 As PictureBox
    Friend WithEvents die3 As PictureBox
    Friend WithEvents die1 As PictureBox
    Friend WithEvents pb_noteer_1 As PictureBox
    Friend WithEvents pb_noteer_2 As PictureBox
    Friend WithEvents pb_noteer_5 As PictureBox
    Friend WithEvents pb_noteer_3 As PictureBox
    Friend WithEvents pb_noteer_4 As PictureBox
    Friend WithEvents pb_cast As PictureBox
    Friend WithEvents txt_1a_extrabonus As TextBox
    Friend WithEvents txt_1a_subtotaal As TextBox
    Friend WithEvents txt_1a_06 As TextBox
    Friend WithEvents txt_1a_05 As TextBox
    Friend WithEvents txt_1a_04 As TextBox
    Friend WithEvents txt_1a_03 As TextBox
    Friend WithEvents txt_1a_02 As TextBox
    Friend WithEvents txt_1a_bottom As TextBox
    Friend WithEvents txt_1a_13 As TextBox
    Friend WithEvents txt_1a_12 As TextBox
    Friend WithEvents txt_1a_11 As TextBox
    Friend WithEvents txt_1a_10 As TextBox
    Friend WithEvents txt_1a_09 As TextBox
    Friend WithEvents txt_1a_08 As TextBox
    Friend WithEvents txt_1a_07 As TextBox
    Friend WithEvents txt_1a_totaaltop As TextBox
    Friend WithEvents txt_1a_totaalGT As TextBox
    Friend WithEvents txt_1a_totaaltop2 As TextBox
    Friend WithEvents txt_2a_totaaltop2 As TextBox
    Friend WithEvents txt_2a_totaalGT As TextBox
    Friend WithEvents txt_2a_totaaltop As TextBox
    Friend WithEvents txt_2a_07 As TextBox
    Friend WithEvents txt_2a_08 As TextBox
    Friend WithEvents txt_2a_09 As TextBox
    Friend WithEvents txt_2a_10 As TextBox
    Friend WithEvents txt_2a_11 As TextBox
    Friend WithEvents txt_2a_12 As TextBox
    Friend WithEvents txt_2a_13 As TextBox
    Friend WithEvents txt_2a_bottom As TextBox
    Friend WithEvents txt_2a_02 As TextBox
    Friend WithEvents txt_2a_03 As TextBox
    Friend WithEvents txt_2a_04 As TextBox
    Friend WithEvents txt_2a_05 As TextBox
    Friend WithEvents txt_2a_06 As TextBox
    Friend WithEvents txt_2a_subtotaal As TextBox
    Friend WithEvents txt_2a_extrabonus As TextBox
    Friend WithEvents txt_2a_01 As TextBox
    Friend WithEvents txt_3a_totaaltop2 As TextBox
    Friend WithEvents txt_3a_totaalGT As TextBox
    Friend WithEvents txt_3a_totaaltop As TextBox
    Friend WithEvents txt_3a_07 As TextBox
    Friend WithEvents txt_3a_08 As TextBox
    Friend WithEvents txt_3a_09 As TextBox
    Friend WithEvents txt_3a_10 As TextBox
    Friend WithEvents txt_3a_11 As TextBox
    Friend WithEvents txt_3a_12 As TextBox
    Friend WithEvents txt_3a_13 As TextBox
    Friend WithEvents txt_3a_bottom As TextBox
    Friend WithEvents txt_3a_02 As TextBox
    Friend WithEvents txt_3a_03 As TextBox
    Friend WithEvents txt_3a_04 As TextBox
    Friend WithEvents txt_3a_05 As TextBox
    Friend WithEvents txt_3a_06 As TextBox
    Friend WithEvents txt_3a_subtotaal As TextBox
    Friend WithEvents txt_3a_extrabonus As TextBox
    Friend WithEvents txt_3a_01 As TextBox
    Friend WithEvents txt_4a_totaaltop2 As TextBox
    Friend WithEvents txt_4a_totaalGT As TextBox
    Friend WithEvents txt_4a_totaaltop As TextBox
    Friend WithEvents txt_4a_07 As TextBox
    Friend WithEvents txt_4a_08 As TextBox
    Friend WithEvents txt_4a_09 As TextBox
    Friend WithEvents txt_4a_10 As TextBox
    Friend WithEvents txt_4a_11 As TextBox
    Friend WithEvents txt_4a_12 As TextBox
    Friend WithEvents txt_4a_13 As TextBox
    Friend WithEvents txt_4a_bottom As TextBox
    Friend WithEvents txt_4a_02 As TextBox
    Friend WithEvents txt_4a_03 As TextBox
    Friend WithEvents txt_4a_04 As TextBox
    Friend WithEvents txt_4a_05 As TextBox
    Friend WithEvents txt_4a_06 As TextBox
    Friend WithEvents txt_4a_subtotaal As TextBox
    Friend WithEvents txt_4a_extrabonus As TextBox
    Friend WithEvents txt_4a_01 As TextBox
    Friend WithEvents txt_5a_totaaltop2 As TextBox
    Friend WithEvents txt_5a_totaalGT As TextBox
    Friend WithEvents txt_5a_totaaltop As TextBox
    Friend WithEvents txt_5a_07 As TextBox
    Friend WithEvents txt_5a_08 As TextBox
    Friend WithEvents txt_5a_09 As TextBox
    Friend WithEvents txt_5a_10 As TextBox
    Friend WithEvents txt_5a_11 As TextBox
    Friend WithEvents txt_5a_12 As TextBox
    Friend WithEvents txt_5a_13 As TextBox
    Friend WithEvents txt_5a_bottom As TextBox
    Friend WithEvents txt_5a_02 As TextBox
    Friend WithEvents txt_5a_03 As TextBox
    Friend WithEvents txt_5a_04 As TextBox
    Friend WithEvents txt_5a_05 As TextBox
    Friend WithEvents txt_5a_06 As TextBox
    Friend WithEvents txt_5a_subtotaal As TextBox
    Friend WithEvents txt_5a_extrabonus As TextBox
    Friend WithEvents txt_5a_01 As TextBox
    Friend WithEvents txt_6a_totaaltop2 As TextBox
    Friend WithEvents txt_6a_totaalGT As TextBox
    Friend WithEvents txt_6a_totaaltop As TextBox
    Friend WithEvents txt_6a_07 As TextBox
    Friend WithEvents txt_6a_08 As TextBox
    Friend WithEvents txt_6a_09 As TextBox
    Friend WithEvents txt_6a_10 As TextBox
    Friend WithEvents txt_6a_11 As TextBox
    Friend WithEvents txt_6a_12 As TextBox
    Friend WithEvents txt_6a_13 As TextBox
    Friend WithEvents txt_6a_bottom As TextBox
    Friend WithEvents txt_6a_02 As TextBox
    Friend WithEvents txt_6a_03 As TextBox
    Friend WithEvents txt_6a_04 As TextBox
    Friend WithEvents txt_6a_05 As TextBox
    Friend WithEvents txt_6a_06 As TextBox
    Friend WithEvents txt_6a_subtotaal As TextBox
    Friend WithEvents txt_6a_extrabonus As TextBox
    Friend WithEvents txt_6a_01 As TextBox
    Friend WithEvents txt_6b_totaaltop2 As TextBox
    Friend WithEvents txt_6b_totaalGT As TextBox
    Friend WithEvents txt_6b_totaaltop As TextBox
    Friend WithEvents txt_6b_07 As TextBox
    Friend WithEvents txt_6b_08 As TextBox
    Friend WithEvents txt_6b_09 As TextBox
    Friend WithEvents txt_6b_10 As TextBox
    Friend WithEvents txt_6b_11 As TextBox
    Friend WithEvents txt_6b_12 As TextBox
    Friend WithEvents txt_6b_13 As TextBox
    Friend WithEvents txt_6b_bottom As TextBox
    Friend WithEvents txt_6b_02 As TextBox
    Friend WithEvents txt_6b_03 As TextBox
    Friend WithEvents txt_6b_04 As TextBox
    Friend WithEvents txt_6b_05 As TextBox
    Friend WithEvents txt_6b_06 As TextBox
    Friend WithEvents txt_6b_subtotaal As TextBox
    Friend WithEvents txt_6b_extrabonus As TextBox
    Friend WithEvents txt_6b_01 As TextBox
    Friend WithEvents txt_5b_totaaltop2 As TextBox
    Friend WithEvents txt_5b_totaalGT As TextBox
    Friend WithEvents txt_5b_totaaltop As TextBox
    Friend WithEvents txt_5b_07 As TextBox
    Friend WithEvents txt_5b_08 As TextBox
    Friend WithEvents txt_5b_09 As TextBox
    Friend WithEvents txt_5b_10 As TextBox
    Friend WithEvents txt_5b_11 As TextBox
    Friend WithEvents txt_5b_12 As TextBox
    Friend WithEvents txt_5b_13 As TextBox
    Friend WithEvents txt_5b_bottom As TextBox
    Friend WithEvents txt_5b_02 As TextBox
    Friend WithEvents txt_5b_03 As TextBox
    Friend WithEvents txt_5b_04 As TextBox
    Friend WithEvents txt_5b_05 As TextBox
    Friend WithEvents txt_5b_06 As TextBox
    Friend WithEvents txt_5b_subtotaal As TextBox
    Friend WithEvents txt_5b_extrabonus As TextBox
    Friend WithEvents txt_5b_01 As TextBox
    Friend WithEvents txt_4b_totaaltop2 As TextBox
    Friend WithEvents txt_4b_totaalGT As TextBox
    Friend WithEvents txt_4b_totaaltop As TextBox
    Friend WithEvents txt_4b_07 As TextBox
    Friend WithEvents txt_4b_08 As TextBox
    Friend WithEvents txt_4b_09 As TextBox
    Friend WithEvents txt_4b_10 As TextBox
    Friend WithEvents txt_4b_11 As TextBox
    Friend WithEvents txt_4b_12 As TextBox
    Friend WithEvents txt_4b_13 As TextBox
    Friend WithEvents txt_4b_bottom As TextBox
    Friend WithEvents txt_4b_02 As TextBox
    Friend WithEvents txt_4b_03 As TextBox
    Friend WithEvents txt_4b_04 As TextBox
    Friend WithEvents txt_4b_05 As TextBox
    Friend WithEvents txt_4b_06 As TextBox
    Friend WithEvents txt_4b_subtotaal As TextBox
    Friend WithEvents txt_4b_extrabonus As TextBox
    Friend WithEvents txt_4b_01 As TextBox
    Friend WithEvents txt_3b_totaaltop2 As TextBox
    Friend WithEvents txt_3b_totaalGT As TextBox
    Friend WithEvents txt_3b_totaaltop As TextBox
    Friend WithEvents txt_3b_07 As TextBox
    Friend WithEvents txt_3b_08 As TextBox
    Friend WithEvents txt_3b_09 As TextBox
    Friend WithEvents txt_3b_10 As TextBox
    Friend WithEvents txt_3b_11 As TextBox
    Friend WithEvents txt_3b_12 As TextBox
    Friend WithEvents txt_3b_13 As TextBox
    Friend WithEvents txt_3b_bottom As TextBox
    Friend WithEvents txt_3b_02 As TextBox
    Friend WithEvents txt_3b_03 As TextBox
    Friend WithEvents txt_3b_04 As TextBox
    Friend WithEvents txt_3b_05 As TextBox
    Friend WithEvents txt_3b_06 As TextBox
    Friend WithEvents txt_3b_subtotaal As TextBox
    Friend WithEvents txt_3b_extrabonus As TextBox
    Friend WithEvents txt_3b_01 As TextBox
    Friend WithEvents txt_2b_totaaltop2 As TextBox
    Friend WithEvents txt_2b_totaalGT As TextBox
    Friend WithEvents txt_2b_totaaltop As TextBox
    Friend WithEvents txt_2b_07 As TextBox
    Friend WithEvents txt_2b_08 As TextBox
    Friend WithEvents txt_2b_09 As TextBox
    Friend WithEvents txt_2b_10 As TextBox
    Friend WithEvents txt_2b_11 As TextBox
    Friend WithEvents txt_2b_12 As TextBox
    Friend WithEvents txt_2b_13 As TextBox
    Friend WithEvents txt_2b_bottom As TextBox
    Friend WithEvents txt_2b_02 As TextBox
    Friend WithEvents txt_2b_03 As TextBox
    Friend WithEvents txt_2b_04 As TextBox
    Friend WithEvents txt_2b_05 As TextBox
    Friend WithEvents txt_2b_06 As TextBox
    Friend WithEvents txt_2b_subtotaal As TextBox
    Friend WithEvents txt_2b_extrabonus As TextBox
    Friend WithEvents txt_2b_01 As TextBox
    Friend WithEvents txt_1b_totaaltop2 As TextBox
    Friend WithEvents txt_1b_totaalGT As TextBox
    Friend WithEvents txt_1b_totaaltop As TextBox
    Friend WithEvents txt_1b_07 As TextBox
    Friend WithEvents txt_1b_08 As TextBox
    Friend WithEvents txt_1b_09 As TextBox
    Friend WithEvents txt_1b_10 As TextBox
    Friend WithEvents txt_1b_11 As TextBox
    Friend WithEvents txt_1b_12 As TextBox
    Friend WithEvents txt_1b_13 As TextBox
    Friend WithEvents txt_1b_bottom As TextBox
    Friend WithEvents txt_1b_02 As TextBox
    Friend WithEvents txt_1b_03 As TextBox
    Friend WithEvents txt_1b_04 As TextBox
    Friend WithEvents txt_1b_05 As TextBox
    Friend WithEvents txt_1b_06 As TextBox
    Friend WithEvents txt_1b_subtotaal As TextBox
    Friend WithEvents txt_1b_extrabonus As TextBox
    Friend WithEvents txt_1b_01 As TextBox
    Friend WithEvents txt_info As TextBox
    Friend WithEvents lst_keuze As ListBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Dice_Timer As Timer
    Friend WithEvents pb_noteer As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox57 As PictureBox
    Friend WithEvents pctCurrPlayer As PictureBox
    Friend WithEvents pb_swap As PictureBox
    Friend WithEvents txt_1a_01 As TextBox
    Friend WithEvents tba_name As TextBox
    Friend WithEvents tba_score As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents tbb_score As TextBox
    Friend WithEvents tbb_naam As TextBox
    Friend WithEvents HighScoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HighScoresToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolTip As ToolTip
End Class
