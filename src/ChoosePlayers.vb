''' <summary>
''' Edits the two player names kept in My.Settings, allowing the second to change only when
''' NumberOfPlayers is 2. OK saves both boxes to the settings and to the first two PlayerSequence
''' entries before closing. Cancel closes without saving and sets CancelWasPressed instead.
''' </summary>
Public Class ChoosePlayers

    Private Sub ChoosePlayers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txt_speler1.Text = My.Settings.Player1
        txt_speler2.Text = My.Settings.Player2
        ' De tweede naam is alleen te wijzigen als het volgende spel twee spelers heeft.
        txt_speler2.Enabled = (My.Settings.NumberOfPlayers = 2)
        txt_speler1.Select()
    End Sub

    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        My.Settings.Player1 = txt_speler1.Text
        My.Settings.Player2 = txt_speler2.Text
        PlayerSequence(0).myAlias = txt_speler1.Text
        PlayerSequence(1).myAlias = txt_speler2.Text
        Close()
    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click
        CancelWasPressed = True
        Close()
    End Sub
End Class
