' Drives the share-exchange dialog: one routine sets up the echange form for a mode (1 gives
' shares to the next player, 3 sells the next player's shares, 10 sells the current player's
' shares), and one routine per colour handles a click on that colour's button. The click handlers
' read the shared globals tour (the player whose turn it is) and nbjoueurs to decide who loses a
' share and who gains one. Yellow uses index 0 of each assetsjN array and green uses index 1. Each
' click calls refreshassets and decrements the shared counter sold, so the caller must set sold to
' a positive count before showing the dialog, because the dialog closes when sold reaches zero.
Partial Module Module1
    ''' <summary>
    ''' Only modes 1, 3 and 10 show the form, and any other value leaves it hidden. Every mode
    ''' enables all four colour buttons whatever the holdings are. A button is disabled only by a
    ''' click handler, once the relevant count has dropped to zero.
    ''' </summary>
    Public Sub echangeafficher(ByVal x As Integer)
        Select Case x
            Case 1 'give
                echange.Show()
                echange.info.Text = "Chose the shares you will give to the next player"
                echange.jaune.Enabled = True
                echange.rouge.Enabled = True
                echange.vert.Enabled = True
                echange.bleu.Enabled = True
            ' Modes 3 and 10 differ here only in the prompt text; the click handlers decide whose
            ' shares move.
            Case 3 'sell
                echange.Show()
                echange.info.Text = "Chose the shares the next player will sell"
                echange.jaune.Enabled = True
                echange.rouge.Enabled = True
                echange.vert.Enabled = True
                echange.bleu.Enabled = True
            Case 10 'sell
                echange.Show()
                echange.info.Text = "Chose the shares you will sell"
                echange.jaune.Enabled = True
                echange.rouge.Enabled = True
                echange.vert.Enabled = True
                echange.bleu.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Handles one click on the yellow button in mode x. It moves one yellow share (slot 0) and
    ''' then uses up one unit of sold. Values of x other than 1, 3 and 10 move nothing but still
    ''' decrement sold.
    ''' </summary>
    Public Sub echangejaune(ByVal x As Integer)
        Select Case x
            Case 1 'give
                ' The receiver is the next player in seat order, wrapping back to player 1. For
                ' example, with nbjoueurs = 3 and tour = 3, player 3 loses one share and player 1
                ' gains one.
                Select Case tour
                    Case 1
                        assetsj1(0) = assetsj1(0) - 1
                        assetsj2(0) = assetsj2(0) + 1
                        refreshassets()
                        ' The captions are copied from the giver's plateau labels after
                        ' refreshassets has run, so the dialog keeps showing the giver's holdings
                        ' as they are given away.
                        echange.jaune.Text = plateau.yellowj1.Text
                        echange.rouge.Text = plateau.redj1.Text
                        echange.vert.Text = plateau.greenj1.Text
                        echange.bleu.Text = plateau.bluej1.Text
                        ' Disabling the button at zero stops a further click from taking the
                        ' giver's count below zero. Nothing in this routine enables the button
                        ' again.
                        If assetsj1(0) = 0 Then echange.jaune.Enabled = False
                    Case 2
                        assetsj2(0) = assetsj2(0) - 1
                        ' With only two players, the player after player 2 is player 1.
                        If nbjoueurs > 2 Then
                            assetsj3(0) = assetsj3(0) + 1
                            refreshassets()
                        Else
                            assetsj1(0) = assetsj1(0) + 1
                            refreshassets()
                        End If
                        echange.jaune.Text = plateau.yellowj2.Text
                        echange.rouge.Text = plateau.redj2.Text
                        echange.vert.Text = plateau.greenj2.Text
                        echange.bleu.Text = plateau.bluej2.Text
                        If assetsj2(0) = 0 Then echange.jaune.Enabled = False
                    Case 3
                        assetsj3(0) = assetsj3(0) - 1
                        ' Player 4 exists only when nbjoueurs > 3; otherwise player 3 hands the
                        ' share to player 1.
                        If nbjoueurs > 3 Then
                            assetsj4(0) = assetsj4(0) + 1
                            refreshassets()
                        Else
                            assetsj1(0) = assetsj1(0) + 1
                            refreshassets()
                        End If
                        echange.jaune.Text = plateau.yellowj3.Text
                        echange.rouge.Text = plateau.redj3.Text
                        echange.vert.Text = plateau.greenj3.Text
                        echange.bleu.Text = plateau.bluej3.Text
                        If assetsj3(0) = 0 Then echange.jaune.Enabled = False
                    ' Player 4 is always last in seat order, so the receiver is player 1 with no
                    ' player-count check.
                    Case 4
                        assetsj4(0) = assetsj4(0) - 1
                        assetsj1(0) = assetsj1(0) + 1
                        refreshassets()
                        echange.jaune.Text = plateau.yellowj4.Text
                        echange.rouge.Text = plateau.redj4.Text
                        echange.vert.Text = plateau.greenj4.Text
                        echange.bleu.Text = plateau.bluej4.Text
                        If assetsj4(0) = 0 Then echange.jaune.Enabled = False
                End Select
            ' In mode 3 the seller is the player after tour, not tour itself, using the same
            ' wrap-around as giving. For example, tour = 4 sells player 1's share.
            Case 3 'sell
                Select Case tour
                    Case 1
                        assetsj2(0) = assetsj2(0) - 1
                        stockjaune = stockjaune + 1
                        ' The seller receives the share's value less one, and the share goes back
                        ' into stockjaune. For example, with valuejaune = 5, moneyj2 rises by 4
                        ' and stockjaune rises by 1.
                        moneyj2 = moneyj2 + valuejaune - 1
                        refreshassets()
                        ' The sell modes leave the button captions unchanged; only each button's
                        ' enabled state follows the seller's count.
                        If assetsj2(0) = 0 Then echange.jaune.Enabled = False
                    Case 2
                        ' This branch picks the player after player 2, which is player 1 when
                        ' there are only two players.
                        If nbjoueurs > 2 Then
                            assetsj3(0) = assetsj3(0) - 1
                            stockjaune = stockjaune + 1
                            moneyj3 = moneyj3 + valuejaune - 1
                            refreshassets()
                            If assetsj3(0) = 0 Then echange.jaune.Enabled = False
                        Else
                            assetsj1(0) = assetsj1(0) - 1
                            stockjaune = stockjaune + 1
                            moneyj1 = moneyj1 + valuejaune - 1
                            refreshassets()
                            If assetsj1(0) = 0 Then echange.jaune.Enabled = False
                        End If
                    Case 3
                        If nbjoueurs > 3 Then
                            assetsj4(0) = assetsj4(0) - 1
                            stockjaune = stockjaune + 1
                            moneyj4 = moneyj4 + valuejaune - 1
                            refreshassets()
                            If assetsj4(0) = 0 Then echange.jaune.Enabled = False
                        Else
                            assetsj1(0) = assetsj1(0) - 1
                            stockjaune = stockjaune + 1
                            moneyj1 = moneyj1 + valuejaune - 1
                            refreshassets()
                            If assetsj1(0) = 0 Then echange.jaune.Enabled = False
                        End If
                    Case 4
                        assetsj1(0) = assetsj1(0) - 1
                        stockjaune = stockjaune + 1
                        moneyj1 = moneyj1 + valuejaune - 1
                        refreshassets()
                        If assetsj1(0) = 0 Then echange.jaune.Enabled = False
                End Select
            ' Mode 10 sells from the current player tour directly, with no wrap-around to another
            ' player.
            Case 10 'sell
                Select Case tour
                    Case 1
                        assetsj1(0) = assetsj1(0) - 1
                        stockjaune = stockjaune + 1
                        moneyj1 = moneyj1 + valuejaune - 1
                        refreshassets()
                        If assetsj1(0) = 0 Then echange.jaune.Enabled = False
                    Case 2
                        assetsj2(0) = assetsj2(0) - 1
                        stockjaune = stockjaune + 1
                        moneyj2 = moneyj2 + valuejaune - 1
                        refreshassets()
                        If assetsj2(0) = 0 Then echange.jaune.Enabled = False
                    Case 3
                        assetsj3(0) = assetsj3(0) - 1
                        stockjaune = stockjaune + 1
                        moneyj3 = moneyj3 + valuejaune - 1
                        refreshassets()
                        If assetsj3(0) = 0 Then echange.jaune.Enabled = False
                    Case 4
                        assetsj4(0) = assetsj4(0) - 1
                        stockjaune = stockjaune + 1
                        moneyj4 = moneyj4 + valuejaune - 1
                        refreshassets()
                        If assetsj4(0) = 0 Then echange.jaune.Enabled = False
                End Select
        End Select
        ' sold counts the clicks still expected. For example, with sold = 2 the dialog allows two
        ' clicks, and the second brings sold to 0. At that point deactivate(False) runs and the
        ' dialog closes. Both statements after Then belong to the If, because a single-line If
        ' covers everything on the colon-separated line.
        sold = sold - 1
        If sold = 0 Then deactivate(False) : echange.Close()
    End Sub
    ''' <summary>
    ''' Follows the same flow as echangejaune but for green, using slot 1 of the asset arrays
    ''' together with stockvert and valuevert. A change to the turn or wrap-around rules in one
    ''' handler needs the same change in the other to keep the colours consistent.
    ''' </summary>
    Public Sub echangevert(ByVal x As Integer)
        Select Case x
            Case 1 'give
                ' Giving moves one green share from tour to the next player, following the same
                ' nbjoueurs wrap-around as yellow.
                Select Case tour
                    Case 1
                        assetsj1(1) = assetsj1(1) - 1
                        assetsj2(1) = assetsj2(1) + 1
                        refreshassets()
                        echange.jaune.Text = plateau.yellowj1.Text
                        echange.rouge.Text = plateau.redj1.Text
                        echange.vert.Text = plateau.greenj1.Text
                        echange.bleu.Text = plateau.bluej1.Text
                        ' As for yellow, the green button is disabled once the giver has no green
                        ' shares left.
                        If assetsj1(1) = 0 Then echange.vert.Enabled = False
                    Case 2
                        assetsj2(1) = assetsj2(1) - 1
                        ' With two players, the green share goes from player 2 back to player 1.
                        If nbjoueurs > 2 Then
                            assetsj3(1) = assetsj3(1) + 1
                            refreshassets()
                        Else
                            assetsj1(1) = assetsj1(1) + 1
                            refreshassets()
                        End If
                        echange.jaune.Text = plateau.yellowj2.Text
                        echange.rouge.Text = plateau.redj2.Text
                        echange.vert.Text = plateau.greenj2.Text
                        echange.bleu.Text = plateau.bluej2.Text
                        If assetsj2(1) = 0 Then echange.vert.Enabled = False
                    Case 3
                        assetsj3(1) = assetsj3(1) - 1
                        ' Without a fourth player, player 3's green share goes to player 1.
                        If nbjoueurs > 3 Then
                            assetsj4(1) = assetsj4(1) + 1
                            refreshassets()
                        Else
                            assetsj1(1) = assetsj1(1) + 1
                            refreshassets()
                        End If
                        echange.jaune.Text = plateau.yellowj3.Text
                        echange.rouge.Text = plateau.redj3.Text
                        echange.vert.Text = plateau.greenj3.Text
                        echange.bleu.Text = plateau.bluej3.Text
                        If assetsj3(1) = 0 Then echange.vert.Enabled = False
                    Case 4
                        assetsj4(1) = assetsj4(1) - 1
                        assetsj1(1) = assetsj1(1) + 1
                        refreshassets()
                        echange.jaune.Text = plateau.yellowj4.Text
                        echange.rouge.Text = plateau.redj4.Text
                        echange.vert.Text = plateau.greenj4.Text
                        echange.bleu.Text = plateau.bluej4.Text
                        If assetsj4(1) = 0 Then echange.vert.Enabled = False
                End Select
            ' The seller is again the next player after tour, and each sale returns one share to
            ' stockvert.
            Case 3 'sell
                Select Case tour
                    Case 1
                        assetsj2(1) = assetsj2(1) - 1
                        stockvert = stockvert + 1
                        ' The sale pays the share's value minus one. For example, with valuevert =
                        ' 3, moneyj2 gains 2.
                        moneyj2 = moneyj2 + valuevert - 1
                        refreshassets()
                        If assetsj2(1) = 0 Then echange.vert.Enabled = False
                    Case 2
                        If nbjoueurs > 2 Then
                            assetsj3(1) = assetsj3(1) - 1
                            stockvert = stockvert + 1
                            moneyj3 = moneyj3 + valuevert - 1
                            refreshassets()
                            If assetsj3(1) = 0 Then echange.vert.Enabled = False
                        Else
                            assetsj1(1) = assetsj1(1) - 1
                            stockvert = stockvert + 1
                            moneyj1 = moneyj1 + valuevert - 1
                            refreshassets()
                            If assetsj1(1) = 0 Then echange.vert.Enabled = False
                        End If
                    Case 3
                        ' When there is no player 4, the player after player 3 is player 1, who
                        ' sells instead.
                        If nbjoueurs > 3 Then
                            assetsj4(1) = assetsj4(1) - 1
                            stockvert = stockvert + 1
                            moneyj4 = moneyj4 + valuevert - 1
                            refreshassets()
                            If assetsj4(1) = 0 Then echange.vert.Enabled = False
                        Else
                            assetsj1(1) = assetsj1(1) - 1
                            stockvert = stockvert + 1
                            moneyj1 = moneyj1 + valuevert - 1
                            refreshassets()
                            If assetsj1(1) = 0 Then echange.vert.Enabled = False
                        End If
                    Case 4
                        assetsj1(1) = assetsj1(1) - 1
                        stockvert = stockvert + 1
                        moneyj1 = moneyj1 + valuevert - 1
                        refreshassets()
                        If assetsj1(1) = 0 Then echange.vert.Enabled = False
                End Select
            ' Mode 10 sells the current player's own green share, again paying valuevert minus
            ' one.
            Case 10 'sell
                Select Case tour
                    Case 1
                        assetsj1(1) = assetsj1(1) - 1
                        stockvert = stockvert + 1
                        moneyj1 = moneyj1 + valuevert - 1
                        refreshassets()
                        If assetsj1(1) = 0 Then echange.vert.Enabled = False
                    Case 2
                        assetsj2(1) = assetsj2(1) - 1
                        stockvert = stockvert + 1
                        moneyj2 = moneyj2 + valuevert - 1
                        refreshassets()
                        If assetsj2(1) = 0 Then echange.vert.Enabled = False
                    Case 3
                        assetsj3(1) = assetsj3(1) - 1
                        stockvert = stockvert + 1
                        moneyj3 = moneyj3 + valuevert - 1
                        refreshassets()
                        If assetsj3(1) = 0 Then echange.vert.Enabled = False
                    Case 4
                        assetsj4(1) = assetsj4(1) - 1
                        stockvert = stockvert + 1
                        moneyj4 = moneyj4 + valuevert - 1
                        refreshassets()
                        If assetsj4(1) = 0 Then echange.vert.Enabled = False
                End Select
        End Select
        ' The sold counter is shared with the yellow handler, so clicks on either colour count
        ' towards closing the dialog.
        sold = sold - 1
        If sold = 0 Then deactivate(False) : echange.Close()
    End Sub
End Module
