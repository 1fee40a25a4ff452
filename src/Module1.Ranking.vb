' Ranks the players by the cash they hold and shows that ranking on the plateau form; the
' end-of-game routine then reuses the same ranking to announce the results. dotheranking first has
' calculcapitaltotal refresh each player's total capital, then chooses the order with nested
' comparisons of moneyj1 to moneyj4 and writes one line per place into the rank1 to rank4 labels.
' endofthegame stops the findujeu timer, ranks once more, and builds its message from whichever
' rank labels are still visible. Both routines share the player count nbjoueurs, the moneyjN and
' capitaltotaljN values and the form's controls, and endofthegame depends on dotheranking having
' hidden the unused labels.
Partial Module Module1
    ''' <summary>
    ''' Orders the players by hand-written comparisons instead of a sort: find the leader, then the
    ''' leader among those left, until two remain and one comparison settles them. Each line reads
    ''' the caption of the player's tab page in panneau (tab index is the player number minus one),
    ''' then " : §" and the cash, then the total capital in brackets, e.g. "Caption : §1500
    ''' (§3200)". Ties always go to the lower-numbered player, because a player is tested with &gt;=
    ''' against later players but with a strict &gt; against earlier ones.
    ''' </summary>
    Public Sub dotheranking()
        ' Must run before any label is written so the bracketed capitaltotaljN figures are
        ' current; the order itself depends only on moneyjN, so the total capital is shown but
        ' never compared.
        calculcapitaltotal()
        With plateau
            ' Only counts 2, 3 and 4 have a Case; any other value matches nothing and the labels
            ' keep their previous text and visibility.
            Select Case nbjoueurs
                Case 2
                    ' An equal amount keeps player 1 on top: with 500 and 500, rank1 gets tab 0
                    ' and rank2 gets tab 1.
                    If moneyj1 >= moneyj2 Then
                        .rank1.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                        .rank2.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                    Else
                        .rank1.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                        .rank2.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                    End If
                    ' Unused places are hidden; in the three- and four-player cases this routine
                    ' never sets Visible, so visibility there is whatever it already was.
                    .rank3.Visible = False
                    .rank4.Visible = False
                Case 3
                    ' Player 1 leads whenever it is at least equal to both others; the two players
                    ' left are then ordered with a single comparison. With 300, 300, 200 this
                    ' branch is taken, and 300 >= 200 then puts player 2 second and player 3
                    ' third.
                    If moneyj1 >= moneyj2 And moneyj1 >= moneyj3 Then
                        .rank1.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                        If moneyj2 >= moneyj3 Then
                            .rank2.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                            .rank3.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                        Else
                            .rank2.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                            .rank3.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                        End If
                    ElseIf moneyj2 > moneyj1 And moneyj2 >= moneyj3 Then
                        ' Reached only when player 2 is strictly above player 1 and at least equal
                        ' to player 3, so a tie between players 1 and 2 has already gone to player
                        ' 1.
                        .rank1.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                        If moneyj1 >= moneyj3 Then
                            .rank2.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                            .rank3.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                        Else
                            .rank2.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                            .rank3.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                        End If
                    Else
                        ' Reached when neither earlier test held, which leaves player 3 strictly
                        ' above both others; e.g. 3, 4, 5 or 3, 2, 4.
                        .rank1.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                        If moneyj1 >= moneyj2 Then
                            .rank2.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                            .rank3.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                        Else
                            .rank2.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                            .rank3.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                        End If

                    End If
                    ' With three players only the fourth line is unused.
                    .rank4.Visible = False
                Case 4
                    ' Same pattern one level deeper: the leader is chosen among four, the second
                    ' among the remaining three, and the last two by one comparison. Each of the
                    ' four leader branches nests the same three-way choice over the other players,
                    ' always testing them in player-number order.
                    If moneyj1 >= moneyj2 And moneyj1 >= moneyj3 And moneyj1 >= moneyj4 Then
                        .rank1.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                        ' Inside this branch only players 2, 3 and 4 are compared with each other;
                        ' player 1 is already placed.
                        If moneyj2 >= moneyj3 And moneyj2 >= moneyj4 Then
                            .rank2.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"

                            ' Last two places: with player 3 equal to player 4, player 3 ranks
                            ' third.
                            If moneyj3 >= moneyj4 Then
                                .rank3.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                                .rank4.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                                .rank4.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                            End If
                        ElseIf moneyj3 > moneyj2 And moneyj3 >= moneyj4 Then
                            ' Player 3 is strictly above player 2 here and at least equal to
                            ' player 4, so it takes second place.
                            .rank2.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"

                            If moneyj2 >= moneyj4 Then
                                .rank3.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                                .rank4.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                                .rank4.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                            End If
                        Else
                            ' Player 4 is second only when it is strictly above both players 2 and
                            ' 3.
                            .rank2.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"

                            If moneyj2 >= moneyj3 Then
                                .rank3.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                                .rank4.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                                .rank4.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                            End If
                        End If

                    ElseIf moneyj2 > moneyj1 And moneyj2 >= moneyj3 And moneyj2 >= moneyj4 Then
                        ' Player 2 leads when strictly above player 1 and at least equal to
                        ' players 3 and 4. Trace with 100, 400, 400, 50: player 1 fails, player 2
                        ' passes, so it is first; player 3 then beats player 1 and is second; 100
                        ' >= 50 puts player 1 third and player 4 fourth.
                        .rank1.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                        ' Player 1 is second if it is at least equal to both players 3 and 4.
                        If moneyj1 >= moneyj3 And moneyj1 >= moneyj4 Then
                            .rank2.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"

                            If moneyj3 >= moneyj4 Then
                                .rank3.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                                .rank4.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                                .rank4.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                            End If
                        ElseIf moneyj3 > moneyj1 And moneyj3 >= moneyj4 Then
                            ' Strict > against player 1 sends a tie between players 1 and 3 to the
                            ' branch above.
                            .rank2.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"

                            If moneyj1 >= moneyj4 Then
                                .rank3.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                                .rank4.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                                .rank4.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                            End If
                        Else
                            ' Player 4 takes second place only when strictly above players 1 and
                            ' 3.
                            .rank2.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"

                            If moneyj1 >= moneyj3 Then
                                .rank3.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                                .rank4.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                                .rank4.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                            End If
                        End If
                    ElseIf moneyj3 > moneyj1 And moneyj3 > moneyj2 And moneyj3 >= moneyj4 Then
                        ' Player 3 must be strictly above players 1 and 2, since a tie with either
                        ' is already settled in their favour, and at least equal to player 4.
                        .rank1.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                        ' The remaining three are players 1, 2 and 4, tested in that order.
                        If moneyj1 >= moneyj2 And moneyj1 >= moneyj4 Then
                            .rank2.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"

                            If moneyj2 >= moneyj4 Then
                                .rank3.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                                .rank4.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                                .rank4.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                            End If
                        ElseIf moneyj2 > moneyj1 And moneyj2 >= moneyj4 Then
                            ' Player 2 is second when strictly above player 1 and at least equal
                            ' to player 4.
                            .rank2.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"

                            If moneyj1 >= moneyj4 Then
                                .rank3.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                                .rank4.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                                .rank4.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                            End If
                        Else
                            ' Player 4 is second here only when strictly above both players 1 and
                            ' 2.
                            .rank2.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"

                            If moneyj1 >= moneyj2 Then
                                .rank3.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                                .rank4.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                                .rank4.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                            End If
                        End If
                    Else
                        ' Reached only when player 4 is strictly above each of the other three,
                        ' since any tie for the lead was given to a lower-numbered player by the
                        ' branches above.
                        .rank1.Text = .panneau.TabPages(3).Text & " : §" & moneyj4.ToString & " (§" & capitaltotalj4.ToString & ")"
                        ' Players 1, 2 and 3 remain, ordered the same way as in the three-player
                        ' case.
                        If moneyj1 >= moneyj2 And moneyj1 >= moneyj3 Then
                            .rank2.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"

                            If moneyj2 >= moneyj3 Then
                                .rank3.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                                .rank4.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                                .rank4.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                            End If
                        ElseIf moneyj2 > moneyj1 And moneyj2 >= moneyj3 Then
                            ' Player 2 is second when strictly above player 1 and at least equal
                            ' to player 3.
                            .rank2.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"

                            If moneyj1 >= moneyj3 Then
                                .rank3.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                                .rank4.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"
                                .rank4.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                            End If
                        Else
                            ' Player 3 is second when neither player 1 nor player 2 reached the
                            ' top of the remaining three.
                            .rank2.Text = .panneau.TabPages(2).Text & " : §" & moneyj3.ToString & " (§" & capitaltotalj3.ToString & ")"

                            If moneyj1 >= moneyj2 Then
                                .rank3.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                                .rank4.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                            Else
                                .rank3.Text = .panneau.TabPages(1).Text & " : §" & moneyj2.ToString & " (§" & capitaltotalj2.ToString & ")"
                                .rank4.Text = .panneau.TabPages(0).Text & " : §" & moneyj1.ToString & " (§" & capitaltotalj1.ToString & ")"
                            End If
                        End If
                    End If
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Called by each tick of findujeu once the game length has run out. The timer is stopped, the
    ''' players are ranked one last time and the ranking lines in use are announced; then the board
    ''' closes, and the program ends with its last form.
    ''' </summary>
    Public Sub endofthegame()
        ' The timer goes off first because the modal message box keeps processing messages, so a
        ' still-running WinForms timer would keep raising ticks and run this routine again.
        plateau.findujeu.Enabled = False
        ' Ranks once more so the message carries the final cash and capital figures rather than
        ' those of the last periodic update.
        dotheranking()
        ' The first two lines are always included, since every player count that dotheranking
        ' handles fills at least rank1 and rank2.
        Dim result As String = "The game is over !" & vbCrLf & plateau.rank1.Text & vbCrLf & plateau.rank2.Text
        ' Lines three and four are added only when visible, which relies on dotheranking having
        ' hidden them for two or three players.
        If plateau.rank3.Visible Then result = result & vbCrLf & plateau.rank3.Text
        If plateau.rank4.Visible Then result = result & vbCrLf & plateau.rank4.Text
        ' MsgBox blocks until the user dismisses it, so the form closes only after the results
        ' have been read.
        MsgBox(result)
        plateau.Close()
    End Sub
End Module
