''' <summary>
''' Drives the program's default MainFrm through the My.Forms instances, raising its handlers with
''' the Helpers module instead of real input. Every test shares global state (the Init module's
''' fields, MySettings.Default and the default form instances), so each one rebuilds what it needs,
''' and the assembly runs tests one at a time. NewGame reproduces the New Game flow, SetAside writes
''' die values straight into the set-aside slots, Choose picks a scoring category, and Drop delivers
''' a drag of one picture box onto another control.
''' </summary>
Public Class MainFrmTests

    ''' <summary>
    ''' Read each time rather than cached, so after the exit test disposes the form, later tests get
    ''' the default instance My.Forms hands out then.
    ''' </summary>
    Private ReadOnly Property Main As MainFrm
        Get
            Return MyProject.Forms.MainFrm
        End Get
    End Property

    ''' <summary>Starts a game as New Game does once ChoosePlayers' OK has stored the names.</summary>
    Private Sub NewGame(players As Integer, Optional rounds As Integer = 2)
        ' Show raises the form's Load before the game is set up on it.
        Main.Show()
        ' The settings store these counts as strings.
        MySettings.Default.NumberOfPlayers = players.ToString
        MySettings.Default.NumberOfRounds = rounds.ToString
        Dim choose = MyProject.Forms.ChoosePlayers
        choose.txt_speler1.Text = "Ann"
        choose.txt_speler2.Text = "Bob"
        Click(choose.btn_ok)
        Init.SetupNewGame()
    End Sub

    ''' <summary>
    ''' Puts the value into the slot's Tag without a drag, looking the slot up by name among the
    ''' form's direct controls.
    ''' </summary>
    Private Sub SetAside(slot As Integer, value As Integer)
        Dim pb = CType(Main.Controls("pb_noteer_" & slot), PictureBox)
        pb.Tag = value
    End Sub

    Private Sub Choose(item As String)
        Main.lst_keuze.SelectedItem = item
    End Sub

    ''' <summary>
    ''' Key state 1 is the left button; the DataObject carries the source picture box itself, and
    ''' OnDragDrop is raised without any DragEnter first.
    ''' </summary>
    Private Function Drop(target As Control, source As PictureBox) As DragEventArgs
        Dim args As New DragEventArgs(New DataObject(source), 1, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        Raise(target, "OnDragDrop", args)
        Return args
    End Function

    <Fact>
    Sub NewGameShowsNamesFirstRoundCategoriesAndEnablesTheThrow()
        ' Set to 3 first, so the assert below shows that NewGame resets the round to 1.
        Init.Speelronde = 3
        NewGame(2)
        Assert.Equal("Ann", Main.tba_name.Text)
        Assert.Equal("Bob", Main.tbb_naam.Text)
        Assert.Equal(1, Init.Speelronde)
        Assert.Equal("Ronde 1 van 2", Main.status.Text)
        Assert.Equal(13, Main.lst_keuze.Items.Count)
        Assert.True(Main.pb_cast.Enabled)
        Assert.True(Main.StopGame.Enabled)
        Assert.Equal("Running", Init.GameStage)
    End Sub

    <Fact>
    Sub ThrowRollsTheDiceOnTheTableAndTheThirdDisablesTheButton()
        NewGame(1)
        ' A Tag of 0 marks a die already set aside, which a throw must leave alone.
        Main.die2.Tag = 0
        For throwNumber As Integer = 1 To 3
            Click(Main.pb_cast)
            ' Raised once by hand per throw; afterwards every die still on the table shows the
            ' graphics form's face for its new value.
            Raise(Main.Dice_Timer, "OnTick")
            For Each die In {Main.die1, Main.die3, Main.die4, Main.die5}
                Assert.InRange(CInt(die.Tag), 1, 6)
                Assert.Same(CType(MyProject.Forms.graphics.Controls("pb_dice_" & die.Tag), PictureBox).Image, die.Image)
            Next
            Assert.Equal(0, CInt(Main.die2.Tag))
            ' True after throws 1 and 2, false after the third.
            Assert.Equal(throwNumber < 3, Main.pb_cast.Enabled)
        Next
        Assert.False(Init.Waiting4Dice)
    End Sub

    <Fact>
    Sub DiceAreSetAsideSwappedAndPutBack()
        NewGame(1)
        Main.die1.Tag = 4
        Main.die2.Tag = 6
        ' Dropping a die on an empty slot moves its value (4) there and leaves the die at 0 with
        ' the placeholder image.
        Drop(Main.pb_noteer_1, Main.die1)
        Drop(Main.pb_noteer_2, Main.die2)
        Assert.Equal(0, CInt(Main.die1.Tag))
        Assert.Same(MyProject.Forms.graphics.pb_placeholder.Image, Main.die1.Image)
        Assert.Equal(4, CInt(Main.pb_noteer_1.Tag))

        ' Dropping one slot on another swaps them: 4 and 6 become 6 and 4.
        Drop(Main.pb_noteer_2, Main.pb_noteer_1)
        Assert.Equal(6, CInt(Main.pb_noteer_1.Tag))
        Assert.Equal(4, CInt(Main.pb_noteer_2.Tag))

        Main.pb_noteer.Enabled = True
        Drop(Main.die1, Main.pb_noteer_1)
        Assert.Equal(6, CInt(Main.die1.Tag))
        Assert.Equal(0, CInt(Main.pb_noteer_1.Tag))
        ' The entry button stays enabled while slot 2 still holds a die and turns off once the
        ' last set-aside die is put back.
        Assert.True(Main.pb_noteer.Enabled)
        Drop(Main.die2, Main.pb_noteer_2)
        Assert.Equal(4, CInt(Main.die2.Tag))
        Assert.False(Main.pb_noteer.Enabled)
    End Sub

    <Fact>
    Sub EntriesScoreTheirCategoryAndUpdateTheTotals()
        NewGame(1)
        ' Pairs each value with its index, so slots 1 to 5 get 3, 3, 3, 5, 5.
        For Each v In {3, 3, 3, 5, 5}.Select(Function(x, i) New With {x, i})
            SetAside(v.i + 1, v.x)
        Next
        Choose("09-Full House")
        Assert.True(Main.pb_noteer.Enabled)
        Click(Main.pb_noteer)
        Assert.Equal("25", Main.txt_1a_09.Text)
        Assert.Equal("25", Main.txt_1a_bottom.Text)
        Assert.Equal("25", Main.txt_1a_totaalGT.Text)
        Assert.Equal("25", Main.tba_score.Text)
        Assert.Equal(0, Init.AantalKeerGegooid)
        Assert.Equal(0, CInt(Main.pb_noteer_1.Tag))
        Assert.False(Main.lst_keuze.Items.Contains("09-Full House"))

        For slot As Integer = 1 To 5
            SetAside(slot, 2)
        Next
        ' Choosing Yahtzee again after it is scored shows it stays in the list; the first scores
        ' 50, and the second adds 100 for 150.
        Choose("12-Yahtzee")
        Click(Main.pb_noteer)
        Assert.Equal("50", Main.txt_1a_12.Text)
        For slot As Integer = 1 To 5
            SetAside(slot, 2)
        Next
        Choose("12-Yahtzee")
        Click(Main.pb_noteer)
        Assert.Equal("150", Main.txt_1a_12.Text)

        ' With 3+6+9+12+15 already filled, sixes scoring 18 make 63, which earns the 35 bonus for
        ' a top of 98; 98 plus the bottom's 25+150 gives 273.
        Main.txt_1a_01.Text = "3"
        Main.txt_1a_02.Text = "6"
        Main.txt_1a_03.Text = "9"
        Main.txt_1a_04.Text = "12"
        Main.txt_1a_05.Text = "15"
        SetAside(1, 6)
        SetAside(2, 6)
        SetAside(3, 6)
        Choose("06-Zessen")
        Click(Main.pb_noteer)
        Assert.Equal("18", Main.txt_1a_06.Text)
        Assert.Equal("63", Main.txt_1a_subtotaal.Text)
        Assert.Equal("35", Main.txt_1a_extrabonus.Text)
        Assert.Equal("98", Main.txt_1a_totaaltop.Text)
        Assert.Equal("273", Main.txt_1a_totaalGT.Text)
        Assert.Equal("273", Main.tba_score.Text)
    End Sub

    <Fact>
    Sub HighScoresAreKeptInTheSettings()
        ' Reset to "0" so that the 4+5 Chance of 9 becomes both high scores.
        MySettings.Default.MaxScore = "0"
        MySettings.Default.MaxRondeScore = "0"
        NewGame(1)
        SetAside(1, 4)
        SetAside(2, 5)
        Choose("13-Chance")
        Click(Main.pb_noteer)
        Assert.Equal("9", MySettings.Default.MaxScore)
        Assert.Equal("Ann", MySettings.Default.MaxScorePlayer)
        Assert.Equal("9", MySettings.Default.MaxRondeScore)
        Assert.Equal("Ann", MySettings.Default.MaxRondeScorePlayer)
    End Sub

    <Fact>
    Sub AnEntryEndsTheTurnAndSwapsTwoPlayers()
        NewGame(2)
        SetAside(1, 1)
        Choose("01-Enen")
        Click(Main.pb_noteer)
        Assert.Equal("1", Main.txt_1a_01.Text)
        ' With two players the turn passes to index 1, and Ann's choice of Enen stays listed for
        ' Bob.
        Assert.Equal(1, Init.CurrentPlayer)
        Assert.Same(MyProject.Forms.graphics.pb_green.Image, Main.pctCurrPlayer.Image)
        Assert.True(Main.lst_keuze.Items.Contains("01-Enen"))

        SetAside(1, 2)
        Choose("02-Tweeën")
        Click(Main.pb_noteer)
        Assert.Equal("2", Main.txt_1b_02.Text)
        Assert.Equal("2", Main.tbb_score.Text)
        Assert.Equal(0, Init.CurrentPlayer)
    End Sub

    <Fact>
    Sub TheRoundEndsWhenTheLastPlayersColumnIsFull()
        NewGame(2)
        For row As Integer = 1 To 13
            ' Right("0" & row, 2) pads the row: 3 gives "03", while 13 gives "013" and is cut back
            ' to "13".
            Main.Controls("txt_1a_" & Right("0" & row, 2)).Text = "0"
        Next
        Assert.False(Init.RondeIsKlaar())
        For row As Integer = 1 To 13
            Main.Controls("txt_1b_" & Right("0" & row, 2)).Text = "0"
        Next
        Assert.True(Init.RondeIsKlaar())
    End Sub

    <Fact>
    Sub SettingsSavedDuringAGameApplyFromTheNextGame()
        NewGame(1, rounds:=6)
        Dim settings = MyProject.Forms.Settings
        settings.rb_duo.Checked = True
        settings.cmb_n_rondes.Text = "1"
        ' Armed before the click, since saving opens a modal dialog that would otherwise block the
        ' test.
        AnswerNextDialog()
        Click(settings.btn_save)
        SetAside(1, 4)
        Choose("13-Chance")
        Click(Main.pb_noteer)
        ' The saved duo setting has not changed the running game: there is still one player and
        ' the 915-wide layout.
        Assert.Equal(0, Init.CurrentPlayer)
        Assert.Equal(915, Main.Width)

        Click(Main.StopGame)
        ' Armed after Stop Game, so the dialog that New Game opens gets "Ann" typed into it.
        AnswerNextDialog("Ann")
        Click(Main.NewGameToolStripMenuItem)
        Assert.True(MyProject.Forms.ChoosePlayers.txt_speler2.Enabled)
        Assert.Equal(2, Init.NumberOfPlayers)
        Assert.Equal(1398, Main.Width)
        Assert.Equal("Ronde 1 van 1", Main.status.Text)
        ' Only the first column stays in the normal colour; the unused columns 2 to 6 turn gray.
        Assert.Equal(Color.FromArgb(240, 240, 240), Main.txt_1a_13.BackColor)
        Assert.Equal(Color.Gray, Main.txt_2a_01.BackColor)
        Assert.Equal(Color.Gray, Main.txt_6a_13.BackColor)
    End Sub

    <Fact>
    Sub StopGameEndsTheRunningGame()
        NewGame(1)
        Click(Main.StopGame)
        Assert.Equal("Idle", Init.GameStage)
        Assert.False(Main.pb_cast.Enabled)
        Assert.False(Main.pb_noteer.Enabled)
        Assert.False(Main.StopGame.Enabled)
    End Sub

    <Fact>
    Sub ExitClosesTheMainWindowAndItsClosingSavesTheSettings()
        ' Held in a local because the exit disposes this instance.
        Dim form = MyProject.Forms.MainFrm
        form.Show()
        ' The width depends on the player count left behind by whichever test ran before.
        Assert.Equal(If(Init.NumberOfPlayers = 1, 915, 1398), form.Width)
        Assert.True(form.pb_noteer_1.AllowDrop)
        MySettings.Default.Player2 = "Saved on closing"
        Click(form.ExitGameToolStripMenuItem)
        Assert.True(form.IsDisposed)
        ' Reload discards the in-memory value, so the assert holds only if closing the form saved
        ' the settings.
        MySettings.Default.Reload()
        Assert.Equal("Saved on closing", MySettings.Default.Player2)
    End Sub
End Class
