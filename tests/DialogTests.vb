''' <summary>
''' Drives the ChoosePlayers, About, HighScores and Settings dialogs through their My.Forms default
''' instances and checks what each writes to My.Settings and to Init's shared state. These instances
''' and Init's fields outlive a single test, so values a test changes can carry into the next one.
''' </summary>
Public Class DialogTests

    <Fact>
    Sub ChoosePlayersOkStoresBothNamesAndCancelSetsTheFlag()
        Dim f = MyProject.Forms.ChoosePlayers
        f.txt_speler1.Text = "Ann"
        f.txt_speler2.Text = "Bob"
        Click(f.btn_ok)
        Assert.Equal("Ann", MySettings.Default.Player1)
        Assert.Equal("Bob", MySettings.Default.Player2)
        Assert.Equal("Ann", Init.PlayerSequence(0).myAlias)
        Assert.Equal("Bob", Init.PlayerSequence(1).myAlias)
        Assert.False(Init.CancelWasPressed)

        Click(MyProject.Forms.ChoosePlayers.btn_cancel)
        Assert.True(Init.CancelWasPressed)
        ' CancelWasPressed is shared state, so it is put back to False for the tests that run
        ' after this one.
        Init.CancelWasPressed = False
    End Sub

    <Fact>
    Sub AboutShowsTheProgramsTitleAndVersion()
        ' The next dialog is answered before the click because the About item opens frmAbout with
        ' ShowDialog, which is modal.
        AnswerNextDialog()
        Click(MyProject.Forms.MainFrm.AboutAgonTheQueensGuardsToolStripMenuItem)
        Dim about = MyProject.Forms.frmAbout
        Assert.Equal("Yahtzee", about.LabelTitle.Text)
        Assert.Equal("Versie 1.0.0.0", about.LabelVersion.Text)
    End Sub

    <Fact>
    Sub HighScoresZeroButtonsClearTheirScoreAndHolder()
        ' The settings hold strings here, so "0" and "" are what the zero buttons leave behind.
        ' btn_zero1 clears only the round-score pair, and MaxScore stays "300" until btn_zero2.
        MySettings.Default.MaxRondeScore = "120"
        MySettings.Default.MaxRondeScorePlayer = "Ann"
        MySettings.Default.MaxScore = "300"
        MySettings.Default.MaxScorePlayer = "Bob"
        Dim f = MyProject.Forms.HighScores

        Click(f.btn_zero1)
        Assert.Equal("0", MySettings.Default.MaxRondeScore)
        Assert.Equal("", MySettings.Default.MaxRondeScorePlayer)
        Assert.Equal("300", MySettings.Default.MaxScore)

        Click(f.btn_zero2)
        Assert.Equal("0", MySettings.Default.MaxScore)
        Assert.Equal("", MySettings.Default.MaxScorePlayer)
    End Sub

    <Fact>
    Sub SettingsSaveStoresRoundsAndPlayerCount()
        ' The test starts from an idle one-player setup with MainFrm shown, so the width after
        ' each save follows the chosen player count: 1398 for two players, 915 for one.
        Init.GameStage = "Idle"
        MySettings.Default.NumberOfPlayers = "1"
        MySettings.Default.NumberOfRounds = "6"
        Init.NumberOfPlayers = 1
        MyProject.Forms.MainFrm.Show()
        Dim f = MyProject.Forms.Settings
        f.rb_duo.Checked = True
        f.cmb_n_rondes.Text = "3"
        Click(f.btn_save)
        Assert.Equal("2", MySettings.Default.NumberOfPlayers)
        Assert.Equal("3", MySettings.Default.NumberOfRounds)
        Assert.Equal(2, Init.NumberOfPlayers)
        Assert.Equal(3, Init.NumberOfRounds)
        Assert.Equal(1398, MyProject.Forms.MainFrm.Width)

        ' The form is fetched again from My.Forms, which hands out a new instance if the first
        ' save's dialog was disposed.
        f = MyProject.Forms.Settings
        f.rb_solo.Checked = True
        f.cmb_n_rondes.Text = "6"
        Click(f.btn_save)
        Assert.Equal("1", MySettings.Default.NumberOfPlayers)
        Assert.Equal(1, Init.NumberOfPlayers)
        Assert.Equal(915, MyProject.Forms.MainFrm.Width)
    End Sub
End Class
