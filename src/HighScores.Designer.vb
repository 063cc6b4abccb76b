<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HighScores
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
        Me.txt_ronde_score = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_ronde_speler = New System.Windows.Forms.TextBox()
        Me.txt_game_speler = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_game_score = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_zero1 = New System.Windows.Forms.Button()
        Me.btn_zero2 = New System.Windows.Forms.Button()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txt_ronde_score
        '
        Me.txt_ronde_score.Location = New System.Drawing.Point(155, 56)
        Me.txt_ronde_score.Name = "txt_ronde_score"
        Me.txt_ronde_score.ReadOnly = True
        Me.txt_ronde_score.Size = New System.Drawing.Size(74, 20)
        Me.txt_ronde_score.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Hoogste RondeScore"
        '
        'txt_ronde_speler
        '
        Me.txt_ronde_speler.Location = New System.Drawing.Point(253, 56)
        Me.txt_ronde_speler.Name = "txt_ronde_speler"
        Me.txt_ronde_speler.ReadOnly = True
        Me.txt_ronde_speler.Size = New System.Drawing.Size(225, 20)
        Me.txt_ronde_speler.TabIndex = 2
        '
        'txt_game_speler
        '
        Me.txt_game_speler.Location = New System.Drawing.Point(253, 123)
        Me.txt_game_speler.Name = "txt_game_speler"
        Me.txt_game_speler.ReadOnly = True
        Me.txt_game_speler.Size = New System.Drawing.Size(225, 20)
        Me.txt_game_speler.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Hoogste Score 6 Rondes"
        '
        'txt_game_score
        '
        Me.txt_game_score.Location = New System.Drawing.Point(155, 123)
        Me.txt_game_score.Name = "txt_game_score"
        Me.txt_game_score.ReadOnly = True
        Me.txt_game_score.Size = New System.Drawing.Size(74, 20)
        Me.txt_game_score.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(14, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(601, 2)
        Me.Label3.TabIndex = 27
        '
        'btn_zero1
        '
        Me.btn_zero1.Location = New System.Drawing.Point(515, 59)
        Me.btn_zero1.Name = "btn_zero1"
        Me.btn_zero1.Size = New System.Drawing.Size(97, 19)
        Me.btn_zero1.TabIndex = 28
        Me.btn_zero1.Text = "Zet op 0"
        Me.btn_zero1.UseVisualStyleBackColor = True
        '
        'btn_zero2
        '
        Me.btn_zero2.Location = New System.Drawing.Point(515, 127)
        Me.btn_zero2.Name = "btn_zero2"
        Me.btn_zero2.Size = New System.Drawing.Size(97, 19)
        Me.btn_zero2.TabIndex = 29
        Me.btn_zero2.Text = "Zet op 0"
        Me.btn_zero2.UseVisualStyleBackColor = True
        '
        'btn_close
        '
        Me.btn_close.Location = New System.Drawing.Point(273, 223)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(116, 33)
        Me.btn_close.TabIndex = 30
        Me.btn_close.Text = "Close"
        Me.btn_close.UseVisualStyleBackColor = True
        '
        'HighScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 289)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.btn_zero2)
        Me.Controls.Add(Me.btn_zero1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_game_speler)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_game_score)
        Me.Controls.Add(Me.txt_ronde_speler)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_ronde_score)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "HighScores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Yahtzee High Scores"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txt_ronde_score As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txt_ronde_speler As TextBox
    Friend WithEvents txt_game_speler As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txt_game_score As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents btn_zero1 As Button
    Friend WithEvents btn_zero2 As Button
    Friend WithEvents btn_close As Button
End Class
