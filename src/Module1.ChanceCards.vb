' Card effects for the current player, acting only on module-level state: four values named jaune,
' vert, bleu and rouge, four matching stock counters, and the holdings arrays assetsj1 to
' assetsj4, whose indexes 0 to 3 follow that same jaune, vert, bleu, rouge order. tour picks whose
' holdings change, with 1 to 4 meaning assetsj1 to assetsj4. Money goes up only in selleverything;
' elsewhere shares move between a player and the stock counters or between two players. Each
' routine ends the same way: it calls refreshvalues or refreshassets, sets readytoclose to True,
' and only then closes its chance form.
Partial Module Module1

    ''' <summary>
    ''' Takes 10 from the named value and gives it all back to the other three, so the sum of the
    ''' four values never changes. For example, "jaune" with jaune=20 and the others at 10 gives
    ''' jaune=10, two others at 13 and one at 14. If x is none of the four names, no value changes,
    ''' but the refresh and close still run.
    ''' </summary>
    Sub valueminusten(ByVal x As String)
        Select Case x
            Case "jaune"
                valuejaune = valuejaune - 10
                valuevert = valuevert + 3
                valuebleu = valuebleu + 3
                valuerouge = valuerouge + 3
                ' Rnd() returns a value in [0,1), so Int(Rnd()*3) is 0, 1 or 2 with equal chance.
                ' That makes exactly one of the three other values get the tenth point: 3+3+3+1
                ' gives back the 10 taken.
                Select Case Int(Rnd() * 3)
                    Case 0
                        valuevert = valuevert + 1
                    Case 1
                        valuebleu = valuebleu + 1
                    Case 2
                        valuerouge = valuerouge + 1
                End Select
            Case "vert"
                valuevert = valuevert - 10
                valuejaune = valuejaune + 3
                valuebleu = valuebleu + 3
                valuerouge = valuerouge + 3
                Select Case Int(Rnd() * 3)
                    Case 0
                        valuejaune = valuejaune + 1
                    Case 1
                        valuebleu = valuebleu + 1
                    Case 2
                        valuerouge = valuerouge + 1
                End Select
            Case "bleu"
                valuebleu = valuebleu - 10
                valuevert = valuevert + 3
                valuejaune = valuejaune + 3
                valuerouge = valuerouge + 3
                Select Case Int(Rnd() * 3)
                    Case 0
                        valuevert = valuevert + 1
                    Case 1
                        valuejaune = valuejaune + 1
                    Case 2
                        valuerouge = valuerouge + 1
                End Select
            Case "rouge"
                valuerouge = valuerouge - 10
                valuevert = valuevert + 3
                valuebleu = valuebleu + 3
                valuejaune = valuejaune + 3
                Select Case Int(Rnd() * 3)
                    Case 0
                        valuevert = valuevert + 1
                    Case 1
                        valuebleu = valuebleu + 1
                    Case 2
                        valuejaune = valuejaune + 1

                End Select
        End Select
        ' The refresh comes after all four values are set, so it only ever sees a finished update.
        refreshvalues()
        ' readytoclose is already True when chance2.Close starts.
        readytoclose = True
        chance2.Close()
    End Sub

    ''' <summary>
    ''' Sells all four holdings of the player selected by tour. Each share pays its current value
    ''' minus one, every share goes back to its stock counter, and the holdings are cleared. If tour
    ''' is outside 1 to 4, nothing changes, but the refresh and both closes still run.
    ''' </summary>
    Sub selleverything()
        Select Case tour
            Case 1
                ' Example: assetsj1(0)=5 and valuejaune=12 adds 5*(12-1)=55 to moneyj1. A value of
                ' 1 pays nothing, and a value below 1 takes money away.
                moneyj1 = moneyj1 + assetsj1(0) * (valuejaune - 1)
                moneyj1 = moneyj1 + assetsj1(1) * (valuevert - 1)
                moneyj1 = moneyj1 + assetsj1(2) * (valuebleu - 1)
                moneyj1 = moneyj1 + assetsj1(3) * (valuerouge - 1)
                ' Shares go back to the stock counters before the holdings are zeroed. Doing it
                ' the other way round would return nothing.
                stockjaune = stockjaune + assetsj1(0)
                stockvert = stockvert + assetsj1(1)
                stockbleu = stockbleu + assetsj1(2)
                stockrouge = stockrouge + assetsj1(3)
                assetsj1(0) = 0
                assetsj1(1) = 0
                assetsj1(2) = 0
                assetsj1(3) = 0
            Case 2
                moneyj2 = moneyj2 + assetsj2(0) * (valuejaune - 1)
                moneyj2 = moneyj2 + assetsj2(1) * (valuevert - 1)
                moneyj2 = moneyj2 + assetsj2(2) * (valuebleu - 1)
                moneyj2 = moneyj2 + assetsj2(3) * (valuerouge - 1)
                stockjaune = stockjaune + assetsj2(0)
                stockvert = stockvert + assetsj2(1)
                stockbleu = stockbleu + assetsj2(2)
                stockrouge = stockrouge + assetsj2(3)
                assetsj2(0) = 0
                assetsj2(1) = 0
                assetsj2(2) = 0
                assetsj2(3) = 0
            Case 3
                moneyj3 = moneyj3 + assetsj3(0) * (valuejaune - 1)
                moneyj3 = moneyj3 + assetsj3(1) * (valuevert - 1)
                moneyj3 = moneyj3 + assetsj3(2) * (valuebleu - 1)
                moneyj3 = moneyj3 + assetsj3(3) * (valuerouge - 1)
                stockjaune = stockjaune + assetsj3(0)
                stockvert = stockvert + assetsj3(1)
                stockbleu = stockbleu + assetsj3(2)
                stockrouge = stockrouge + assetsj3(3)
                assetsj3(0) = 0
                assetsj3(1) = 0
                assetsj3(2) = 0
                assetsj3(3) = 0
            Case 4
                moneyj4 = moneyj4 + assetsj4(0) * (valuejaune - 1)
                moneyj4 = moneyj4 + assetsj4(1) * (valuevert - 1)
                moneyj4 = moneyj4 + assetsj4(2) * (valuebleu - 1)
                moneyj4 = moneyj4 + assetsj4(3) * (valuerouge - 1)
                stockjaune = stockjaune + assetsj4(0)
                stockvert = stockvert + assetsj4(1)
                stockbleu = stockbleu + assetsj4(2)
                stockrouge = stockrouge + assetsj4(3)
                assetsj4(0) = 0
                assetsj4(1) = 0
                assetsj4(2) = 0
                assetsj4(3) = 0
        End Select
        refreshassets()
        readytoclose = True

        ' chance3 and chance5 are both closed here, since this routine ends either of them.
        chance3.Close()
        chance5.Close()
    End Sub

    ''' <summary>
    ''' Takes away the current player's whole holding at index worstshare and puts it back into the
    ''' matching stock counter, with no payment. worstshare is read but not changed here, so it must
    ''' be 0 to 3. Any other value matches no Case, and assetsj(worstshare)=0 then throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Sub sellworst()
        Select Case tour
            Case 1
                ' The Select picks the stock counter for worstshare. The shared assignment after
                ' it clears the same index.
                Select Case worstshare
                    Case 0
                        stockjaune = stockjaune + assetsj1(0)
                    Case 1
                        stockvert = stockvert + assetsj1(1)
                    Case 2
                        stockbleu = stockbleu + assetsj1(2)
                    Case 3
                        stockrouge = stockrouge + assetsj1(3)
                End Select
                assetsj1(worstshare) = 0

            Case 2
                Select Case worstshare
                    Case 0
                        stockjaune = stockjaune + assetsj2(0)
                    Case 1
                        stockvert = stockvert + assetsj2(1)
                    Case 2
                        stockbleu = stockbleu + assetsj2(2)
                    Case 3
                        stockrouge = stockrouge + assetsj2(3)
                End Select
                assetsj2(worstshare) = 0

            Case 3
                Select Case worstshare
                    Case 0
                        stockjaune = stockjaune + assetsj3(0)
                    Case 1
                        stockvert = stockvert + assetsj3(1)
                    Case 2
                        stockbleu = stockbleu + assetsj3(2)
                    Case 3
                        stockrouge = stockrouge + assetsj3(3)
                End Select
                assetsj3(worstshare) = 0


            Case 4
                Select Case worstshare
                    Case 0
                        stockjaune = stockjaune + assetsj4(0)
                    Case 1
                        stockvert = stockvert + assetsj4(1)
                    Case 2
                        stockbleu = stockbleu + assetsj4(2)
                    Case 3
                        stockrouge = stockrouge + assetsj4(3)
                End Select
                assetsj4(worstshare) = 0

        End Select
        refreshassets()
        readytoclose = True
        chance4.Close()
    End Sub

    ''' <summary>
    ''' Swaps all four holdings between the current player and one partner, so the total held for
    ''' each share stays the same. The partner is the next player, wrapping back to player 1. For
    ''' example, with nbjoueurs=3 and tour=3 the partner is player 1, and with four players it is
    ''' player 4.
    ''' </summary>
    Sub exchangeshares()
        ' z holds one entry while the two arrays trade that index, so neither value is lost.
        Dim z As Integer
        Select Case tour
            Case 1
                z = assetsj1(0)
                assetsj1(0) = assetsj2(0)
                assetsj2(0) = z
                z = assetsj1(1)
                assetsj1(1) = assetsj2(1)
                assetsj2(1) = z
                z = assetsj1(2)
                assetsj1(2) = assetsj2(2)
                assetsj2(2) = z
                z = assetsj1(3)
                assetsj1(3) = assetsj2(3)
                assetsj2(3) = z
            Case 2
                ' With fewer than three players, player 3 is not in the game, so player 2 swaps
                ' with player 1. In a two-player game, tour 1 and tour 2 therefore trade the same
                ' pair.
                If nbjoueurs >= 3 Then
                    z = assetsj2(0)
                    assetsj2(0) = assetsj3(0)
                    assetsj3(0) = z
                    z = assetsj2(1)
                    assetsj2(1) = assetsj3(1)
                    assetsj3(1) = z
                    z = assetsj2(2)
                    assetsj2(2) = assetsj3(2)
                    assetsj3(2) = z
                    z = assetsj2(3)
                    assetsj2(3) = assetsj3(3)
                    assetsj3(3) = z
                Else
                    z = assetsj1(0)
                    assetsj1(0) = assetsj2(0)
                    assetsj2(0) = z
                    z = assetsj1(1)
                    assetsj1(1) = assetsj2(1)
                    assetsj2(1) = z
                    z = assetsj1(2)
                    assetsj1(2) = assetsj2(2)
                    assetsj2(2) = z
                    z = assetsj1(3)
                    assetsj1(3) = assetsj2(3)
                    assetsj2(3) = z
                End If
            Case 3

                ' With fewer than four players, player 3 is last and swaps with player 1.
                If nbjoueurs >= 4 Then
                    z = assetsj4(0)
                    assetsj4(0) = assetsj3(0)
                    assetsj3(0) = z
                    z = assetsj4(1)
                    assetsj4(1) = assetsj3(1)
                    assetsj3(1) = z
                    z = assetsj4(2)
                    assetsj4(2) = assetsj3(2)
                    assetsj3(2) = z
                    z = assetsj4(3)
                    assetsj4(3) = assetsj3(3)
                    assetsj3(3) = z
                Else
                    z = assetsj1(0)
                    assetsj1(0) = assetsj3(0)
                    assetsj3(0) = z
                    z = assetsj1(1)
                    assetsj1(1) = assetsj3(1)
                    assetsj3(1) = z
                    z = assetsj1(2)
                    assetsj1(2) = assetsj3(2)
                    assetsj3(2) = z
                    z = assetsj1(3)
                    assetsj1(3) = assetsj3(3)
                    assetsj3(3) = z
                End If

            ' Player 4 only plays when there are four players, so its swap always goes to player 1
            ' without checking nbjoueurs.
            Case 4
                z = assetsj1(0)
                assetsj1(0) = assetsj4(0)
                assetsj4(0) = z
                z = assetsj1(1)
                assetsj1(1) = assetsj4(1)
                assetsj4(1) = z
                z = assetsj1(2)
                assetsj1(2) = assetsj4(2)
                assetsj4(2) = z
                z = assetsj1(3)
                assetsj1(3) = assetsj4(3)
                assetsj4(3) = z

        End Select
        refreshassets()
        readytoclose = True
        chance6.Close()
    End Sub
    ''' <summary>
    ''' Moves the current player's whole worstshare holding to another player, who keeps their own
    ''' shares of it too. The stock counters and money are not touched. x counts the other players
    ''' in number order, skipping the current one: with tour=3, x=1 gives to player 1, x=2 to player
    ''' 2 and x=3 to player 4. An x outside 1 to 3 moves nothing.
    ''' </summary>
    Sub giveworst(ByVal x As Integer)
        Select Case x
            Case 1

                Select Case tour
                    Case 1
                        ' The receiver is added to before the giver is zeroed. Reversing the two
                        ' lines would pass on 0 shares.
                        assetsj2(worstshare) = assetsj2(worstshare) + assetsj1(worstshare)
                        assetsj1(worstshare) = 0
                    Case 2
                        assetsj1(worstshare) = assetsj1(worstshare) + assetsj2(worstshare)
                        assetsj2(worstshare) = 0
                    Case 3
                        assetsj1(worstshare) = assetsj1(worstshare) + assetsj3(worstshare)
                        assetsj3(worstshare) = 0
                    Case 4
                        assetsj1(worstshare) = assetsj1(worstshare) + assetsj4(worstshare)
                        assetsj4(worstshare) = 0
                End Select
            Case 2
                Select Case tour
                    Case 1
                        assetsj3(worstshare) = assetsj3(worstshare) + assetsj1(worstshare)
                        assetsj1(worstshare) = 0
                    Case 2
                        assetsj3(worstshare) = assetsj3(worstshare) + assetsj2(worstshare)
                        assetsj2(worstshare) = 0
                    Case 3
                        assetsj2(worstshare) = assetsj2(worstshare) + assetsj3(worstshare)
                        assetsj3(worstshare) = 0
                    Case 4
                        assetsj2(worstshare) = assetsj2(worstshare) + assetsj4(worstshare)
                        assetsj4(worstshare) = 0
                End Select
            Case 3
                Select Case tour
                    Case 1
                        assetsj4(worstshare) = assetsj4(worstshare) + assetsj1(worstshare)
                        assetsj1(worstshare) = 0
                    Case 2
                        assetsj4(worstshare) = assetsj4(worstshare) + assetsj2(worstshare)
                        assetsj2(worstshare) = 0
                    Case 3
                        assetsj4(worstshare) = assetsj4(worstshare) + assetsj3(worstshare)
                        assetsj3(worstshare) = 0
                    Case 4
                        assetsj3(worstshare) = assetsj3(worstshare) + assetsj4(worstshare)
                        assetsj4(worstshare) = 0
                End Select
        End Select
        refreshassets()
        readytoclose = True
        chance7.Close()
    End Sub
    ''' <summary>
    ''' Works like sellworst but uses the index in bestshare. The current player loses that whole
    ''' holding back to its stock counter without being paid. bestshare must be 0 to 3 for the same
    ''' reason as worstshare.
    ''' </summary>
    Sub losebest()
        Select Case tour
            Case 1
                Select Case bestshare
                    Case 0
                        stockjaune = stockjaune + assetsj1(0)
                    Case 1
                        stockvert = stockvert + assetsj1(1)
                    Case 2
                        stockbleu = stockbleu + assetsj1(2)
                    Case 3
                        stockrouge = stockrouge + assetsj1(3)
                End Select
                ' This line clears the same index whose shares were just put back in stock, so
                ' stock plus holdings stays constant for that share.
                assetsj1(bestshare) = 0

            Case 2
                Select Case bestshare
                    Case 0
                        stockjaune = stockjaune + assetsj2(0)
                    Case 1
                        stockvert = stockvert + assetsj2(1)
                    Case 2
                        stockbleu = stockbleu + assetsj2(2)
                    Case 3
                        stockrouge = stockrouge + assetsj2(3)
                End Select
                assetsj2(bestshare) = 0

            Case 3
                Select Case bestshare
                    Case 0
                        stockjaune = stockjaune + assetsj3(0)
                    Case 1
                        stockvert = stockvert + assetsj3(1)
                    Case 2
                        stockbleu = stockbleu + assetsj3(2)
                    Case 3
                        stockrouge = stockrouge + assetsj3(3)
                End Select
                assetsj3(bestshare) = 0


            Case 4
                Select Case bestshare
                    Case 0
                        stockjaune = stockjaune + assetsj4(0)
                    Case 1
                        stockvert = stockvert + assetsj4(1)
                    Case 2
                        stockbleu = stockbleu + assetsj4(2)
                    Case 3
                        stockrouge = stockrouge + assetsj4(3)
                End Select
                assetsj4(bestshare) = 0

        End Select

        ' The refresh runs after the holding is cleared, and closing chance8 comes last, as in the
        ' other routines.
        refreshassets()
        readytoclose = True
        chance8.Close()
    End Sub

End Module
