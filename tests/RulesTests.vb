''' <summary>
''' The rules that ValidateSpelerKeuze applies to the dice set aside, as VulSpelerKeuzeArray leaves
''' them (sorted), for the category chosen in the list.
''' </summary>
Public Class RulesTests

    ''' <summary>
    ''' Holds the message that the last validation wrote; Valid clears it on each call.
    ''' </summary>
    Private Message As String

    ''' <summary>
    ''' Leaves the list with the category as its only item, selected, stores the dice sorted and
    ''' returns the validation result.
    ''' </summary>
    Private Function Valid(item As String, ParamArray dice As Integer()) As Boolean
        Message = ""
        Dim list = MyProject.Forms.MainFrm.lst_keuze
        list.Items.Clear()
        list.Items.Add(item)
        list.SelectedIndex = 0
        ' Sorted as VulSpelerKeuzeArray leaves them, so each case can give its dice in any order.
        Init.SpelerKeuze = dice.OrderBy(Function(d) d).ToArray()
        Return Init.ValidateSpelerKeuze(Message)
    End Function

    <Fact>
    Sub UpperSectionNeedsThatFace()
        Assert.True(Valid("01-Enen", 1, 4))
        Assert.False(Valid("01-Enen", 2, 4))
        Assert.True(Valid("06-Zessen", 6))
        Assert.False(Valid("06-Zessen", 5, 5))
        Assert.Equal("Er zijn geen Zessen apart gezet.", Message)
    End Sub

    <Fact>
    Sub NothingChosenAsksForACategory()
        Dim list = MyProject.Forms.MainFrm.lst_keuze
        list.Items.Clear()
        Dim msg As String = ""
        ' With the list empty nothing is selected, which produces the request to choose a
        ' category.
        Assert.False(Init.ValidateSpelerKeuze(msg))
        Assert.Equal("Kies het item voor de puntentelling", msg)
    End Sub

    <Fact>
    Sub ThreeAndFourOfAKind()
        Assert.True(Valid("07-Three of a Kind", 2, 2, 2))
        ' Four fives also count as three of a kind.
        Assert.True(Valid("07-Three of a Kind", 5, 5, 5, 5, 1))
        Assert.False(Valid("07-Three of a Kind", 2, 2))
        ' Two pairs have no face appearing three times.
        Assert.False(Valid("07-Three of a Kind", 2, 2, 3, 3, 4))
        Assert.True(Valid("07-Three of a Kind", 6, 6, 6, 6, 6))
        Assert.True(Valid("08-Carré", 6, 6, 6, 6, 6))
        Assert.True(Valid("08-Carré", 4, 4, 4, 4))
        Assert.False(Valid("08-Carré", 4, 4, 4))
        Assert.False(Valid("08-Carré", 4, 4, 4, 1, 1))
    End Sub

    <Fact>
    Sub FullHouseNeedsThreeAndTwo()
        Assert.True(Valid("09-Full House", 3, 3, 3, 5, 5))
        ' After sorting this reads 1, 1, 1, 6, 6, so the triple may come before the pair.
        Assert.True(Valid("09-Full House", 6, 6, 1, 1, 1))
        Assert.False(Valid("09-Full House", 3, 3, 3, 5, 6))
        Assert.Equal("Dit is geen Full House.", Message)
        Assert.False(Valid("09-Full House", 3, 3, 5, 5))
    End Sub

    <Fact>
    Sub StraightsNeedRunsOfFourAndFive()
        Assert.True(Valid("10-Kleine Straat", 2, 3, 4, 5))
        ' The run 3-4-5-6 is enough even with an unconnected 1 before it.
        Assert.True(Valid("10-Kleine Straat", 1, 3, 4, 5, 6))
        Assert.True(Valid("10-Kleine Straat", 1, 2, 3, 4, 6))
        ' The gap at 4 leaves no run of four.
        Assert.False(Valid("10-Kleine Straat", 1, 2, 3, 5, 6))
        Assert.False(Valid("10-Kleine Straat", 2, 3, 4))
        Assert.True(Valid("11-Grote Straat", 2, 3, 4, 5, 6))
        Assert.False(Valid("11-Grote Straat", 1, 2, 3, 4, 6))
        Assert.False(Valid("11-Grote Straat", 1, 2, 3, 4))
    End Sub

    <Fact>
    Sub YahtzeeNeedsFiveEqualAndChanceTakesAny()
        Assert.True(Valid("12-Yahtzee", 4, 4, 4, 4, 4))
        Assert.False(Valid("12-Yahtzee", 4, 4, 4, 4, 3))
        Assert.False(Valid("12-Yahtzee", 4, 4, 4, 4))
        Assert.True(Valid("13-Chance", 1, 6))
    End Sub
End Class
