''' <summary>
''' Lands the current player on each non-chance square through casenumber and checks the effect.
''' Setup leaves play disabled as it is after a move, so play turning enabled again shows the square
''' has finished. Squares 2, 4, 7 and 9 each grant one share. Squares 1, 3 and 10 open the echange
''' window to give or sell shares. Squares 5 and 11 open the invert window to swap two prices, and
''' square 8 grants another roll.
''' </summary>
Public Class SquareTests

    <Fact>
    Sub ShareSquaresGiveOneShareOrSayNoneIsLeft()
        Dim board = Setup("2", 1, {0, 0, 0, 0}, {1, -1, 1, -1})
        Dim squares = {2, 4, 7, 9}
        ' Colour indices run yellow 0, green 1, blue 2 and red 3, so squares 2, 4, 7 and 9 give
        ' blue, green, red and yellow.
        Dim colours = {2, 1, 3, 0}
        Dim names = {"blue", "green", "red", "yellow"}
        For i = 0 To 3
            board.play.Enabled = False
            casenumber(squares(i))
            Assert.Equal(1, assetsj1(colours(i)))
            Assert.True(board.play.Enabled)
        Next
        Assert.Equal(stockdepart - 1, stockbleu)
        ' With seat 1 holding one blue share, seat 2 holding stockdepart - 1 leaves none, so
        ' square 2 only shows a message.
        assetsj2(2) = stockdepart - 1
        refreshassets()
        board.play.Enabled = False
        Dim messages = Answer(Sub() casenumber(2))
        Assert.Equal({"There is no blue share left"}, messages)
        Assert.Equal(1, assetsj1(2))
        Assert.True(board.play.Enabled)
    End Sub

    <Fact>
    Sub GiveSquareSendsTwoSharesToTheNextPlayer()
        ' Seat 3 of three gives to seat 1, wrapping past the last seat.
        Dim board = Setup("3", 3, {1, 0, 2, 0}, {1, -1, 1, -1})
        casenumber(1)
        Dim window = Forms.echange
        Assert.True(window.Visible)
        Assert.Equal("Chose the shares you will give to the next player", window.info.Text)
        ' Only the colours the giver holds can be picked.
        Assert.False(window.vert.Enabled Or window.rouge.Enabled)
        window.jaune.PerformClick()
        Assert.True(window.Visible)
        ' The window closes after the second pick, and one yellow and one blue move from seat 3 to
        ' seat 1.
        window.bleu.PerformClick()
        Assert.True(window.IsDisposed)
        Assert.Equal({0, 0, 1, 0}, assetsj3.Cast(Of Integer)().Take(4))
        Assert.Equal({1, 0, 1, 0}, assetsj1.Cast(Of Integer)().Take(4))
        Assert.True(board.play.Enabled)
    End Sub

    <Fact>
    Sub NextPlayerSellsTwoSharesForTheirOwnCash()
        ' Seat 2's next player is seat 1, who holds only 3 blue at price 5.
        Dim board = Setup("2", 2, {3, 3, 0, 0}, {1, -1, 5, -5})
        assetsj1(0) = 0 : assetsj1(1) = 0 : assetsj1(2) = 3 : assetsj1(3) = 0
        refreshassets()
        moneyj1 = 10
        casenumber(3)
        Dim window = Forms.echange
        Assert.Equal("Chose the shares the next player will sell", window.info.Text)
        ' The button shows the sale price, 5 - 1 = 4.
        Assert.Equal("4", window.bleu.Text)
        Assert.False(window.jaune.Enabled Or window.vert.Enabled Or window.rouge.Enabled)
        window.bleu.PerformClick()
        window.bleu.PerformClick()
        Assert.True(window.IsDisposed)
        Assert.Equal(1, assetsj1(2))
        ' Two blue sold at 4 raise seat 1 from 10 to 18, and the current player's holdings stay as
        ' they were.
        Assert.Equal(18, moneyj1)
        Assert.Equal({3, 3, 0, 0}, assetsj2.Cast(Of Integer)().Take(4))
        Assert.True(board.play.Enabled)
    End Sub

    <Fact>
    Sub SellOffOffersOnlyTheColoursHeldAndSellsThree()
        Dim board = Setup("2", 1, {0, 2, 0, 1}, {1, 4, 1, 6})
        moneyj1 = 0
        casenumber(10)
        Dim window = Forms.echange
        Assert.Equal("Chose the shares you will sell", window.info.Text)
        Assert.False(window.jaune.Enabled Or window.bleu.Enabled)
        Assert.True(window.vert.Enabled And window.rouge.Enabled)
        window.vert.PerformClick()
        window.rouge.PerformClick()
        ' Red's only share has been sold, so its button turns off while green stays enabled.
        Assert.False(window.rouge.Enabled)
        window.vert.PerformClick()
        Assert.True(window.IsDisposed)
        Assert.Equal({0, 0, 0, 0}, assetsj1.Cast(Of Integer)().Take(4))
        ' Green at 4 sells for 3 twice and red at 6 sells for 5: 3 + 5 + 3 = 11.
        Assert.Equal(3 + 5 + 3, moneyj1)
        Assert.True(board.play.Enabled)
    End Sub

    <Fact>
    Sub WithoutSharesGiveAndSellSquaresSayItAndPlayGoesOn()
        Dim board = Setup("2", 1, {0, 0, 0, 0}, {1, -1, 1, -1})
        For Each square In {1, 3, 10}
            board.play.Enabled = False
            Dim messages = Answer(Sub() casenumber(square))
            ' Squares 1 and 10 act on the current player and square 3 acts on the next one, hence
            ' the two texts.
            Assert.Equal({If(square = 3, "The next player does not have any shares", "You do not have any shares")}, messages)
            Assert.True(board.play.Enabled)
            Assert.False(Forms.echange.Visible)
        Next
    End Sub

    <Fact>
    Sub InvertSquaresSwapTheTwoPickedPrices()
        Dim board = Setup("2", 1, {0, 0, 0, 0}, {3, -3, 7, -7})
        For Each square In {5, 11}
            board.play.Enabled = False
            casenumber(square)
            Dim window = Forms.invert
            Assert.True(window.Visible)
            window.jaune1.PerformClick()
            ' Picking yellow in the first column hides yellow in the second column and green in
            ' the first.
            Assert.False(window.jaune2.Visible Or window.vert1.Visible)
            window.bleu2.PerformClick()
            Assert.True(window.IsDisposed)
            Assert.True(board.play.Enabled)
        Next
        ' Swapping yellow and blue on square 5 and again on square 11 restores the starting
        ' prices.
        Assert.Equal({3.0F, -3.0F, 7.0F, -7.0F}, {valuejaune, valuevert, valuebleu, valuerouge})
        casenumber(5)
        Forms.invert.rouge1.PerformClick()
        Forms.invert.vert2.PerformClick()
        ' Red and green trade prices, and the green label shows the new value.
        Assert.Equal({3.0F, -7.0F, 7.0F, -3.0F}, {valuejaune, valuevert, valuebleu, valuerouge})
        Assert.Equal("-7", board.actifvert.Text)
    End Sub

    <Fact>
    Sub RollAgainSquareLetsTheSamePlayerRoll()
        Dim board = Setup("2", 2, {0, 0, 0, 0}, {1, -1, 1, -1})
        endturn = True
        board.play.Text = "End your turn"
        ' Square 8 clears endturn and resets the play button, so the same seat rolls again.
        casenumber(8)
        Assert.False(endturn)
        Assert.Equal("Roll the dice", board.play.Text)
        Assert.True(board.play.Enabled)
        board.play.PerformClick()
        Assert.Equal(2, tour)
        Assert.True(board.avancer.Enabled)
    End Sub
End Class
