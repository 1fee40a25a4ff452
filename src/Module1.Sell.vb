' Handles a player selling one unit of one of four colored holdings back to a shared pool during
' their turn. The routine picks the color from its string argument and the seller from the shared
' turn number tour. It then moves one unit from that player's holdings array into the matching
' shared stock counter, and credits the player's money with that color's current value minus one.
' Every player's money, the holdings arrays and the four stock counters are module-level state
' shared with the rest of the game. A successful sale also sets endbuysell, calls deactivate(True)
' and prompts the player to end their turn, and refreshassets is called last whichever branch was
' taken.
Partial Module Module1

    ''' <summary>
    ''' x must be exactly one of the lowercase strings "jaune", "vert", "bleu" or "rouge". Any other
    ''' value, including a differently cased name, matches no Case, changes no state and only
    ''' reaches refreshassets.
    ''' </summary>
    Public Sub vendre(ByVal x As String)
        ' Each color string maps to a fixed slot in every player's holdings array: "jaune" is
        ' index 0, "vert" 1, "bleu" 2 and "rouge" 3. Each color also has its own value and stock
        ' variables.
        Select Case x
            Case "jaune"
                ' tour picks which player's money, holdings and info label are touched. Only turn
                ' numbers 1 to 4 have a branch, so any other value sells nothing.
                Select Case tour
                    Case 1
                        ' A sale is refused only when the count is exactly zero. The refusal shows
                        ' a message and leaves money, holdings, stock and endbuysell unchanged.
                        If assetsj1(0) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            ' The seller receives the color's current value less one. For example,
                            ' with valuejaune at 10 and moneyj1 at 50, player 1 ends with 59.
                            moneyj1 = moneyj1 + valuejaune - 1
                            assetsj1(0) = assetsj1(0) - 1
                            ' The unit goes back to the shared stock, so a sale leaves a player's
                            ' count plus the stock for that color unchanged: holdings 2 and stock
                            ' 5 become 1 and 6.
                            stockjaune = stockjaune + 1
                            ' endbuysell and deactivate(True) are reached only on a successful
                            ' sale, so the refused path never marks a trade for this turn.
                            endbuysell = True
                            deactivate(True)
                            ' Each player has their own info label on the board form plateau, so
                            ' the prompt appears only in the seller's label.
                            plateau.infoj1.Text = "Please end your turn now"
                        End If
                    Case 2
                        If assetsj2(0) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj2 = moneyj2 + valuejaune - 1
                            assetsj2(0) = assetsj2(0) - 1
                            stockjaune = stockjaune + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj2.Text = "Please end your turn now"
                        End If
                    Case 3
                        If assetsj3(0) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj3 = moneyj3 + valuejaune - 1
                            assetsj3(0) = assetsj3(0) - 1
                            stockjaune = stockjaune + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj3.Text = "Please end your turn now"
                        End If
                    Case 4
                        If assetsj4(0) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj4 = moneyj4 + valuejaune - 1
                            assetsj4(0) = assetsj4(0) - 1
                            stockjaune = stockjaune + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj4.Text = "Please end your turn now"
                        End If
                End Select
            ' The "vert" branch repeats the same four-player pattern on index 1, using valuevert
            ' and stockvert. A change to the sale rules has to be made in all sixteen
            ' color-and-player blocks.
            Case "vert"
                Select Case tour
                    Case 1
                        If assetsj1(1) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj1 = moneyj1 + valuevert - 1
                            assetsj1(1) = assetsj1(1) - 1
                            stockvert = stockvert + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj1.Text = "Please end your turn now"
                        End If
                    Case 2
                        If assetsj2(1) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj2 = moneyj2 + valuevert - 1
                            assetsj2(1) = assetsj2(1) - 1
                            stockvert = stockvert + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj2.Text = "Please end your turn now"
                        End If
                    Case 3
                        If assetsj3(1) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj3 = moneyj3 + valuevert - 1
                            assetsj3(1) = assetsj3(1) - 1
                            stockvert = stockvert + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj3.Text = "Please end your turn now"
                        End If
                    Case 4
                        If assetsj4(1) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj4 = moneyj4 + valuevert - 1
                            assetsj4(1) = assetsj4(1) - 1
                            stockvert = stockvert + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj4.Text = "Please end your turn now"
                        End If
                End Select
            ' The "bleu" branch uses index 2 with valuebleu and stockbleu, in the same order of
            ' steps as the other colors.
            Case "bleu"
                Select Case tour
                    Case 1
                        If assetsj1(2) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj1 = moneyj1 + valuebleu - 1
                            assetsj1(2) = assetsj1(2) - 1
                            stockbleu = stockbleu + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj1.Text = "Please end your turn now"
                        End If
                    Case 2
                        If assetsj2(2) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj2 = moneyj2 + valuebleu - 1
                            assetsj2(2) = assetsj2(2) - 1
                            stockbleu = stockbleu + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj2.Text = "Please end your turn now"
                        End If
                    Case 3
                        If assetsj3(2) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj3 = moneyj3 + valuebleu - 1
                            assetsj3(2) = assetsj3(2) - 1
                            stockbleu = stockbleu + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj3.Text = "Please end your turn now"
                        End If
                    Case 4
                        If assetsj4(2) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj4 = moneyj4 + valuebleu - 1
                            assetsj4(2) = assetsj4(2) - 1
                            stockbleu = stockbleu + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj4.Text = "Please end your turn now"
                        End If
                End Select
            ' The "rouge" branch uses index 3 with valuerouge and stockrouge.
            Case "rouge"
                Select Case tour
                    Case 1
                        If assetsj1(3) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj1 = moneyj1 + valuerouge - 1
                            assetsj1(3) = assetsj1(3) - 1
                            stockrouge = stockrouge + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj1.Text = "Please end your turn now"
                        End If
                    Case 2
                        If assetsj2(3) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj2 = moneyj2 + valuerouge - 1
                            assetsj2(3) = assetsj2(3) - 1
                            stockrouge = stockrouge + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj2.Text = "Please end your turn now"
                        End If
                    Case 3
                        If assetsj3(3) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            moneyj3 = moneyj3 + valuerouge - 1
                            assetsj3(3) = assetsj3(3) - 1
                            stockrouge = stockrouge + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj3.Text = "Please end your turn now"
                        End If
                    Case 4
                        If assetsj4(3) = 0 Then
                            MsgBox("You do not have any of this")
                        Else
                            ' The value is read at the moment of the sale, so the credit follows
                            ' whatever valuerouge holds then. For example, valuerouge at 7 adds 6
                            ' to moneyj4.
                            moneyj4 = moneyj4 + valuerouge - 1
                            assetsj4(3) = assetsj4(3) - 1
                            stockrouge = stockrouge + 1
                            endbuysell = True
                            deactivate(True)
                            plateau.infoj4.Text = "Please end your turn now"
                        End If
                End Select

        End Select
        ' refreshassets is called on every path: after a sale, after a refusal, and after an
        ' unmatched color or turn number.
        refreshassets()
    End Sub
End Module
