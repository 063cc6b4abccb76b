' Builds the hover tips for a dice-scoring form: each scoring button's MouseHover handler works
' out what that category would pay now and shows it as the tip text under a "Score - " title. The
' handlers read shared form state: the labels ones to sixes, which they treat as how many dice
' show each face, and the fields die1value to die5value. Several also read whether Button1 to
' Button6 are enabled. Each handler keeps its ToolTips in Static locals, created on the first
' hover and reused later, so settings and text from an earlier hover stay until overwritten. The
' handlers only set tip properties and never change the dice, labels or buttons.
Imports System
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Aces to Sixes pay the count of their face times the face, e.g. three 4s give 12.
    ''' </summary>
    Private Sub Upper_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover, Button2.MouseHover, Button3.MouseHover, Button4.MouseHover, Button5.MouseHover, Button6.MouseHover
        ' Each button keeps its own ToolTip: a shared one would come up with its title still set by
        ' the upper button hovered before.
        Static ToolTipsUpper As New System.Collections.Generic.Dictionary(Of Object, System.Windows.Forms.ToolTip)
        ' The dictionary is keyed by the sender, so each of Button1 to Button6 gets its own
        ' ToolTip on its first hover and reuses it on every later hover.
        If Not ToolTipsUpper.ContainsKey(sender) Then ToolTipsUpper(sender) = New System.Windows.Forms.ToolTip
        Dim ToolTipButUpper = ToolTipsUpper(sender)
        ' AutoPopDelay keeps the tip up for 5000 ms. InitialDelay and ReshowDelay of 200 ms make
        ' it appear quickly on a first hover and when moving between controls on the same ToolTip.
        ' The handlers below use these same three values.
        ToolTipButUpper.AutoPopDelay = 5000
        ToolTipButUpper.InitialDelay = 200
        ToolTipButUpper.ReshowDelay = 200
        ' The result of UpperPoints for the hovered button becomes the tip text. It is set again
        ' on each hover, so the tip follows the current state rather than the first hover.
        ToolTipButUpper.SetToolTip(sender, UpperPoints(sender).ToString)
        ' sender is typed Object, so reading Text here is late bound and relies on Option Strict
        ' Off. The title is "Score - " followed by the hovered button's own caption.
        ToolTipButUpper.ToolTipTitle = "Score - " & sender.Text
    End Sub

    ''' <summary>
    ''' Three of a kind pays the total of all five dice when a face shows at least three times.
    ''' </summary>
    Private Sub Button3K_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3K.MouseHover
        Static ToolTipBut3K As New System.Windows.Forms.ToolTip
        ToolTipBut3K.AutoPopDelay = 5000
        ToolTipBut3K.InitialDelay = 200
        ToolTipBut3K.ReshowDelay = 200
        ' Only the outcome of HasCount(3) picks the text: the DiceSum result when it is True,
        ' otherwise the string 0.
        If HasCount(3) Then
            ToolTipBut3K.SetToolTip(Button3K, DiceSum().ToString)
        Else
            ToolTipBut3K.SetToolTip(Button3K, 0.ToString)
        End If
        ToolTipBut3K.ToolTipTitle = "Score - Three of a Kind"
    End Sub

    Private Sub Button4K_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4K.MouseHover
        ' Static keeps one ToolTip for every hover, so the tips do not pile up on the button.
        Static ToolTipBut4K As New System.Windows.Forms.ToolTip
        ' A count above 3 on any face means four or five dice alike. Val reads each label's text
        ' as a Double and treats empty or non-numeric text as 0, so a blank label counts as no
        ' dice.
        If Val(ones.Text) > 3 Or Val(twos.Text) > 3 Or Val(threes.Text) > 3 Or Val(fours.Text) > 3 Or Val(fives.Text) > 3 Or Val(sixes.Text) > 3 Then
            ToolTipBut4K.AutoPopDelay = 5000
            ToolTipBut4K.InitialDelay = 200
            ToolTipBut4K.ReshowDelay = 200
            ' The tip is the total of all dice, rebuilt from the counts as each count times its
            ' face. For example, one 1 and four 4s give 1 + 4*4 = 17. The Double sum is passed
            ' where a string is expected and is converted implicitly.
            ToolTipBut4K.SetToolTip(Button4K, (Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)))
        Else
            ToolTipBut4K.AutoPopDelay = 5000
            ToolTipBut4K.InitialDelay = 200
            ToolTipBut4K.ReshowDelay = 200
            ToolTipBut4K.SetToolTip(Button4K, 0)
            ' With all five die values equal, the score still counts if the button numbered like
            ' that value is disabled.
            If die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value Then
                ' Each case tests only die1value, which is enough once all five values are known
                ' to be equal. On a match, the total still comes from the count labels, not from
                ' the die values.
                If die1value = 1 And Button1.Enabled = False Then
                    ToolTipBut4K.SetToolTip(Button4K, (Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)))
                ElseIf die1value = 2 And Button2.Enabled = False Then
                    ToolTipBut4K.SetToolTip(Button4K, (Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)))
                ElseIf die1value = 3 And Button3.Enabled = False Then
                    ToolTipBut4K.SetToolTip(Button4K, (Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)))
                ElseIf die1value = 4 And Button4.Enabled = False Then
                    ToolTipBut4K.SetToolTip(Button4K, (Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)))
                ElseIf die1value = 5 And Button5.Enabled = False Then
                    ToolTipBut4K.SetToolTip(Button4K, (Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)))
                ElseIf die1value = 6 And Button6.Enabled = False Then
                    ToolTipBut4K.SetToolTip(Button4K, (Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)))
                Else
                    ' If all values are equal but the matching button is still enabled, the tip
                    ' stays 0.
                    ToolTipBut4K.SetToolTip(Button4K, 0)
                End If
            End If
        End If

        ' ToolTipTitle belongs to the whole ToolTip rather than to one control, so setting it
        ' after SetToolTip still applies when the tip shows.
        ToolTipBut4K.ToolTipTitle = "Score - Four of a Kind"
    End Sub

    Private Sub ButtonFull_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFull.MouseHover
        Static ToolTipButFull As New System.Windows.Forms.ToolTip
        ' Only the first face with a count of 3 is examined. If no other face has a count of 2, the
        ' zero set first stays, and the all-equal check in the Else branch is never reached.
        ToolTipButFull.SetToolTip(ButtonFull, 0)
        ' The ElseIf chain stops at the first face whose count is exactly 3. A count of 4 or 5
        ' matches none of these tests and falls to the Else branch. For example, threes = 3 and
        ' fives = 2 reach the third branch and show 25.
        If Val(ones.Text) = 3 Then
            If Val(twos.Text) = 2 Or Val(threes.Text) = 2 Or Val(fours.Text) = 2 Or Val(fives.Text) = 2 Or Val(sixes.Text) = 2 Then
                ' The delays are set only on paths that show 25 or that reach the Else branch.
                ' Because the ToolTip is Static, delays set on an earlier hover carry over; a
                ' first hover that ends on 0 here keeps the ToolTip's default delays.
                ToolTipButFull.AutoPopDelay = 5000
                ToolTipButFull.InitialDelay = 200
                ToolTipButFull.ReshowDelay = 200
                ToolTipButFull.SetToolTip(ButtonFull, 25)
            End If
        ElseIf Val(twos.Text) = 3 Then
            If Val(ones.Text) = 2 Or Val(threes.Text) = 2 Or Val(fours.Text) = 2 Or Val(fives.Text) = 2 Or Val(sixes.Text) = 2 Then
                ToolTipButFull.AutoPopDelay = 5000
                ToolTipButFull.InitialDelay = 200
                ToolTipButFull.ReshowDelay = 200
                ToolTipButFull.SetToolTip(ButtonFull, 25)
            End If
        ElseIf Val(threes.Text) = 3 Then
            If Val(ones.Text) = 2 Or Val(twos.Text) = 2 Or Val(fours.Text) = 2 Or Val(fives.Text) = 2 Or Val(sixes.Text) = 2 Then
                ToolTipButFull.AutoPopDelay = 5000
                ToolTipButFull.InitialDelay = 200
                ToolTipButFull.ReshowDelay = 200
                ToolTipButFull.SetToolTip(ButtonFull, 25)
            End If
        ElseIf Val(fours.Text) = 3 Then
            If Val(ones.Text) = 2 Or Val(twos.Text) = 2 Or Val(threes.Text) = 2 Or Val(fives.Text) = 2 Or Val(sixes.Text) = 2 Then
                ToolTipButFull.AutoPopDelay = 5000
                ToolTipButFull.InitialDelay = 200
                ToolTipButFull.ReshowDelay = 200
                ToolTipButFull.SetToolTip(ButtonFull, 25)
            End If
        ElseIf Val(fives.Text) = 3 Then
            If Val(ones.Text) = 2 Or Val(twos.Text) = 2 Or Val(threes.Text) = 2 Or Val(fours.Text) = 2 Or Val(sixes.Text) = 2 Then
                ToolTipButFull.AutoPopDelay = 5000
                ToolTipButFull.InitialDelay = 200
                ToolTipButFull.ReshowDelay = 200
                ToolTipButFull.SetToolTip(ButtonFull, 25)
            End If
        ElseIf Val(sixes.Text) = 3 Then
            If Val(ones.Text) = 2 Or Val(twos.Text) = 2 Or Val(threes.Text) = 2 Or Val(fours.Text) = 2 Or Val(fives.Text) = 2 Then
                ToolTipButFull.AutoPopDelay = 5000
                ToolTipButFull.InitialDelay = 200
                ToolTipButFull.ReshowDelay = 200
                ToolTipButFull.SetToolTip(ButtonFull, 25)
            End If
        Else
            ToolTipButFull.AutoPopDelay = 5000
            ToolTipButFull.InitialDelay = 200
            ToolTipButFull.ReshowDelay = 200
            ToolTipButFull.SetToolTip(ButtonFull, 0)
            ' This check is reached only when no face count is exactly 3. The 25 then depends on
            ' all die values being equal and on the button for that value being disabled.
            If die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value Then
                If die1value = 1 And Button1.Enabled = False Then
                    ToolTipButFull.SetToolTip(ButtonFull, 25)
                ElseIf die1value = 2 And Button2.Enabled = False Then
                    ToolTipButFull.SetToolTip(ButtonFull, 25)
                ElseIf die1value = 3 And Button3.Enabled = False Then
                    ToolTipButFull.SetToolTip(ButtonFull, 25)
                ElseIf die1value = 4 And Button4.Enabled = False Then
                    ToolTipButFull.SetToolTip(ButtonFull, 25)
                ElseIf die1value = 5 And Button5.Enabled = False Then
                    ToolTipButFull.SetToolTip(ButtonFull, 25)
                ElseIf die1value = 6 And Button6.Enabled = False Then
                    ToolTipButFull.SetToolTip(ButtonFull, 25)
                Else
                    ToolTipButFull.SetToolTip(ButtonFull, 0)
                End If
            End If
        End If
        ToolTipButFull.ToolTipTitle = "Score - Full House"
    End Sub

    Private Sub ButtonSm_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSm.MouseHover
        Static ToolTipButSm As New System.Windows.Forms.ToolTip
        ' Each branch tests one run of four faces by requiring counts of at least 1: faces 1 to 4,
        ' then 2 to 5, then 3 to 6. For example, one each of 2, 3, 4 and 5 with no 1s fails the
        ' first test, passes the second, and gives 30.
        If Val(ones.Text) >= 1 And Val(twos.Text) >= 1 And Val(threes.Text) >= 1 And Val(fours.Text) >= 1 Then
            ToolTipButSm.AutoPopDelay = 5000
            ToolTipButSm.InitialDelay = 200
            ToolTipButSm.ReshowDelay = 200
            ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
        ElseIf Val(fives.Text) >= 1 And Val(twos.Text) >= 1 And Val(threes.Text) >= 1 And Val(fours.Text) >= 1 Then
            ToolTipButSm.AutoPopDelay = 5000
            ToolTipButSm.InitialDelay = 200
            ToolTipButSm.ReshowDelay = 200
            ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
        ElseIf Val(fives.Text) >= 1 And Val(sixes.Text) >= 1 And Val(threes.Text) >= 1 And Val(fours.Text) >= 1 Then
            ToolTipButSm.AutoPopDelay = 5000
            ToolTipButSm.InitialDelay = 200
            ToolTipButSm.ReshowDelay = 200
            ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
        Else
            ToolTipButSm.AutoPopDelay = 5000
            ToolTipButSm.InitialDelay = 200
            ToolTipButSm.ReshowDelay = 200
            ToolTipButSm.SetToolTip(ButtonSm, 0.ToString)
            ' The all-equal case uses the same disabled-button test as the Four of a Kind handler,
            ' with 30 as the payout.
            If die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value Then
                If die1value = 1 And Button1.Enabled = False Then
                    ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
                ElseIf die1value = 2 And Button2.Enabled = False Then
                    ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
                ElseIf die1value = 3 And Button3.Enabled = False Then
                    ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
                ElseIf die1value = 4 And Button4.Enabled = False Then
                    ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
                ElseIf die1value = 5 And Button5.Enabled = False Then
                    ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
                ElseIf die1value = 6 And Button6.Enabled = False Then
                    ToolTipButSm.SetToolTip(ButtonSm, 30.ToString)
                Else
                    ToolTipButSm.SetToolTip(ButtonSm, 0.ToString)
                End If
            End If
        End If
        ToolTipButSm.ToolTipTitle = "Score - Small Straight"
    End Sub

    Private Sub ButtonLg_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLg.MouseHover
        Static ToolTipButLg As New System.Windows.Forms.ToolTip
        ' These tests compare each label's Text directly with 1 instead of using Val, and Option
        ' Strict Off converts the text to a number for the comparison. Both runs need exactly one
        ' die on each of five faces: 1 to 5 or 2 to 6.
        If ones.Text = 1 And twos.Text = 1 And threes.Text = 1 And fours.Text = 1 And fives.Text = 1 Then
            ToolTipButLg.AutoPopDelay = 5000
            ToolTipButLg.InitialDelay = 200
            ToolTipButLg.ReshowDelay = 200
            ToolTipButLg.SetToolTip(ButtonLg, 40.ToString)
        ElseIf twos.Text = 1 And threes.Text = 1 And fours.Text = 1 And fives.Text = 1 And sixes.Text = 1 Then
            ToolTipButLg.AutoPopDelay = 5000
            ToolTipButLg.InitialDelay = 200
            ToolTipButLg.ReshowDelay = 200
            ToolTipButLg.SetToolTip(ButtonLg, 40.ToString)
        Else
            ToolTipButLg.AutoPopDelay = 5000
            ToolTipButLg.InitialDelay = 200
            ToolTipButLg.ReshowDelay = 200
            ToolTipButLg.SetToolTip(ButtonLg, 0.ToString)
            ' Otherwise, 40 requires all die values to be equal and the button for that value to
            ' be disabled.
            If die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value Then
                If die1value = 1 And Button1.Enabled = False Then
                    ToolTipButLg.SetToolTip(ButtonLg, 40.ToString)
                ElseIf die1value = 2 And Button2.Enabled = False Then
                    ToolTipButLg.SetToolTip(ButtonLg, 40.ToString)
                ElseIf die1value = 3 And Button3.Enabled = False Then
                    ToolTipButLg.SetToolTip(ButtonLg, 40.ToString)
                ElseIf die1value = 4 And Button4.Enabled = False Then
                    ToolTipButLg.SetToolTip(ButtonLg, 40.ToString)
                ElseIf die1value = 5 And Button5.Enabled = False Then
                    ToolTipButLg.SetToolTip(ButtonLg, 40.ToString)
                ElseIf die1value = 6 And Button6.Enabled = False Then
                    ToolTipButLg.SetToolTip(ButtonLg, 40.ToString)
                Else
                    ToolTipButLg.SetToolTip(ButtonLg, 0.ToString)
                End If
            End If
        End If
        ToolTipButLg.ToolTipTitle = "Score - Large Straight"
    End Sub

    ''' <summary>
    ''' This pays 50 whenever all five die values are equal, regardless of any button state.
    ''' </summary>
    Private Sub ButtonY_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonY.MouseHover
        Static ToolTipButY As New System.Windows.Forms.ToolTip
        ' The chained tests compare neighbouring dice. And evaluates all four comparisons even
        ' after one fails, which changes nothing here because each is a plain comparison.
        If die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value Then
            ToolTipButY.AutoPopDelay = 5000
            ToolTipButY.InitialDelay = 200
            ToolTipButY.ReshowDelay = 200
            ToolTipButY.SetToolTip(ButtonY, 50.ToString)
        Else
            ToolTipButY.AutoPopDelay = 5000
            ToolTipButY.InitialDelay = 200
            ToolTipButY.ReshowDelay = 200
            ToolTipButY.SetToolTip(ButtonY, 0.ToString)
        End If
        ToolTipButY.ToolTipTitle = "Score - Yahtzee"
    End Sub

    ''' <summary>
    ''' The 100 is shown only when all five die values are equal and LabelY reads 50. In every
    ''' other case no text is set, so the tip keeps the text of an earlier hover, if any.
    ''' </summary>
    Private Sub ButtonBonusY_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonBonusY.MouseHover
        Static ToolTipButBonusY As New System.Windows.Forms.ToolTip
        If die1value = die2value And die2value = die3value And die3value = die4value And die4value = die5value Then
            ' LabelY.Text = 50 converts the label text to a number, so only a label whose text
            ' reads as 50 passes.
            If LabelY.Text = 50 Then
                ToolTipButBonusY.AutoPopDelay = 5000
                ToolTipButBonusY.InitialDelay = 200
                ToolTipButBonusY.ReshowDelay = 200
                ToolTipButBonusY.SetToolTip(ButtonBonusY, 100.ToString)
            End If
        End If
        ToolTipButBonusY.ToolTipTitle = "Score - Bonus Yahtzee"
    End Sub

    Private Sub ButtonCh_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCh.MouseHover
        Static ToolTipButCh As New System.Windows.Forms.ToolTip
        ToolTipButCh.AutoPopDelay = 5000
        ToolTipButCh.InitialDelay = 200
        ToolTipButCh.ReshowDelay = 200
        ' Chance pays the full total, each face count times its face. For example, two 2s and
        ' three 5s give 2*2 + 3*5 = 19.
        ToolTipButCh.SetToolTip(ButtonCh, (Val(ones.Text) + (Val(twos.Text) * 2) + (Val(threes.Text) * 3) + (Val(fours.Text) * 4) + (Val(fives.Text) * 5) + (Val(sixes.Text) * 6)))
        ToolTipButCh.ToolTipTitle = "Score - Chance"
    End Sub

    Private Sub Roll_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Roll.MouseHover
        Static ToolTipRoll As New System.Windows.Forms.ToolTip()
        ToolTipRoll.AutoPopDelay = 5000
        ToolTipRoll.InitialDelay = 200
        ToolTipRoll.ReshowDelay = 200
        ' Roll gets fixed text and no title. The extra parentheses around the string have no
        ' effect.
        ToolTipRoll.SetToolTip(Roll, ("Roll"))
    End Sub
End Class
