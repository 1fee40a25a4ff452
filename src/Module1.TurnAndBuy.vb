' Runs one player's turn in a board game with a four-colour market, keeping all turn state in
' shared module fields. tourj hands the turn to a seat by showing its tab and enabling only that
' seat's buy and sell buttons. clickdice serves as both the roll and the end-turn action,
' depending on endturn. Each timertick moves the active token one square and spends one point of
' dicenumber. Once the roll is used up, avancerj locks movement, sets endturn and calls casenumber
' with the square reached, and acheter then lets the player make one purchase before ending the
' turn.
Option Strict Off
Option Explicit On
Partial Module Module1

    'assets
    ''' <summary>
    ''' tour selects the seat from 1 to 4; any other value makes the per-player routines do nothing.
    ''' </summary>
    Public tour As Integer    ' Current player
    ''' <summary>
    ''' Seats run from 1 to nbjoueurs: when clickdice advances tour to nbjoueurs + 1, it wraps it
    ''' back to 1.
    ''' </summary>
    Public nbjoueurs As Integer 'Number of players
    ''' <summary>
    ''' Squares still to move in the current roll. clickdice sets it to 1..6 and each timertick
    ''' takes one off. avancerj treats exactly zero as the end of movement.
    ''' </summary>
    Public dicenumber As Integer ' dice'
    ''' <summary>
    ''' acheter refuses a colour only when its stock field is exactly zero. acheter itself never
    ''' changes these counts.
    ''' </summary>
    Public stockjaune, stockvert, stockbleu, stockrouge As Integer
  
    ' tour
    'avoir active uniquement le joueur a qui est son tour
    Public Sub tourj(ByVal x As Integer)
        Select Case x
            Case 1
                ' The tab index is the seat minus one, so seat 3 uses TabPages(2). The prompt uses
                ' the tab's own caption as the player's name.
                plateau.panneau.SelectedTab = plateau.panneau.TabPages(0)
                plateau.infoj1.Text = plateau.panneau.TabPages(0).Text + ", please roll the dice"
                plateau.infoj2.Text = "Standby"
                plateau.infoj3.Text = "Standby"
                plateau.infoj4.Text = "Standby"
                plateau.acheterbleuj1.Enabled = True
                plateau.acheterrougej1.Enabled = True
                plateau.achetervertj1.Enabled = True
                plateau.acheterjaunej1.Enabled = True
                plateau.vendrebleuj1.Enabled = True
                plateau.vendrerougej1.Enabled = True
                plateau.vendrejaunej1.Enabled = True
                plateau.vendrevertj1.Enabled = True
                ' randomvalue runs once in each case, after the active seat's buttons are enabled
                ' and before the other seats' buttons are disabled. Because clickdice also calls
                ' randomvalue just before tourj, a turn change runs it twice.
                randomvalue()
                plateau.acheterbleuj2.Enabled = False
                plateau.acheterrougej2.Enabled = False
                plateau.achetervertj2.Enabled = False
                plateau.acheterjaunej2.Enabled = False
                plateau.vendrebleuj2.Enabled = False
                plateau.vendrerougej2.Enabled = False
                plateau.vendrejaunej2.Enabled = False
                plateau.vendrevertj2.Enabled = False

                plateau.acheterbleuj3.Enabled = False
                plateau.acheterrougej3.Enabled = False
                plateau.achetervertj3.Enabled = False
                plateau.acheterjaunej3.Enabled = False
                plateau.vendrebleuj3.Enabled = False
                plateau.vendrerougej3.Enabled = False
                plateau.vendrejaunej3.Enabled = False
                plateau.vendrevertj3.Enabled = False
                plateau.acheterbleuj4.Enabled = False
                plateau.acheterrougej4.Enabled = False
                plateau.achetervertj4.Enabled = False
                plateau.acheterjaunej4.Enabled = False
                plateau.vendrebleuj4.Enabled = False
                plateau.vendrerougej4.Enabled = False
                plateau.vendrejaunej4.Enabled = False
                plateau.vendrevertj4.Enabled = False
                Exit Select
            Case 2
                ' Same pattern as seat 1: tab index 1, and only the j2 buttons end up enabled.
                plateau.panneau.SelectedTab = plateau.panneau.TabPages(1)
                plateau.infoj2.Text = plateau.panneau.TabPages(1).Text + ", please roll the dice"
                plateau.infoj1.Text = "Standby"
                plateau.infoj3.Text = "Standby"
                plateau.infoj4.Text = "Standby"
                plateau.acheterbleuj2.Enabled = True
                plateau.acheterrougej2.Enabled = True
                plateau.achetervertj2.Enabled = True
                plateau.acheterjaunej2.Enabled = True
                plateau.vendrebleuj2.Enabled = True
                plateau.vendrerougej2.Enabled = True
                plateau.vendrejaunej2.Enabled = True
                plateau.vendrevertj2.Enabled = True
                randomvalue()
                plateau.acheterbleuj1.Enabled = False
                plateau.acheterrougej1.Enabled = False
                plateau.achetervertj1.Enabled = False
                plateau.acheterjaunej1.Enabled = False
                plateau.vendrebleuj1.Enabled = False
                plateau.vendrerougej1.Enabled = False
                plateau.vendrejaunej1.Enabled = False
                plateau.vendrevertj1.Enabled = False

                plateau.acheterbleuj3.Enabled = False
                plateau.acheterrougej3.Enabled = False
                plateau.achetervertj3.Enabled = False
                plateau.acheterjaunej3.Enabled = False
                plateau.vendrebleuj3.Enabled = False
                plateau.vendrerougej3.Enabled = False
                plateau.vendrejaunej3.Enabled = False
                plateau.vendrevertj3.Enabled = False
                plateau.acheterbleuj4.Enabled = False
                plateau.acheterrougej4.Enabled = False
                plateau.achetervertj4.Enabled = False
                plateau.acheterjaunej4.Enabled = False
                plateau.vendrebleuj4.Enabled = False
                plateau.vendrerougej4.Enabled = False
                plateau.vendrejaunej4.Enabled = False
                plateau.vendrevertj4.Enabled = False

                Exit Select
            Case 3
                ' Seat 3 uses tab index 2; the j1, j2 and j4 buttons are all switched off below.
                plateau.panneau.SelectedTab = plateau.panneau.TabPages(2)
                plateau.infoj3.Text = plateau.panneau.TabPages(2).Text + ", please roll the dice"
                plateau.infoj2.Text = "Standby"
                plateau.infoj1.Text = "Standby"
                plateau.infoj4.Text = "Standby"
                plateau.acheterbleuj3.Enabled = True
                plateau.acheterrougej3.Enabled = True
                plateau.achetervertj3.Enabled = True
                plateau.acheterjaunej3.Enabled = True
                plateau.vendrebleuj3.Enabled = True
                plateau.vendrerougej3.Enabled = True
                plateau.vendrejaunej3.Enabled = True
                plateau.vendrevertj3.Enabled = True
                randomvalue()
                plateau.acheterbleuj2.Enabled = False
                plateau.acheterrougej2.Enabled = False
                plateau.achetervertj2.Enabled = False
                plateau.acheterjaunej2.Enabled = False
                plateau.vendrebleuj2.Enabled = False
                plateau.vendrerougej2.Enabled = False
                plateau.vendrejaunej2.Enabled = False
                plateau.vendrevertj2.Enabled = False
                plateau.acheterbleuj1.Enabled = False
                plateau.acheterrougej1.Enabled = False
                plateau.achetervertj1.Enabled = False
                plateau.acheterjaunej1.Enabled = False
                plateau.vendrebleuj1.Enabled = False
                plateau.vendrerougej1.Enabled = False
                plateau.vendrejaunej1.Enabled = False
                plateau.vendrevertj1.Enabled = False

                plateau.acheterbleuj4.Enabled = False
                plateau.acheterrougej4.Enabled = False
                plateau.achetervertj4.Enabled = False
                plateau.acheterjaunej4.Enabled = False
                plateau.vendrebleuj4.Enabled = False
                plateau.vendrerougej4.Enabled = False
                plateau.vendrejaunej4.Enabled = False
                plateau.vendrevertj4.Enabled = False

                Exit Select

            Case 4
                ' Seat 4 uses tab index 3, the last tab the code addresses. A fourth seat only
                ' works if the tab control has at least four pages.
                plateau.panneau.SelectedTab = plateau.panneau.TabPages(3)
                plateau.infoj4.Text = plateau.panneau.TabPages(3).Text + ", please roll the dice"
                plateau.infoj2.Text = "Standby"
                plateau.infoj3.Text = "Standby"
                plateau.infoj1.Text = "Standby"

                plateau.acheterbleuj4.Enabled = True
                plateau.acheterrougej4.Enabled = True
                plateau.achetervertj4.Enabled = True
                plateau.acheterjaunej4.Enabled = True
                plateau.vendrebleuj4.Enabled = True
                plateau.vendrerougej4.Enabled = True
                plateau.vendrejaunej4.Enabled = True
                plateau.vendrevertj4.Enabled = True
                randomvalue()
                plateau.acheterbleuj2.Enabled = False
                plateau.acheterrougej2.Enabled = False
                plateau.achetervertj2.Enabled = False
                plateau.acheterjaunej2.Enabled = False
                plateau.vendrebleuj2.Enabled = False
                plateau.vendrerougej2.Enabled = False
                plateau.vendrejaunej2.Enabled = False
                plateau.vendrevertj2.Enabled = False

                plateau.acheterbleuj3.Enabled = False
                plateau.acheterrougej3.Enabled = False
                plateau.achetervertj3.Enabled = False
                plateau.acheterjaunej3.Enabled = False
                plateau.vendrebleuj3.Enabled = False
                plateau.vendrerougej3.Enabled = False
                plateau.vendrejaunej3.Enabled = False
                plateau.vendrevertj3.Enabled = False
                plateau.acheterbleuj1.Enabled = False
                plateau.acheterrougej1.Enabled = False
                plateau.achetervertj1.Enabled = False
                plateau.acheterjaunej1.Enabled = False
                plateau.vendrebleuj1.Enabled = False
                plateau.vendrerougej1.Enabled = False
                plateau.vendrejaunej1.Enabled = False
                plateau.vendrevertj1.Enabled = False

                Exit Select

        End Select
        ' This runs after the per-seat Enabled settings above. For any control that
        ' deactivate(True) also touches, its setting is the one left in place.
        deactivate(True)
    End Sub


    ' avancer
    'permet de tester si le joueur peut encore avancer
    Public Sub avancerj()
        If (dicenumber = 0) Then
            plateau.avancer.Enabled = False
            plateau.play.Text = "End your turn"
            plateau.play.Visible = True
            ' play is made visible again here (clickdice hid it), but it stays disabled in this
            ' routine.
            plateau.play.Enabled = False
            ' With endturn True, the next clickdice takes the end-of-turn branch instead of
            ' rolling again.
            endturn = True

            ' If tour is outside 1..4, only the shared steps above run: there is no prompt and no
            ' casenumber call.
            Select Case tour

                Case 1
                    plateau.infoj1.Text = "You can do one transaction or end your turn"
                    casenumber(casej1)
                    Exit Select

                Case 2
                    plateau.infoj2.Text = "You can do one transaction or end your turn"
                    casenumber(casej2)
                    Exit Select

                Case 3
                    plateau.infoj3.Text = "You can do one transaction or end your turn"
                    casenumber(casej3)
                    Exit Select

                Case 4
                    plateau.infoj4.Text = "You can do one transaction or end your turn"
                    casenumber(casej4)
                    Exit Select

            End Select

        Else
            ' This branch is reached right after a roll (dicenumber 1..6) and after every step
            ' that leaves points remaining, so the player can keep moving.
            plateau.avancer.Enabled = True
        End If

    End Sub

    'deplace le picturebox sur le plateau
    Public Sub timertick()
        ' The decrement happens before the move and even when tour matches no case. avancerj,
        ' called at the end, then checks the new value for exactly zero.
        dicenumber = dicenumber - 1
        Dim j As PictureBox
        ' Each seat has its own array of PictureBoxes, one per square, in positionjN. Moving means
        ' hiding the box at the old index and showing the box at the new one, so exactly one token
        ' image per seat stays visible.
        Select Case tour

            Case 1
                j = positionj1(casej1)
                j.Visible = False
                ' The board is a ring of 12 squares. For example, from casej1 = 11 the next square
                ' is (11 + 1) Mod 12 = 0, which wraps to the first square.
                casej1 = (casej1 + 1) Mod 12
                j = positionj1(casej1)
                j.Visible = True
                Exit Select

            Case 2
                j = positionj2(casej2)
                j.Visible = False
                casej2 = (casej2 + 1) Mod 12
                j = positionj2(casej2)
                j.Visible = True
                Exit Select

            Case 3
                j = positionj3(casej3)
                j.Visible = False
                casej3 = (casej3 + 1) Mod 12
                j = positionj3(casej3)
                j.Visible = True
                Exit Select

            Case 4
                j = positionj4(casej4)
                j.Visible = False
                casej4 = (casej4 + 1) Mod 12
                j = positionj4(casej4)
                j.Visible = True
                Exit Select

        End Select

        ' avancerj is called after the move, so when the last point is spent, casenumber receives
        ' the square the token has just landed on.
        avancerj()

    End Sub

    'permet de faire avancer le personnage
    Public Sub clickdice()
        deactivate(True)
        If (endturn = False) Then

            ' Rnd() returns a value in [0, 1), so Rnd() * 6 + 1 lies in [1, 7) and Int truncates
            ' it to a whole number from 1 to 6. For example, Rnd() = 0.5 gives 4.0, which becomes
            ' 4.
            dicenumber = Int(Rnd() * 6 + 1)
            With plateau
                Select Case tour
                    Case 1
                        ' dicenumber is at least 1 here, so avancerj only enables avancer. play is
                        ' then hidden so the player cannot roll again while the token is moving.
                        ' All four cases do the same thing; if tour is outside 1..4, the roll is
                        ' still drawn but neither the label nor the buttons change.
                        avancerj()
                        .play.Visible = False
                        .des.Text = dicenumber.ToString()

                        Exit Select
                    Case 2
                        avancerj()
                        .play.Visible = False
                        .des.Text = dicenumber.ToString()

                        Exit Select

                    Case 3
                        avancerj()
                        .play.Visible = False
                        .des.Text = dicenumber.ToString()

                        Exit Select

                    Case 4
                        avancerj()
                        .play.Visible = False
                        .des.Text = dicenumber.ToString()

                        Exit Select

                End Select

            End With
        Else
            ' This is the end-of-turn branch: it clears endturn so the next player's first click
            ' rolls, sets newturn, and calls inflation before the seat changes.
            endturn = False
            newturn = True
            inflation()
            ' For example, with nbjoueurs = 3 and tour = 3, tour becomes 4, which equals nbjoueurs
            ' + 1, so it resets to 1.
            tour = tour + 1
            If (tour = (nbjoueurs + 1)) Then
                tour = 1
            End If
            randomvalue()
            plateau.play.Text = "Roll the dice"
            ' tourj runs last, after tour has its new value, so the prompt and button states
            ' follow the incoming player.
            tourj(tour)

        End If

    End Sub

    ' boutons des acheters.'
    Public Sub acheter(ByVal x As String)
        Select Case x

            Case "jaune"

                ' The only check made before buying is a zero stock for that colour. In that case
                ' the player gets a message and no money, assets or flags change.
                If (stockjaune = 0) Then

                    MsgBox("You cannot buy this now", vbOKOnly)

                Else

                    Select Case tour

                        Case 1
                            ' Each purchase costs the colour's value plus 1. For example, with
                            ' valuejaune = 4, moneyj1 drops by 5 and assetsj1(0) rises by 1.
                            moneyj1 = moneyj1 - valuejaune - 1
                            assetsj1(0) = assetsj1(0) + 1
                            ' Setting endbuysell and calling deactivate(True) after a single
                            ' purchase limits the turn to the one transaction that avancerj's
                            ' prompt offers. The prompt now asks the player to end the turn.
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj1.Text = "Please end your turn now"
                            Exit Select
                        Case 2
                            moneyj2 = moneyj2 - valuejaune - 1
                            assetsj2(0) = assetsj2(0) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj2.Text = "Please end your turn now"
                            Exit Select

                        Case 3
                            moneyj3 = moneyj3 - valuejaune - 1
                            assetsj3(0) = assetsj3(0) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj3.Text = "Please end your turn now"
                            Exit Select

                        Case 4
                            moneyj4 = moneyj4 - valuejaune - 1
                            assetsj4(0) = assetsj4(0) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj4.Text = "Please end your turn now"
                            Exit Select

                    End Select

                End If

                Exit Select

            Case "vert"
                ' Green follows the same steps as yellow, but uses slot 1 and valuevert + 1 as the
                ' cost.
                If (stockvert = 0) Then

                    MsgBox("You cannot buy this now", vbOKOnly)

                Else

                    Select Case tour

                        Case 1
                            ' For example, with valuevert = 7, moneyj1 drops by 8.
                            moneyj1 = moneyj1 - valuevert - 1
                            assetsj1(1) = assetsj1(1) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj1.Text = "Please end your turn now"
                            Exit Select
                        Case 2
                            moneyj2 = moneyj2 - valuevert - 1
                            assetsj2(1) = assetsj2(1) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj2.Text = "Please end your turn now"
                            Exit Select

                        Case 3
                            moneyj3 = moneyj3 - valuevert - 1
                            assetsj3(1) = assetsj3(1) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj3.Text = "Please end your turn now"
                            Exit Select

                        Case 4
                            moneyj4 = moneyj4 - valuevert - 1
                            assetsj4(1) = assetsj4(1) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj4.Text = "Please end your turn now"
                            Exit Select

                    End Select

                End If

                Exit Select

            Case "bleu"

                ' Blue follows the same steps, using slot 2 and valuebleu + 1 as the cost.
                If (stockbleu = 0) Then

                    MsgBox("You cannot buy this now", vbOKOnly)

                Else
                    Select Case tour

                        Case 1
                            moneyj1 = moneyj1 - valuebleu - 1
                            assetsj1(2) = assetsj1(2) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj1.Text = "Please end your turn now"
                            Exit Select
                        Case 2
                            moneyj2 = moneyj2 - valuebleu - 1
                            assetsj2(2) = assetsj2(2) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj2.Text = "Please end your turn now"
                            Exit Select

                        Case 3
                            moneyj3 = moneyj3 - valuebleu - 1
                            assetsj3(2) = assetsj3(2) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj3.Text = "Please end your turn now"
                            Exit Select

                        Case 4
                            moneyj4 = moneyj4 - valuebleu - 1
                            assetsj4(2) = assetsj4(2) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj4.Text = "Please end your turn now"
                            Exit Select

                    End Select
                End If

                Exit Select
            Case "rouge"
                ' Red follows the same steps, using slot 3 and valuerouge + 1 as the cost.
                If (stockrouge = 0) Then

                    MsgBox("You cannot buy this now", vbOKOnly)

                Else

                    Select Case tour

                        Case 1
                            ' For example, with valuerouge = 2, moneyj1 drops by 3 and assetsj1(3)
                            ' rises by 1.
                            moneyj1 = moneyj1 - valuerouge - 1
                            assetsj1(3) = assetsj1(3) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj1.Text = "Please end your turn now"
                            Exit Select
                        Case 2
                            moneyj2 = moneyj2 - valuerouge - 1
                            assetsj2(3) = assetsj2(3) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj2.Text = "Please end your turn now"
                            Exit Select

                        Case 3
                            moneyj3 = moneyj3 - valuerouge - 1
                            assetsj3(3) = assetsj3(3) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj3.Text = "Please end your turn now"
                            Exit Select

                        Case 4
                            moneyj4 = moneyj4 - valuerouge - 1
                            assetsj4(3) = assetsj4(3) + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj4.Text = "Please end your turn now"
                            Exit Select

                    End Select

                End If

        End Select

        ' This runs for every x, including refused purchases and unknown colour keys, so the
        ' displayed holdings are refreshed after any call to acheter.
        refreshassets()

    End Sub
End Module
