' Wires the main form's menu items and list to their actions: selecting in lst_keuze toggles
' pb_noteer, menu items open the Settings, HighScores and frmAbout dialogs modally, StopGame calls
' Init.StopCurrentGame, and closing the form saves My.Settings.
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    Private Sub lst_keuze_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst_keuze.SelectedIndexChanged
        ' pb_noteer becomes usable when any of the five pb_noteer_N Tags is nonzero, and its image
        ' is swapped in the same branch so the picture matches its state.
        If pb_noteer_1.Tag <> 0 Or pb_noteer_2.Tag <> 0 Or pb_noteer_3.Tag <> 0 Or pb_noteer_4.Tag <> 0 Or pb_noteer_5.Tag <> 0 Then
            pb_noteer.Enabled = True
            pb_noteer.Image = graphics.pb_noteer_enabled.Image
        Else
            pb_noteer.Image = graphics.pb_noteer_disabled.Image
            pb_noteer.Enabled = False
            Return
        End If
        Return

    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        Settings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Saving here runs for both ExitGame's Close call and closing the window directly.
    ''' </summary>
    Private Sub MainFrm_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        My.Settings.Save()
    End Sub

    Private Sub ExitGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitGameToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub HighScoresToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HighScoresToolStripMenuItem1.Click
        HighScores.ShowDialog()
    End Sub

    Private Sub AboutAgonTheQueensGuardsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutAgonTheQueensGuardsToolStripMenuItem.Click
        frmAbout.ShowDialog()
    End Sub


    Private Sub StopGame_Click(sender As Object, e As EventArgs) Handles StopGame.Click
        Init.StopCurrentGame()
    End Sub
End Class
