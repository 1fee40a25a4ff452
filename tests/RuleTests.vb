''' <summary>
''' Calls Module1's pricing and inflation routines directly against a started board and checks the
''' numbers and labels they produce. Price draws keep each colour pair's sum and never land on zero.
''' The labels show what buying costs and what selling yields, and inflation takes a floored tenth
''' of cash, debt included.
''' </summary>
Public Class RuleTests

    <Fact>
    Sub PriceMovesKeepEachPairsSumAndNoPriceAtZero()
        StartGame("2")
        valuejaune = 5 : valuevert = 2 : valuerouge = 1 : valuebleu = 6
        For i = 1 To 300
            ' Raising newturn before each call lets randomvalue redraw on every pass.
            newturn = True
            randomvalue()
            ' The starting pairs 5 + 2 and 1 + 6 both sum to 7, and every draw keeps those sums.
            Assert.Equal(7.0F, valuejaune + valuevert)
            Assert.Equal(7.0F, valuerouge + valuebleu)
            Assert.DoesNotContain(0.0F, {valuejaune, valuevert, valuebleu, valuerouge})
        Next
    End Sub

    <Fact>
    Sub PriceLabelsShowCostAndGainAndNoBuyingAtOrBelowZero()
        Dim board = StartGame("4")
        valuejaune = 5 : valuevert = -2 : valuebleu = 0 : valuerouge = 1
        refreshvalues()
        Assert.Equal({"5", "-2", "0", "1"}, {board.actifjaune.Text, board.actifvert.Text, board.actifbleu.Text, board.actifrouge.Text})
        ' Buying costs price plus one, shown as a negative. A price at or below zero shows N/A and
        ' disables buying.
        Assert.Equal({"-6", "N/A", "N/A", "-2"}, {board.acheterjaunej3.Text, board.achetervertj3.Text, board.acheterbleuj3.Text, board.acheterrougej3.Text})
        Assert.Equal({True, False, False, True}, {board.acheterjaunej4.Enabled, board.achetervertj4.Enabled, board.acheterbleuj4.Enabled, board.acheterrougej4.Enabled})
        ' Selling yields price less one: 5 gives +4, -2 gives -3, 0 gives -1 and 1 gives +0.
        Assert.Equal({"+4", "-3", "-1", "+0"}, {board.vendrejaunej2.Text, board.vendrevertj2.Text, board.vendrebleuj2.Text, board.vendrerougej2.Text})
        Assert.True(board.vendrevertj1.Enabled And board.vendrebleuj1.Enabled)
    End Sub

    <Fact>
    Sub InflationTakesATenthFlooredAndDebtGrows()
        Dim board = StartGame("2")
        tour = 2
        moneyj2 = -50
        inflation()
        ' A tenth of -50 is -5, so the debt grows to -55. From 9, the tenth of 0.9 floors to 0 and
        ' nothing is charged.
        Assert.Equal(-55, moneyj2)
        Assert.Equal("§-55", board.cashj2.Text)
        moneyj2 = 9
        inflation()
        Assert.Equal(9, moneyj2)
    End Sub
End Class
