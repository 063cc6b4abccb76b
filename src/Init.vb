''' <summary>
''' Holds the shared state of a two-seat dice game shown on MainFrm, along with the helpers that set
''' up, reset and stop a game. SetupNewGame adjusts the form layout when the player count changes,
''' clears the textboxes, rolls five dice with InitieerDice and zeroes the round and game counters.
''' StopCurrentGame sets the game back to Idle and disables the cast and note buttons.
''' ValidateSpelerKeuze uses CountNumber to check the set-aside dice values in SpelerKeuze against
''' the scoring item picked in lst_keuze. Controls are found by names built at run time, such as
''' txt_&lt;round&gt;&lt;a|b&gt;_&lt;two-digit row&gt;, and images are copied from PictureBoxes on
''' the graphics form.
''' </summary>
Module Init
    '// Declare Vars and Constants

    Public SpelerKeuze() As Integer
    ''' <summary>
    ''' These two labels are the values for PlayerSequenceRecord.myTypeOfPlayer; InitPlayers gives
    ''' both seats HumanOpponent.
    ''' </summary>
    Public Const HumanOpponent As String = "Human Opponent"
    Public Const ComputerOpponent As String = "Computer Opponent"

    ''' <summary>
    ''' Worked out once, when the module is first used, as a log folder under the application's own
    ''' directory.
    ''' </summary>
    Public LogDir As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "log")
    Public DebugLogFile As String

    Public Debugrun As Boolean = False
    Public CancelWasPressed As Boolean = False
    ''' <summary>
    ''' Round totals for seats a and b; SetupNewGame zeroes them together with the game totals.
    ''' </summary>
    Public aRondeTotaal As Integer = 0
    Public bRondeTotaal As Integer = 0
    Public aSpelTotaal As Integer = 0
    Public bSpelTotaal As Integer = 0
    ''' <summary>
    ''' The current round, starting at 1. It is also part of the control names, so RondeIsKlaar
    ''' reads the boxes named txt_&lt;Speelronde&gt;...
    ''' </summary>
    Public Speelronde As Integer = 1
    Public MouseIsDown As Boolean = False
    Public DiceBeingDragged As PictureBox = Nothing

    Public Waiting4Dice As Boolean = False
    Public AantalKeerGegooid As Integer = 0
    ''' <summary>
    ''' An index into PlayerSequence, so 0 or 1; SetupNewGame sets it to 0, which gives the first
    ''' turn to seat 0.
    ''' </summary>
    Public CurrentPlayer As Integer = 0
    Public Structure PlayerSequenceRecord
        Dim MyColor As String
        Dim myAlias As String
        Dim myTypeOfPlayer As String
        Dim NumberOfYahtzee As Integer
    End Structure
    ''' <summary>
    ''' An upper bound of 1 gives two records, at indices 0 and 1. SetupNewGame writes the alias of
    ''' seat 0 to tba_name and the alias of seat 1 to tbb_naam.
    ''' </summary>
    Public PlayerSequence(1) As PlayerSequenceRecord
    ''' <summary>
    ''' In the shown code this holds either "Idle" or "Running". SetupNewGame and StopCurrentGame
    ''' switch between them.
    ''' </summary>
    Public GameStage As String = "Idle"
    Public UserBreaksOffGame As Boolean = False

    ''' <summary>
    ''' Read from My.Settings when the module starts. SetupNewGame compares this copy with the
    ''' setting before refreshing it, and that comparison is how it notices a change in player
    ''' count.
    ''' </summary>
    Public NumberOfPlayers As Integer = CInt(My.Settings.NumberOfPlayers)
    Public NumberOfRounds As Integer = CInt(My.Settings.NumberOfRounds)
    Public MaxScore As Integer = CInt(My.Settings.MaxScore)
    Public MaxScorePlayer As String = My.Settings.MaxScorePlayer

    ''' <summary>
    ''' Voert het afbreken van het spel door.
    ''' </summary>
    Public Sub StopCurrentGame()
        ' Marks the game as broken off; SetupNewGame clears the flag again when the next game
        ' starts.
        UserBreaksOffGame = True
        GameStage = "Idle"
        Info("Spel afgebroken")

        GameStage = "Idle"

        ' Both action buttons take their disabled picture from the graphics form and stop
        ' accepting clicks, so no more casts or notes can be made.
        MainFrm.pb_cast.Image = graphics.pb_cast_disabled.Image
        MainFrm.pb_cast.Enabled = False

        MainFrm.pb_noteer.Image = graphics.pb_noteer_disabled.Image
        MainFrm.pb_noteer.Enabled = False

        ' Lets the form handle pending messages, such as repainting the new images, before
        ' StopGame is disabled.
        Application.DoEvents()

        MainFrm.StopGame.Enabled = False
    End Sub

    ''' <summary>
    ''' Reset alle textbox achtergronden
    ''' </summary>
    Public Sub SetTxtBackColor()

        ' Rounds in play get a light gray background. Names are built as txt_<round>a_<row>; for
        ' example, round 2 and row 7 give txt_2a_07. Each such name must exist on MainFrm as a
        ' TextBox, because TryCast returns Nothing otherwise and setting BackColor then throws.
        For r As Integer = 1 To NumberOfRounds
            For p As Integer = 1 To 13
                Dim pad As String = Right("0" & p.ToString(), 2)
                TryCast(MainFrm.Controls("txt_" & r & "a_" & pad), TextBox).BackColor = Color.FromArgb(240, 240, 240)
            Next
        Next

        ' Rounds from NumberOfRounds + 1 up to 6 are shaded darker to mark them unused. With
        ' NumberOfRounds = 4, rounds 5 and 6 turn gray; with 6, this loop does not run.
        For r As Integer = NumberOfRounds + 1 To 6
            For p As Integer = 1 To 13
                Dim pad As String = Right("0" & p.ToString(), 2)
                TryCast(MainFrm.Controls("txt_" & r & "a_" & pad), TextBox).BackColor = Color.Gray
            Next
        Next

    End Sub

    ''' <summary>
    ''' Verschuif de <seealso cref="textbox"/> in speler 1 een stukje naar links.
    ''' </summary>
    Public Sub MoveSoloTxtsNaarLinks()

        ' Each matching textbox moves 2 pixels. MoveSoloTxtsNaarRechts moves them by the same
        ' amount in the other direction, so one call of each cancels out.
        Dim width As Integer = 2

        For r As Integer = 1 To 6

            For Each textbox As TextBox In MainFrm.Controls.OfType(Of TextBox)()
                ' The first six characters of a name such as txt_3a_05 are txt_3a, so this picks
                ' out every column-a textbox of round r.
                If Left(textbox.Name, 6) = "txt_" & r.ToString & "a" Then
                    textbox.Location = New Point(textbox.Location.X - width, textbox.Location.Y)
                End If
            Next

        Next

    End Sub

    ''' <summary>
    ''' Verschuif de <seealso cref="textbox"/> in speler 1 een stukje naar rechts.
    ''' </summary>
    Public Sub MoveSoloTxtsNaarRechts()

        ' Uses the same 2-pixel step as MoveSoloTxtsNaarLinks, which keeps the two moves
        ' symmetric.
        Dim width As Integer = 2

        For r As Integer = 1 To 6

            For Each textbox As TextBox In MainFrm.Controls.OfType(Of TextBox)()
                If Left(textbox.Name, 6) = "txt_" & r.ToString & "a" Then
                    textbox.Location = New Point(textbox.Location.X + width, textbox.Location.Y)
                End If
            Next

        Next

    End Sub

    ''' <summary>
    ''' Gaat na of de apart gezette dobbelstenen passen bij het gekozen item.
    ''' </summary>
    Public Function ValidateSpelerKeuze(ByRef Msg As String) As Boolean
        ' The result is foundIt. A False result comes with a Dutch message in Msg for the caller
        ' to show.
        Dim foundIt As Boolean = False
        Dim counter As Integer = 0
        Dim myItem As Integer

        ' When no item has been chosen, this returns False before SpelerKeuze is read.
        If MainFrm.lst_keuze.Text = "" Then
            Msg = "Kies het item voor de puntentelling"
            Return foundIt
        Else
            ' The list text starts with a two-digit item number, so "07..." gives 7. CInt throws
            ' if those two characters are not numeric.
            myItem = CInt(Left(MainFrm.lst_keuze.Text, 2))
        End If


        ' Items 1 to 6 pass when at least one set-aside die shows that face, and items 7 to 12
        ' check combinations. An item number outside 1 to 13 leaves foundIt False and Msg
        ' unchanged.
        Select Case myItem
            Case 1
                ' Stops at the first die that shows the face. SpelerKeuze must not be Nothing,
                ' because its Length is read here.
                For counter = 0 To SpelerKeuze.Length - 1
                    If SpelerKeuze(counter) = 1 Then
                        foundIt = True
                        Exit For
                    End If
                Next

                If foundIt = False Then Msg = "Er zijn geen Enen apart gezet."

            Case 2
                For counter = 0 To SpelerKeuze.Length - 1
                    If SpelerKeuze(counter) = 2 Then
                        foundIt = True
                        Exit For
                    End If
                Next

                If foundIt = False Then Msg = "Er zijn geen Tweeën apart gezet."

            Case 3
                For counter = 0 To SpelerKeuze.Length - 1
                    If SpelerKeuze(counter) = 3 Then
                        foundIt = True
                        Exit For
                    End If
                Next

                If foundIt = False Then Msg = "Er zijn geen Drieën apart gezet."

            Case 4
                For counter = 0 To SpelerKeuze.Length - 1
                    If SpelerKeuze(counter) = 4 Then
                        foundIt = True
                        Exit For
                    End If
                Next

                If foundIt = False Then Msg = "Er zijn geen Vieren apart gezet."

            Case 5
                For counter = 0 To SpelerKeuze.Length - 1
                    If SpelerKeuze(counter) = 5 Then
                        foundIt = True
                        Exit For
                    End If
                Next

                If foundIt = False Then Msg = "Er zijn geen Vijfen apart gezet."

            Case 6
                For counter = 0 To SpelerKeuze.Length - 1
                    If SpelerKeuze(counter) = 6 Then
                        foundIt = True
                        Exit For
                    End If
                Next

                If foundIt = False Then Msg = "Er zijn geen Zessen apart gezet."

            Case 7 'Three of a kind
                ' Accepts the line when some value occurs three or more times among the set-aside
                ' dice. With fewer than three dice set aside the counts cannot match.
                If SpelerKeuze.Length >= 3 Then

                    If CountNumber(1) = 3 Or CountNumber(2) = 3 Or CountNumber(3) = 3 Or CountNumber(4) = 3 Or CountNumber(5) = 3 Or CountNumber(6) = 3 Then
                        foundIt = True
                        Exit Select
                    End If
                    If CountNumber(1) >= 4 Or CountNumber(2) >= 4 Or CountNumber(3) >= 4 Or CountNumber(4) >= 4 Or CountNumber(5) >= 4 Or CountNumber(6) >= 4 Then
                        foundIt = True
                        Exit Select
                    End If
                    Msg = "Dit is geen Three of a Kind."

                Else
                    Msg = "Dit is geen Three of a Kind."
                End If

            Case 8 'Carré
                ' Needs at least four dice set aside and one value occurring four or five times.
                If SpelerKeuze.Length >= 4 Then

                    If CountNumber(1) >= 4 Or CountNumber(2) >= 4 Or CountNumber(3) >= 4 Or CountNumber(4) >= 4 Or CountNumber(5) >= 4 Or CountNumber(6) >= 4 Then
                        foundIt = True
                        Exit Select
                    End If
                    Msg = "Dit is geen Carrré."

                Else
                    Msg = "Dit is geen Carrré."
                End If

            Case 9 'Full House
                If Debugrun Then WriteLog("[ValidateSpelerKeuze] case full house")

                ' A full house needs all five dice set aside, with one value three times and
                ' another value exactly twice. For example, 2,2,5,5,5 gives CountNumber(5) = 3 and
                ' CountNumber(2) = 2.
                If SpelerKeuze.Length = 5 Then
                    If Debugrun Then WriteLog("[ValidateSpelerKeuze] case full house, inderdaad 5 stenen = aantal 6 is " & CountNumber(6))

                    ' Only the first face found with a count of three is tested for a partner
                    ' pair; with five dice, no second face can also reach three.
                    If CountNumber(1) = 3 Then
                        If CountNumber(2) = 2 Or CountNumber(3) = 2 Or CountNumber(4) = 2 Or CountNumber(5) = 2 Or CountNumber(6) = 2 Then
                            foundIt = True
                        Else
                            Msg = "Dit is geen Full House."
                        End If

                    ElseIf CountNumber(2) = 3 Then
                        If CountNumber(1) = 2 Or CountNumber(3) = 2 Or CountNumber(4) = 2 Or CountNumber(5) = 2 Or CountNumber(6) = 2 Then
                            foundIt = True
                        Else
                            Msg = "Dit is geen Full House."
                        End If

                    ElseIf CountNumber(3) = 3 Then
                        If CountNumber(2) = 2 Or CountNumber(1) = 2 Or CountNumber(4) = 2 Or CountNumber(5) = 2 Or CountNumber(6) = 2 Then
                            foundIt = True
                        Else
                            Msg = "Dit is geen Full House."
                        End If

                    ElseIf CountNumber(4) = 3 Then
                        If CountNumber(2) = 2 Or CountNumber(3) = 2 Or CountNumber(1) = 2 Or CountNumber(5) = 2 Or CountNumber(6) = 2 Then
                            foundIt = True
                        Else
                            Msg = "Dit is geen Full House."
                        End If

                    ElseIf CountNumber(5) = 3 Then
                        If CountNumber(2) = 2 Or CountNumber(3) = 2 Or CountNumber(4) = 2 Or CountNumber(1) = 2 Or CountNumber(6) = 2 Then
                            foundIt = True
                        Else
                            Msg = "Dit is geen Full House."
                        End If

                    ElseIf CountNumber(6) = 3 Then
                        If Debugrun Then WriteLog("[ValidateSpelerKeuze] case full house 6 heeft er drie")
                        If CountNumber(2) = 2 Or CountNumber(3) = 2 Or CountNumber(4) = 2 Or CountNumber(5) = 2 Or CountNumber(1) = 2 Then
                            foundIt = True
                        Else
                            Msg = "Dit is geen Full House."
                        End If

                    Else
                        Msg = "Dit is geen Full House."
                    End If
                    Msg = "Dit is geen Full House."

                Else
                    Msg = "Dit is geen Full House."
                End If

            Case 10 'Kleine Straat

                If SpelerKeuze.Length = 4 Or SpelerKeuze.Length = 5 Then
                    ' Compares neighbouring entries, so this check needs SpelerKeuze to hold the
                    ' set-aside values in ascending order. Four or five dice qualify if the first
                    ' four rise by one each, e.g. 2,3,4,5 or 2,3,4,5,5.
                    If SpelerKeuze(1) = SpelerKeuze(0) + 1 And SpelerKeuze(2) = SpelerKeuze(1) + 1 And SpelerKeuze(3) = SpelerKeuze(2) + 1 Then
                        foundIt = True
                    End If
                End If

                ' This second window covers a run in the last four positions. For example,
                ' 1,3,4,5,6 passes because 4 = 3 + 1, 5 = 4 + 1 and 6 = 5 + 1.
                If SpelerKeuze.Length = 5 Then
                    If SpelerKeuze(2) = SpelerKeuze(1) + 1 And SpelerKeuze(3) = SpelerKeuze(2) + 1 And SpelerKeuze(4) = SpelerKeuze(3) + 1 Then
                        foundIt = True
                    End If
                End If

                ' A value twice inside the run, e.g. 2,3,3,4,5, breaks both checks above; the counts
                ' find the run there too: each run of four holds a 3 and a 4.
                If CountNumber(3) > 0 And CountNumber(4) > 0 And ((CountNumber(1) > 0 And CountNumber(2) > 0) Or (CountNumber(2) > 0 And CountNumber(5) > 0) Or (CountNumber(5) > 0 And CountNumber(6) > 0)) Then
                    foundIt = True
                End If

                If foundIt = False Then Msg = "Dit is geen Kleine Straat"

            Case 11 'Grote Straat

                ' Each of the five dice must be one more than the one before, so only 1-2-3-4-5 or
                ' 2-3-4-5-6 pass. Like the Kleine Straat check, this needs SpelerKeuze in
                ' ascending order.
                If SpelerKeuze.Length = 5 Then
                    If SpelerKeuze(1) = SpelerKeuze(0) + 1 And SpelerKeuze(2) = SpelerKeuze(1) + 1 And SpelerKeuze(3) = SpelerKeuze(2) + 1 And SpelerKeuze(4) = SpelerKeuze(3) + 1 Then
                        foundIt = True
                    Else
                        Msg = "Dit is geen Grote Straat"
                    End If

                Else
                    Msg = "Dit is geen Grote Straat"
                End If

            Case 12 'Yahtzee

                ' All five set-aside dice must show the same face, and fewer than five dice are
                ' always rejected.
                If SpelerKeuze.Length = 5 Then
                    If SpelerKeuze(1) = SpelerKeuze(0) And SpelerKeuze(2) = SpelerKeuze(1) And SpelerKeuze(3) = SpelerKeuze(2) And SpelerKeuze(4) = SpelerKeuze(3) Then
                        foundIt = True
                    Else
                        Msg = "Dit is geen Yahtzee"
                    End If

                Else
                    Msg = "Dit is geen Yahtzee"
                End If

            ' This item accepts any set of set-aside dice, even an empty one, without looking at
            ' SpelerKeuze.
            Case 13
                foundIt = True
        End Select

        Return foundIt
    End Function

    ''' <summary>
    ''' Geeft het aantal keer dat het cijfer Nr bij de apart gezette dobbelstenen voorkomt.
    ''' </summary>
    ''' <returns>Integer getal met het aantal keer dat het juiste cijfer werd aangetroffen</returns>
    Public Function CountNumber(Nr As Integer) As Integer
        Dim count As Integer = 0

        ' Counts over every set-aside value. For example, with SpelerKeuze 3,3,5,3,1 and Nr 3 the
        ' result is 3; a face that is absent gives 0.
        For Each item In SpelerKeuze
            If item = Nr Then count += 1
        Next

        Return count
    End Function

    ''' <summary>
    ''' Gaat na of alles velden ingevuld werden
    ''' </summary>
    Public Function RondeIsKlaar() As Boolean
        ' Starts True and becomes False at the first blank scoring box of round Speelronde.
        Dim ElkVeldIsIngevuld As Boolean = True

        ' One player is checked on column a and two players on column b. Any other NumberOfPlayers
        ' value matches neither case, so True is returned.
        Select Case NumberOfPlayers

            Case 1
                For rij As Integer = 1 To 13
                    Dim pad As String = Right("0" & rij.ToString(), 2)
                    If TryCast(MainFrm.Controls("txt_" & Speelronde.ToString & "a_" & pad), TextBox).Text = "" Then
                        ElkVeldIsIngevuld = False
                        Exit For
                    End If
                Next

            Case 2
                For rij As Integer = 1 To 13
                    Dim pad As String = Right("0" & rij.ToString(), 2)
                    If TryCast(MainFrm.Controls("txt_" & Speelronde.ToString & "b_" & pad), TextBox).Text = "" Then
                        ElkVeldIsIngevuld = False
                        Exit For
                    End If
                Next

        End Select

        Return ElkVeldIsIngevuld
    End Function

    ''' <summary>
    ''' Klaar om een nieuw spel te starten
    ''' </summary>
    Public Sub SetupNewGame()

        ' This comparison must come before NumberOfPlayers is refreshed below. Going from two
        ' players to one shrinks the form to 915 wide and shifts column a left; going from one to
        ' two widens it to 1398 and shifts the column back.
        If My.Settings.NumberOfPlayers = 1 And NumberOfPlayers = 2 Then
            ' The form stays hidden while it is resized and its textboxes are moved, and DoEvents
            ' runs before it is shown again.
            MainFrm.Hide()
            MainFrm.Width = 915
            MoveSoloTxtsNaarLinks()
            Application.DoEvents()
            MainFrm.Show()
        ElseIf NumberOfPlayers = 1 And My.Settings.NumberOfPlayers = 2 Then
            MainFrm.Hide()
            MainFrm.Width = 1398
            MoveSoloTxtsNaarRechts()
            Application.DoEvents()
            MainFrm.Show()
        End If
        NumberOfPlayers = CInt(My.Settings.NumberOfPlayers)

        ' Clears every TextBox on MainFrm first, so the aliases written next are not wiped.
        LeegAllTxtValues()
        MainFrm.tba_name.Text = PlayerSequence(0).myAlias
        MainFrm.tbb_naam.Text = PlayerSequence(1).myAlias
        MainFrm.StopGame.Enabled = True

        InitieerDice()
        LeegNoteerVelden()
        ' NumberOfRounds is refreshed from settings before SetTxtBackColor runs, because that
        ' method uses it to decide which rounds turn gray.
        NumberOfRounds = CInt(My.Settings.NumberOfRounds)
        SetTxtBackColor()
        AantalKeerGegooid = 0
        Speelronde = 1
        CurrentPlayer = 0
        aSpelTotaal = 0
        bSpelTotaal = 0
        aRondeTotaal = 0
        bRondeTotaal = 0
        UserBreaksOffGame = False
        Waiting4Dice = True

        MainFrm.pb_cast.Enabled = True
        MainFrm.pb_cast.Image = graphics.pb_cast_enabled.Image
        ' Focus moves to the cast button so that seat 0 can roll right away.
        MainFrm.pb_cast.Select()

        MeldStatus("Ronde " & Speelronde.ToString & " van " & NumberOfRounds.ToString)
        GameStage = "Running"

        ' CurrentPlayer was just reset to 0, so this prompt always names seat 0.
        Info(PlayerSequence(CurrentPlayer).myAlias & " werp de dobbelstenen en maak uw keuze")
        VulOptieList()
    End Sub

    ''' <summary>
    ''' Hier gaan we random vijf dobbelstenen opgooien.
    ''' </summary>
    Public Sub InitieerDice()
        Dim pb As PictureBox
        Dim Nr As Integer

        ' Randomize reseeds the generator from the system timer before each die.
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so Floor(6 * Rnd) gives 0 to 5 and
        ' the result is 1 to 6. For example, 0.42 gives 2.52, which floors to 2, and adding 1
        ' makes 3.
        Nr = CInt(Math.Floor(6 * Rnd())) + 1   'Nummer gaat van 1 tot 6
        ' The graphics form must hold PictureBoxes named pb_dice_1 to pb_dice_6, because a missing
        ' one leaves pb as Nothing and the next line then fails.
        pb = TryCast(graphics.Controls("pb_dice_" & Nr.ToString), PictureBox)
        MainFrm.die1.Image = pb.Image
        ' The die's value is kept in Tag as a string. The image is copied from the matching
        ' pb_dice_1 to pb_dice_6 on graphics.
        MainFrm.die1.Tag = Nr.ToString

        Randomize()
        Nr = CInt(Math.Floor(6 * Rnd())) + 1   'Nummer gaat van 1 tot 6
        pb = TryCast(graphics.Controls("pb_dice_" & Nr.ToString), PictureBox)
        MainFrm.die2.Image = pb.Image
        MainFrm.die2.Tag = Nr.ToString

        Randomize()
        Nr = CInt(Math.Floor(6 * Rnd())) + 1   'Nummer gaat van 1 tot 6
        pb = TryCast(graphics.Controls("pb_dice_" & Nr.ToString), PictureBox)
        MainFrm.die3.Image = pb.Image
        MainFrm.die3.Tag = Nr.ToString

        Randomize()
        Nr = CInt(Math.Floor(6 * Rnd())) + 1   'Nummer gaat van 1 tot 6
        pb = TryCast(graphics.Controls("pb_dice_" & Nr.ToString), PictureBox)
        MainFrm.die4.Image = pb.Image
        MainFrm.die4.Tag = Nr.ToString

        Randomize()
        Nr = CInt(Math.Floor(6 * Rnd())) + 1   'Nummer gaat van 1 tot 6
        pb = TryCast(graphics.Controls("pb_dice_" & Nr.ToString), PictureBox)
        MainFrm.die5.Image = pb.Image
        MainFrm.die5.Tag = Nr.ToString

    End Sub

    ''' <summary>
    ''' Leeg de noteer velden nadat de dobbelstenen naar de tafel werden geschoven.
    ''' </summary>
    Public Sub LeegNoteerVelden()
        ' All five note slots, pb_noteer_1 to pb_noteer_5, go back to the placeholder image.
        For rij As Integer = 1 To 5
            Dim pb As PictureBox = TryCast(MainFrm.Controls("pb_noteer_" & rij.ToString), PictureBox)
            pb.Image = graphics.pb_placeholder.Image
            ' This Tag is the Integer 0, whereas the die Tags set in InitieerDice hold strings.
            pb.Tag = 0
        Next
    End Sub

    ''' <summary>
    ''' Leeg de alle textBoxen
    ''' </summary>
    Public Sub LeegAllTxtValues()
        For Each item As TextBox In MainFrm.Controls.OfType(Of TextBox)()
            item.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Takes both aliases directly from the Player1 and Player2 settings, marks both seats as
    ''' human, and gives them the fixed colors Yellow and Green.
    ''' </summary>
    Public Sub InitPlayers()
        PlayerSequence(0).myAlias = My.Settings.Player1
        PlayerSequence(1).myAlias = My.Settings.Player2

        For counter As Integer = 0 To 1
            PlayerSequence(counter).myTypeOfPlayer = Init.HumanOpponent
        Next

        PlayerSequence(0).MyColor = "Yellow"
        PlayerSequence(1).MyColor = "Green"
    End Sub


End Module
