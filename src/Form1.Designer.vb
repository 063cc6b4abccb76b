Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents BOTTOMSCORE As System.Windows.Forms.Label
    Friend WithEvents LabelBonusY As System.Windows.Forms.Label
    Friend WithEvents ButtonY As System.Windows.Forms.Button
    Friend WithEvents LabelCh As System.Windows.Forms.Label
    Friend WithEvents LabelY As System.Windows.Forms.Label
    Friend WithEvents LabelLg As System.Windows.Forms.Label
    Friend WithEvents Label4K As System.Windows.Forms.Label
    Friend WithEvents LabelSm As System.Windows.Forms.Label
    Friend WithEvents LabelFull As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ButtonBonusY As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents recent As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Minute As System.Windows.Forms.Label
    Friend WithEvents Second As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents namebox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ChangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FenmenixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElsavexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DorranorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Player4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FenmenixToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ElsavexToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DorranorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlwaysOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherApplicationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowTimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JeopardyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoSoundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockAllMenusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Delete As System.Windows.Forms.Button
    Friend WithEvents DeleteScoreFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveScoreFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
