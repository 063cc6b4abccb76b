' Runs the main window of a five-dice scoring game: on load it sizes the window, sets the log
' paths, sets up the players and makes the five note boxes drop targets. A cast click shows a
' rolling animation and starts Dice_Timer, whose tick sets the final faces of every die with a
' nonzero Tag and, from the third cast on, switches the cast button off. Dice move between the
' cast area and the note boxes through shared drag handlers. A noteer click writes the chosen
' category's score into the text box for the current round and player, updates totals, and then
' passes the turn, starts the next round or ends the game. Waiting4Dice, AantalKeerGegooid,
' CurrentPlayer, Speelronde and the dice Tags are the state these handlers share.
Imports System.IO


Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

#Region "Members"

    ''' <summary>
    ''' Completes one cast. The click handler enables this timer and shows the animation, and a
    ''' single tick replaces it with final faces and then stops the timer.
    ''' </summary>
    Private Sub Dice_Timer_Tick(sender As Object, e As EventArgs) Handles Dice_Timer.Tick
        ' Willekeurige waarden "genereren" binnen een tijdspanne
        ' dan de dobbelsteen bepalen

        If Waiting4Dice = False Then
            Dice_Timer.Enabled = False
            Exit Sub
        End If


        Dim m_value As Integer

        Randomize()
        ' Rnd returns a value in [0,1), so 6 * Rnd lies in [0,6), Floor gives 0 to 5 and adding 1
        ' gives 1 to 6; e.g. Rnd = 0.55 gives 3.3, floor 3, face 4. Randomize reseeds from the
        ' system timer before each draw.
        m_value = Math.Floor(6 * Rnd()) + 1
        ' A die whose Tag is 0 is skipped and keeps its image. Otherwise the Tag becomes the face
        ' value and the image shows the matching face, so Tag and picture stay in step.
        If die1.Tag <> 0 Then
            Select Case m_value
                Case 1
                    die1.Image = graphics.pb_dice_1.Image
                    die1.Tag = 1
                Case 2
                    die1.Image = graphics.pb_dice_2.Image
                    die1.Tag = 2
                Case 3
                    die1.Image = graphics.pb_dice_3.Image
                    die1.Tag = 3
                Case 4
                    die1.Image = graphics.pb_dice_4.Image
                    die1.Tag = 4
                Case 5
                    die1.Image = graphics.pb_dice_5.Image
                    die1.Tag = 5
                Case 6
                    die1.Image = graphics.pb_dice_6.Image
                    die1.Tag = 6
            End Select
        End If

        Randomize()
        m_value = Math.Floor(6 * Rnd()) + 1
        ' Dice 2 to 5 follow the same rule as die1, each with its own draw, and only dice with a
        ' nonzero Tag are rerolled.
        If die2.Tag <> 0 Then
            Select Case m_value
                Case 1
                    die2.Image = graphics.pb_dice_1.Image
                    die2.Tag = 1
                Case 2
                    die2.Image = graphics.pb_dice_2.Image
                    die2.Tag = 2
                Case 3
                    die2.Image = graphics.pb_dice_3.Image
                    die2.Tag = 3
                Case 4
                    die2.Image = graphics.pb_dice_4.Image
                    die2.Tag = 4
                Case 5
                    die2.Image = graphics.pb_dice_5.Image
                    die2.Tag = 5
                Case 6
                    die2.Image = graphics.pb_dice_6.Image
                    die2.Tag = 6
            End Select
        End If

        Randomize()
        m_value = Math.Floor(6 * Rnd()) + 1
        If die3.Tag <> 0 Then
            Select Case m_value
                Case 1
                    die3.Image = graphics.pb_dice_1.Image
                    die3.Tag = 1
                Case 2
                    die3.Image = graphics.pb_dice_2.Image
                    die3.Tag = 2
                Case 3
                    die3.Image = graphics.pb_dice_3.Image
                    die3.Tag = 3
                Case 4
                    die3.Image = graphics.pb_dice_4.Image
                    die3.Tag = 4
                Case 5
                    die3.Image = graphics.pb_dice_5.Image
                    die3.Tag = 5
                Case 6
                    die3.Image = graphics.pb_dice_6.Image
                    die3.Tag = 6
            End Select
        End If

        Randomize()
        m_value = Math.Floor(6 * Rnd()) + 1
        If die4.Tag <> 0 Then
            Select Case m_value
                Case 1
                    die4.Image = graphics.pb_dice_1.Image
                    die4.Tag = 1
                Case 2
                    die4.Image = graphics.pb_dice_2.Image
                    die4.Tag = 2
                Case 3
                    die4.Image = graphics.pb_dice_3.Image
                    die4.Tag = 3
                Case 4
                    die4.Image = graphics.pb_dice_4.Image
                    die4.Tag = 4
                Case 5
                    die4.Image = graphics.pb_dice_5.Image
                    die4.Tag = 5
                Case 6
                    die4.Image = graphics.pb_dice_6.Image
                    die4.Tag = 6
            End Select
        End If

        Randomize()
        m_value = Math.Floor(6 * Rnd()) + 1
        If die5.Tag <> 0 Then
            Select Case m_value
                Case 1
                    die5.Image = graphics.pb_dice_1.Image
                    die5.Tag = 1
                Case 2
                    die5.Image = graphics.pb_dice_2.Image
                    die5.Tag = 2
                Case 3
                    die5.Image = graphics.pb_dice_3.Image
                    die5.Tag = 3
                Case 4
                    die5.Image = graphics.pb_dice_4.Image
                    die5.Tag = 4
                Case 5
                    die5.Image = graphics.pb_dice_5.Image
                    die5.Tag = 5
                Case 6
                    die5.Image = graphics.pb_dice_6.Image
                    die5.Tag = 6
            End Select
        End If

        ' Once stopped here, the timer only fires again after the next cast click enables it.
        Dice_Timer.Enabled = False

        ' AantalKeerGegooid is raised on every cast click. From the third cast on, waiting ends
        ' and the cast button is shown disabled and switched off, so the player can only note a
        ' score.
        If AantalKeerGegooid >= 3 Then
            Waiting4Dice = False
            pb_cast.Image = graphics.pb_cast_disabled.Image
            pb_cast.Enabled = False
        End If

        ' The prompt names the player whose turn it is, found through PlayerSequence at index
        ' CurrentPlayer.
        Info(PlayerSequence(CurrentPlayer).myAlias & " maak uw keuze.")

    End Sub

    Private Sub MainFrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A single player gets the narrow 915-pixel window and MoveSoloTxtsNaarLinks repositions
        ' the solo fields. Any other player count gets the 1398-pixel layout.
        If My.Settings.NumberOfPlayers = 1 Then
            ' voor 1 speler het scherm kleiner maken
            Me.Width = 915
            MoveSoloTxtsNaarLinks()

        Else
            Me.Width = 1398
        End If

        ' LogDir
        LogDir = Path.Combine(My.Application.Info.DirectoryPath, "log")

        ' LogFile
        DebugLogFile = Path.Combine(LogDir _
                                    , "Debugrun_" & DateTime.Now.Year.ToString & DateTime.Now.Month.ToString & DateTime.Now.Day.ToString _
                                     & DateTime.Now.Hour.ToString & DateTime.Now.Minute.ToString & DateTime.Now.Second.ToString & ".log")

        InitPlayers()

        ' Only the five note boxes are made drop targets here. Their DragEnter handlers further
        ' limit drops to boxes whose Tag is 0.
        pb_noteer_1.AllowDrop = True
        pb_noteer_2.AllowDrop = True
        pb_noteer_3.AllowDrop = True
        pb_noteer_4.AllowDrop = True
        pb_noteer_5.AllowDrop = True

        ' Gives the cast button focus, so the first keyboard action is a cast.
        pb_cast.Select()

    End Sub


#End Region

#Region "Click"
    Private Sub pb_cast_Click(sender As Object, e As EventArgs) Handles pb_cast.Click

        If Debugrun Then WriteLog("[pb_cast_Click] start")

        ' The counter rises before Waiting4Dice is checked, so a click while not waiting still
        ' counts. The timer tick compares this count against 3.
        AantalKeerGegooid += 1

        ' When not waiting for dice, the click changes nothing beyond the count.
        If Waiting4Dice = False Then
            If Debugrun Then WriteLog("[pb_cast_Click] exit 2")
            Exit Sub
        Else
            If Debugrun Then WriteLog("[pb_cast_Click] set timer on")

            ' Only dice with a nonzero Tag get the rolling animation. These are the same dice the
            ' tick will reroll.
            If die1.Tag <> 0 Then die1.Image = graphics.dice_gif.Image
            If die2.Tag <> 0 Then die2.Image = graphics.dice_gif.Image
            If die3.Tag <> 0 Then die3.Image = graphics.dice_gif.Image
            If die4.Tag <> 0 Then die4.Image = graphics.dice_gif.Image
            If die5.Tag <> 0 Then die5.Image = graphics.dice_gif.Image
            ' Enabling the timer hands control to Dice_Timer_Tick, which sets the final faces and
            ' stops the timer.
            Dice_Timer.Enabled = True

            If Debugrun Then WriteLog("[pb_cast_Click] eindr")

        End If
    End Sub
    ''' <summary>
    ''' The hover image is shown whether or not the button is enabled. MouseLeave then restores the
    ''' image that matches Enabled.
    ''' </summary>
    Private Sub pb_cast_MouseEnter(sender As Object, e As EventArgs) Handles pb_cast.MouseEnter
        pb_cast.Image = graphics.pb_cast_gotfocus.Image
    End Sub
    Private Sub pb_cast_MouseLeave(sender As Object, e As EventArgs) Handles pb_cast.MouseLeave
        ' Restores the enabled or disabled look, so leaving the button after the third cast keeps
        ' it showing as disabled.
        If pb_cast.Enabled Then
            pb_cast.Image = graphics.pb_cast_enabled.Image
        Else
            pb_cast.Image = graphics.pb_cast_disabled.Image
        End If
    End Sub

    ''' <summary>
    ''' Scores the chosen category for the current player, updates the totals and ends the turn. A
    ''' Cancel in the validation prompt is the only way to leave without ending the turn.
    ''' </summary>
    Private Sub pb_noteer_Click(sender As Object, e As EventArgs) Handles pb_noteer.Click

        Dim m_txt As String = ""
        Dim mResultKeuze As MsgBoxResult
        Dim m_scoreBox As TextBox = Nothing
        Dim m_player As String = ""


        Dim m_somOgen As Integer = 0
        ' CurrentPlayer 0 maps to column letter a and any other value to b. That letter is part of
        ' the score box name and matches the a/b totals fields.
        If CurrentPlayer = 0 Then
            m_player = "a"
        Else
            m_player = "b"
        End If

        ' Refreshes SpelerKeuze before validation and scoring read it below.
        VulSpelerKeuzeArray()


        ' The target box is found by name from the round number, the player letter and the first
        ' two characters of lst_keuze; e.g. round 2, player b and a choice starting with 09 gives
        ' txt_2b_09. TryCast yields Nothing when no control of that name is a TextBox.
        m_scoreBox = TryCast(Controls("txt_" & Speelronde.ToString & m_player _
                       & "_" & Microsoft.VisualBasic.Left(lst_keuze.Text, 2)), TextBox)

        ' If the check fails, the user picks one of two paths. Cancel returns with nothing noted
        ' and the same player still on turn. OK replaces SpelerKeuze with a single 0 entry, which
        ' forces a score of 0 below.
        If Not ValidateSpelerKeuze(m_txt) Then
            m_txt = m_txt + vbCrLf + "Maak met 'Annuleren' een andere keuze of noteer met 'Ok' de waarde 0."
            mResultKeuze = MsgBox(m_txt, MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Yahtzee zegt:")

            If mResultKeuze = MsgBoxResult.Ok Or mResultKeuze = MsgBoxResult.Yes Then
                ReDim SpelerKeuze(0)
                SpelerKeuze(0) = 0
            Else
                Return
            End If
        End If

        ' A first entry of 0 writes 0 into the box whatever the category.
        If SpelerKeuze(0) = 0 Then
            m_scoreBox.Text = 0
        Else

            ' The sum of all values in SpelerKeuze is used by categories 7, 8 and 13; e.g. 5, 5,
            ' 5, 2, 3 gives 20.
            For Each mItem As Integer In SpelerKeuze
                m_somOgen = m_somOgen + mItem
            Next

            Dim m_context As Integer
            ' The same two leading characters that built the box name select the category, 1 to
            ' 13.
            m_context = CType(Microsoft.VisualBasic.Left(lst_keuze.Text, 2), Integer)
            Select Case m_context
                Case 1 To 6 ' aantal
                    ' Categories 1 to 6 score the face times the number of dice showing it; e.g.
                    ' three 4s in category 4 give 3 * 4 = 12.
                    m_scoreBox.Text = CountNumber(m_context) * m_context

                Case 7, 8, 13 ' drie , vier van een soort en chance
                    m_scoreBox.Text = m_somOgen ' alles bij elkaar optellen

                Case 9 ' full
                    ' Categories 9, 10 and 11 score fixed amounts of 25, 30 and 40, independent of
                    ' the dice values.
                    m_scoreBox.Text = 25

                Case 10 ' straat klein
                    m_scoreBox.Text = 30

                Case 11 ' straat groot
                    m_scoreBox.Text = 40

                Case 12 ' yahtzee
                    ' The yahtzee box accumulates. Empty becomes 50, 50 becomes 150, and any other
                    ' value gains 100, so 150 becomes 250.
                    If m_scoreBox.Text = "" Then
                        m_scoreBox.Text = 50
                    Else
                        If m_scoreBox.Text = "50" Then
                            m_scoreBox.Text = "150"
                        Else
                            m_scoreBox.Text = Int(m_scoreBox.Text) + 100

                        End If
                    End If

            End Select

        End If

        ' updateTotalen
        UpdateTotalen()

        'beurt eindigd na noteren
        ' rondeklaarcheck

        If RondeIsKlaar() Then
            ' Completing the last round ends the game instead of starting another.
            If Speelronde = NumberOfRounds Then
                DoGameOver()
            Else

                ' normale MsgBox meldt ruimte op het scherm
                mResultKeuze = MsgBox("Speelronde " & Speelronde.ToString & " is voltooid. Druk op OK voor de volgende ronde.", MsgBoxStyle.Information, "Yahtzee zegt:")

                ' effe de rondetotalen naar de spel helft overhevelen
                aSpelTotaal = tba_score.Text
                ' Each player's game total takes the current score text and the round total
                ' restarts at 0. Player b is only touched in a two-player game.
                aRondeTotaal = 0
                If NumberOfPlayers = 2 Then
                    bSpelTotaal = tbb_score.Text
                    bRondeTotaal = 0
                End If

                ' The higher round number makes later score box lookups use the next round's
                ' fields.
                Speelronde += 1 ' player array veld opzoek-nr in het spel
                MeldStatus("Ronde " & Speelronde.ToString & " van " & NumberOfRounds.ToString)
                SwapPlayers()
            End If
        Else
            ' Noting a score always ends the turn when the round is not yet complete.
            SwapPlayers()
        End If


    End Sub
    Private Sub pb_noteer_MouseEnter(sender As Object, e As EventArgs) Handles pb_noteer.MouseEnter
        pb_noteer.Image = graphics.pb_noteer_gotfocus.Image
    End Sub
    Private Sub pb_noteer_MouseLeave(sender As Object, e As EventArgs) Handles pb_noteer.MouseLeave
        ' Restores the enabled or disabled look of the noteer button after hovering.
        If pb_noteer.Enabled Then
            pb_noteer.Image = graphics.pb_noteer_enabled.Image
        Else
            pb_noteer.Image = graphics.pb_noteer_disabled.Image
        End If
    End Sub


#End Region

#Region "Menu"
    ''' <summary>
    ''' Starts a new game through the ChoosePlayers dialog.
    ''' </summary>
    Private Sub NewGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewGameToolStripMenuItem.Click
        'Menu's moeten 1 op 1 een aktie doen, spaghetti coding hebben wij niet.


        If GameStage = "Running" Then
            ' Only a running game asks for confirmation. Answering No leaves the game untouched.
            Dim mResultKeuze As MsgBoxResult = MsgBox("Realy stop current game and reset board?" _
                                                      , MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Game interrupted by user")

            If mResultKeuze = MsgBoxResult.Yes Then
                ChoosePlayers.ShowDialog()
                ' CancelWasPressed is reset before leaving so that the next dialog run starts with
                ' it False. SetupNewGame runs only when the dialog was not cancelled.
                If CancelWasPressed Then
                    CancelWasPressed = False
                    Exit Sub
                End If
                SetupNewGame()
            End If
        Else
            ' With no game running, the dialog opens straight away and the same cancel rule
            ' applies.
            ChoosePlayers.ShowDialog()
            If CancelWasPressed Then
                CancelWasPressed = False
                Exit Sub
            End If

            SetupNewGame()
        End If


    End Sub
#End Region

#Region "Drag en drop"
    ''' <summary>
    ''' All five dice route drops to DoCastAreaDragDrop, so the cast area handles a drop the same
    ''' way whichever die receives it.
    ''' </summary>
    Private Sub die1_DragDrop(sender As Object, e As DragEventArgs) Handles die1.DragDrop
        DoCastAreaDragDrop(sender, e)
    End Sub
    Private Sub die2_DragDrop(sender As Object, e As DragEventArgs) Handles die2.DragDrop
        DoCastAreaDragDrop(sender, e)
    End Sub
    Private Sub die3_DragDrop(sender As Object, e As DragEventArgs) Handles die3.DragDrop
        DoCastAreaDragDrop(sender, e)
    End Sub
    Private Sub die4_DragDrop(sender As Object, e As DragEventArgs) Handles die4.DragDrop
        DoCastAreaDragDrop(sender, e)
    End Sub
    Private Sub die5_DragDrop(sender As Object, e As DragEventArgs) Handles die5.DragDrop
        DoCastAreaDragDrop(sender, e)
    End Sub
    ''' <summary>
    ''' All five note boxes route drops to DoNoteerAreaDragDrop.
    ''' </summary>
    Private Sub pb_noteer_1_DragDrop(sender As Object, e As DragEventArgs) Handles pb_noteer_1.DragDrop
        DoNoteerAreaDragDrop(sender, e)
    End Sub
    Private Sub pb_noteer_2_DragDrop(sender As Object, e As DragEventArgs) Handles pb_noteer_2.DragDrop
        DoNoteerAreaDragDrop(sender, e)
    End Sub
    Private Sub pb_noteer_3_DragDrop(sender As Object, e As DragEventArgs) Handles pb_noteer_3.DragDrop
        DoNoteerAreaDragDrop(sender, e)
    End Sub
    Private Sub pb_noteer_4_DragDrop(sender As Object, e As DragEventArgs) Handles pb_noteer_4.DragDrop
        DoNoteerAreaDragDrop(sender, e)
    End Sub
    Private Sub pb_noteer_5_DragDrop(sender As Object, e As DragEventArgs) Handles pb_noteer_5.DragDrop
        DoNoteerAreaDragDrop(sender, e)
    End Sub

    ''' <summary>
    ''' Dice accept any drag as a copy, without checking their Tag.
    ''' </summary>
    Private Sub die1_DragEnter(sender As Object, e As DragEventArgs) Handles die1.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub die2_DragEnter(sender As Object, e As DragEventArgs) Handles die2.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub die3_DragEnter(sender As Object, e As DragEventArgs) Handles die3.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub die4_DragEnter(sender As Object, e As DragEventArgs) Handles die4.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub die5_DragEnter(sender As Object, e As DragEventArgs) Handles die5.DragEnter
        e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub pb_noteer_1_DragEnter(sender As Object, e As DragEventArgs) Handles pb_noteer_1.DragEnter
        ' A note box offers a copy only while its Tag is 0. Otherwise the effect is left unset and
        ' this box does not accept the drop.
        If CType(sender, PictureBox).Tag = 0 Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub
    Private Sub pb_noteer_2_DragEnter(sender As Object, e As DragEventArgs) Handles pb_noteer_2.DragEnter
        If CType(sender, PictureBox).Tag = 0 Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub
    Private Sub pb_noteer_3_DragEnter(sender As Object, e As DragEventArgs) Handles pb_noteer_3.DragEnter
        If CType(sender, PictureBox).Tag = 0 Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub
    Private Sub pb_noteer_4_DragEnter(sender As Object, e As DragEventArgs) Handles pb_noteer_4.DragEnter
        If CType(sender, PictureBox).Tag = 0 Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub
    Private Sub pb_noteer_5_DragEnter(sender As Object, e As DragEventArgs) Handles pb_noteer_5.DragEnter
        If CType(sender, PictureBox).Tag = 0 Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Dice and note boxes share one mouse-down handler, so pressing either kind of picture behaves
    ''' the same way.
    ''' </summary>
    Private Sub die1_MouseDown(sender As Object, e As MouseEventArgs) Handles die1.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub die2_MouseDown(sender As Object, e As MouseEventArgs) Handles die2.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub die3_MouseDown(sender As Object, e As MouseEventArgs) Handles die3.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub die4_MouseDown(sender As Object, e As MouseEventArgs) Handles die4.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub die5_MouseDown(sender As Object, e As MouseEventArgs) Handles die5.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub pb_noteer_1_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_noteer_1.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub pb_noteer_2_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_noteer_2.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub pb_noteer_3_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_noteer_3.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub pb_noteer_4_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_noteer_4.MouseDown
        DoMouseDown(sender, e)
    End Sub
    Private Sub pb_noteer_5_MouseDown(sender As Object, e As MouseEventArgs) Handles pb_noteer_5.MouseDown
        DoMouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Mouse moves over dice and note boxes are likewise handled by one shared routine.
    ''' </summary>
    Private Sub die1_MouseMove(sender As Object, e As MouseEventArgs) Handles die1.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub die2_MouseMove(sender As Object, e As MouseEventArgs) Handles die2.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub die3_MouseMove(sender As Object, e As MouseEventArgs) Handles die3.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub die4_MouseMove(sender As Object, e As MouseEventArgs) Handles die4.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub die5_MouseMove(sender As Object, e As MouseEventArgs) Handles die5.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub pb_noteer_1_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_noteer_1.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub pb_noteer_2_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_noteer_2.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub pb_noteer_3_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_noteer_3.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub pb_noteer_4_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_noteer_4.MouseMove
        DoMouseMove(sender, e)
    End Sub
    Private Sub pb_noteer_5_MouseMove(sender As Object, e As MouseEventArgs) Handles pb_noteer_5.MouseMove
        DoMouseMove(sender, e)
    End Sub
#End Region

End Class
