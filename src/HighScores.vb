''' <summary>
''' Loads the saved best round score and best game score, each with its player, into text boxes.
''' Each record pair can be reset on its own and is then saved to the application settings.
''' </summary>
Public Class HighScores

    Private Sub HighScores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_ronde_score.Text = My.Settings.MaxRondeScore
        txt_game_score.Text = My.Settings.MaxScore
        txt_ronde_speler.Text = My.Settings.MaxRondeScorePlayer
        txt_game_speler.Text = My.Settings.MaxScorePlayer
        btn_close.Select()
    End Sub

    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

    Private Sub btn_zero1_Click(sender As Object, e As EventArgs) Handles btn_zero1.Click
        ' Resets the round record and its player together, shows the reset values, then saves them
        ' so they persist.
        My.Settings.MaxRondeScore = "0"
        My.Settings.MaxRondeScorePlayer = ""
        txt_ronde_score.Text = My.Settings.MaxRondeScore
        txt_ronde_speler.Text = My.Settings.MaxRondeScorePlayer
        My.Settings.Save()
    End Sub

    Private Sub btn_zero2_Click(sender As Object, e As EventArgs) Handles btn_zero2.Click
        ' Does the same reset for the game record and leaves the round record untouched.
        My.Settings.MaxScore = "0"
        My.Settings.MaxScorePlayer = ""
        txt_game_score.Text = My.Settings.MaxScore
        txt_game_speler.Text = My.Settings.MaxScorePlayer
        My.Settings.Save()
    End Sub
End Class
