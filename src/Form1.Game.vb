' Runs a solitaire five-dice scoring game on the form, along with a play clock, a player name,
' sound choices and a scores box that is kept in a text file under the program's install folder.
' Roll_Click draws values for the unheld dice into die1value to die5value, then rebuilds the
' face-count labels ones to sixes, which the scoring handlers read. Each scoring handler passes
' its points to Score, which totals the sheet and calls EndTurn to reset the roll state. When the
' last of the 13 categories is used, Score appends the game line to the scores box. Load fills
' that box from Scores.txt and closing writes it back, and Temp.dat exists only while the form is
' open.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Load"
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CreateText makes the file or empties an existing one. Closing the writer at once frees
        ' the file for the numbered-file open that follows.
        Dim stw As StreamWriter = File.CreateText("C:\Program Files\Yahtzee\Temp.dat")
        stw.Close()
        ' Every FileOpen here uses file number 1. FileClose with no argument closes all files
        ' opened this way, so no other numbered file stays open across this call.
        FileOpen(1, "C:\Program Files\Yahtzee\Temp.dat", OpenMode.Output, OpenAccess.Default)
        PrintLine(1, "This is a temporary data file. Yahtzee is open.")
        FileClose()
        ' Playing and then stopping the clip at once only checks that the wave file can be loaded.
        ' On failure the menu falls back to No Sound, so Roll_Click no longer plays the dice
        ' sound.
        Try
            My.Computer.Audio.Play("C:\Program Files\Yahtzee\Sound\dice_roll.wav")
            My.Computer.Audio.Stop()
        Catch ex As Exception
            SoundToolStripMenuItem.CheckState = CheckState.Unchecked
            JeopardyToolStripMenuItem.CheckState = CheckState.Unchecked
            NoSoundToolStripMenuItem.CheckState = CheckState.Checked
            MsgBox("Sound file 'C:\Program Files\Yahtzee\Sound\dice_roll.wav' not found!", MsgBoxStyle.Critical, "Error!")
        End Try
        ' Does the same check for the looping background clip; either missing file leaves No Sound
        ' checked.
        Try
            My.Computer.Audio.Play("C:\Program Files\Yahtzee\Sound\Jeopardy.wav")
            My.Computer.Audio.Stop()
        Catch ex As Exception
            SoundToolStripMenuItem.CheckState = CheckState.Unchecked
            JeopardyToolStripMenuItem.CheckState = CheckState.Unchecked
            NoSoundToolStripMenuItem.CheckState = CheckState.Checked
            MsgBox("Sound file 'C:\Program Files\Yahtzee\Sound\Jeopardy.wav' not found!", MsgBoxStyle.Critical, "Error!")
        End Try
        ' InputBox returns an empty string both for an empty answer and for Cancel, so both end as
        ' "NoName".
        namebox.Text = InputBox("Input name:" & vbNewLine & "(can be changed by clicking the 'Name' menu)", "Name")
        If namebox.Text = "" Then namebox.Text = "NoName"
        ' Any read failure, not only a missing file, lands in the Catch. The Catch replaces the
        ' file with a new one holding just the "Scores:" header, and the box keeps its designer
        ' text.
        Try
            Dim srr As New StreamReader("C:\Program Files\Yahtzee\Scores.txt")
            recent.Text = srr.ReadToEnd
            srr.Close()
        Catch
            MsgBox("Text file 'C:\Program Files\Yahtzee\Scores.txt' not found!", MsgBoxStyle.Critical, _
                   "Error")
            Dim swr As StreamWriter = File.CreateText("C:\Program Files\Yahtzee\Scores.txt")
            swr.WriteLine("Scores:")
            swr.Close()
            MsgBox("File created.")
        End Try
        ' The play clock starts only after the blocking dialogs above have been dismissed.
        Timer1.Enabled = True
    End Sub
#End Region

#Region "Events"
    ''' <summary>
    ''' Yes saves the whole scores box over Scores.txt and removes Temp.dat. No sets Cancel so the
    ''' window stays open. Quit also reaches this handler through Close.
    ''' </summary>
    Private Sub Form_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If MsgBox("Are you sure you want to exit?", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            FileOpen(1, "C:\Program Files\Yahtzee\Scores.txt", OpenMode.Output)
            PrintLine(1, recent.Text)
            FileClose()
            If File.Exists("C:\Program Files\Yahtzee\Temp.dat") Then File.Delete("C:\Program Files\Yahtzee\Temp.dat")
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Minute and Second are labels that hold the clock as text, and each tick adds one second to
    ''' the text value. "07" + 1 is numeric addition and gives 8, which is later padded to "08". At
    ''' "59" the sum is 60, which passes 59, so Second becomes 0 and Minute goes up by one; 00:59
    ''' turns into 01:00.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Second.Text = Val(Second.Text + 1)
        If Second.Text > 59 Then
            Second.Text = Val(Second.Text) - 60
            Minute.Text = Val(Minute.Text) + 1
        End If
        ' Pads 0 to 9 with a leading zero. Below this, the values -1 to -5 get the same two-digit
        ' form behind a minus sign.
        If Val(Second.Text) < 10 And Val(Second.Text) > -1 Then Second.Text = "0" & Val(Second.Text)
        If Val(Second.Text) < 10 Then
            If Val(Second.Text) = -1 Then Second.Text = "-01"
            If Val(Second.Text) = -2 Then Second.Text = "-02"
            If Val(Second.Text) = -3 Then Second.Text = "-03"
            If Val(Second.Text) = -4 Then Second.Text = "-04"
            If Val(Second.Text) = -5 Then Second.Text = "-05"
        End If
        ' Minute is padded the same way. It is read back through Val, so "05" counts as 5 on the
        ' next tick.
        If Val(Minute.Text) < 10 Then Minute.Text = "0" & Val(Minute.Text)
        ' The clock stops once Minute passes 99 and then shows 99:59.
        If Val(Minute.Text) > 99 Then
            Timer1.Enabled = False
            Minute.Text = "99"
            Second.Text = "59"
        End If
    End Sub
#End Region

#Region "Dice"
    ''' <summary>
    ''' Rolls every die whose hold marker is hidden, redraws all five dice and recounts the faces.
    ''' Each call counts as one of at most three rolls in the turn.
    ''' </summary>
    Private Sub Roll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Roll.Click
        ' Each of the seven bitmaps is loaded before any value changes. If one cannot be loaded,
        ' the handler shows a message and returns, leaving values, counts and the roll number
        ' untouched. The last load leaves dice.bmp on die1 until the Select below replaces it.
        Try
            die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_one.bmp")
        Catch ex As Exception
            MsgBox("Image file 'C:\Program Files\Yahtzee\Image\dice_one.bmp' not found!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try
        Try
            die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_two.bmp")
        Catch ex As Exception
            MsgBox("Image file 'C:\Program Files\Yahtzee\Image\dice_two.bmp' not found!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try
        Try
            die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_three.bmp")
        Catch ex As Exception
            MsgBox("Image file 'C:\Program Files\Yahtzee\Image\dice_three.bmp' not found!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try
        Try
            die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_four.bmp")
        Catch ex As Exception
            MsgBox("Image file 'C:\Program Files\Yahtzee\Image\dice_four.bmp' not found!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try
        Try
            die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_five.bmp")
        Catch ex As Exception
            MsgBox("Image file 'C:\Program Files\Yahtzee\Image\dice_five.bmp' not found!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try
        Try
            die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_six.bmp")
        Catch ex As Exception
            MsgBox("Image file 'C:\Program Files\Yahtzee\Image\dice_six.bmp' not found!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try
        Try
            die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice.bmp")
        Catch ex As Exception
            MsgBox("Image file 'C:\Program Files\Yahtzee\Image\dice.bmp' not found!", MsgBoxStyle.Critical, "Error!")
            Exit Sub
        End Try
        ' Randomize seeds Rnd from the system timer. Int(Rnd() * 6) + 1 maps 0 to just under 1
        ' onto 1 to 6; for example, 0.999 gives 5.994, Int makes it 5, and adding 1 gives 6.
        Randomize()
        rolledYet = True
        ' A visible hold marker keeps that die's value from the previous roll.
        If hold1.Visible = False Then die1value = CInt(Int(Rnd() * 6) + 1)
        If hold2.Visible = False Then die2value = CInt(Int(Rnd() * 6) + 1)
        If hold3.Visible = False Then die3value = CInt(Int(Rnd() * 6) + 1)
        If hold4.Visible = False Then die4value = CInt(Int(Rnd() * 6) + 1)
        If hold5.Visible = False Then die5value = CInt(Int(Rnd() * 6) + 1)
        ' The counts are rebuilt from all five dice on every roll, held dice included, so once
        ' every value is 1 to 6 they add up to exactly five.
        ones.Text = 0
        twos.Text = 0
        threes.Text = 0
        fours.Text = 0
        fives.Text = 0
        sixes.Text = 0
        ' Each die adds one to the count label of its face and shows that face's bitmap. The same
        ' pattern repeats for die2 to die5 below.
        Select Case die1value
            Case 1
                ones.Text = Val(ones.Text) + 1
                die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_one.bmp")
            Case 2
                twos.Text = Val(twos.Text) + 1
                die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_two.bmp")
            Case 3
                threes.Text = Val(threes.Text) + 1
                die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_three.bmp")
            Case 4
                fours.Text = Val(fours.Text) + 1
                die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_four.bmp")
            Case 5
                fives.Text = Val(fives.Text) + 1
                die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_five.bmp")
            Case 6
                sixes.Text = Val(sixes.Text) + 1
                die1.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_six.bmp")
        End Select
        Select Case die2value
            Case 1
                ones.Text = Val(ones.Text) + 1
                die2.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_one.bmp")
            Case 2
                twos.Text = Val(twos.Text) + 1
                die2.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_two.bmp")
            Case 3
                threes.Text = Val(threes.Text) + 1
                die2.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_three.bmp")
            Case 4
                fours.Text = Val(fours.Text) + 1
                die2.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_four.bmp")
            Case 5
                fives.Text = Val(fives.Text) + 1
                die2.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_five.bmp")
            Case 6
                sixes.Text = Val(sixes.Text) + 1
                die2.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_six.bmp")
        End Select
        Select Case die3value
            Case 1
                ones.Text = Val(ones.Text) + 1
                die3.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_one.bmp")
            Case 2
                twos.Text = Val(twos.Text) + 1
                die3.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_two.bmp")
            Case 3
                threes.Text = Val(threes.Text) + 1
                die3.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_three.bmp")
            Case 4
                fours.Text = Val(fours.Text) + 1
                die3.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_four.bmp")
            Case 5
                fives.Text = Val(fives.Text) + 1
                die3.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_five.bmp")
            Case 6
                sixes.Text = Val(sixes.Text) + 1
                die3.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_six.bmp")
        End Select
        Select Case die4value
            Case 1
                ones.Text = Val(ones.Text) + 1
                die4.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_one.bmp")
            Case 2
                twos.Text = Val(twos.Text) + 1
                die4.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_two.bmp")
            Case 3
                threes.Text = Val(threes.Text) + 1
                die4.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_three.bmp")
            Case 4
                fours.Text = Val(fours.Text) + 1
                die4.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_four.bmp")
            Case 5
                fives.Text = Val(fives.Text) + 1
                die4.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_five.bmp")
            Case 6
                sixes.Text = Val(sixes.Text) + 1
                die4.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_six.bmp")
        End Select
        Select Case die5value
            Case 1
                ones.Text = Val(ones.Text) + 1
                die5.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_one.bmp")
            Case 2
                twos.Text = Val(twos.Text) + 1
                die5.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_two.bmp")
            Case 3
                threes.Text = Val(threes.Text) + 1
                die5.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_three.bmp")
            Case 4
                fours.Text = Val(fours.Text) + 1
                die5.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_four.bmp")
            Case 5
                fives.Text = Val(fives.Text) + 1
                die5.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_five.bmp")
            Case 6
                sixes.Text = Val(sixes.Text) + 1
                die5.Image = Image.FromFile("C:\Program Files\Yahtzee\Image\dice_six.bmp")
        End Select
        ' The third roll disables Roll, and EndTurn enables it again after a category is scored.
        rollnum += 1
        If rollnum = 3 Then Roll.Enabled = False
        count.Text = rollnum
        ' The scoring groups open only after at least one roll in the turn.
        GroupBox1.Enabled = True
        GroupBox2.Enabled = True
        ' The bonus button opens only for five of a kind while the Yahtzee row already holds 50. A
        ' row scored as 0 never opens it.
        If die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value And LabelY.Text = 50 Then ButtonBonusY.Enabled = True
        ' Only the Dice Roll choice plays a sound here. It plays once, and the handler does not
        ' wait for it.
        If SoundToolStripMenuItem.Checked Then My.Computer.Audio.Play("C:\Program Files\Yahtzee\Sound\dice_roll.wav")
    End Sub

    Private Sub die1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles die1.Click
        ' Before the first roll the die values are still 0, which matches no Case in Roll_Click.
        ' Holding a die then would leave it uncounted and its picture unchanged. Once the third
        ' roll is taken, holds can no longer be toggled.
        If rolledYet And rollnum < 3 Then
            If hold1.Visible = False Then
                hold1.Visible = True
            Else
                hold1.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the second die's hold marker under the same conditions as die1_Click.
    ''' </summary>
    Private Sub die2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles die2.Click
        If rolledYet And rollnum < 3 Then
            If hold2.Visible = False Then
                hold2.Visible = True
            Else
                hold2.Visible = False
            End If
        End If
    End Sub

    Private Sub die3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles die3.Click
        If rolledYet And rollnum < 3 Then
            If hold3.Visible = False Then
                hold3.Visible = True
            Else
                hold3.Visible = False
            End If
        End If
    End Sub

    Private Sub die4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles die4.Click
        If rolledYet And rollnum < 3 Then
            If hold4.Visible = False Then
                hold4.Visible = True
            Else
                hold4.Visible = False
            End If
        End If
    End Sub

    Private Sub die5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles die5.Click
        If rolledYet And rollnum < 3 Then
            If hold5.Visible = False Then
                hold5.Visible = True
            Else
                hold5.Visible = False
            End If
        End If
    End Sub
#End Region

#Region "Score"
    ''' <summary>
    ''' The sum of all five dice, from the counts Roll_Click leaves, as the tooltips compute it.
    ''' </summary>
    Private Function DiceSum() As Integer
        ' For example, counts of ones 1, threes 2 and sixes 2 give 1 + 6 + 12 = 19.
        Return Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)
    End Function

    ''' <summary>
    ''' True when a face shows at least (or, with exactly, exactly) that many times.
    ''' </summary>
    Private Function HasCount(ByVal least As Integer, Optional ByVal exactly As Boolean = False) As Boolean
        ' With exactly False, a count of 3 or more passes HasCount(3); with exactly True, only a
        ' count of 3 does. For 2,2,5,5,5 the counts are twos 2 and fives 3, so HasCount(3, True)
        ' and HasCount(2, True) are both true. Five of a kind passes neither exact test.
        For Each face As Label In New Label() {ones, twos, threes, fours, fives, sixes}
            If Val(face.Text) = least Or (Not exactly And Val(face.Text) > least) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Five of a kind whose upper button is already used scores in 4 of a Kind, Full House and the
    ''' straights, as their tooltips show.
    ''' </summary>
    Private Function Joker() As Boolean
        ' And and AndAlso share the same precedence, so the lookup after AndAlso runs only when
        ' all five dice match and the value is 1 to 6. It finds the upper button by name, so a
        ' value of 4 gives Button4. Before the first roll the values are 0, and the lookup is
        ' skipped.
        Return die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value And die1value >= 1 And die1value <= 6 AndAlso GroupBox1.Controls("Button" & die1value).Enabled = False
    End Function

    ''' <summary>
    ''' The 13 category buttons; the game is over when all are used.
    ''' </summary>
    Private Function Categories() As Button()
        ' ButtonBonusY is not in this list, so the bonus never keeps the game open.
        Return New Button() {Button1, Button2, Button3, Button4, Button5, Button6, Button3K, Button4K, ButtonFull, ButtonSm, ButtonLg, ButtonY, ButtonCh}
    End Function

    ''' <summary>
    ''' Ends the turn: no roll taken, no die held, Roll enabled and the scoring groups disabled
    ''' until the next roll.
    ''' </summary>
    Private Sub EndTurn()
        ' Clearing rollnum and rolledYet blocks hold toggling until the next roll. Hiding the
        ' holds makes the next roll draw all five dice.
        rollnum = 0
        rolledYet = False
        count.Text = ""
        hold1.Visible = False
        hold2.Visible = False
        hold3.Visible = False
        hold4.Visible = False
        hold5.Visible = False
        Roll.Enabled = True
        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
        ButtonBonusY.Enabled = False
    End Sub

    ''' <summary>
    ''' Writes the points into the label, disables the button, updates the totals and ends the turn.
    ''' Once all 13 category buttons are used the game is over and its line goes to the scores box.
    ''' </summary>
    Private Sub Score(ByVal button As Button, ByVal label As Label, ByVal points As Integer)
        ' Assigning an Integer to Text stores its digits.
        label.Text = points
        button.Enabled = False
        ' The upper subtotal adds the six face rows. For example, three of each face gives 3 + 6 +
        ' 9 + 12 + 15 + 18 = 63, which earns the 35 bonus. Only Reset sets Label35 back to 0, so
        ' once earned the bonus stays.
        LabelSub.Text = Val(Label1.Text) + Val(Label2.Text) + Val(Label3.Text) + Val(Label4.Text) + Val(Label5.Text) + Val(Label6.Text)
        If Val(LabelSub.Text) >= 63 Then Label35.Text = 35
        TOPSCORE.Text = Val(LabelSub.Text) + Val(Label35.Text)
        BOTTOMSCORE.Text = Val(Label3K.Text) + Val(Label4K.Text) + Val(LabelFull.Text) + Val(LabelSm.Text) + Val(LabelLg.Text) + Val(LabelY.Text) + Val(LabelBonusY.Text) + Val(LabelCh.Text)
        TotalTop.Text = TOPSCORE.Text
        TotalBottom.Text = BOTTOMSCORE.Text
        GrandTotal.Text = Val(TOPSCORE.Text) + Val(BOTTOMSCORE.Text)
        ' Read before EndTurn disables the groups, which makes every button in them read disabled.
        Dim gameOver As Boolean = Not Categories().Any(Function(category) category.Enabled)
        EndTurn()
        If Not gameOver Then Exit Sub
        Timer1.Enabled = False
        ' The line looks like "NoName: 254 (12:07)". The timer has just stopped, so the time shown
        ' is the time the game took.
        recent.Text = recent.Text & vbNewLine & namebox.Text & ": " & GrandTotal.Text & " (" & Minute.Text & ":" & Second.Text & ")"
    End Sub

    ''' <summary>
    ''' Button1 to Button6 score their face: the count of that face times the face.
    ''' </summary>
    Private Function UpperPoints(ByVal button As Button) As Integer
        ' Mid from character 7 skips "Button", so "Button4" gives "4". For example, if the fours
        ' count is 3, Button4 scores 3 * 4 = 12.
        Dim face As Integer = Val(Mid(button.Name, 7))
        Dim faceCount() As Label = {ones, twos, threes, fours, fives, sixes}
        Return Val(faceCount(face - 1).Text) * face
    End Function

    Private Sub Upper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click
        ' sender is late-bound here. The label is found by name in GroupBox1, so Button4 writes
        ' into Label4.
        Score(sender, GroupBox1.Controls("Label" & Mid(sender.Name, 7)), UpperPoints(sender))
    End Sub

    Private Sub Button3K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3K.Click
        ' Any face showing three or more times scores the sum of all five dice; otherwise the row
        ' gets 0. For example, 3,3,3,5,6 scores 20.
        If HasCount(3) Then Score(Button3K, Label3K, DiceSum()) Else Score(Button3K, Label3K, 0)
    End Sub

    Private Sub Button4K_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4K.Click
        ' For example, 6,6,6,6,2 scores 26. Anything without four of a face, and without a joker,
        ' scores 0.
        If HasCount(4) Or Joker() Then Score(Button4K, Label4K, DiceSum()) Else Score(Button4K, Label4K, 0)
    End Sub

    Private Sub ButtonFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFull.Click
        ' Needs counts of exactly 3 and exactly 2, which scores a fixed 25.
        If (HasCount(3, True) And HasCount(2, True)) Or Joker() Then Score(ButtonFull, LabelFull, 25) Else Score(ButtonFull, LabelFull, 0)
    End Sub

    Private Sub ButtonSm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSm.Click
        ' The runs 1-4, 2-5 and 3-6 all hold a 3 and a 4.
        If (Val(threes.Text) >= 1 And Val(fours.Text) >= 1 And ((Val(ones.Text) >= 1 And Val(twos.Text) >= 1) Or (Val(twos.Text) >= 1 And Val(fives.Text) >= 1) Or (Val(fives.Text) >= 1 And Val(sixes.Text) >= 1))) Or Joker() Then
            Score(ButtonSm, LabelSm, 30)
        Else
            Score(ButtonSm, LabelSm, 0)
        End If
    End Sub

    Private Sub ButtonLg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLg.Click
        ' Each of 2 to 5 must appear exactly once, plus one 1 or one 6. With five dice that is
        ' only 1-2-3-4-5 or 2-3-4-5-6, which scores 40.
        If (Val(twos.Text) = 1 And Val(threes.Text) = 1 And Val(fours.Text) = 1 And Val(fives.Text) = 1 And (Val(ones.Text) = 1 Or Val(sixes.Text) = 1)) Or Joker() Then
            Score(ButtonLg, LabelLg, 40)
        Else
            Score(ButtonLg, LabelLg, 0)
        End If
    End Sub

    Private Sub ButtonY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonY.Click
        ' Compares the raw die values rather than the counts and scores 50 or 0.
        If die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value Then Score(ButtonY, LabelY, 50) Else Score(ButtonY, LabelY, 0)
    End Sub

    Private Sub ButtonBonusY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBonusY.Click
        ' Each use adds 100 to the running bonus, so the label goes from 100 to 200. Score
        ' disables the button, and Roll_Click opens it again only for another five of a kind.
        Score(ButtonBonusY, LabelBonusY, Val(LabelBonusY.Text) + 100)
    End Sub

    Private Sub ButtonCh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCh.Click
        ' Chance takes the plain sum of the dice with no condition.
        Score(ButtonCh, LabelCh, DiceSum())
    End Sub
#End Region

#Region "Menu"
    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click
        ' Sets every score label and face count to "0". The scores box and the name are left as
        ' they are.
        For Each scoreLabel As Label In New Label() {Label1, Label2, Label3, Label4, Label5, Label6, LabelSub, Label35, TOPSCORE, Label3K, Label4K, LabelFull, LabelSm, LabelLg, LabelY, LabelBonusY, LabelCh, BOTTOMSCORE, TotalTop, TotalBottom, GrandTotal, ones, twos, threes, fours, fives, sixes}
            scoreLabel.Text = "0"
        Next
        For Each category As Button In Categories()
            category.Enabled = True
        Next
        ' Zero die values keep Joker false and match no Case until the next roll.
        die1value = 0
        die2value = 0
        die3value = 0
        die4value = 0
        die5value = 0
        EndTurn()
        ' The clock restarts from 00:00.
        Minute.Text = "00"
        Second.Text = "00"
        Timer1.Enabled = True
    End Sub

    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click, Button7.Click
        ' Form_closing asks before the window closes.
        Close()
    End Sub

    Private Sub ChangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeToolStripMenuItem.Click
        ' As at load, an empty answer or Cancel gives "NoName".
        namebox.Text = InputBox("Input name:", "Name")
        If namebox.Text = "" Then namebox.Text = "NoName"
    End Sub

    ''' <summary>
    ''' The presets set the name to their own text. Scott, Jeff and Margo (and their ...1 twins) are
    ''' the older names of the Player 1 to 3 and Sam, Jordan and Morgan items.
    ''' </summary>
    Private Sub Preset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FenmenixToolStripMenuItem.Click, ScottToolStripMenuItem.Click, ElsavexToolStripMenuItem.Click, JeffToolStripMenuItem.Click, DorranorToolStripMenuItem.Click, MargoToolStripMenuItem.Click, Player4ToolStripMenuItem.Click, FenmenixToolStripMenuItem1.Click, ScottToolStripMenuItem1.Click, ElsavexToolStripMenuItem1.Click, JeffToolStripMenuItem1.Click, DorranorToolStripMenuItem1.Click, MargoToolStripMenuItem1.Click, ToolStripMenuItem4.Click
        ' Menu texts may hold an "&" that marks the access key. Removing it gives the plain
        ' caption, so "P&layer 1" becomes "Player 1".
        namebox.Text = sender.Text.Replace("&", "")
    End Sub

    ''' <summary>
    ''' Jeopardy, Dice Roll and No Sound are one choice. Jeopardy loops until another choice; Dice
    ''' Roll is the sound Roll_Click plays.
    ''' </summary>
    Private Sub Sound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JeopardyToolStripMenuItem.Click, SoundToolStripMenuItem.Click, NoSoundToolStripMenuItem.Click
        ' Exactly one of the three ends checked, the one clicked, even if it was already checked.
        JeopardyToolStripMenuItem.Checked = sender Is JeopardyToolStripMenuItem
        SoundToolStripMenuItem.Checked = sender Is SoundToolStripMenuItem
        NoSoundToolStripMenuItem.Checked = sender Is NoSoundToolStripMenuItem
        ' Stopping first ends any running loop. Only the Jeopardy choice starts playback here.
        My.Computer.Audio.Stop()
        If JeopardyToolStripMenuItem.Checked Then My.Computer.Audio.Play("C:\Program Files\Yahtzee\Sound\Jeopardy.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub AlwaysOnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlwaysOnTopToolStripMenuItem.Click
        AlwaysOnTopToolStripMenuItem.Checked = Not AlwaysOnTopToolStripMenuItem.Checked
        ' TopMost follows the check mark.
        TopMost = AlwaysOnTopToolStripMenuItem.Checked
    End Sub

    Private Sub SaveScoreFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveScoreFileToolStripMenuItem.Click
        ' Overwrites Scores.txt with the scores box, as closing does, but keeps the window open.
        FileOpen(1, "C:\Program Files\Yahtzee\Scores.txt", OpenMode.Output)
        PrintLine(1, recent.Text)
        FileClose()
    End Sub

    ''' <summary>
    ''' Show Clock and Show Timer open their window and check themselves; clicked again they close
    ''' it, and the window's closing unchecks them.
    ''' </summary>
    Private Sub ShowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowToolStripMenuItem.Click
        If ShowToolStripMenuItem.Checked Then
            Form2.Close()
        Else
            Form2.Show()
            ShowToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub ShowTimerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTimerToolStripMenuItem.Click
        If ShowTimerToolStripMenuItem.Checked Then
            Form3.Close()
        Else
            Form3.Show()
            ShowTimerToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub TextEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextEditorToolStripMenuItem.Click
        ' Only shows the window; no menu check tracks it.
        Form4.Show()
    End Sub

    Private Sub ImageBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageBrowserToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub LockAllMenusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockAllMenusToolStripMenuItem.Click
        ' The three top menus are enabled exactly when the lock is unchecked.
        LockAllMenusToolStripMenuItem.Checked = Not LockAllMenusToolStripMenuItem.Checked
        MenuToolStripMenuItem.Enabled = Not LockAllMenusToolStripMenuItem.Checked
        NameToolStripMenuItem.Enabled = Not LockAllMenusToolStripMenuItem.Checked
        OtherApplicationsToolStripMenuItem.Enabled = Not LockAllMenusToolStripMenuItem.Checked
    End Sub
#End Region

    ''' <summary>
    ''' Cancel changes nothing. OK deletes the file if it exists, recreates it with only the
    ''' "Scores:" header and reads it back into the box. The box then drops all earlier lines, this
    ''' session's included.
    ''' </summary>
    Private Sub Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete.Click, DeleteScoreFileToolStripMenuItem.Click
        If MsgBox("This will delete the scores.", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + 
                  MsgBoxStyle.Critical, "Delete?") = MsgBoxResult.Ok Then
            If File.Exists("C:\Program Files\Yahtzee\Scores.txt") Then
                File.Delete("C:\Program Files\Yahtzee\Scores.txt")
                MsgBox("File deleted.")
            End If
            Dim stw As StreamWriter = File.CreateText("C:\Program Files\Yahtzee\Scores.txt")
            stw.WriteLine("Scores:")
            stw.Close()
            MsgBox("File created.")
            Dim srr As New StreamReader("C:\Program Files\Yahtzee\Scores.txt")
            recent.Text = srr.ReadToEnd
            srr.Close()
            MsgBox("File opened.")
        End If
    End Sub

End Class
