' Runs a player's turn and the scorecard of a Yahtzee-style dice game shown on MainFrm. Dice are
' PictureBoxes whose Tag holds the die value, and a Tag of 0 marks an empty spot. The mouse
' handlers move dice by drag and drop between the table spots die1 to die5 and the keep slots
' pb_noteer_1 to pb_noteer_5; VulSpelerKeuzeArray then turns the kept values into a sorted array,
' and VulOptieList lists the scorecard rows still open. Scorecard cells are looked up by names
' built from Speelronde and the player letter a or b. UpdateTotalen sums those cells into totals
' and keeps the best round and game scores in My.Settings, and SwapPlayers hands the turn on and
' resets the throw counter.
Imports System.IO

Module MainMod

    ''' <summary>
    ''' Shows the stored record scores as tooltips: the best round score goes on the current round's
    ''' grand-total cell and the best game score on the game-score boxes. A stored value of 0 leaves
    ''' the tooltips untouched, so nothing appears until a first record exists, and player b's boxes
    ''' get a tooltip only when NumberOfPlayers is 2.
    ''' </summary>
    Public Sub ZetTooltip()
        Dim tba As TextBox

        tba = MainFrm.Controls("txt_" & Speelronde.ToString & "a_totaalGT")
        If CInt(My.Settings.MaxRondeScore) = 0 Then
            ' Init
        Else
            MainFrm.ToolTip.SetToolTip(tba, "Hoogste ronde-score is " & My.Settings.MaxRondeScore)
            If NumberOfPlayers = 2 Then
                tba = MainFrm.Controls("txt_" & Speelronde.ToString & "b_totaalGT")
                MainFrm.ToolTip.SetToolTip(tba, "Hoogste ronde-score is " & My.Settings.MaxRondeScore)
            End If
        End If

        tba = MainFrm.Controls("tba_score")
        If CInt(My.Settings.MaxScore) = 0 Then
            ' Init
        Else
            MainFrm.ToolTip.SetToolTip(tba, "Hoogste spel-score is " & My.Settings.MaxScore)
            If NumberOfPlayers = 2 Then
                tba = MainFrm.Controls("tbb_score")
                MainFrm.ToolTip.SetToolTip(tba, "Hoogste spel-score is " & My.Settings.MaxScore)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The message box is modal, so the stage turns Idle only after it is closed; once GameStage is
    ''' no longer Running, DoMouseDown ignores presses on the dice.
    ''' </summary>
    Public Sub DoGameOver()
        MsgBox("Game over")

        GameStage = "Idle"
        MeldStatus("Game Over")
        Info("Game over")
        MainFrm.StopGame.Enabled = False
    End Sub

    ''' <summary>
    ''' Recomputes the current player's column in the current round from the scorecard cells, writes
    ''' the subtotal, bonus, top totals, bottom total and grand total, then updates the game score
    ''' and the records. Example: upper cells 3, 6, 9, 12, 15 and 18 sum to 63, which earns the 35
    ''' bonus and a top total of 98; with 120 in the lower cells the grand total is 218.
    ''' </summary>
    Public Sub UpdateTotalen()
        Dim Player As String = ""

        Dim txtb As TextBox
        Dim currVal As String

        Dim TotaalBovengedeelte As Integer = 0
        Dim TotaalOnderGedeelte As Integer = 0
        Dim TotalenTotaal As Integer = 0

        Dim HoogsteRondeScore As Integer
        Dim HoogsteSpelScore As Integer

        If CurrentPlayer = 0 Then
            Player = "a"
        Else
            Player = "b"
        End If
        '  Bovengedeelte
        For i As Integer = 1 To 6
            ' Upper cells are named _01 to _06, and an empty cell is a row not scored yet, so it
            ' adds nothing.
            txtb = MainFrm.Controls("txt_" & Speelronde.ToString & Player & "_0" & i.ToString)
            If txtb.Text = "" Then
                ' skip
            Else
                TotaalBovengedeelte = TotaalBovengedeelte + CInt(txtb.Text)
            End If
        Next

        ' maak 'subtotaal'
        txtb = MainFrm.Controls("txt_" & Speelronde.ToString & Player & "_subtotaal")
        ' Totals of 0 are not written, so a column with nothing scored stays blank instead of
        ' showing 0.
        If TotaalBovengedeelte <= 0 Then
            '
        Else
            txtb.Text = TotaalBovengedeelte.ToString
        End If

        ' ExtraBonus toevoegen aan totaal bovengedeelte
        '           35 punten bonus - indien tenminste 63 punten
        txtb = MainFrm.Controls("txt_" & Speelronde.ToString & Player & "_extrabonus")
        ' The bonus test uses the upper sum before the bonus is added; the subtotal cell above
        ' keeps that raw sum, while both top-total cells below receive the sum including the
        ' bonus.
        If TotaalBovengedeelte < 63 Then
            ' niets doen
        Else
            txtb.Text = CStr(35)    '       Extra bonus
            TotaalBovengedeelte = TotaalBovengedeelte + 35

        End If

        ' maak 'totaaltop'
        txtb = MainFrm.Controls("txt_" & Speelronde.ToString & Player & "_totaaltop")
        If TotaalBovengedeelte <= 0 Then
            ' skip
        Else
            txtb.Text = TotaalBovengedeelte
        End If

        ' maak 'totaaltop2' 
        txtb = MainFrm.Controls("txt_" & Speelronde.ToString & Player & "_totaaltop2")
        If TotaalBovengedeelte <= 0 Then
            '
        Else
            txtb.Text = TotaalBovengedeelte
        End If

        '  Ondergedeelte
        For i As Integer = 7 To 13
            ' Right("0" & i, 2) pads to two digits, so 7 gives _07 while 13 gives _13 (from
            ' "013").
            txtb = MainFrm.Controls("txt_" & Speelronde.ToString & Player & "_" & Right("0" & i.ToString, 2))
            currVal = txtb.Text
            If currVal = "" Then
                ' doe niets
            Else
                TotaalOnderGedeelte = TotaalOnderGedeelte + CInt(currVal)
            End If
        Next

        ' maak 'bottom'
        txtb = MainFrm.Controls("txt_" & Speelronde.ToString & Player & "_bottom")
        If TotaalOnderGedeelte <= 0 Then
            ' nog geen resultaat in 'bottom'
        Else
            txtb.Text = TotaalOnderGedeelte.ToString
        End If

        '   total
        txtb = MainFrm.Controls("txt_" & Speelronde.ToString & Player & "_totaalGT")
        ' The grand total includes the bonus because TotaalBovengedeelte was already raised by 35
        ' above.
        TotalenTotaal = TotaalBovengedeelte + TotaalOnderGedeelte
        HoogsteRondeScore = My.Settings.MaxRondeScore
        HoogsteSpelScore = My.Settings.MaxScore

        Select Case Player
            Case "a"
                aRondeTotaal = TotalenTotaal
                ' The game score shown is aSpelTotaal plus this round's total; a new best game
                ' score is stored together with the alias in PlayerSequence slot 0, and slot 1 is
                ' used for player b.
                MainFrm.tba_score.Text = aSpelTotaal + aRondeTotaal
                If CInt(MainFrm.tba_score.Text) > HoogsteSpelScore Then
                    My.Settings.MaxScore = MainFrm.tba_score.Text
                    My.Settings.MaxScorePlayer = PlayerSequence(0).myAlias
                End If
            Case "b"
                bRondeTotaal = TotalenTotaal
                MainFrm.tbb_score.Text = bSpelTotaal + bRondeTotaal
                If CInt(MainFrm.tbb_score.Text) > HoogsteSpelScore Then
                    My.Settings.MaxScore = MainFrm.tbb_score.Text
                    My.Settings.MaxScorePlayer = PlayerSequence(1).myAlias
                End If
        End Select
        ' The round record is compared against the value read before any update, and the new
        ' record is credited to the alias of whichever player letter is current.
        If TotalenTotaal > HoogsteRondeScore Then
            My.Settings.MaxRondeScore = TotalenTotaal.ToString

            Select Case Player
                Case "a"
                    My.Settings.MaxRondeScorePlayer = PlayerSequence(0).myAlias

                Case "b"
                    My.Settings.MaxRondeScorePlayer = PlayerSequence(1).myAlias

            End Select

        End If

        If TotalenTotaal <= 0 Then
            '   niets doen
        Else
            txtb.Text = TotalenTotaal.ToString
        End If
        ' Tooltips are refreshed last so that they show any record stored just above.
        ZetTooltip()

    End Sub

    ''' <summary>
    ''' Passes the turn on: with two players CurrentPlayer cycles 0, 1, 0, and with one player it
    ''' stays 0. It then calls InitieerDice, disables pb_noteer and enables pb_cast, shows the
    ''' player's colour, sets Waiting4Dice, and rebuilds the list of open rows for the new player.
    ''' </summary>
    Public Sub SwapPlayers()

        If NumberOfPlayers = 1 Then
            CurrentPlayer = 0
        Else
            CurrentPlayer = CurrentPlayer + 1
            If CurrentPlayer = 2 Then
                CurrentPlayer = 0
            End If
        End If

        InitieerDice()
        MainFrm.pb_noteer.Image = graphics.pb_noteer_disabled.Image
        MainFrm.pb_noteer.Enabled = False
        MainFrm.pb_cast.Enabled = True
        MainFrm.pb_cast.Image = graphics.pb_cast_enabled.Image

        Select Case CurrentPlayer
            Case 0
                MainFrm.pctCurrPlayer.Image = graphics.pb_yellow.Image
            Case 1
                MainFrm.pctCurrPlayer.Image = graphics.pb_green.Image
        End Select

        Waiting4Dice = True

        Info(PlayerSequence(CurrentPlayer).myAlias & " werp de Dobbelstenen en maak uw keuze")
        LeegNoteerVelden()
        VulOptieList()

        ' With AantalKeerGegooid back at 0, DoMouseDown ignores presses on dice until the new
        ' player has thrown.
        AantalKeerGegooid = 0

    End Sub

    Public Sub Set_Duo_Background()

    End Sub

    Public Sub Set_Solo_Background()

    End Sub

    ''' <summary>
    ''' Collects the Tags of the occupied keep slots pb_noteer_1 to pb_noteer_5 into SpelerKeuze,
    ''' growing it one element at a time, then sorts it ascending. Example: slot tags 5, 0, 3, 4, 0
    ''' give {5, 3, 4}, which is sorted to {3, 4, 5}. When all slots are empty, SpelerKeuze stays
    ''' Nothing.
    ''' </summary>
    Public Sub VulSpelerKeuzeArray()
        Dim pb As PictureBox

        Dim ArrayIndex As Integer = -1  ' dynamical sized array for variable

        If IsNothing(SpelerKeuze) = False Then
            ' Clearing first ensures that values from an earlier call cannot remain in the array.
            Erase SpelerKeuze
            SpelerKeuze = Nothing  ' initialize as <empty>
        End If


        For i As Integer = 1 To 5
            pb = MainFrm.Controls("pb_noteer_" & i.ToString)

            If Debugrun = True Then
                WriteLog("[VulSpelerKeuzeArray] pb.name = " & pb.Name & " met een tag van " & pb.Tag)
            End If

            If pb.Tag = 0 Then
                ' niets doen
            Else
                If IsNothing(SpelerKeuze) = True Then
                    ArrayIndex = 0
                    ' The first kept die creates a one-element array, and each later one extends
                    ' it with ReDim Preserve so earlier values survive.
                    ReDim SpelerKeuze(ArrayIndex)
                Else
                    ArrayIndex += 1
                    ReDim Preserve SpelerKeuze(ArrayIndex)
                End If

                If Debugrun = True Then
                    WriteLog("[VulSpelerKeuzeArray] toevoegen in array een tag van " & pb.Tag)
                End If

                SpelerKeuze(ArrayIndex) = pb.Tag
            End If
        Next

        ' Sorteer de array van de speler-keuze
        '   Vanwege de missing check in 'Straat-check'
        If IsNothing(SpelerKeuze) = True OrElse SpelerKeuze.Length <= 1 Then
            ' Niets doen

        Else
            ' Bubble sort: passes repeat until one full pass makes no swap, which means every
            ' neighbouring pair is in order.
            Dim switch As Boolean = True
            Do While switch = True

                switch = False
                For i As Integer = 0 To SpelerKeuze.Length - 2
                    If SpelerKeuze(i) > SpelerKeuze(i + 1) Then
                        switch = True
                        Dim tmp As Integer = SpelerKeuze(i)
                        SpelerKeuze(i) = SpelerKeuze(i + 1)
                        SpelerKeuze(i + 1) = tmp
                    End If
                Next
            Loop

        End If

        ' SpelerKeuze is Nothing when no die was set aside; then there is nothing to list.
        If Debugrun = True AndAlso IsNothing(SpelerKeuze) = False Then
            If Debugrun = True Then
                WriteLog("[VulSpelerKeuzeArray] Gesorteerd ")
            End If
            For Each item As Integer In SpelerKeuze
                If Debugrun = True Then
                    WriteLog("[VulSpelerKeuzeArray] Nummer in array = " & item)
                End If
            Next
        End If


    End Sub

    ''' <summary>
    ''' Starts a drag of a die picture once DoMouseDown has armed MouseIsDown. A picture with Tag 0
    ''' is an empty spot and cancels the press. Each table spot accepts drops only while its Tag is
    ''' 0, so a kept die can be put back only onto an empty table spot.
    ''' </summary>
    Public Sub DoMouseMove(ByRef sender As Object, ByRef e As System.Windows.Forms.MouseEventArgs)

        If sender.tag = 0 Then
            MouseIsDown = False
            Exit Sub
        End If

        Select Case MainFrm.die1.Tag
            Case 0
                MainFrm.die1.AllowDrop = True
            Case Else
                MainFrm.die1.AllowDrop = False
        End Select

        Select Case MainFrm.die2.Tag
            Case 0
                MainFrm.die2.AllowDrop = True
            Case Else
                MainFrm.die2.AllowDrop = False
        End Select

        Select Case MainFrm.die3.Tag
            Case 0
                MainFrm.die3.AllowDrop = True
            Case Else
                MainFrm.die3.AllowDrop = False
        End Select

        Select Case MainFrm.die4.Tag
            Case 0
                MainFrm.die4.AllowDrop = True
            Case Else
                MainFrm.die4.AllowDrop = False
        End Select

        Select Case MainFrm.die5.Tag
            Case 0
                MainFrm.die5.AllowDrop = True
            Case Else
                MainFrm.die5.AllowDrop = False
        End Select

        ' MouseIsDown is cleared before the drag, so one press starts at most one drag, also when
        ' the drag loop passes further mouse moves to this handler (as Mono's does).
        If MouseIsDown = True Then
            MouseIsDown = False
            ' The PictureBox itself is passed as the drag data, and the drop handlers read it back
            ' with GetData(GetType(PictureBox)).
            sender.DoDragDrop(sender, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Records a possible drag start, but only while GameStage is Running and after at least one
    ''' throw. A left press on a picture holding a value arms MouseIsDown for DoMouseMove; a right
    ''' press shows the die's name and Tag when Debugrun is set.
    ''' </summary>
    Public Sub DoMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' pbItem verwijst naar dezelfde positie in geheugen waar ook 'sender zich bevindt.
        ' 'sender' is een eigenschap van Object.
        ' door 'sender in de definitie hierboven om te zetten tot een PictureBox
        ' kunnen wij gemakkelijker bij de verschillende properties.
        Dim pbItem As System.Windows.Forms.PictureBox = CType(sender, System.Windows.Forms.PictureBox)

        If GameStage = "Running" Then
            '
            If AantalKeerGegooid = 0 Then
                ' - er is nog niet gegooid,
                '   er dus niks mee doen.
            Else
                ' a. niemand is aan het knoeien met deze icoon/pic
                ' b. deze dobbelsteen mag gecast worden
                If pbItem.Tag = 0 Then
                    DiceBeingDragged = Nothing
                    MouseIsDown = False
                Else
                    ' normaal
                    If e.Button = System.Windows.Forms.MouseButtons.Left Then
                        DiceBeingDragged = pbItem
                        MouseIsDown = True
                    ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
                        If Debugrun = True Then
                            MsgBox("Name: " & pbItem.Name & vbCrLf &
                           "Tag :" & pbItem.Tag & vbCrLf, MsgBoxStyle.OkOnly, "Dobbelsteen Info:")
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Accepts only a picture from a keep slot dropped onto a table spot: the value and image move
    ''' to the table, and the slot becomes a placeholder with Tag 0.
    ''' </summary>
    Public Sub DoCastAreaDragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        '   Bron      :   Noteerveld
        '   Bestemming:   Tafel

        Dim CurrentPic As PictureBox
        Dim CastPic As PictureBox

        CurrentPic = e.Data.GetData(GetType(PictureBox))
        CastPic = sender

        If Left(CurrentPic.Name, 9) = "pb_noteer" And Left(CastPic.Name, 3) = "die" Then

            CastPic.Tag = CurrentPic.Tag
            CastPic.Image = CurrentPic.Image
            CurrentPic.Tag = 0
            CurrentPic.Image = graphics.pb_placeholder.Image

            ' Once all five keep slots are empty there is nothing to record, so pb_noteer is
            ' disabled again.
            If MainFrm.pb_noteer_1.Tag = 0 And
               MainFrm.pb_noteer_2.Tag = 0 And
               MainFrm.pb_noteer_3.Tag = 0 And
               MainFrm.pb_noteer_4.Tag = 0 And
               MainFrm.pb_noteer_5.Tag = 0 Then
                ' disable pbox-Noteer
                MainFrm.pb_noteer.Image = graphics.pb_noteer_disabled.Image
                MainFrm.pb_noteer.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles a drop on a keep slot. From another keep slot the two slots swap tag and image, with
    ''' pb_swap as the temporary holder, so dropping onto an empty slot leaves the source empty.
    ''' From the table, the die moves into the slot and its table spot becomes a placeholder with
    ''' Tag 0.
    ''' </summary>
    Public Sub DoNoteerAreaDragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        '   Bron : Tafel
        '   Doel : Noteerveld
        Dim CurrentPic As PictureBox
        Dim NoteerPic As PictureBox

        CurrentPic = e.Data.GetData(GetType(PictureBox))
        NoteerPic = sender

        If Left(CurrentPic.Name, 9) = "pb_noteer" Then
            MainFrm.pb_swap.Image = NoteerPic.Image
            MainFrm.pb_swap.Tag = NoteerPic.Tag

            NoteerPic.Tag = CurrentPic.Tag
            NoteerPic.Image = CurrentPic.Image

            CurrentPic.Tag = MainFrm.pb_swap.Tag
            CurrentPic.Image = MainFrm.pb_swap.Image
        Else
            NoteerPic.Tag = CurrentPic.Tag
            NoteerPic.Image = CurrentPic.Image

            CurrentPic.Tag = 0
            CurrentPic.Image = graphics.pb_placeholder.Image

        End If

    End Sub

    ''' <summary>
    ''' Refills lst_keuze with the rows of the current player and round whose cells are still empty,
    ''' each entry prefixed with the row's two-digit number.
    ''' </summary>
    Public Sub VulOptieList()

        Dim player As String = ""

        If CurrentPlayer = 0 Then
            player = "a"
        Else
            player = "b"
        End If
        MainFrm.lst_keuze.Items.Clear()

        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_01"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("01-Enen")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_02"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("02-Tweeën")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_03"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("03-Drieën")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_04"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("04-Vieren")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_05"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("05-Vijfen")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_06"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("06-Zessen")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_07"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("07-Three of a Kind")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_08"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("08-Carré")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_09"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("09-Full House")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_10"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("10-Kleine Straat")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_11"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("11-Grote Straat")
        End If
        ' Yahtzee blijft een keuze, behalve als er "0" in 12 staat
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_12"), TextBox).Text = "0" Then
            ' niets doen
        Else
            MainFrm.lst_keuze.Items.Add("12-Yahtzee")
        End If
        If CType(MainFrm.Controls("txt_" & Speelronde.ToString & player & "_13"), TextBox).Text = "" Then
            MainFrm.lst_keuze.Items.Add("13-Chance")
        End If

    End Sub

    ''' <summary>
    ''' Sets the one-line instruction shown to the player in txt_info.
    ''' </summary>
    Public Sub Info(ByVal tekst As String)

        MainFrm.txt_info.Text = tekst

    End Sub

    ''' <summary>
    ''' Reports the line of frame 0 of the exception's stack trace, which is where it was thrown;
    ''' the number comes from debug symbols and reads 0 when none are available.
    ''' </summary>
    Public Function GetErrorLineNumber(ByRef ex As Exception) As String
        Dim myLineNumber As String

        Dim st As New StackTrace(ex, True)
        myLineNumber = "Error at Line: " & st.GetFrame(0).GetFileLineNumber().ToString

        Return myLineNumber


    End Function

    ''' <summary>
    ''' Appends one line to DebugLogFile, creating LogDir first if needed; any failure is shown in a
    ''' message box rather than passed on to the caller.
    ''' </summary>
    Public Sub WriteLog(ByVal Msg As String)

        Try
            If Not Directory.Exists(LogDir) Then Directory.CreateDirectory(LogDir)
            Using fs As StreamWriter = File.AppendText(DebugLogFile)
                fs.Write(Msg & vbCrLf)
                fs.Flush()

            End Using
        Catch ex As Exception
            MsgBox("[WriteLog] error: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Shortens MyString to fit Width pixels in Font under the given format flags. With
    ''' ModifyString, MeasureText rewrites the characters of the string it receives, so a copy is
    ''' passed in and returned, leaving the caller's string unchanged.
    ''' </summary>
    Public Function CompactString(ByVal MyString As String, ByVal Width As Integer, ByVal Font As Font, ByVal FormatFlags As TextFormatFlags) As String

        Dim ReturnValue As String = String.Copy(MyString)

        TextRenderer.MeasureText(ReturnValue, Font, New Size(Width, 0), FormatFlags Or TextFormatFlags.ModifyString)

        Return ReturnValue

    End Function

    ''' <summary>
    ''' DoEvents lets the status bar repaint at once, even when long-running work follows before
    ''' control returns to the message loop.
    ''' </summary>
    Public Sub MeldStatus(ByVal Bericht As String)

        MainFrm.lbl_status.Items("status").Text = Bericht
        System.Windows.Forms.Application.DoEvents()

    End Sub

End Module
