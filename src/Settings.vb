''' <summary>
''' Loads the stored round count and player count into the form and writes the chosen values back on
''' save. While a game runs, only the stored settings change. Otherwise the values also go into Init
''' at once, and switching between one and two players resizes and relays out the main window.
''' </summary>
Public Class Settings
    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Close()

    End Sub

    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmb_n_rondes.Text = My.Settings.NumberOfRounds
        ' Any stored player count other than 1 selects the duo option.
        If My.Settings.NumberOfPlayers = 1 Then
            rb_solo.Checked = True
        Else
            rb_duo.Checked = True
        End If
    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click
        Dim players As Integer
        If rb_duo.Checked = True Then
            players = 2
        Else
            players = 1
        End If
        ' While a game runs, only the stored settings change, and Init.NumberOfPlayers and
        ' Init.NumberOfRounds keep the running game's values.
        If Init.GameStage = "Running" Then
            MsgBox("De instellingen gelden vanaf het volgende spel.")
            My.Settings.NumberOfPlayers = players
            My.Settings.NumberOfRounds = cmb_n_rondes.Text
        Else
            Init.NumberOfRounds = cmb_n_rondes.Text
            My.Settings.NumberOfRounds = cmb_n_rondes.Text
            ' Init.NumberOfPlayers still holds the count the main window is laid out for; compare
            ' it before overwriting it.
            If players = 1 And Init.NumberOfPlayers = 2 Then
                ' The window is hidden while it shrinks to the solo width and its fields move.
                ' DoEvents processes pending window messages before the window is shown again.
                MainFrm.Hide()
                MainFrm.Width = 915
                Init.MoveSoloTxtsNaarLinks()
                Application.DoEvents()
                MainFrm.Show()
            ElseIf players = 2 And Init.NumberOfPlayers = 1 Then
                MainFrm.Width = 1398
                MainFrm.Hide()
                Init.MoveSoloTxtsNaarRechts()
                Application.DoEvents()
                MainFrm.Show()
            End If
            Init.NumberOfPlayers = players
            My.Settings.NumberOfPlayers = players
        End If
        ' Both branches reach this point, so the stored settings are saved whether or not a game
        ' is running.
        My.Settings.Save()
        Close()

    End Sub

End Class
