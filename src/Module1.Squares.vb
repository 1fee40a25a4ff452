Partial Module Module1
    ''' <summary>
    ''' Applies the effect of the square a player lands on. The argument is the square index counted
    ''' from zero, 0 to 11. Any other value matches no Case and changes nothing, not even
    ''' caseactuelle. Squares 0 and 6 draw a chance card. Squares 2, 4, 7 and 9 grant one share.
    ''' Squares 1 and 10 open an exchange for the current player, square 3 opens one for the next
    ''' player, squares 5 and 11 open the invert form, and square 8 gives an extra roll. Colour
    ''' indexes are the same throughout: 0 yellow, 1 green, 2 blue, 3 red, matching the assetsjN
    ''' arrays and the echange controls.
    ''' </summary>
    Sub casenumber(ByVal numerodecaseenpartantdezero As Integer)
        ' Each Case writes caseactuelle as its first step, before any form, message or Exit Sub.
        ' Only some paths end with deactivate(False): the four grant squares, the extra-roll
        ' square, and the no-shares branches of the exchange squares. The chance squares, the
        ' invert squares and any exchange that does open a form return without calling it in this
        ' method.
        Select Case numerodecaseenpartantdezero
            Case 0
                ' The square is recorded before the card is drawn, so caseactuelle reads 0
                ' whichever of the ten cards comes up.
                caseactuelle = 0
                ' Rnd returns a value from 0 up to but not including 1, so Int(10 * Rnd()) is 0 to
                ' 9 and chancenb is 1 to 10, each equally likely. For example, Rnd 0.37 gives 3.7,
                ' Int gives 3, and card 4 is drawn. Exactly one of the ten branches below runs.
                chancenb = Int(10 * Rnd()) + 1
                ' chancenb is not declared in this method, so after the call it still holds the
                ' number of the last card drawn, from either chance square. The If chain tests
                ' each value in turn, and since chancenb is always 1 to 10, the chain never falls
                ' through without showing a form.
                If chancenb = 1 Then
                    ' Show comes before the four Text assignments. Form.Show raises Load the first
                    ' time a form is shown, so any values that Load writes into these fields are
                    ' overwritten here. With valuejaune 7, the yellow field ends up reading "7".
                    chance1.Show()
                    ' Each field gets the plain current value with no offset, unlike the exchange
                    ' squares, which show the value minus one.
                    chance1.jaune.Text = valuejaune.ToString
                    chance1.vert.Text = valuevert.ToString
                    chance1.bleu.Text = valuebleu.ToString
                    chance1.rouge.Text = valuerouge.ToString
                ElseIf chancenb = 2 Then
                    ' Card 2 is filled the same way as card 1: the form is shown first and then
                    ' given the four current values as strings.
                    chance2.Show()
                    chance2.jaune.Text = valuejaune.ToString
                    chance2.vert.Text = valuevert.ToString
                    chance2.bleu.Text = valuebleu.ToString
                    chance2.rouge.Text = valuerouge.ToString
                ElseIf chancenb = 3 Then
                    ' Nothing is written to card 3 before it appears, so anything it displays must
                    ' come from the form itself.
                    chance3.Show()
                ElseIf chancenb = 4 Then
                    ' Picks the lowest-valued colour. Because every test uses <=, a tie goes to
                    ' the first colour in the order yellow, green, blue, red. For example, yellow
                    ' 3, green 3, blue 5, red 4 gives yellow and worstshare 0. The Else branch is
                    ' reached only when red is strictly below the other three.
                    If valuejaune <= valuevert And valuejaune <= valuebleu And valuejaune <= valuerouge Then
                        ' worstshare uses the shared colour index, so 0 here means yellow, the
                        ' same slot as assetsjN(0).
                        worstshare = 0
                        ' In each branch the colour named in the label and the worstshare value
                        ' are set together. They must name the same colour, or the message and the
                        ' stored index will disagree.
                        chance4.Label1.Text = "It’s your day : a crazy venture capitalist wants to take your yellow shares for nothing !"
                    ElseIf valuevert <= valuejaune And valuevert <= valuebleu And valuevert <= valuerouge Then
                        ' The green branch is reached only when yellow is strictly above at least
                        ' one other colour. Its own <= tests then make green the lowest among
                        ' green, blue and red, with a tie against blue or red going to green.
                        worstshare = 1
                        chance4.Label1.Text = "It’s your day : a crazy venture capitalist wants to take your green shares for nothing !"
                    ElseIf valuebleu <= valuevert And valuebleu <= valuejaune And valuebleu <= valuerouge Then
                        worstshare = 2
                        chance4.Label1.Text = "It’s your day : a crazy venture capitalist wants to take your blue shares for nothing !"
                    Else
                        ' Red gets index 3 only by elimination, since the Else has no test of its
                        ' own. For example, yellow 4, green 5, blue 6, red 2 fails all three tests
                        ' above and lands here.
                        worstshare = 3
                        chance4.Label1.Text = "It’s your day : a crazy venture capitalist wants to take your red shares for nothing !"
                    End If
                    ' The label is written before Show, so card 4 appears with its final text.
                    ' Cards 1 and 2 are shown first and filled afterwards.
                    chance4.Show()
                ElseIf chancenb = 5 Then
                    ' Cards 5 and 6 are shown with no values written to them here.
                    chance5.Show()
                ElseIf chancenb = 6 Then
                    chance6.Show()
                ElseIf chancenb = 7 Then
                    ' Card 7 uses the same lowest-value test as card 4, so both cards pick the
                    ' same colour for the same four values. Both also write the same worstshare
                    ' variable.
                    If valuejaune <= valuevert And valuejaune <= valuebleu And valuejaune <= valuerouge Then
                        worstshare = 0
                        ' As with card 4, the colour named in the label and worstshare must stay
                        ' paired in each branch.
                        chance7.Label1.Text = "You are in a good mood, so you generously give your yellow shares to the player of your choice"
                    ElseIf valuevert <= valuejaune And valuevert <= valuebleu And valuevert <= valuerouge Then
                        worstshare = 1
                        chance7.Label1.Text = "You are in a good mood, so you generously give your green shares to the player of your choice"
                    ElseIf valuebleu <= valuevert And valuebleu <= valuejaune And valuebleu <= valuerouge Then
                        worstshare = 2
                        chance7.Label1.Text = "You are in a good mood, so you generously give your blue shares to the player of your choice"
                    Else
                        worstshare = 3
                        chance7.Label1.Text = "You are in a good mood, so you generously give your red shares to the player of your choice"
                    End If
                    ' Buttons 1 to 3 list the other players in seat order and skip the current
                    ' one. TabPages is zero-based while player numbers start at 1, so TabPages(k)
                    ' always pairs with a playergivenworst value of k + 1.
                    Select Case tour
                        ' Player 1 is on turn, so the first other seat is player 2, shown on tab
                        ' page 1.
                        Case 1
                            ' Each button takes its caption from the tab page text, so whatever
                            ' name that tab shows is the name on the button.
                            chance7.Button1.Text = plateau.panneau.TabPages(1).Text
                            ' playergivenworst1 stores the player number that Button1 stands for,
                            ' not a tab index. Here that is 2.
                            playergivenworst1 = 2
                            ' With two players neither Case matches, so only Button1 is filled.
                            ' This code only ever makes Button2 and Button3 visible; it never
                            ' hides them.
                            Select Case nbjoueurs
                                ' Three players: Button2 is shown for player 3 and Button3 is left
                                ' as it was. Button3 may therefore still be visible, with an older
                                ' caption, from an earlier card 7 draw in a four-player game.
                                ' Within one game nbjoueurs does not change in this method, so
                                ' that case only arises if the form keeps state across games.
                                Case 3
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(2).Text
                                    playergivenworst2 = 3
                                ' Four players: both extra buttons are filled. For player 1 the
                                ' other seats come out as 2, 3 and 4 across Button1 to Button3.
                                Case 4
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(2).Text
                                    playergivenworst2 = 3
                                    chance7.Button3.Visible = True
                                    chance7.Button3.Text = plateau.panneau.TabPages(3).Text
                                    playergivenworst3 = 4
                            End Select
                        ' Player 2 is on turn, so Button1 points back to player 1 and the later
                        ' buttons carry on from player 3.
                        Case 2
                            chance7.Button1.Text = plateau.panneau.TabPages(0).Text
                            ' playergivenworst1 becomes 1 here, while turn 1 set it to 2. The
                            ' value depends on whose turn it is, not on the button alone.
                            playergivenworst1 = 1
                            Select Case nbjoueurs
                                ' With three players and player 2 on turn, the other seats are 1
                                ' and 3, which fill Button1 and Button2.
                                Case 3
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(2).Text
                                    playergivenworst2 = 3
                                ' With four players, player 2's other seats are 1, 3 and 4,
                                ' matching tab pages 0, 2 and 3.
                                Case 4
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(2).Text
                                    playergivenworst2 = 3
                                    chance7.Button3.Visible = True
                                    chance7.Button3.Text = plateau.panneau.TabPages(3).Text
                                    playergivenworst3 = 4
                            End Select
                        ' Player 3 on turn skips tab page 2. Button1 and Button2 take players 1
                        ' and 2, and Button3 takes player 4 when it exists.
                        Case 3
                            chance7.Button1.Text = plateau.panneau.TabPages(0).Text
                            playergivenworst1 = 1
                            Select Case nbjoueurs
                                ' With three players, player 3 is the last seat, so only players 1
                                ' and 2 are offered.
                                Case 3
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(1).Text
                                    playergivenworst2 = 2
                                ' With four players, Button3 jumps over player 3's own tab and
                                ' takes tab page 3 for player 4.
                                Case 4
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(1).Text
                                    playergivenworst2 = 2
                                    chance7.Button3.Visible = True
                                    chance7.Button3.Text = plateau.panneau.TabPages(3).Text
                                    playergivenworst3 = 4
                            End Select
                        ' Turn 4 can only happen with four players, so both extra buttons are
                        ' shown without checking nbjoueurs.
                        Case 4
                            ' For player 4 the other seats are 1, 2 and 3, so the tab indexes run
                            ' 0, 1 and 2 with no gap.
                            chance7.Button1.Text = plateau.panneau.TabPages(0).Text
                            playergivenworst1 = 1
                            chance7.Button2.Visible = True
                            chance7.Button2.Text = plateau.panneau.TabPages(1).Text
                            playergivenworst2 = 2
                            chance7.Button3.Visible = True
                            chance7.Button3.Text = plateau.panneau.TabPages(2).Text
                            playergivenworst3 = 3
                    End Select
                    ' Card 7 is shown only after the label, every button caption and every
                    ' playergivenworst value has been written. This depends on Show coming last in
                    ' the branch.
                    chance7.Show()
                ElseIf chancenb = 8 Then
                    ' Picks the highest-valued colour, breaking ties in the same yellow, green,
                    ' blue, red order because of the >= tests. For example, yellow 2, green 6,
                    ' blue 6, red 1 gives green and bestshare 1.
                    If valuejaune >= valuevert And valuejaune >= valuebleu And valuejaune >= valuerouge Then
                        ' bestshare uses the same colour indexes as worstshare but is a separate
                        ' variable, so cards 7 and 8 leave different fields set.
                        bestshare = 0
                        chance8.Label1.Text = "Unfortunately, a rogue trader made you lose all your yellow shares"
                    ElseIf valuevert >= valuejaune And valuevert >= valuebleu And valuevert >= valuerouge Then
                        ' Green is chosen when yellow is strictly below some other colour and
                        ' green is at least as high as the rest.
                        bestshare = 1
                        chance8.Label1.Text = "Unfortunately, a rogue trader made you lose all your green shares"
                    ElseIf valuebleu >= valuevert And valuebleu >= valuejaune And valuebleu >= valuerouge Then
                        bestshare = 2
                        chance8.Label1.Text = "Unfortunately, a rogue trader made you lose all your blue shares"
                    Else
                        ' As with the lowest-value test, red is reached only by elimination. For
                        ' example, yellow 1, green 2, blue 3, red 5 fails all three >= tests.
                        bestshare = 3
                        chance8.Label1.Text = "Unfortunately, a rogue trader made you lose all your red shares"
                    End If
                    ' The label is set before Show, the same order as cards 4 and 7.
                    chance8.Show()
                ElseIf chancenb = 9 Then
                    ' Cards 9 and 10, like 3, 5 and 6, are shown with nothing written to them by
                    ' this method.
                    chance9.Show()
                ElseIf chancenb = 10 Then
                    chance10.Show()
                End If
            Case 1
                ' caseactuelle is set before any Exit Sub in every square, so the square is
                ' recorded even when the player turns out to hold no shares.
                caseactuelle = 1
                ' The exchange for square 1 always uses the holdings of the player whose turn it
                ' is. A tour outside 1 to 4 matches no Case, so no form opens and deactivate is
                ' not called.
                Select Case tour
                    Case 1
                        ' On this square the fields show the player's current holdings, copied
                        ' from the board labels. Squares 3 and 10 show prices minus one instead.
                        echange.jaune.Text = plateau.yellowj1.Text
                        echange.rouge.Text = plateau.redj1.Text
                        echange.vert.Text = plateau.greenj1.Text
                        echange.bleu.Text = plateau.bluej1.Text
                        ' sold caps the exchange at two shares: a total of 2 or more gives 2, and
                        ' exactly 1 gives 1. For example, holdings 1, 0, 3, 0 total 4, so sold is
                        ' 2 and the green and red fields are disabled. A colour held at zero is
                        ' disabled so it cannot be picked. The fields are only ever disabled here,
                        ' never re-enabled.
                        If assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) >= 2 Then
                            ' echangeafficher receives 1, the square number, just as squares 3 and
                            ' 10 pass 3 and 10. It runs before sold is written and before any
                            ' field is disabled.
                            echangeafficher(1)
                            ' sold is written after the form has been shown, so it holds the cap
                            ' by the time the player acts on the form.
                            sold = 2
                            ' The four zero checks are independent, so several colours can be
                            ' disabled at once. For example, holdings 0, 2, 0, 0 leave only green
                            ' enabled.
                            If assetsj1(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj1(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj1(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj1(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        ElseIf assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) = 1 Then
                            echangeafficher(1)
                            sold = 1
                            If assetsj1(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj1(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj1(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj1(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        Else
                            ' With no shares, echangeafficher is not called and sold keeps
                            ' whatever value it had. As on the grant squares, deactivate(False)
                            ' lets play go on.
                            MsgBox("You do not have any shares")
                            ' Play goes on through deactivate(False). The Exit Sub that follows
                            ' ends the whole method, not just this Case.
                            deactivate(False)
                            Exit Sub
                        End If
                    ' Same steps as player 1, using player 2's array and labels. The four player
                    ' blocks must stay in step when one is changed.
                    Case 2
                        ' Player 2's labels feed the fields the same way player 1's do, yellow,
                        ' red, green, then blue.
                        echange.jaune.Text = plateau.yellowj2.Text
                        echange.rouge.Text = plateau.redj2.Text
                        echange.vert.Text = plateau.greenj2.Text
                        echange.bleu.Text = plateau.bluej2.Text
                        ' Same two-share cap as player 1. A total of 5, for example, still gives
                        ' sold 2.
                        If assetsj2(0) + assetsj2(1) + assetsj2(2) + assetsj2(3) >= 2 Then
                            echangeafficher(1)
                            sold = 2
                            If assetsj2(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj2(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj2(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj2(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        ElseIf assetsj2(0) + assetsj2(1) + assetsj2(2) + assetsj2(3) = 1 Then
                            echangeafficher(1)
                            sold = 1
                            If assetsj2(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj2(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj2(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj2(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        Else
                            ' The no-shares message and exit follow the same order as for player
                            ' 1: message, deactivate(False), then leave the method.
                            MsgBox("You do not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                    Case 3
                        ' Player 3's block has the same order of steps: copy labels, call
                        ' echangeafficher(1), set sold, then disable empty colours.
                        echange.jaune.Text = plateau.yellowj3.Text
                        echange.rouge.Text = plateau.redj3.Text
                        echange.vert.Text = plateau.greenj3.Text
                        echange.bleu.Text = plateau.bluej3.Text
                        ' A total of 2 or more caps sold at 2, the same as for the other seats.
                        If assetsj3(0) + assetsj3(1) + assetsj3(2) + assetsj3(3) >= 2 Then
                            echangeafficher(1)
                            sold = 2
                            If assetsj3(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj3(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj3(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj3(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        ElseIf assetsj3(0) + assetsj3(1) + assetsj3(2) + assetsj3(3) = 1 Then
                            echangeafficher(1)
                            sold = 1
                            If assetsj3(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj3(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj3(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj3(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        Else
                            ' With no shares, player 3 gets the same message and the method exits
                            ' before any later square's code could run.
                            MsgBox("You do not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                    Case 4
                        ' Player 4's block copies the j4 labels. It is reached only when tour is
                        ' 4.
                        echange.jaune.Text = plateau.yellowj4.Text
                        echange.rouge.Text = plateau.redj4.Text
                        echange.vert.Text = plateau.greenj4.Text
                        echange.bleu.Text = plateau.bluej4.Text
                        ' Same thresholds as the other seats: 2 or more gives sold 2, exactly 1
                        ' gives sold 1, and anything else ends the turn with a message.
                        If assetsj4(0) + assetsj4(1) + assetsj4(2) + assetsj4(3) >= 2 Then
                            echangeafficher(1)
                            sold = 2
                            If assetsj4(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj4(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj4(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj4(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        ElseIf assetsj4(0) + assetsj4(1) + assetsj4(2) + assetsj4(3) = 1 Then
                            echangeafficher(1)
                            sold = 1
                            If assetsj4(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj4(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj4(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj4(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        Else
                            ' The empty-holdings exit for player 4 matches the other three seats.
                            MsgBox("You do not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                End Select
            Case 2
                ' Square 2 records itself, then grants blue.
                caseactuelle = 2
                ' A blue share, index 2, is granted only while stockbleu is above zero.
                ' refreshassets runs after the increment so the board shows the new count.
                If stockbleu > 0 Then
                    Select Case tour
                        Case 1
                            ' One share per landing. For example, assetsj1(2) of 3 becomes 4.
                            ' refreshassets follows inside each Case, so the labels are redrawn
                            ' only when a share was actually added.
                            assetsj1(2) += 1
                            refreshassets()
                        Case 2
                            assetsj2(2) += 1
                            refreshassets()
                        Case 3
                            assetsj3(2) += 1
                            refreshassets()
                        Case 4
                            assetsj4(2) += 1
                            refreshassets()
                    End Select
                Else
                    ' With the stock at zero, only the message appears and no array changes. A
                    ' tour outside 1 to 4 likewise changes nothing, but in that case no message
                    ' appears.
                    MsgBox("There is no blue share left")
                End If
                ' deactivate(False) runs on both paths, whether or not a share was granted.
                deactivate(False)
            Case 3
                ' Square 3 records itself before the price fields are written.
                caseactuelle = 3
                ' Sale prices are shown one below the current value, so valuejaune 5 is shown as
                ' 4. These fields are set before the holdings check, so their text changes even
                ' when no exchange opens.
                echange.jaune.Text = (valuejaune - 1).ToString
                echange.rouge.Text = (valuerouge - 1).ToString
                echange.vert.Text = (valuevert - 1).ToString
                echange.bleu.Text = (valuebleu - 1).ToString
                ' The exchange here uses the next player's holdings. Player 1 is always followed
                ' by player 2, since there are at least two players. Player 4 always wraps back to
                ' player 1. The cap is two shares, the same as square 1.
                Select Case tour
                    Case 1
                        ' Player 2's holdings are summed because player 2 follows player 1. The
                        ' current player's own holdings play no part on this square.
                        If assetsj2(0) + assetsj2(1) + assetsj2(2) + assetsj2(3) >= 2 Then
                            ' echangeafficher receives 3, the square number, so the exchange form
                            ' can tell this square apart from squares 1 and 10.
                            echangeafficher(3)
                            sold = 2
                            If assetsj2(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj2(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj2(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj2(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        ElseIf assetsj2(0) + assetsj2(1) + assetsj2(2) + assetsj2(3) = 1 Then
                            echangeafficher(3)
                            sold = 1
                            If assetsj2(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj2(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj2(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj2(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        Else
                            ' The message refers to the next player because it is their shares
                            ' that are checked. The same no-shares path as square 1 follows: no
                            ' exchange opens and sold is left unchanged.
                            MsgBox("The next player does not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                    Case 2
                        ' After player 2 comes player 3 only if there are more than two players;
                        ' otherwise play wraps back to player 1.
                        If nbjoueurs > 2 Then
                            ' Player 3's total sets the cap. For example, holdings 1, 1, 0, 0
                            ' total 2, so sold is 2 and blue and red are disabled.
                            If assetsj3(0) + assetsj3(1) + assetsj3(2) + assetsj3(3) >= 2 Then
                                echangeafficher(3)
                                sold = 2
                                If assetsj3(0) = 0 Then
                                    echange.jaune.Enabled = False
                                End If
                                If assetsj3(1) = 0 Then
                                    echange.vert.Enabled = False
                                End If
                                If assetsj3(2) = 0 Then
                                    echange.bleu.Enabled = False
                                End If
                                If assetsj3(3) = 0 Then
                                    echange.rouge.Enabled = False
                                End If

                            ElseIf assetsj3(0) + assetsj3(1) + assetsj3(2) + assetsj3(3) = 1 Then
                                echangeafficher(3)
                                sold = 1
                                If assetsj3(0) = 0 Then
                                    echange.jaune.Enabled = False
                                End If
                                If assetsj3(1) = 0 Then
                                    echange.vert.Enabled = False
                                End If
                                If assetsj3(2) = 0 Then
                                    echange.bleu.Enabled = False
                                End If
                                If assetsj3(3) = 0 Then
                                    echange.rouge.Enabled = False
                                End If
                            Else
                                MsgBox("The next player does not have any shares")
                                deactivate(False)
                                Exit Sub
                            End If
                        Else
                            ' This is the two-player case. After player 2, the seat goes back to
                            ' player 1, so assetsj1 is summed here.
                            If assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) >= 2 Then
                                echangeafficher(3)
                                sold = 2
                                If assetsj1(0) = 0 Then
                                    echange.jaune.Enabled = False
                                End If
                                If assetsj1(1) = 0 Then
                                    echange.vert.Enabled = False
                                End If
                                If assetsj1(2) = 0 Then
                                    echange.bleu.Enabled = False
                                End If
                                If assetsj1(3) = 0 Then
                                    echange.rouge.Enabled = False
                                End If
                            ElseIf assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) = 1 Then
                                echangeafficher(3)
                                sold = 1
                                If assetsj1(0) = 0 Then
                                    echange.jaune.Enabled = False
                                End If
                                If assetsj1(1) = 0 Then
                                    echange.vert.Enabled = False
                                End If
                                If assetsj1(2) = 0 Then
                                    echange.bleu.Enabled = False
                                End If
                                If assetsj1(3) = 0 Then
                                    echange.rouge.Enabled = False
                                End If
                            Else
                                MsgBox("The next player does not have any shares")
                                deactivate(False)
                                Exit Sub
                            End If
                        End If
                    Case 3
                        ' After player 3 comes player 4 only if there are four players; otherwise
                        ' play wraps back to player 1.
                        If nbjoueurs > 3 Then
                            ' Player 4's total uses the same two-share cap as every other seat on
                            ' this square.
                            If assetsj4(0) + assetsj4(1) + assetsj4(2) + assetsj4(3) >= 2 Then
                                echangeafficher(3)
                                sold = 2
                                If assetsj4(0) = 0 Then
                                    echange.jaune.Enabled = False
                                End If
                                If assetsj4(1) = 0 Then
                                    echange.vert.Enabled = False
                                End If
                                If assetsj4(2) = 0 Then
                                    echange.bleu.Enabled = False
                                End If
                                If assetsj4(3) = 0 Then
                                    echange.rouge.Enabled = False
                                End If
                            ElseIf assetsj4(0) + assetsj4(1) + assetsj4(2) + assetsj4(3) = 1 Then
                                echangeafficher(3)
                                sold = 1
                                If assetsj4(0) = 0 Then
                                    echange.jaune.Enabled = False
                                End If
                                If assetsj4(1) = 0 Then
                                    echange.vert.Enabled = False
                                End If
                                If assetsj4(2) = 0 Then
                                    echange.bleu.Enabled = False
                                End If
                                If assetsj4(3) = 0 Then
                                    echange.rouge.Enabled = False
                                End If
                            Else
                                MsgBox("The next player does not have any shares")
                                deactivate(False)
                                Exit Sub
                            End If
                        Else
                            ' Three players: player 3's next seat is player 1, so this block
                            ' repeats the tour 4 logic using assetsj1.
                            If assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) >= 2 Then
                                echangeafficher(3)
                                sold = 2
                                If assetsj1(0) = 0 Then
                                    echange.jaune.Enabled = False
                                End If
                                If assetsj1(1) = 0 Then
                                    echange.vert.Enabled = False
                                End If
                                If assetsj1(2) = 0 Then
                                    echange.bleu.Enabled = False
                                End If
                                If assetsj1(3) = 0 Then
                                    echange.rouge.Enabled = False
                                End If
                            ElseIf assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) = 1 Then
                                echangeafficher(3)
                                sold = 1
                                If assetsj1(0) = 0 Then
                                    echange.jaune.Enabled = False
                                End If
                                If assetsj1(1) = 0 Then
                                    echange.vert.Enabled = False
                                End If
                                If assetsj1(2) = 0 Then
                                    echange.bleu.Enabled = False
                                End If
                                If assetsj1(3) = 0 Then
                                    echange.rouge.Enabled = False
                                End If
                            Else
                                MsgBox("The next player does not have any shares")
                                deactivate(False)
                                Exit Sub
                            End If
                        End If
                    Case 4
                        ' Player 4 has no nbjoueurs test because nobody sits after seat 4. The
                        ' check goes straight to player 1.
                        If assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) >= 2 Then
                            echangeafficher(3)
                            sold = 2
                            If assetsj1(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj1(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj1(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj1(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        ElseIf assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) = 1 Then
                            echangeafficher(3)
                            sold = 1
                            If assetsj1(0) = 0 Then
                                echange.jaune.Enabled = False
                            End If
                            If assetsj1(1) = 0 Then
                                echange.vert.Enabled = False
                            End If
                            If assetsj1(2) = 0 Then
                                echange.bleu.Enabled = False
                            End If
                            If assetsj1(3) = 0 Then
                                echange.rouge.Enabled = False
                            End If
                        Else
                            ' Same empty-holdings exit as the other seats on square 3.
                            MsgBox("The next player does not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                End Select
            Case 4
                ' Square 4 records itself, then grants green.
                caseactuelle = 4
                ' A green share, index 1, is granted only while stockvert is above zero.
                ' deactivate(False) follows on both paths.
                If stockvert > 0 Then
                    Select Case tour
                        Case 1
                            ' Index 1 is green in the shared colour order. For example,
                            ' assetsj1(1) of 0 becomes 1, and refreshassets then redraws the
                            ' board.
                            assetsj1(1) += 1
                            refreshassets()
                        Case 2
                            assetsj2(1) += 1
                            refreshassets()
                        Case 3
                            assetsj3(1) += 1
                            refreshassets()
                        Case 4
                            assetsj4(1) += 1
                            refreshassets()
                    End Select
                Else
                    MsgBox("There is no green share left")
                End If
                ' This runs even when the stock was empty or tour matched no Case, so the square
                ' never leaves play halted.
                deactivate(False)

            Case 5
                ' Square 5 records itself. The invert form is opened with no holdings check, so it
                ' appears even for a player who owns nothing.
                caseactuelle = 5
                ' Column 1 is visible and column 2 is disabled, and both start at the current
                ' values. Show is called first, so the form is already visible while its values
                ' are being filled in.
                With invert
                    ' Show comes before the fields are filled. This matches cards 1 and 2, and any
                    ' values set by the form's Load are overwritten below.
                    .Show()
                    .jaune1.Visible = True
                    .rouge1.Visible = True
                    .vert1.Visible = True
                    .bleu1.Visible = True
                    ' Column 2 is disabled here and is never enabled again in this method. Each
                    ' colour therefore starts with an editable column 1 and a read-only column 2,
                    ' both holding the same value.
                    .rouge2.Enabled = False
                    .vert2.Enabled = False
                    .bleu2.Enabled = False
                    .jaune2.Enabled = False
                    ' Both columns get the same value. With valuejaune 6, for example, jaune1 and
                    ' jaune2 both read "6". No deactivate call follows, so the turn stays open
                    ' after this Case.
                    .jaune1.Text = valuejaune.ToString
                    .jaune2.Text = valuejaune.ToString
                    .bleu1.Text = valuebleu.ToString
                    .bleu2.Text = valuebleu.ToString
                    .rouge1.Text = valuerouge.ToString
                    .rouge2.Text = valuerouge.ToString
                    .vert1.Text = valuevert.ToString
                    .vert2.Text = valuevert.ToString
                End With
            Case 6
                ' Square 6 records itself before its own draw. That draw is independent of any
                ' earlier one, so landing on 0 and then 6 can give different cards.
                caseactuelle = 6
                ' Square 6 uses the same chance handler as square 0, including the same draw of 1
                ' to 10. Any change to one must be made to the other.
                chancenb = Int(10 * Rnd()) + 1
                ' The ten-way chain below repeats square 0 branch for branch, with the same forms,
                ' label texts and index variables.
                If chancenb = 1 Then
                    ' As on square 0, card 1 is shown before its four fields receive the current
                    ' values.
                    chance1.Show()
                    chance1.jaune.Text = valuejaune.ToString
                    chance1.vert.Text = valuevert.ToString
                    chance1.bleu.Text = valuebleu.ToString
                    chance1.rouge.Text = valuerouge.ToString
                ElseIf chancenb = 2 Then
                    chance2.Show()
                    chance2.jaune.Text = valuejaune.ToString
                    chance2.vert.Text = valuevert.ToString
                    chance2.bleu.Text = valuebleu.ToString
                    chance2.rouge.Text = valuerouge.ToString
                ElseIf chancenb = 3 Then
                    ' Cards 3, 5, 6, 9 and 10 are shown here exactly as on square 0, with nothing
                    ' written to them first.
                    chance3.Show()
                ElseIf chancenb = 4 Then
                    ' Same lowest-value choice as square 0, with ties going to yellow, then green,
                    ' then blue.
                    If valuejaune <= valuevert And valuejaune <= valuebleu And valuejaune <= valuerouge Then
                        ' worstshare 0 is yellow. This branch wins whenever yellow ties for
                        ' lowest, because its test is checked first.
                        worstshare = 0
                        chance4.Label1.Text = "It’s your day : a crazy venture capitalist wants to take your yellow shares for nothing !"
                    ElseIf valuevert <= valuejaune And valuevert <= valuebleu And valuevert <= valuerouge Then
                        worstshare = 1
                        chance4.Label1.Text = "It’s your day : a crazy venture capitalist wants to take your green shares for nothing !"
                    ElseIf valuebleu <= valuevert And valuebleu <= valuejaune And valuebleu <= valuerouge Then
                        worstshare = 2
                        chance4.Label1.Text = "It’s your day : a crazy venture capitalist wants to take your blue shares for nothing !"
                    Else
                        ' Red is reached only when it is strictly the lowest, as on square 0.
                        worstshare = 3
                        chance4.Label1.Text = "It’s your day : a crazy venture capitalist wants to take your red shares for nothing !"
                    End If
                    chance4.Show()
                ElseIf chancenb = 5 Then
                    chance5.Show()
                ElseIf chancenb = 6 Then
                    chance6.Show()
                ElseIf chancenb = 7 Then
                    ' Card 7's colour choice uses the same <= tests as card 4, so both cards pick
                    ' the same colour for the same four values.
                    If valuejaune <= valuevert And valuejaune <= valuebleu And valuejaune <= valuerouge Then
                        worstshare = 0
                        chance7.Label1.Text = "You are in a good mood, so you generously give your yellow shares to the player of your choice"
                    ElseIf valuevert <= valuejaune And valuevert <= valuebleu And valuevert <= valuerouge Then
                        worstshare = 1
                        chance7.Label1.Text = "You are in a good mood, so you generously give your green shares to the player of your choice"
                    ElseIf valuebleu <= valuevert And valuebleu <= valuejaune And valuebleu <= valuerouge Then
                        worstshare = 2
                        chance7.Label1.Text = "You are in a good mood, so you generously give your blue shares to the player of your choice"
                    Else
                        worstshare = 3
                        chance7.Label1.Text = "You are in a good mood, so you generously give your red shares to the player of your choice"
                    End If
                    ' Same seat-order button mapping as square 0: TabPages(k) pairs with player k
                    ' + 1, and the current player is skipped.
                    Select Case tour
                        ' Player 1 on turn: Button1 offers player 2 from tab page 1, as on square
                        ' 0.
                        Case 1
                            chance7.Button1.Text = plateau.panneau.TabPages(1).Text
                            playergivenworst1 = 2
                            Select Case nbjoueurs
                                Case 3
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(2).Text
                                    playergivenworst2 = 3
                                Case 4
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(2).Text
                                    playergivenworst2 = 3
                                    chance7.Button3.Visible = True
                                    chance7.Button3.Text = plateau.panneau.TabPages(3).Text
                                    playergivenworst3 = 4
                            End Select
                        ' Player 2 on turn: Button1 offers player 1, and the extra buttons follow
                        ' from player 3 onward.
                        Case 2
                            chance7.Button1.Text = plateau.panneau.TabPages(0).Text
                            playergivenworst1 = 1
                            Select Case nbjoueurs
                                Case 3
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(2).Text
                                    playergivenworst2 = 3
                                Case 4
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(2).Text
                                    playergivenworst2 = 3
                                    chance7.Button3.Visible = True
                                    chance7.Button3.Text = plateau.panneau.TabPages(3).Text
                                    playergivenworst3 = 4
                            End Select
                        ' Player 3 on turn: tab pages 0 and 1, and tab page 3 in a four-player
                        ' game.
                        Case 3
                            chance7.Button1.Text = plateau.panneau.TabPages(0).Text
                            playergivenworst1 = 1
                            Select Case nbjoueurs
                                Case 3
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(1).Text
                                    playergivenworst2 = 2
                                Case 4
                                    chance7.Button2.Visible = True
                                    chance7.Button2.Text = plateau.panneau.TabPages(1).Text
                                    playergivenworst2 = 2
                                    chance7.Button3.Visible = True
                                    chance7.Button3.Text = plateau.panneau.TabPages(3).Text
                                    playergivenworst3 = 4
                            End Select
                        ' Player 4 on turn: the three other seats map in plain order to tab pages
                        ' 0, 1 and 2.
                        Case 4
                            chance7.Button1.Text = plateau.panneau.TabPages(0).Text
                            playergivenworst1 = 1
                            chance7.Button2.Visible = True
                            chance7.Button2.Text = plateau.panneau.TabPages(1).Text
                            playergivenworst2 = 2
                            chance7.Button3.Visible = True
                            chance7.Button3.Text = plateau.panneau.TabPages(2).Text
                            playergivenworst3 = 3
                    End Select
                    ' Shown last, after every caption and playergivenworst value is in place, as
                    ' on square 0.
                    chance7.Show()
                ElseIf chancenb = 8 Then
                    ' Same highest-value choice as square 0, with ties going to yellow, then
                    ' green, then blue.
                    If valuejaune >= valuevert And valuejaune >= valuebleu And valuejaune >= valuerouge Then
                        ' bestshare 0 is yellow. Yellow wins any tie for the highest because its
                        ' test runs first.
                        bestshare = 0
                        chance8.Label1.Text = "Unfortunately, a rogue trader made you lose all your yellow shares"
                    ElseIf valuevert >= valuejaune And valuevert >= valuebleu And valuevert >= valuerouge Then
                        bestshare = 1
                        chance8.Label1.Text = "Unfortunately, a rogue trader made you lose all your green shares"
                    ElseIf valuebleu >= valuevert And valuebleu >= valuejaune And valuebleu >= valuerouge Then
                        bestshare = 2
                        chance8.Label1.Text = "Unfortunately, a rogue trader made you lose all your blue shares"
                    Else
                        ' Red is chosen only when it is strictly above the other three colours.
                        bestshare = 3
                        chance8.Label1.Text = "Unfortunately, a rogue trader made you lose all your red shares"
                    End If
                    chance8.Show()
                ElseIf chancenb = 9 Then
                    chance9.Show()
                ElseIf chancenb = 10 Then
                    chance10.Show()
                End If
            Case 7
                ' Square 7 records itself, then grants red.
                caseactuelle = 7
                ' A red share, index 3, is granted only while stockrouge is above zero.
                ' deactivate(False) follows on both paths.
                If stockrouge > 0 Then
                    Select Case tour
                        Case 1
                            ' Index 3 is red. For example, assetsj1(3) of 2 becomes 3, and
                            ' refreshassets follows.
                            assetsj1(3) += 1
                            refreshassets()
                        Case 2
                            assetsj2(3) += 1
                            refreshassets()
                        Case 3
                            assetsj3(3) += 1
                            refreshassets()
                        Case 4
                            assetsj4(3) += 1
                            refreshassets()
                    End Select
                Else
                    ' The empty-stock message shows, no holdings change, and deactivate(False)
                    ' still runs below.
                    MsgBox("There is no red share left")
                End If
                deactivate(False)
            Case 8
                ' Square 8 records itself. Nothing is granted or shown, and only the button text
                ' and endturn change.
                caseactuelle = 8
                ' Resets the button text and clears endturn so the same player rolls again.
                ' Nothing else changes on this square.
                plateau.play.Text = "Roll the dice"
                endturn = False
                deactivate(False)
            Case 9
                ' Square 9 records itself, then grants yellow.
                caseactuelle = 9
                ' A yellow share, index 0, is granted only while stockjaune is above zero.
                ' deactivate(False) follows on both paths.
                If stockjaune > 0 Then
                    Select Case tour
                        Case 1
                            ' Index 0 is yellow. For example, assetsj1(0) of 1 becomes 2, and
                            ' refreshassets redraws the labels.
                            assetsj1(0) += 1
                            refreshassets()
                        Case 2
                            assetsj2(0) += 1
                            refreshassets()
                        Case 3
                            assetsj3(0) += 1
                            refreshassets()
                        Case 4
                            assetsj4(0) += 1
                            refreshassets()
                    End Select
                Else
                    ' With no yellow left, only the message appears. deactivate(False) below runs
                    ' either way.
                    MsgBox("There is no yellow share left")
                End If
                deactivate(False)
            Case 10
                ' Square 10 records itself before the price fields are written.
                caseactuelle = 10
                ' Prices are shown one below value, as on square 3, but here it is the current
                ' player's holdings that are checked.
                echange.jaune.Text = (valuejaune - 1).ToString
                echange.rouge.Text = (valuerouge - 1).ToString
                echange.vert.Text = (valuevert - 1).ToString
                echange.bleu.Text = (valuebleu - 1).ToString
                ' This Select uses the current player's own holdings, unlike square 3, which
                ' checks the next seat.
                Select Case tour
                    Case 1
                        ' The cap is three shares here rather than two: a total of 3 or more gives
                        ' 3, 2 gives 2, and 1 gives 1. For example, holdings 1, 0, 3, 0 give sold
                        ' 3. echangeafficher enables all four colours, so the colours the player
                        ' does not hold are disabled after it, as on squares 1 and 3.
                        If assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) >= 3 Then
                            ' echangeafficher receives 10, the square number. Each of the three
                            ' branches passes the same argument and differs only in the value of
                            ' sold.
                            echangeafficher(10)
                            sold = 3
                        ElseIf assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) = 2 Then
                            echangeafficher(10)
                            sold = 2
                        ElseIf assetsj1(0) + assetsj1(1) + assetsj1(2) + assetsj1(3) = 1 Then
                            echangeafficher(10)
                            sold = 1
                        Else
                            ' With no shares, only the message is shown, sold keeps its previous
                            ' value and deactivate(False) lets play go on.
                            MsgBox("You do not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                        ' These zero checks sit after the End If, so they run once for any branch
                        ' that opened the form. The no-shares branch has already left the method
                        ' by this point.
                        If assetsj1(0) = 0 Then
                            echange.jaune.Enabled = False
                        End If
                        If assetsj1(1) = 0 Then
                            echange.vert.Enabled = False
                        End If
                        If assetsj1(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                        If assetsj1(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    ' Player 2 follows the same three-share cap: 3 or more gives 3, then 2, then
                    ' 1.
                    Case 2
                        If assetsj2(0) + assetsj2(1) + assetsj2(2) + assetsj2(3) >= 3 Then
                            echangeafficher(10)
                            sold = 3
                        ElseIf assetsj2(0) + assetsj2(1) + assetsj2(2) + assetsj2(3) = 2 Then
                            echangeafficher(10)
                            sold = 2
                        ElseIf assetsj2(0) + assetsj2(1) + assetsj2(2) + assetsj2(3) = 1 Then
                            echangeafficher(10)
                            sold = 1
                        Else
                            MsgBox("You do not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                        ' Player 2's empty colours are disabled after echangeafficher, in the same
                        ' order as player 1's.
                        If assetsj2(0) = 0 Then
                            echange.jaune.Enabled = False
                        End If
                        If assetsj2(1) = 0 Then
                            echange.vert.Enabled = False
                        End If
                        If assetsj2(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                        If assetsj2(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    ' Player 3 uses the same cap and the same order of steps on assetsj3.
                    Case 3
                        If assetsj3(0) + assetsj3(1) + assetsj3(2) + assetsj3(3) >= 3 Then
                            echangeafficher(10)
                            sold = 3
                        ElseIf assetsj3(0) + assetsj3(1) + assetsj3(2) + assetsj3(3) = 2 Then
                            echangeafficher(10)
                            sold = 2
                        ElseIf assetsj3(0) + assetsj3(1) + assetsj3(2) + assetsj3(3) = 1 Then
                            echangeafficher(10)
                            sold = 1
                        Else
                            MsgBox("You do not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                        If assetsj3(0) = 0 Then
                            echange.jaune.Enabled = False
                        End If
                        If assetsj3(1) = 0 Then
                            echange.vert.Enabled = False
                        End If
                        If assetsj3(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                        If assetsj3(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                    ' Player 4 uses the same cap and the same order of steps on assetsj4.
                    Case 4
                        If assetsj4(0) + assetsj4(1) + assetsj4(2) + assetsj4(3) >= 3 Then
                            echangeafficher(10)
                            sold = 3
                        ElseIf assetsj4(0) + assetsj4(1) + assetsj4(2) + assetsj4(3) = 2 Then
                            echangeafficher(10)
                            sold = 2
                        ElseIf assetsj4(0) + assetsj4(1) + assetsj4(2) + assetsj4(3) = 1 Then
                            echangeafficher(10)
                            sold = 1
                        Else
                            ' The empty-holdings exit for player 4 matches the other three seats
                            ' on this square.
                            MsgBox("You do not have any shares")
                            deactivate(False)
                            Exit Sub
                        End If
                        If assetsj4(0) = 0 Then
                            echange.jaune.Enabled = False
                        End If
                        If assetsj4(1) = 0 Then
                            echange.vert.Enabled = False
                        End If
                        If assetsj4(2) = 0 Then
                            echange.bleu.Enabled = False
                        End If
                        If assetsj4(3) = 0 Then
                            echange.rouge.Enabled = False
                        End If
                End Select

            Case 11
                ' Square 11 records itself and opens the invert form without checking any
                ' holdings.
                caseactuelle = 11
                ' Identical to square 5. Any change to one must be made to both.
                With invert
                    ' As on square 5, the form is shown before its fields are filled, and no
                    ' deactivate call follows.
                    .Show()
                    .jaune1.Visible = True
                    .rouge1.Visible = True
                    .vert1.Visible = True
                    .bleu1.Visible = True
                    .rouge2.Enabled = False
                    .vert2.Enabled = False
                    .bleu2.Enabled = False
                    .jaune2.Enabled = False
                    ' Both columns start from the current value. With valuebleu 9, for example,
                    ' bleu1 and bleu2 both read "9".
                    .jaune1.Text = valuejaune.ToString
                    .jaune2.Text = valuejaune.ToString
                    .bleu1.Text = valuebleu.ToString
                    .bleu2.Text = valuebleu.ToString
                    .rouge1.Text = valuerouge.ToString
                    .rouge2.Text = valuerouge.ToString
                    .vert1.Text = valuevert.ToString
                    .vert2.Text = valuevert.ToString
                End With
        End Select
    End Sub
End Module
