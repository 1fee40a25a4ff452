''' <summary>
''' Plays each of the ten chance cards on a chance square, then checks the answer window it opens
''' and what the answer does to holdings, prices and inflation. NextCard seeds Rnd before casenumber
''' so that the draw gives the wanted card. The cases alternate between squares 0 and 6, so both
''' squares are covered. All cases share one setup: seat 1 of three holds 2 yellow, 1 green and 3
''' blue at prices 5, -5, 2 and -2 with 10 in cash, and seat 2 holds one share of each colour.
''' </summary>
Public Class ChanceTests

    <Theory>
    <InlineData(1, 0)>
    <InlineData(2, 6)>
    <InlineData(3, 0)>
    <InlineData(4, 6)>
    <InlineData(5, 0)>
    <InlineData(6, 6)>
    <InlineData(7, 0)>
    <InlineData(8, 6)>
    <InlineData(9, 0)>
    <InlineData(10, 6)>
    Sub EachCardWaitsForItsAnswerThenAppliesIt(ByVal card As Integer, ByVal square As Integer)
        Dim board = Setup("3", 1, {2, 1, 3, 0}, {5, -5, 2, -2})
        For i = 0 To 3
            assetsj2(i) = 1
        Next
        moneyj1 = 10
        NextCard(card)
        casenumber(square)
        Dim window = Application.OpenForms("chance" & card)
        Assert.True(window.Visible)
        ' Closing the card window without an answer is refused with a message, and the window
        ' stays open.
        Assert.Equal({"You have to chose an answer"}, Answer(Sub() window.Close()))
        Assert.True(window.Visible)
        Select Case card
            Case 1
                Forms.chance1.jaune.PerformClick()
                Assert.Equal(10.0F, valuejaune)
                ' The prices sum to 0 both before and after: yellow set to 10 leaves -10 across
                ' the other three.
                Assert.Equal(-10.0F, valuevert + valuebleu + valuerouge)
            Case 2
                Forms.chance2.vert.PerformClick()
                Assert.Equal(-15.0F, valuevert)
                Assert.Equal(0.0F, valuejaune + valuevert + valuebleu + valuerouge)
            Case 3
                Forms.chance3.Button1.PerformClick()
                Assert.Equal({0, 0, 0, 0}, assetsj1.Cast(Of Integer)().Take(4))
                ' Every share held is sold at its price less one: 2×4 for yellow, 1×(-6) for green
                ' and 3×1 for blue, so 10 becomes 15.
                Assert.Equal(10 + 2 * 4 - 6 + 3, moneyj1)
            Case 4
                Assert.Contains("green", Forms.chance4.Label1.Text)
                Forms.chance4.Button1.PerformClick()
                ' The named colour, green, is taken away and cash is unchanged.
                Assert.Equal({2, 0, 3, 0}, assetsj1.Cast(Of Integer)().Take(4))
                Assert.Equal(10, moneyj1)
            Case 5
                Forms.chance5.Button1.PerformClick()
                Assert.Equal({0, 0, 0, 0}, assetsj1.Cast(Of Integer)().Take(4))
                Assert.Equal(10 + 2 * 4 - 6 + 3, moneyj1)
            Case 6
                Forms.chance6.Button1.PerformClick()
                ' The holdings of seats 1 and 2 are exchanged.
                Assert.Equal({1, 1, 1, 1}, assetsj1.Cast(Of Integer)().Take(4))
                Assert.Equal({2, 1, 3, 0}, assetsj2.Cast(Of Integer)().Take(4))
            Case 7
                Assert.Equal({"Player 2", "Player 3"}, {Forms.chance7.Button1.Text, Forms.chance7.Button2.Text})
                Forms.chance7.Button1.PerformClick()
                Assert.Equal({2, 0, 3, 0}, assetsj1.Cast(Of Integer)().Take(4))
                ' Seat 1's single green share goes to the chosen seat 2.
                Assert.Equal({1, 2, 1, 1}, assetsj2.Cast(Of Integer)().Take(4))
            Case 8
                Forms.chance8.Button1.PerformClick()
                ' Seat 1 loses both its yellow shares.
                Assert.Equal({0, 1, 3, 0}, assetsj1.Cast(Of Integer)().Take(4))
            Case 9
                Forms.chance9.Button1.PerformClick()
                Assert.Equal(0.4F, inflationvalue)
                Assert.Equal("40%", board.inflationtext.Text)
            Case 10
                Forms.chance10.Button1.PerformClick()
                Assert.Equal({2, 1, 3, 0}, assetsj1.Cast(Of Integer)().Take(4))
                Assert.Equal(5.0F, valuejaune)
        End Select
        ' After any answer the window is gone, readytoclose is back to False and play is enabled
        ' again.
        Assert.True(window.IsDisposed)
        Assert.False(readytoclose)
        Assert.True(board.play.Enabled)
    End Sub
End Class
