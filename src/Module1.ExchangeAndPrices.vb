' Handles unit transfers between players and the bank stock, and rewrites the four colour prices,
' all through shared module state. That state includes the per-player asset arrays, the money
' totals, the stock counters, the prices valuejaune, valuevert, valuebleu and valuerouge, and the
' echange, invert, chance1 and plateau forms. echangebleu and echangerouge move one unit per call
' and count it against the shared sold counter, closing the exchange form when that counter
' reaches zero. invertcase and doublevalue change prices, then call refreshvalues, set
' readytoclose and close the form that triggered them. After each change to assets the code calls
' refreshassets, before the exchange form copies any counts.
Partial Module Module1

    ''' <summary>
    ''' x selects the mode: 1 is a gift between players, 3 is a sale by the next player to the
    ''' stock, and 10 is a sale by the current player to the stock. Any other x changes no counts
    ''' but still takes one off sold. tour is the current player, 1 to 4.
    ''' </summary>
    Public Sub echangebleu(ByVal x As Integer)

        Select Case x
                'obtenir un bleu
            Case 1
                ' In mode 1 the current player loses one blue and the player after them gains it.
                ' No money moves.
                Select Case tour
                    Case 1
                        ' Index 2 of every assetsjN array is the blue count in this method;
                        ' echangerouge uses index 3 for red.
                        assetsj1(2) -= 1
                        assetsj2(2) += 1
                        refreshassets()
                        ' The exchange form's four labels take the current player's board texts
                        ' after refreshassets has run, not before.
                        echange.jaune.Text = plateau.yellowj1.Text
                        echange.rouge.Text = plateau.redj1.Text
                        echange.vert.Text = plateau.greenj1.Text
                        echange.bleu.Text = plateau.bluej1.Text
                        ' The test is "= 0", so the blue control is disabled only on the step
                        ' where the giver's count lands exactly on zero.
                        If assetsj1(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                    Case 2
                        assetsj2(2) -= 1
                        ' With exactly two players, player 2's successor is player 1, so the blue
                        ' wraps back to player 1.
                        If nbjoueurs > 2 Then
                            assetsj3(2) += 1
                            refreshassets()
                        Else
                            assetsj1(2) += 1
                            refreshassets()
                        End If
                        echange.jaune.Text = plateau.yellowj2.Text
                        echange.rouge.Text = plateau.redj2.Text
                        echange.vert.Text = plateau.greenj2.Text
                        echange.bleu.Text = plateau.bluej2.Text
                        If assetsj2(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                    Case 3
                        assetsj3(2) -= 1
                        ' Same wrap rule: with three players, player 3 passes to player 1.
                        If nbjoueurs > 3 Then
                            assetsj4(2) += 1
                            refreshassets()
                        Else
                            assetsj1(2) += 1
                            refreshassets()
                        End If
                        echange.jaune.Text = plateau.yellowj3.Text
                        echange.rouge.Text = plateau.redj3.Text
                        echange.vert.Text = plateau.greenj3.Text
                        echange.bleu.Text = plateau.bluej3.Text
                        If assetsj3(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                    Case 4
                        ' Player 4 has no player-count check; its successor is always player 1.
                        assetsj4(2) -= 1
                        assetsj1(2) += 1
                        refreshassets()
                        echange.jaune.Text = plateau.yellowj4.Text
                        echange.rouge.Text = plateau.redj4.Text
                        echange.vert.Text = plateau.greenj4.Text
                        echange.bleu.Text = plateau.bluej4.Text
                        If assetsj4(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                End Select
                'céder un bleu
            Case 3
                ' In mode 3 the player after tour gives one blue to stockbleu and receives
                ' valuebleu - 1. For example, valuebleu 5 pays 4, and valuebleu 1 pays 0. The
                ' exchange labels are not recopied in this mode.
                Select Case tour
                    Case 1
                        assetsj2(2) -= 1
                        stockbleu += 1
                        moneyj2 = moneyj2 + valuebleu - 1
                        refreshassets()
                        If assetsj2(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                    Case 2
                        ' The seller is chosen by the same wrap rule as in mode 1, falling back to
                        ' player 1 when tour is the last seat.
                        If nbjoueurs > 2 Then
                            assetsj3(2) -= 1
                            stockbleu += 1
                            moneyj3 = moneyj3 + valuebleu - 1
                            refreshassets()
                            If assetsj3(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                        Else
                            assetsj1(2) -= 1
                            stockbleu += 1
                            moneyj1 = moneyj1 + valuebleu - 1
                            refreshassets()
                            If assetsj1(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                        End If
                    Case 3
                        If nbjoueurs > 3 Then
                            assetsj4(2) -= 1
                            stockbleu += 1
                            moneyj4 = moneyj4 + valuebleu - 1
                            refreshassets()
                            If assetsj4(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                        Else
                            assetsj1(2) -= 1
                            stockbleu += 1
                            moneyj1 = moneyj1 + valuebleu - 1
                            refreshassets()
                            If assetsj1(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                        End If
                    Case 4
                        ' When tour is 4, the seller is player 1 with no check on nbjoueurs.
                        assetsj1(2) -= 1
                        stockbleu += 1
                        moneyj1 = moneyj1 + valuebleu - 1
                        refreshassets()
                        If assetsj1(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                End Select
                'Intégré tous les joueurs en meme temps (pour la liquidation)
            Case 10
                ' In mode 10 the current player sells their own blue to the stock at the same
                ' valuebleu - 1 price. This is the mode the liquidation path uses.
                Select Case tour
                    Case 1
                        assetsj1(2) -= 1
                        stockbleu += 1
                        moneyj1 = moneyj1 + valuebleu - 1
                        refreshassets()
                        If assetsj1(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                    Case 2
                        assetsj2(2) -= 1
                        stockbleu += 1
                        moneyj2 = moneyj2 + valuebleu - 1
                        refreshassets()
                        If assetsj2(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                    Case 3
                        assetsj3(2) -= 1
                        stockbleu += 1
                        moneyj3 = moneyj3 + valuebleu - 1
                        refreshassets()
                        If assetsj3(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                    Case 4
                        assetsj4(2) -= 1
                        stockbleu += 1
                        moneyj4 = moneyj4 + valuebleu - 1
                        refreshassets()
                        If assetsj4(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                End Select
        End Select
        ' Each call costs one from sold, whatever x is. The form closes only when sold becomes
        ' exactly 0; for example, sold 3 closes after the third call. deactivate(False) runs
        ' before the form closes.
        sold -= 1
        If sold = 0 Then
            deactivate(False)
            echange.Close()
        End If
    End Sub
    ''' <summary>
    ''' Follows the same three modes and wrap rules as echangebleu, but on index 3 with stockrouge,
    ''' valuerouge and the red control. The sold counter is shared, so blue and red units in one
    ''' session both count toward closing.
    ''' </summary>
    Public Sub echangerouge(ByVal x As Integer)
        Select Case x
                'obtenir un rouge
            Case 1
                ' In mode 1 the current player hands one red to the next player, and the exchange
                ' labels are refreshed from the giver's board texts.
                Select Case tour
                    Case 1
                        assetsj1(3) -= 1
                        assetsj2(3) += 1
                        refreshassets()
                        echange.jaune.Text = plateau.yellowj1.Text
                        echange.rouge.Text = plateau.redj1.Text
                        echange.vert.Text = plateau.greenj1.Text
                        echange.bleu.Text = plateau.bluej1.Text
                        If assetsj1(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    Case 2
                        assetsj2(3) -= 1
                        ' With two players, player 2's red goes back to player 1.
                        If nbjoueurs > 2 Then
                            assetsj3(3) += 1
                            refreshassets()
                        Else
                            assetsj1(3) += 1
                            refreshassets()
                        End If
                        echange.jaune.Text = plateau.yellowj2.Text
                        echange.rouge.Text = plateau.redj2.Text
                        echange.vert.Text = plateau.greenj2.Text
                        echange.bleu.Text = plateau.bluej2.Text
                        If assetsj2(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    Case 3
                        assetsj3(3) -= 1
                        If nbjoueurs > 3 Then
                            assetsj4(3) += 1
                            refreshassets()
                        Else
                            assetsj1(3) += 1
                            refreshassets()
                        End If
                        echange.jaune.Text = plateau.yellowj3.Text
                        echange.rouge.Text = plateau.redj3.Text
                        echange.vert.Text = plateau.greenj3.Text
                        echange.bleu.Text = plateau.bluej3.Text
                        If assetsj3(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    Case 4
                        ' Player 4 always passes to player 1.
                        assetsj4(3) -= 1
                        assetsj1(3) += 1
                        refreshassets()
                        echange.jaune.Text = plateau.yellowj4.Text
                        echange.rouge.Text = plateau.redj4.Text
                        echange.vert.Text = plateau.greenj4.Text
                        echange.bleu.Text = plateau.bluej4.Text
                        If assetsj4(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                End Select
                'céder un rouge
            Case 3
                ' In mode 3 the player after tour sells a red to stockrouge for valuerouge - 1.
                ' For example, valuerouge 3 pays 2.
                Select Case tour
                    Case 1
                        assetsj2(3) -= 1
                        stockrouge += 1
                        moneyj2 = moneyj2 + valuerouge - 1
                        refreshassets()
                        If assetsj2(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    Case 2
                        ' If tour is the last seat, the seller wraps to player 1.
                        If nbjoueurs > 2 Then
                            assetsj3(3) -= 1
                            stockrouge += 1
                            moneyj3 = moneyj3 + valuerouge - 1
                            refreshassets()
                            If assetsj3(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        Else
                            assetsj1(3) -= 1
                            stockrouge += 1
                            moneyj1 = moneyj1 + valuerouge - 1
                            refreshassets()
                            If assetsj1(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        End If
                    Case 3
                        If nbjoueurs > 3 Then
                            assetsj4(3) -= 1
                            stockrouge += 1
                            moneyj4 = moneyj4 + valuerouge - 1
                            refreshassets()
                            If assetsj4(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        Else
                            assetsj1(3) -= 1
                            stockrouge += 1
                            moneyj1 = moneyj1 + valuerouge - 1
                            refreshassets()
                            If assetsj1(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        End If
                    Case 4
                        assetsj1(3) -= 1
                        stockrouge += 1
                        moneyj1 = moneyj1 + valuerouge - 1
                        refreshassets()
                        If assetsj1(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                End Select
                'Intégrer tous les joueurs (pour la liquidation)
            Case 10
                ' In mode 10 the current player sells their own red to the stock, as in
                ' liquidation.
                Select Case tour
                    Case 1
                        assetsj1(3) -= 1
                        stockrouge += 1
                        moneyj1 = moneyj1 + valuerouge - 1
                        refreshassets()
                        If assetsj1(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    Case 2
                        assetsj2(3) -= 1
                        stockrouge += 1
                        moneyj2 = moneyj2 + valuerouge - 1
                        refreshassets()
                        If assetsj2(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    Case 3
                        assetsj3(3) -= 1
                        stockrouge += 1
                        moneyj3 = moneyj3 + valuerouge - 1
                        refreshassets()
                        If assetsj3(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    Case 4
                        assetsj4(3) -= 1
                        stockrouge += 1
                        moneyj4 = moneyj4 + valuerouge - 1
                        refreshassets()
                        If assetsj4(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                End Select
        End Select
        ' Closing follows the same rule as in echangebleu: it happens only when sold reaches
        ' exactly 0.
        sold -= 1
        If sold = 0 Then
            deactivate(False)
            echange.Close()
        End If
    End Sub
    ''' <summary>
    ''' Swaps the price of colour x with the price of each other colour whose "1" control on the
    ''' invert form is visible. The checks run in a fixed order and each swap reads x's price as
    ''' left by the one before, so two or more visible controls rotate prices rather than exchanging
    ''' pairs.
    ''' </summary>
    Public Sub invertcase(ByVal x As String)
        ' The temporary is Single, like the prices, so a swapped price keeps its fractional part.
        Dim a As Single
        With invert
            ' A string other than the four colour names swaps nothing, but the form is still
            ' closed below. Each case checks only the other three colours' controls.
            Select Case x
                Case "jaune"
                    ' For example, take jaune 2, rouge 5 and bleu 8, with rouge1 and bleu1
                    ' visible. The first swap gives jaune 5 and rouge 2, and the second gives
                    ' jaune 8 and bleu 5. The result is jaune 8, rouge 2, bleu 5.
                    If .rouge1.Visible Then
                        a = valuejaune
                        valuejaune = valuerouge
                        valuerouge = a
                    End If
                    If .bleu1.Visible Then
                        a = valuejaune
                        valuejaune = valuebleu
                        valuebleu = a
                    End If
                    If .vert1.Visible Then
                        a = valuejaune
                        valuejaune = valuevert
                        valuevert = a
                    End If
                Case "vert"
                    If .rouge1.Visible Then
                        a = valuevert
                        valuevert = valuerouge
                        valuerouge = a
                    End If
                    If .bleu1.Visible Then
                        a = valuevert
                        valuevert = valuebleu
                        valuebleu = a
                    End If
                    If .jaune1.Visible Then
                        a = valuevert
                        valuevert = valuejaune
                        valuejaune = a
                    End If
                Case "bleu"
                    If .rouge1.Visible Then
                        a = valuebleu
                        valuebleu = valuerouge
                        valuerouge = a
                    End If
                    If .vert1.Visible Then
                        a = valuebleu
                        valuebleu = valuevert
                        valuevert = a
                    End If
                    If .jaune1.Visible Then
                        a = valuebleu
                        valuebleu = valuejaune
                        valuejaune = a
                    End If
                Case "rouge"
                    If .jaune1.Visible Then
                        a = valuerouge
                        valuerouge = valuejaune
                        valuejaune = a
                    End If
                    If .bleu1.Visible Then
                        a = valuerouge
                        valuerouge = valuebleu
                        valuebleu = a
                    End If
                    If .vert1.Visible Then
                        a = valuerouge
                        valuerouge = valuevert
                        valuevert = a
                    End If
            End Select
            ' Prices are final before refreshvalues runs. readytoclose is already true when Close
            ' is called.
            deactivate(False)
            refreshvalues()
            readytoclose = True
            .Close()
        End With
    End Sub
    ''' <summary>
    ''' Doubles the price of colour x, or halves it when it is zero or below. The gain is then taken
    ''' from the other three colours. Their total drops by exactly the gain.
    ''' </summary>
    Public Sub doublevalue(ByVal x As String)
        ' Single, like the prices, so the gain taken from the other colours is the exact gain.
        Dim a As Single
        ' a ends up as the gain, which is never negative. A price p above 0 doubles, so a = p. A
        ' price at or below 0 halves, so a = p/2 - p = -p/2.
        Select Case x
            Case "jaune"
                a = valuejaune
                If valuejaune > 0 Then
                    valuejaune *= 2
                Else
                    ' For example, -5 becomes -2.5 (Single keeps the half), so a is 2.5. A price
                    ' of 0 stays 0, so a is 0 and no other price changes.
                    valuejaune /= 2
                End If
                a = valuejaune - a
                ' Int rounds down, so each of the other three colours loses the whole part of a/3.
                ' For a = 7, each loses 2, which makes 6 of the 7.
                valuevert -= Int(a / 3)
                valuebleu -= Int(a / 3)
                valuerouge -= Int(a / 3)
                Dim rand As Single
                ' Rnd returns a value from 0 up to but not including 1, so rand is 0, 1 or 2, and
                ' exactly one branch runs.
                rand = Int(Rnd() * 3)
                If rand = 0 Then
                    ' -a + 3*Int(a/3) is minus the remainder, so the randomly chosen colour loses
                    ' the leftover. For a = 7 it loses 1 more, making 7 in all, and the sum of the
                    ' four prices stays where it was. For a = 2.5 each Int share is 0, so the
                    ' whole 2.5 comes off this one colour.
                    valuevert = valuevert - a + 3 * Int(a / 3)
                ElseIf rand = 1 Then
                    valuebleu = valuebleu - a + 3 * Int(a / 3)
                ElseIf rand = 2 Then
                    valuerouge = valuerouge - a + 3 * Int(a / 3)
                End If
            ' Same steps as for jaune, with vert gaining and jaune, bleu and rouge sharing the
            ' loss.
            Case "vert"
                a = valuevert
                If valuevert > 0 Then
                    valuevert *= 2
                Else
                    valuevert /= 2
                End If
                a = valuevert - a
                valuejaune -= Int(a / 3)
                valuebleu -= Int(a / 3)
                valuerouge -= Int(a / 3)
                Dim rand As Single
                rand = Int(Rnd() * 3)
                If rand = 0 Then
                    valuejaune = valuejaune - a + 3 * Int(a / 3)
                ElseIf rand = 1 Then
                    valuebleu = valuebleu - a + 3 * Int(a / 3)
                ElseIf rand = 2 Then
                    valuerouge = valuerouge - a + 3 * Int(a / 3)
                End If
            ' Same steps as for jaune, with bleu gaining and jaune, vert and rouge sharing the
            ' loss.
            Case "bleu"
                a = valuebleu
                If valuebleu > 0 Then
                    valuebleu *= 2
                Else
                    valuebleu /= 2
                End If
                a = valuebleu - a
                valuejaune -= Int(a / 3)
                valuevert -= Int(a / 3)
                valuerouge -= Int(a / 3)
                Dim rand As Single
                rand = Int(Rnd() * 3)
                If rand = 0 Then
                    valuejaune = valuejaune - a + 3 * Int(a / 3)
                ElseIf rand = 1 Then
                    valuevert = valuevert - a + 3 * Int(a / 3)
                ElseIf rand = 2 Then
                    valuerouge = valuerouge - a + 3 * Int(a / 3)
                End If
            ' Same steps as for jaune, with rouge gaining and jaune, vert and bleu sharing the
            ' loss.
            Case "rouge"
                a = valuerouge
                If valuerouge > 0 Then
                    valuerouge *= 2
                Else
                    valuerouge /= 2
                End If
                a = valuerouge - a
                valuejaune -= Int(a / 3)
                valuevert -= Int(a / 3)
                valuebleu -= Int(a / 3)
                Dim rand As Single
                rand = Int(Rnd() * 3)
                If rand = 0 Then
                    valuejaune = valuejaune - a + 3 * Int(a / 3)
                ElseIf rand = 1 Then
                    valuevert = valuevert - a + 3 * Int(a / 3)
                ElseIf rand = 2 Then
                    valuebleu = valuebleu - a + 3 * Int(a / 3)
                End If
        End Select
        ' Unlike invertcase, deactivate is not called here. readytoclose is set before chance1 is
        ' closed.
        refreshvalues()
        readytoclose = True
        chance1.Close()
    End Sub
End Module
