Imports System.Reflection

''' <summary>
''' Scores Form1's Yahtzee categories by planting dice through reflection instead of rolling, and
''' checks the labels, totals, turn state, tooltips, game end, reset and holds. Rolled sets the
''' private die fields and count labels as a roll would, and Scored clicks one category button on a
''' fresh form and reads the matching label.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Looks up a private instance field by name so tests can set and read die values and roll
    ''' state that Form1 does not expose.
    ''' </summary>
    Private Shared Function Field(form As Form1, name As String) As FieldInfo
        Return GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
    End Function

    ''' <summary>Sets the five die values and the counts as Roll_Click leaves them.</summary>
    Private Shared Function Rolled(form As Form1, ParamArray dice As Integer()) As Form1
        ' The count labels are indexed by face minus one, so a die showing 4 raises counts(3), the
        ' fours label.
        Dim counts = {form.ones, form.twos, form.threes, form.fours, form.fives, form.sixes}
        For Each count In counts
            count.Text = "0"
        Next
        For i As Integer = 0 To 4
            Field(form, "die" & (i + 1) & "value").SetValue(form, dice(i))
            ' Val turns the label text into a number, and the sum goes back into Text on
            ' assignment. For dice 4,4,2,4,1 this leaves fours at "3", and twos and ones at "1".
            counts(dice(i) - 1).Text = Val(counts(dice(i) - 1).Text) + 1
        Next
        ' One roll is recorded as taken and both score groups are enabled, so a category button
        ' can be clicked straight away.
        Field(form, "rollnum").SetValue(form, 1)
        Field(form, "rolledYet").SetValue(form, True)
        form.count.Text = "1"
        form.GroupBox1.Enabled = True
        form.GroupBox2.Enabled = True
        Return form
    End Function

    ''' <summary>Scores the dice with one button on a new game and returns its label.</summary>
    Private Shared Function Scored(button As String, ParamArray dice As Integer()) As String
        ' A fresh Form1 on each call keeps earlier entries and used categories from affecting the
        ' result.
        Dim form = Rolled(New Form1(), dice)
        Click(form.Controls.Find(button, True)(0))
        ' Mid(button, 7) drops the six-letter "Button" prefix, so "Button3K" maps to Label3K and
        ' "ButtonFull" to LabelFull.
        Return form.Controls.Find("Label" & Mid(button, 7), True)(0).Text
    End Function

    <Fact>
    Sub UpperButtonScoresItsFaceAndEndsTheTurn()
        ' Roll is disabled first so the assert below shows that scoring a category enables it
        ' again.
        Dim form = Rolled(New Form1(), 4, 4, 2, 4, 1)
        form.Roll.Enabled = False
        Click(form.Button4)
        Assert.Equal("12", form.Label4.Text)
        Assert.False(form.Button4.Enabled)
        Assert.Equal("12", form.LabelSub.Text)
        Assert.Equal("12", form.TOPSCORE.Text)
        Assert.Equal("12", form.TotalTop.Text)
        Assert.Equal("12", form.GrandTotal.Text)
        ' Scoring ends the turn: the roll counter returns to 0, the count label is cleared and
        ' both score groups are disabled.
        Assert.Equal(0, Field(form, "rollnum").GetValue(form))
        Assert.Equal("", form.count.Text)
        Assert.True(form.Roll.Enabled)
        Assert.False(form.GroupBox1.Enabled)
        Assert.False(form.GroupBox2.Enabled)
        ' With the same dice, Ones scores 1 and Sixes scores 0, because only dice matching the
        ' face are added.
        Assert.Equal("1", Scored("Button1", 4, 4, 2, 4, 1))
        Assert.Equal("0", Scored("Button6", 4, 4, 2, 4, 1))
    End Sub

    <Fact>
    Sub KindsAndChanceScoreTheSumOrZero()
        ' 5+5+1+5+1 = 17 with three fives. In the next case no face shows three times, so the
        ' entry is 0.
        Assert.Equal("17", Scored("Button3K", 5, 5, 1, 5, 1))
        Assert.Equal("0", Scored("Button3K", 5, 5, 1, 2, 1))
        ' Four of a kind also adds all five dice: 5*4+1 = 21.
        Assert.Equal("21", Scored("Button4K", 5, 5, 5, 5, 1))
        Assert.Equal("0", Scored("Button4K", 5, 5, 1, 5, 1))
        Assert.Equal("12", Scored("ButtonCh", 5, 2, 1, 3, 1))
    End Sub

    <Fact>
    Sub FullHouseStraightsAndYahtzeeScoreFixedPoints()
        ' Three 3s and two 5s give 25. Changing one 5 to a 6 breaks the pair and gives 0.
        Assert.Equal("25", Scored("ButtonFull", 3, 5, 3, 5, 3))
        Assert.Equal("0", Scored("ButtonFull", 3, 5, 3, 6, 3))
        Assert.Equal("30", Scored("ButtonSm", 6, 3, 1, 4, 2))
        ' 5,3,6,4,4 still contains the run 3-4-5-6, so a repeated face does not spoil a small
        ' straight. 1,2,3,5,6 has no four faces in a row.
        Assert.Equal("30", Scored("ButtonSm", 5, 3, 6, 4, 4))
        Assert.Equal("0", Scored("ButtonSm", 1, 2, 3, 5, 6))
        Assert.Equal("40", Scored("ButtonLg", 6, 3, 5, 4, 2))
        ' 1,2,3,4,6 has only a four-long run, so it misses the large straight.
        Assert.Equal("0", Scored("ButtonLg", 1, 2, 3, 4, 6))
        Assert.Equal("50", Scored("ButtonY", 2, 2, 2, 2, 2))
        Assert.Equal("0", Scored("ButtonY", 2, 2, 2, 2, 3))
    End Sub

    ''' <summary>The ToolTips that SetToolTip hooked to the control's MouseEnter.</summary>
    Private Shared Function ToolTipsOn(control As Control) As ToolTip()
        ' Component.Events is protected, so it is read through reflection to reach the control's
        ' handler list.
        Dim events = CType(GetType(ComponentModel.Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(control), ComponentModel.EventHandlerList)
        ' MouseEnterEvent is the static key under which Control stores its MouseEnter handlers in
        ' that list.
        Dim key = GetType(Control).GetField("MouseEnterEvent", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        ' Each handler's Target is the object it is bound to. Keeping only the distinct ToolTips
        ' shows how many ToolTip objects are attached to the control.
        Return events(key).GetInvocationList().Select(Function(handler) handler.Target).OfType(Of ToolTip)().Distinct().ToArray()
    End Function

    <Fact>
    Sub ScoreTipShowsTheRollsPointsOnOneToolTip()
        Dim form = Rolled(New Form1(), 5, 5, 5, 5, 1)
        ' Hovering the Four of a kind button shows what the current dice would score there: 5*4+1
        ' = 21.
        Raise(form.Button4K, "OnMouseHover")
        Assert.Equal("21", ToolTipsOn(form.Button4K)(0).GetToolTip(form.Button4K))
        ' The same form is rolled and hovered again; Assert.Single then checks that the second
        ' hover reuses the one ToolTip instead of adding another.
        Rolled(form, 5, 5, 1, 2, 3)
        Raise(form.Button4K, "OnMouseHover")
        Dim tips = ToolTipsOn(form.Button4K)
        Assert.Single(tips)
        Assert.Equal("0", tips(0).GetToolTip(form.Button4K))
        ' Button6 is hovered after Button4, and every ToolTip on Button4 must still carry the
        ' Fours title.
        Raise(form.Button4, "OnMouseHover")
        Raise(form.Button6, "OnMouseHover")
        Assert.All(ToolTipsOn(form.Button4), Sub(tip) Assert.Equal("Score - Fours", tip.ToolTipTitle))
    End Sub

    <Fact>
    Sub FiveOfAKindOnAUsedFaceIsAJoker()
        ' Each pair names a lower category and the score five 4s earn there once Fours is used.
        ' Four of a kind adds the dice (20), and the other three categories give their fixed
        ' points.
        For Each pair In {({"Button4K", "20"}), ({"ButtonFull", "25"}), ({"ButtonSm", "30"}), ({"ButtonLg", "40"})}
            Dim form = Rolled(New Form1(), 4, 4, 4, 4, 4)
            form.Button4.Enabled = False
            Click(form.Controls.Find(pair(0), True)(0))
            Assert.Equal(pair(1), form.Controls.Find("Label" & Mid(pair(0), 7), True)(0).Text)
        Next
        ' With the Fours box still open, five 4s on Full house score 0, so the joker depends on
        ' the face's upper box being used.
        Assert.Equal("0", Scored("ButtonFull", 4, 4, 4, 4, 4))
    End Sub

    <Fact>
    Sub BonusAt63AndYahtzeeBonusCountInTheTotals()
        ' Labels 1 to 5 preset three of each face: 3+6+9+12+15 = 45. Three 6s add 18 to reach 63,
        ' which earns the 35 bonus, so TOPSCORE is 63+35 = 98.
        Dim form = Rolled(New Form1(), 6, 6, 6, 1, 2)
        form.Label1.Text = "3"
        form.Label2.Text = "6"
        form.Label3.Text = "9"
        form.Label4.Text = "12"
        form.Label5.Text = "15"
        Click(form.Button6)
        Assert.Equal("63", form.LabelSub.Text)
        Assert.Equal("35", form.Label35.Text)
        Assert.Equal("98", form.TOPSCORE.Text)

        ' A Yahtzee is already entered as 50, and another five of a kind on the bonus button adds
        ' 100. The bottom total becomes 150 and the grand total 98+150 = 248.
        form.LabelY.Text = "50"
        Rolled(form, 3, 3, 3, 3, 3)
        Click(form.ButtonBonusY)
        Assert.Equal("100", form.LabelBonusY.Text)
        Assert.Equal("150", form.BOTTOMSCORE.Text)
        Assert.Equal("150", form.TotalBottom.Text)
        Assert.Equal("248", form.GrandTotal.Text)
    End Sub

    <Fact>
    Sub TheGameEndsAfterThirteenEntries()
        Dim form As New Form1()
        form.namebox.Text = "Sam"
        ' Timer1 is switched on so the test can show that it stays on through twelve entries and
        ' stops after the thirteenth.
        form.Timer1.Enabled = True
        Dim categories = {form.Button1, form.Button2, form.Button3, form.Button4, form.Button5, form.Button6,
                          form.Button3K, form.Button4K, form.ButtonFull, form.ButtonSm, form.ButtonLg, form.ButtonY, form.ButtonCh}
        For Each category In categories
            ' Five 1s are planted before every category, so each of the thirteen buttons takes
            ' exactly one entry whatever it scores.
            Rolled(form, 1, 1, 1, 1, 1)
            Assert.True(form.Timer1.Enabled)
            Click(category)
        Next
        Assert.False(form.Timer1.Enabled)
        ' Ending the game writes the player's name, the grand total and the elapsed time, here
        ' 00:00, under the "Scores:" header in recent.
        Assert.Equal("Scores:" & vbNewLine & "Sam: " & form.GrandTotal.Text & " (00:00)", form.recent.Text)
    End Sub

    <Fact>
    Sub ResetStartsANewGame()
        ' Full house is scored and the dice are planted again, so the reset has a used category,
        ' counts and a minute value to clear.
        Dim form = Rolled(New Form1(), 2, 2, 2, 5, 5)
        Click(form.ButtonFull)
        Rolled(form, 2, 2, 2, 5, 5)
        form.Minute.Text = "03"
        ' Reset zeroes the scores, counts and die values, clears the roll count, sets the clock
        ' back to 00 and restarts Timer1. A used category such as Full house is enabled again
        ' afterwards.
        Click(form.ResetToolStripMenuItem)
        Assert.Equal("0", form.LabelFull.Text)
        Assert.Equal("0", form.GrandTotal.Text)
        Assert.Equal("0", form.twos.Text)
        Assert.False(form.GroupBox2.Enabled)
        Assert.Equal(0, Field(form, "die1value").GetValue(form))
        Assert.Equal("", form.count.Text)
        Assert.Equal("00", form.Minute.Text)
        Assert.True(form.Timer1.Enabled)
        Rolled(form, 1, 2, 3, 4, 5)
        Assert.True(form.ButtonFull.Enabled)
    End Sub

    <Fact>
    Sub HeldDiceKeepTheirValueAcrossARoll()
        Dim form As New Form1()
        ' Before Show, the score file is reset to its header and the name prompt is answered, so
        ' the name box holds "Kim".
        IO.File.WriteAllText("C:\Program Files\Yahtzee\Scores.txt", "Scores:")
        AnswerNextDialog("Kim")
        form.Show()
        Assert.Equal("Kim", form.namebox.Text)
        Click(form.Roll)
        Click(form.die1)
        Click(form.die3)
        Assert.True(form.hold1.Visible)
        ' The held values are captured once and must stay the same through rolls two and three.
        Dim first = Field(form, "die1value").GetValue(form)
        Dim third = Field(form, "die3value").GetValue(form)
        For rollNumber As Integer = 2 To 3
            Click(form.Roll)
            Assert.Equal(first, Field(form, "die1value").GetValue(form))
            Assert.Equal(third, Field(form, "die3value").GetValue(form))
        Next
        ' After the third roll, the six count labels still add up to five, one for each die.
        Assert.Equal(5, {form.ones, form.twos, form.threes, form.fours, form.fives, form.sixes}.Sum(Function(l) CInt(l.Text)))
        ' After three rolls Roll stays disabled until a category is scored. Scoring Chance clears
        ' the holds and enables Roll again.
        Assert.False(form.Roll.Enabled)
        Click(form.ButtonCh)
        Assert.False(form.hold1.Visible)
        Assert.True(form.Roll.Enabled)
        form.Dispose()
    End Sub

    <Fact>
    Sub QuitAndExitCloseTheWindow()
        Dim form As New Form1()
        ' The Quit menu item and Button7 each close a fresh Form1, and IsDisposed confirms it.
        Click(form.QuitToolStripMenuItem)
        Assert.True(form.IsDisposed)
        form = New Form1()
        Click(form.Button7)
        Assert.True(form.IsDisposed)
    End Sub
End Class
