''' <summary>
''' Drives a running board through whole turns and checks the shared Module1 state it leaves: dice
''' rolls and pawn moves, the end-of-turn inflation charge, buying and selling, the debug dice, the
''' cash ranking and the game-ending timer. Each test first builds a fresh game with StartGame or
''' Setup from the Game module, which reset the shared globals, so the tests don't lean on one
''' another's order. Where the board shows message boxes or moves on its own, the steps run inside
''' Answer and WaitUntil. Those keep the event loop turning and dismiss and record each box.
''' </summary>
Public Class BoardTests

    <Fact>
    Sub RulesWindowOpensHidesAndOpensAgain()
        Dim board = StartGame("2")
        board.Button1.PerformClick()
        Dim first = Forms.rules
        Assert.True(first.Visible)
        first.Button1.PerformClick()
        Assert.True(first.IsDisposed)
        ' Closing with its own button disposed the form, so this click checks that Forms.rules
        ' hands out a new instance rather than the disposed one.
        board.Button1.PerformClick()
        Assert.True(Forms.rules.Visible)
    End Sub

    <Fact>
    Sub RollMovesThePawnSquareBySquareAndWraps()
        Dim board = StartGame("3")
        tour = 2
        ' The pawn picture is moved by hand from square 0 to square 11 so the picture shown agrees
        ' with casej2, and the roll has to cross the wrap from 11 back to 0.
        DirectCast(positionj2(0), PictureBox).Visible = False
        casej2 = 11
        DirectCast(positionj2(11), PictureBox).Visible = True
        board.play.PerformClick()
        Dim dice = CInt(board.des.Text)
        Assert.InRange(dice, 1, 6)
        Assert.False(board.play.Visible)
        Assert.True(board.avancer.Enabled)
        Dim squares As New List(Of Integer)
        ' The pawn advances while avancer is enabled, so the loop samples casej2 and records each
        ' new square. Answer dismisses any message box the landing square raises.
        Answer(Sub() WaitUntil(Function()
                                   If squares.Count = 0 OrElse squares.Last <> casej2 Then squares.Add(casej2)
                                   Return Not board.avancer.Enabled
                               End Function))
        ' The path starts on 11 and takes one step per pip, modulo 12: a roll of 3 gives 11, 0, 1,
        ' 2.
        Assert.Equal(Enumerable.Range(0, dice + 1).Select(Function(i) (11 + i) Mod 12), squares)
        For square = 0 To 11
            ' Only the picture on the landing square, dice - 1, stays visible; with a roll of 3
            ' that is square 2.
            Assert.Equal(square = dice - 1, DirectCast(positionj2(square), PictureBox).Visible)
        Next
        Assert.Equal(dice - 1, caseactuelle)
        Assert.Equal("End your turn", board.play.Text)
        Assert.True(endturn)
    End Sub

    <Fact>
    Sub EndingTheTurnChargesInflationAndPassesToTheNextPlayer()
        Dim board = StartGame("3")
        tour = 3
        ' With endturn set, the play click ends the turn instead of rolling.
        endturn = True
        moneyj3 = 250
        board.play.PerformClick()
        ' At the default inflationvalue of 0.1, a tenth of 250, which is 25, is charged to the
        ' player ending the turn.
        Assert.Equal(225, moneyj3)
        ' With three players seat 3 wraps to seat 1, whose tab, index 0, becomes selected.
        Assert.Equal(1, tour)
        Assert.False(endturn)
        Assert.Equal("Roll the dice", board.play.Text)
        Assert.Equal(0, board.panneau.SelectedIndex)
        Assert.Equal({"Player 1, please roll the dice", "Standby", "Standby"}, {board.infoj1.Text, board.infoj2.Text, board.infoj3.Text})
        Assert.False(board.vendrejaunej1.Enabled Or board.vendrejaunej2.Enabled Or board.vendrejaunej3.Enabled)
        ' The new turn redraws the prices, and none of them lands on zero.
        Assert.DoesNotContain(0.0F, {valuejaune, valuevert, valuebleu, valuerouge})
    End Sub

    <Fact>
    Sub DebugDiceMovesByTheChosenNumberThenPassesTheTurn()
        ' Player 1 stands on square 0 with no shares and positive yellow and blue prices.
        Dim board = Setup("2", 1, {0, 0, 0, 0}, {1, -1, 1, -1})
        board.debugdice.Value = 2
        ' The first click moves by the chosen value. Square 2 is the blue share square, so the
        ' player gains one share at colour index 2. The second click then ends the turn and passes
        ' it to seat 2.
        board.debugdicebutton.PerformClick()
        WaitUntil(Function() Not board.avancer.Enabled)
        Assert.Equal(2, casej1)
        Assert.Equal(1, assetsj1(2))
        board.debugdicebutton.PerformClick()
        Assert.Equal(2, tour)
        Assert.Equal("Roll the dice", board.play.Text)
    End Sub

    <Fact>
    Sub BuyingCostsThePricePlusOneAndEndsTheTransaction()
        Dim board = Setup("2", 1, {1, 1, 2, 2}, {5, -5, 3, -3})
        moneyj1 = 100
        ' Seat 1's own yellow share plus stockdepart - 1 held by seat 2 leaves no yellow in stock,
        ' so the first purchase is refused and nothing changes.
        assetsj2(0) = stockdepart - 1
        refreshassets()
        Dim messages = Answer(Sub() board.acheterjaunej1.PerformClick())
        Assert.Equal({"You cannot buy this now"}, messages)
        Assert.Equal(100, moneyj1)
        Assert.Equal(1, assetsj1(0))
        assetsj2(0) = 0
        refreshassets()
        ' Buying at price 5 costs 5 + 1 = 6, so 100 becomes 94. The stock is stockdepart minus the
        ' two yellow shares now held.
        board.acheterjaunej1.PerformClick()
        Assert.Equal(94, moneyj1)
        Assert.Equal(2, assetsj1(0))
        Assert.Equal(stockdepart - 2, stockjaune)
        Assert.Equal("Please end your turn now", board.infoj1.Text)
        ' One trade ends trading for the turn, so the other buy and sell buttons turn off.
        Assert.False(board.acheterbleuj1.Enabled Or board.vendrejaunej1.Enabled)
    End Sub

    <Fact>
    Sub SellingPaysThePriceLessOne()
        Dim board = Setup("2", 1, {1, 0, 2, 2}, {5, -5, 3, -3})
        moneyj1 = 100
        ' Selling a colour the player holds none of is refused with a message.
        Dim messages = Answer(Sub() board.vendrevertj1.PerformClick())
        Assert.Equal({"You do not have any of this"}, messages)
        Assert.Equal(100, moneyj1)
        Assert.Equal(0, assetsj1(1))
        Dim stock = stockbleu
        ' Blue at 3 sells for 3 - 1 = 2, so 100 becomes 102 and the share goes back to stock.
        board.vendrebleuj1.PerformClick()
        Assert.Equal(102, moneyj1)
        Assert.Equal(1, assetsj1(2))
        Assert.Equal(stock + 1, stockbleu)
        Assert.Equal("Please end your turn now", board.infoj1.Text)
    End Sub

    <Fact>
    Sub RankingAndSharesLeftFollowCashAndHoldings()
        Dim board = Setup("3", 1, {1, 0, 0, 2}, {4, -4, -2, 2})
        moneyj1 = 10 : moneyj2 = 30 : moneyj3 = 20
        refreshassets()
        ' Rank follows cash alone, and the bracket adds holdings at current prices. Seat 1 has 10
        ' + 1×4 + 2×2 = 18 but still ranks last on its cash of 10.
        Assert.Equal("Player 2 : §30 (§30)", board.rank1.Text)
        Assert.Equal("Player 3 : §20 (§20)", board.rank2.Text)
        Assert.Equal("Player 1 : §10 (§18)", board.rank3.Text)
        ' Shares left are stockdepart minus what all seats hold: one yellow and two red are held
        ' here.
        Assert.Equal((stockdepart - 1).ToString, board.yellowleft.Text)
        Assert.Equal((stockdepart - 2).ToString, board.redleft.Text)
    End Sub

    <Fact>
    Sub EqualCashKeepsSeatOrderAndLaterSeatsRiseOnlyWhenAhead()
        Dim board = StartGame("4")
        moneyj1 = 5 : moneyj2 = 5 : moneyj3 = 5 : moneyj4 = 5
        Dim order = Function() {board.rank1, board.rank2, board.rank3, board.rank4}.Select(Function(r) r.Text.Substring(0, 8))
        dotheranking()
        ' With all cash equal, the ranking keeps seat order.
        Assert.Equal({"Player 1", "Player 2", "Player 3", "Player 4"}, order())
        moneyj4 = 6 : moneyj2 = 4
        dotheranking()
        ' Seat 4 with 6 rises to the top and seat 2 with 4 drops to the bottom, while seats 1 and
        ' 3 keep their order.
        Assert.Equal({"Player 4", "Player 1", "Player 3", "Player 2"}, order())
        nbjoueurs = 2
        ' A lower player count hides the rank labels of the unused seats.
        dotheranking()
        Assert.False(board.rank3.Visible Or board.rank4.Visible)
    End Sub

    <Fact>
    Sub TheGameEndsWhenItsTimeRunsOut()
        Dim board = StartGame("2")
        ' Shortening the game timer from its 600000 ms to 100 ms lets it fire well within
        ' WaitUntil's ten-second limit.
        board.findujeu.Interval = 100
        ' The end-of-game message box has to be answered before the board closes. Its single text
        ' lists only the seats in play.
        Dim messages = Answer(Sub() WaitUntil(Function() board.IsDisposed))
        Assert.True(board.IsDisposed)
        Assert.False(board.findujeu.Enabled)
        Assert.Single(messages)
        Assert.StartsWith("The game is over !", messages(0))
        Assert.Contains("Player 1 : §", messages(0))
        Assert.Contains("Player 2 : §", messages(0))
        Assert.DoesNotContain("Player 3", messages(0))
    End Sub
End Class
