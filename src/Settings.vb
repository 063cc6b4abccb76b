Public Class Settings
    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Close()

    End Sub

    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmb_n_rondes.Text = My.Settings.NumberOfRounds
        ' Any stored count other than 1 selects two players.
        If My.Settings.NumberOfPlayers = 1 Then
            rb_solo.Checked = True
        Else
            rb_duo.Checked = True
        End If
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        If rb_duo.Checked = True Then
            Init.NumberOfPlayers = 2
        Else
            Init.NumberOfPlayers = 1
        End If
        ' While a game runs, only the stored settings change, and Init.NumberOfRounds keeps the
        ' running game's value.
        If Init.GameStage = "Running" Then
            MsgBox("De instellingen gelden vanaf het volgende spel.")
            My.Settings.NumberOfPlayers = Init.NumberOfPlayers
            My.Settings.NumberOfRounds = cmb_n_rondes.Text
        Else
            Init.NumberOfRounds = cmb_n_rondes.Text
            My.Settings.NumberOfRounds = cmb_n_rondes.Text
            ' The saved count still holds the previous choice here, so it shows the main window's
            ' current layout; compare it before overwriting it.
            If Init.NumberOfPlayers = 1 And My.Settings.NumberOfPlayers = 2 Then
                My.Settings.NumberOfPlayers = 1
                MainFrm.Hide()
                MainFrm.Width = 915
                Init.MoveSoloTxtsNaarLinks()
                Application.DoEvents()
                MainFrm.Show()
            ElseIf Init.NumberOfPlayers = 2 And My.Settings.NumberOfPlayers = 1 Then
                My.Settings.NumberOfPlayers = 2
                MainFrm.Width = 1398
                MainFrm.Hide()
                Init.MoveSoloTxtsNaarRechts()
                Application.DoEvents()
                MainFrm.Show()
            End If
        End If
        My.Settings.Save()
        Close()

    End Sub

End Class
