' Holds the shared state of a game for up to four players and the routines that change it and show
' it on the plateau form. The state covers four colored asset types, their per-unit values, each
' player's holdings and cash, and the bank's remaining stock. repartitionactifs must run first,
' because it creates the four-entry holdings lists that refreshassets and the stock totals index
' into. randomvalue shifts the four values in linked pairs and then calls refreshvalues, which
' labels and enables every buy and sell button; deactivate and deactivatetrick then disable or
' restore only the current player's buttons, chosen by tour. inflation trims the current player's
' cash and calls refreshassets, which redraws holdings and stock and then calls dotheranking.
Partial Module Module1
    Public caseactuelle As Integer
    ''' <summary>
    ''' Units of each color the game starts with. repartitionactifs keeps each color's dealt total
    ''' at or below this, and refreshassets subtracts every player's holdings from it to get what
    ''' the bank still has.
    ''' </summary>
    Public stockdepart As Integer
    Public chancenb As Integer
    Public worstshare, playergivenworst1, playergivenworst2, playergivenworst3, bestshare As Integer
    Public positionj1 As New ArrayList, positionj2 As New ArrayList, positionj3 As New ArrayList, positionj4 As New ArrayList
    ''' <summary>
    ''' Per-player holdings, four entries each once repartitionactifs has run: index 0 yellow, 1
    ''' green, 2 blue, 3 red, matching how refreshassets reads them. The lists for players 3 and 4
    ''' are filled even in a two-player game, because the stock totals always subtract all four
    ''' lists.
    ''' </summary>
    Public assetsj1 As New ArrayList, assetsj2 As New ArrayList, assetsj3 As New ArrayList, assetsj4 As New ArrayList
    ''' <summary>
    ''' Current per-unit value of each color. randomvalue only moves them in opposite pairs, yellow
    ''' against green and red against blue, and a value of zero or less makes refreshvalues disable
    ''' buying that color.
    ''' </summary>
    Public valuejaune As Single = 0, valuerouge As Single = 0, valuevert As Single = 0, valuebleu As Single = 0
    Public casej1 As Integer = 0, casej2 As Integer = 0, casej3 As Integer = 0, casej4 As Integer = 0
    Public endturn As Boolean = False
    ''' <summary>
    ''' Cash per player, shown with a § prefix. Because inflation subtracts a share of the absolute
    ''' amount, a negative balance moves further below zero.
    ''' </summary>
    Public moneyj1 As Integer = 0, moneyj2 As Integer = 0, moneyj3 As Integer = 0, moneyj4 As Integer = 0
    Public capitaltotalj1 As Integer = 0, capitaltotalj2 As Integer = 0, capitaltotalj3 As Integer = 0, capitaltotalj4 As Integer = 0
    ''' <summary>
    ''' Starts True so that randomvalue fluctuates at least once even when all four values are
    ''' already nonzero; randomvalue clears it on its first pass.
    ''' </summary>
    Public newturn As Boolean = True
    Public sold As Integer = 0
    ''' <summary>
    ''' Fraction of the current player's cash that inflation removes; 0.1 takes a tenth, rounded
    ''' down by Int.
    ''' </summary>
    Public inflationvalue As Single = 0.1
    Public endbuysell As Boolean = False
    ''' <summary>
    ''' Stays False until randomvalue has finished its first refresh, so the refreshvalues call made
    ''' from inside that first randomvalue runs without dotheranking.
    ''' </summary>
    Public randomvaluedone As Boolean = False
    Public readytoclose As Boolean = False
    ''' <summary>
    ''' Moves the four values by small random steps until none of them is exactly zero. Each step
    ''' adds an amount to one color of a pair and subtracts the same amount from the other, so the
    ''' sums yellow+green and red+blue never change here.
    ''' </summary>
    Public Sub randomvalue()
        ' The loop repeats while any value is zero, because a step of 0 or a step that lands on
        ' zero leaves a zero value. newturn makes the first pass happen even when no value is
        ' zero.
        While valuejaune = 0 Or valuerouge = 0 Or valuebleu = 0 Or valuevert = 0 Or newturn
            newturn = False
            ' The result from 0 to 3 decides which color of each pair gains the step. Cases 0 and
            ' 2 raise yellow and lower green; cases 0 and 1 raise red and lower blue.
            Dim fluctuationtype As Integer = Int(Rnd() * 4)
            Dim fluctuation As Integer, fluctuation2 As Integer
            ' With probability 0.85 each step is in -2..2 (Int(Rnd*5) gives 0..4, then minus 2).
            ' Otherwise it is in -3..3.
            If Rnd() < 0.85 Then
                fluctuation = Int(Rnd() * 5) - 2
                fluctuation2 = Int(Rnd() * 5) - 2
            Else
                fluctuation = Int(Rnd() * 7) - 3
                fluctuation2 = Int(Rnd() * 7) - 3
            End If
            ' Worked case: type 1 with fluctuation 2 and fluctuation2 -1 makes yellow -2, green
            ' +2, red -1, blue +1.
            Select Case fluctuationtype
                Case 0
                    valuejaune += fluctuation
                    valuevert -= fluctuation
                    valuerouge += fluctuation2
                    valuebleu -= fluctuation2
                Case 1
                    valuejaune -= fluctuation
                    valuevert += fluctuation
                    valuerouge += fluctuation2
                    valuebleu -= fluctuation2
                Case 2
                    valuejaune += fluctuation
                    valuevert -= fluctuation
                    valuerouge -= fluctuation2
                    valuebleu += fluctuation2
                Case 3
                    valuejaune -= fluctuation
                    valuevert += fluctuation
                    valuerouge -= fluctuation2
                    valuebleu += fluctuation2
            End Select
        End While
        ' The displayed values and button labels are refreshed once, after the loop settles. The
        ' flag is set after this call, so this refresh skips ranking the first time randomvalue
        ' runs.
        refreshvalues()
        randomvaluedone = True
    End Sub
    ''' <summary>
    ''' False re-enables the play button, the current player's four sell buttons and only the buy
    ''' buttons whose color value is positive. True disables the current player's eight buy and sell
    ''' buttons and leaves the play button alone. A tour outside 1..4 changes no trade button.
    ''' </summary>
    Public Sub deactivate(ByVal x As Boolean)
        With plateau
            If x = False Then
                plateau.play.Enabled = True
                Select Case tour
                    Case 1
                        ' A value of zero or less leaves buying that color as it was, which
                        ' matches refreshvalues showing N/A for such a color.
                        If valuebleu > 0 Then .acheterbleuj1.Enabled = True
                        If valuejaune > 0 Then .acheterjaunej1.Enabled = True
                        If valuevert > 0 Then .achetervertj1.Enabled = True
                        If valuerouge > 0 Then .acheterrougej1.Enabled = True
                        .vendrejaunej1.Enabled = True
                        .vendrebleuj1.Enabled = True
                        .vendrevertj1.Enabled = True
                        .vendrerougej1.Enabled = True
                    Case 2
                        If valuebleu > 0 Then .acheterbleuj2.Enabled = True
                        If valuejaune > 0 Then .acheterjaunej2.Enabled = True
                        If valuevert > 0 Then .achetervertj2.Enabled = True
                        If valuerouge > 0 Then .acheterrougej2.Enabled = True
                        .vendrejaunej2.Enabled = True
                        .vendrebleuj2.Enabled = True
                        .vendrevertj2.Enabled = True
                        .vendrerougej2.Enabled = True
                    Case 3
                        If valuebleu > 0 Then .acheterbleuj3.Enabled = True
                        If valuejaune > 0 Then .acheterjaunej3.Enabled = True
                        If valuevert > 0 Then .achetervertj3.Enabled = True
                        If valuerouge > 0 Then .acheterrougej3.Enabled = True
                        .vendrejaunej3.Enabled = True
                        .vendrebleuj3.Enabled = True
                        .vendrevertj3.Enabled = True
                        .vendrerougej3.Enabled = True
                    Case 4
                        If valuebleu > 0 Then .acheterbleuj4.Enabled = True
                        If valuejaune > 0 Then .acheterjaunej4.Enabled = True
                        If valuevert > 0 Then .achetervertj4.Enabled = True
                        If valuerouge > 0 Then .acheterrougej4.Enabled = True
                        .vendrejaunej4.Enabled = True
                        .vendrebleuj4.Enabled = True
                        .vendrevertj4.Enabled = True
                        .vendrerougej4.Enabled = True
                End Select
            ElseIf x = True Then
                ' The play button is not disabled on this path.
                Select Case tour
                    Case 1
                        .vendrejaunej1.Enabled = False
                        .vendrebleuj1.Enabled = False
                        .vendrevertj1.Enabled = False
                        .vendrerougej1.Enabled = False
                        .acheterbleuj1.Enabled = False
                        .achetervertj1.Enabled = False
                        .acheterrougej1.Enabled = False
                        .acheterjaunej1.Enabled = False
                    Case 2
                        .vendrejaunej2.Enabled = False
                        .vendrebleuj2.Enabled = False
                        .vendrevertj2.Enabled = False
                        .vendrerougej2.Enabled = False
                        .acheterbleuj2.Enabled = False
                        .achetervertj2.Enabled = False
                        .acheterrougej2.Enabled = False
                        .acheterjaunej2.Enabled = False
                    Case 3
                        .vendrejaunej3.Enabled = False
                        .vendrebleuj3.Enabled = False
                        .vendrevertj3.Enabled = False
                        .vendrerougej3.Enabled = False
                        .acheterbleuj3.Enabled = False
                        .achetervertj3.Enabled = False
                        .acheterrougej3.Enabled = False
                        .acheterjaunej3.Enabled = False
                    Case 4
                        .vendrejaunej4.Enabled = False
                        .vendrebleuj4.Enabled = False
                        .vendrevertj4.Enabled = False
                        .vendrerougej4.Enabled = False
                        .acheterbleuj4.Enabled = False
                        .achetervertj4.Enabled = False
                        .acheterrougej4.Enabled = False
                        .acheterjaunej4.Enabled = False
                End Select
            End If
        End With
    End Sub
    ''' <summary>
    ''' Maps an integer onto deactivate with the meaning inverted: 0 disables the current player's
    ''' trade buttons and 1 enables them. Any other value does nothing.
    ''' </summary>
    Public Sub deactivatetrick(ByVal x As Integer)
        Select Case x
            Case 0
                deactivate(True)
            Case 1
                deactivate(False)
        End Select
    End Sub
    ''' <summary>
    ''' Cuts the current player's cash by inflationvalue times its absolute value, rounded down,
    ''' then redraws holdings and cash through refreshassets.
    ''' </summary>
    Public Sub inflation()
        Select Case tour
            Case 1
                ' Math.Abs makes the cut always lower the balance. With 0.1: 125 becomes 125 -
                ' Int(12.5) = 113, and -50 becomes -50 - 5 = -55.
                moneyj1 = moneyj1 - Int(Math.Abs(moneyj1) * inflationvalue)
            Case 2
                moneyj2 = moneyj2 - Int(Math.Abs(moneyj2) * inflationvalue)
            Case 3
                moneyj3 = moneyj3 - Int(Math.Abs(moneyj3) * inflationvalue)
            Case 4
                moneyj4 = moneyj4 - Int(Math.Abs(moneyj4) * inflationvalue)
        End Select
        refreshassets()
    End Sub
    ''' <summary>
    ''' Writes every shown player's four holdings and cash to the form, recomputes the bank's stock
    ''' of each color, then calls dotheranking. All four holdings lists must already hold at least
    ''' four entries, or the Item reads fail.
    ''' </summary>
    Public Sub refreshassets()
        With plateau
            .yellowj1.Text = assetsj1.Item(0).ToString
            .yellowj2.Text = assetsj2.Item(0).ToString
            .greenj1.Text = assetsj1.Item(1).ToString
            .greenj2.Text = assetsj2.Item(1).ToString
            .bluej1.Text = assetsj1.Item(2).ToString
            .bluej2.Text = assetsj2.Item(2).ToString
            .redj1.Text = assetsj1.Item(3).ToString
            .redj2.Text = assetsj2.Item(3).ToString
            .cashj1.Text = "§" & moneyj1.ToString
            .cashj2.Text = "§" & moneyj2.ToString
            ' Players 1 and 2 are always drawn. Player 3 is drawn when nbjoueurs is 3 or 4, and
            ' player 4 only when it is 4.
            If nbjoueurs = 3 Then
                .yellowj3.Text = assetsj3.Item(0).ToString
                .greenj3.Text = assetsj3.Item(1).ToString
                .bluej3.Text = assetsj3.Item(2).ToString
                .redj3.Text = assetsj3.Item(3).ToString
                .cashj3.Text = "§" & moneyj3.ToString
            ElseIf nbjoueurs = 4 Then
                .yellowj3.Text = assetsj3.Item(0).ToString
                .yellowj4.Text = assetsj4.Item(0).ToString
                .greenj3.Text = assetsj3.Item(1).ToString
                .greenj4.Text = assetsj4.Item(1).ToString
                .bluej3.Text = assetsj3.Item(2).ToString
                .bluej4.Text = assetsj4.Item(2).ToString
                .redj3.Text = assetsj3.Item(3).ToString
                .redj4.Text = assetsj4.Item(3).ToString
                .cashj3.Text = "§" & moneyj3.ToString
                .cashj4.Text = "§" & moneyj4.ToString
            End If
            ' Remaining stock is the starting count minus all four players' holdings of that
            ' color. For example, stockdepart 20 with red holdings 3, 1, 0 and 2 leaves stockrouge
            ' 14.
            stockrouge = stockdepart - assetsj1.Item(3) - assetsj2.Item(3) - assetsj3.Item(3) - assetsj4.Item(3)
            stockbleu = stockdepart - assetsj1.Item(2) - assetsj2.Item(2) - assetsj3.Item(2) - assetsj4.Item(2)
            stockvert = stockdepart - assetsj1.Item(1) - assetsj2.Item(1) - assetsj3.Item(1) - assetsj4.Item(1)
            stockjaune = stockdepart - assetsj1.Item(0) - assetsj2.Item(0) - assetsj3.Item(0) - assetsj4.Item(0)
            .yellowleft.Text = stockjaune.ToString
            .redleft.Text = stockrouge.ToString
            .blueleft.Text = stockbleu.ToString
            .greenleft.Text = stockvert.ToString
            dotheranking()
        End With
    End Sub
    ''' <summary>
    ''' Shows the four values and sets the buy and sell labels for all four players at once,
    ''' enabling those buttons whatever tour is. This can undo an earlier deactivate(True).
    ''' </summary>
    Public Sub refreshvalues()
        With plateau
            .actifjaune.Text = valuejaune.ToString
            .actifbleu.Text = valuebleu.ToString
            .actifrouge.Text = valuerouge.ToString
            .actifvert.Text = valuevert.ToString
            ' A positive value makes buying cost value+1, so a blue value of 3 shows "-4". A value
            ' of zero or less shows N/A and disables buying that color for everyone.
            If valuebleu > 0 Then
                .acheterbleuj1.Text = "-" & (valuebleu + 1).ToString
                .acheterbleuj2.Text = .acheterbleuj1.Text
                .acheterbleuj3.Text = .acheterbleuj1.Text
                .acheterbleuj4.Text = .acheterbleuj1.Text
                .acheterbleuj1.Enabled = True
                .acheterbleuj2.Enabled = True
                .acheterbleuj3.Enabled = True
                .acheterbleuj4.Enabled = True
            Else
                .acheterbleuj1.Text = "N/A"
                .acheterbleuj2.Text = .acheterbleuj1.Text
                .acheterbleuj3.Text = .acheterbleuj1.Text
                .acheterbleuj4.Text = .acheterbleuj1.Text
                .acheterbleuj1.Enabled = False
                .acheterbleuj2.Enabled = False
                .acheterbleuj3.Enabled = False
                .acheterbleuj4.Enabled = False
            End If
            If valuerouge > 0 Then
                .acheterrougej1.Text = "-" & (valuerouge + 1).ToString
                .acheterrougej2.Text = .acheterrougej1.Text
                .acheterrougej3.Text = .acheterrougej1.Text
                .acheterrougej4.Text = .acheterrougej1.Text
                .acheterrougej1.Enabled = True
                .acheterrougej2.Enabled = True
                .acheterrougej3.Enabled = True
                .acheterrougej4.Enabled = True
            Else
                .acheterrougej1.Text = "N/A"
                .acheterrougej2.Text = .acheterrougej1.Text
                .acheterrougej3.Text = .acheterrougej1.Text
                .acheterrougej4.Text = .acheterrougej1.Text
                .acheterrougej1.Enabled = False
                .acheterrougej2.Enabled = False
                .acheterrougej3.Enabled = False
                .acheterrougej4.Enabled = False
            End If
            If valuevert > 0 Then
                .achetervertj1.Text = "-" & (valuevert + 1).ToString
                .achetervertj2.Text = .achetervertj1.Text
                .achetervertj3.Text = .achetervertj1.Text
                .achetervertj4.Text = .achetervertj1.Text
                .achetervertj1.Enabled = True
                .achetervertj2.Enabled = True
                .achetervertj3.Enabled = True
                .achetervertj4.Enabled = True
            Else
                .achetervertj1.Text = "N/A"
                .achetervertj2.Text = .achetervertj1.Text
                .achetervertj3.Text = .achetervertj1.Text
                .achetervertj4.Text = .achetervertj1.Text
                .achetervertj1.Enabled = False
                .achetervertj2.Enabled = False
                .achetervertj3.Enabled = False
                .achetervertj4.Enabled = False
            End If
            If valuejaune > 0 Then
                .acheterjaunej1.Text = "-" & (valuejaune + 1).ToString
                .acheterjaunej2.Text = .acheterjaunej1.Text
                .acheterjaunej3.Text = .acheterjaunej1.Text
                .acheterjaunej4.Text = .acheterjaunej1.Text
                .acheterjaunej1.Enabled = True
                .acheterjaunej2.Enabled = True
                .acheterjaunej3.Enabled = True
                .acheterjaunej4.Enabled = True
            Else
                .acheterjaunej1.Text = "N/A"
                .acheterjaunej2.Text = .acheterjaunej1.Text
                .acheterjaunej3.Text = .acheterjaunej1.Text
                .acheterjaunej4.Text = .acheterjaunej1.Text
                .acheterjaunej1.Enabled = False
                .acheterjaunej2.Enabled = False
                .acheterjaunej3.Enabled = False
                .acheterjaunej4.Enabled = False
            End If
            ' Selling pays value-1, so a value of 3 shows "+2". Selling stays enabled on both
            ' branches.
            If valuebleu > 0 Then
                .vendrebleuj1.Text = "+" & (valuebleu - 1).ToString
                .vendrebleuj2.Text = .vendrebleuj1.Text
                .vendrebleuj3.Text = .vendrebleuj1.Text
                .vendrebleuj4.Text = .vendrebleuj1.Text
                .vendrebleuj1.Enabled = True
                .vendrebleuj2.Enabled = True
                .vendrebleuj3.Enabled = True
                .vendrebleuj4.Enabled = True
            Else
                ' When the value is zero or less, no "+" is added and the label is just value-1. A
                ' value of 0 shows "-1" and a value of -2 shows "-3".
                .vendrebleuj1.Text = (valuebleu - 1).ToString
                .vendrebleuj2.Text = .vendrebleuj1.Text
                .vendrebleuj3.Text = .vendrebleuj1.Text
                .vendrebleuj4.Text = .vendrebleuj1.Text
                .vendrebleuj1.Enabled = True
                .vendrebleuj2.Enabled = True
                .vendrebleuj3.Enabled = True
                .vendrebleuj4.Enabled = True
            End If
            If valuerouge > 0 Then
                .vendrerougej1.Text = "+" & (valuerouge - 1).ToString
                .vendrerougej2.Text = .vendrerougej1.Text
                .vendrerougej3.Text = .vendrerougej1.Text
                .vendrerougej4.Text = .vendrerougej1.Text
                .vendrerougej1.Enabled = True
                .vendrerougej2.Enabled = True
                .vendrerougej3.Enabled = True
                .vendrerougej4.Enabled = True
            Else
                .vendrerougej1.Text = (valuerouge - 1).ToString
                .vendrerougej2.Text = .vendrerougej1.Text
                .vendrerougej3.Text = .vendrerougej1.Text
                .vendrerougej4.Text = .vendrerougej1.Text
                .vendrerougej1.Enabled = True
                .vendrerougej2.Enabled = True
                .vendrerougej3.Enabled = True
                .vendrerougej4.Enabled = True
            End If
            If valuevert > 0 Then
                .vendrevertj1.Text = "+" & (valuevert - 1).ToString
                .vendrevertj2.Text = .vendrevertj1.Text
                .vendrevertj3.Text = .vendrevertj1.Text
                .vendrevertj4.Text = .vendrevertj1.Text
                .vendrevertj1.Enabled = True
                .vendrevertj2.Enabled = True
                .vendrevertj3.Enabled = True
                .vendrevertj4.Enabled = True
            Else
                .vendrevertj1.Text = (valuevert - 1).ToString
                .vendrevertj2.Text = .vendrevertj1.Text
                .vendrevertj3.Text = .vendrevertj1.Text
                .vendrevertj4.Text = .vendrevertj1.Text
                .vendrevertj1.Enabled = True
                .vendrevertj2.Enabled = True
                .vendrevertj3.Enabled = True
                .vendrevertj4.Enabled = True
            End If
            If valuejaune > 0 Then
                .vendrejaunej1.Text = "+" & (valuejaune - 1).ToString
                .vendrejaunej2.Text = .vendrejaunej1.Text
                .vendrejaunej3.Text = .vendrejaunej1.Text
                .vendrejaunej4.Text = .vendrejaunej1.Text
                .vendrejaunej1.Enabled = True
                .vendrejaunej2.Enabled = True
                .vendrejaunej3.Enabled = True
                .vendrejaunej4.Enabled = True
            Else
                .vendrejaunej1.Text = (valuejaune - 1).ToString
                .vendrejaunej2.Text = .vendrejaunej1.Text
                .vendrejaunej3.Text = .vendrejaunej1.Text
                .vendrejaunej4.Text = .vendrejaunej1.Text
                .vendrejaunej1.Enabled = True
                .vendrejaunej2.Enabled = True
                .vendrejaunej3.Enabled = True
                .vendrejaunej4.Enabled = True
            End If
        End With
        ' Ranking runs only after randomvalue has completed once, so the first refresh made inside
        ' randomvalue does not rank.
        If randomvaluedone = True Then dotheranking()
    End Sub
    ''' <summary>
    ''' Deals each of the first x players six units spread over the four colors. It redeals until no
    ''' color's total across all players exceeds stockdepart, and mirrors each deal onto that
    ''' player's labels.
    ''' </summary>
    Public Sub repartitionactifs(ByVal x As Integer)
        Dim actifs, reste, a, b, c, d As Integer
        b = 0 : a = 0 : reste = 0 : c = 0
        ' Appends four zero entries to every player's list, so players above x keep zero holdings.
        ' The entries are appended rather than reset, so indices 0 to 3 refer to the first four
        ' added.
        assetsj1.Add(a) : assetsj1.Add(c) : assetsj1.Add(reste) : assetsj1.Add(b)
        assetsj2.Add(a) : assetsj2.Add(c) : assetsj2.Add(reste) : assetsj2.Add(b)
        assetsj3.Add(a) : assetsj3.Add(c) : assetsj3.Add(reste) : assetsj3.Add(b)
        assetsj4.Add(a) : assetsj4.Add(c) : assetsj4.Add(reste) : assetsj4.Add(b)
        ' Putting stockdepart+1 into player 1's entries makes every color's total exceed
        ' stockdepart, which forces at least one pass of the dealing loop.
        assetsj1.Item(0) = stockdepart + 1
        assetsj1.Item(1) = stockdepart + 1
        assetsj1.Item(2) = stockdepart + 1
        assetsj1.Item(3) = stockdepart + 1
        ' The loop leaves only when each color's sum over all four lists is at most stockdepart;
        ' any color over the limit causes a full redeal of players 1 to x.
        Do While stockdepart < assetsj1.Item(3) + assetsj2.Item(3) + assetsj3.Item(3) + assetsj4.Item(3) Or stockdepart < assetsj1.Item(2) + assetsj2.Item(2) + assetsj3.Item(2) + assetsj4.Item(2) Or stockdepart < assetsj1.Item(1) + assetsj2.Item(1) + assetsj3.Item(1) + assetsj4.Item(1) Or stockdepart < assetsj1.Item(0) + assetsj2.Item(0) + assetsj3.Item(0) + assetsj4.Item(0)
            For d = 1 To x
                ' actifs is 0..6 and is split between red (b) and yellow (a). b is 0..actifs-1 and
                ' is 0 when actifs is 0, so a is at least 1 whenever actifs is positive.
                actifs = Int(Rnd() * 7)
                b = Int(Rnd() * actifs)
                a = actifs - b
                ' reste (blue) takes 0..6-actifs of what is left, and green gets the remainder, so
                ' all four counts are non-negative and add to 6.
                reste = Int(Rnd() * (7 - actifs))
                ' Worked case: actifs 4, b 1 gives a 3; reste 2 then leaves c = 6-1-3-2 = 0, so
                ' yellow 3, green 0, blue 2, red 1.
                c = 6 - b - a - reste
                With plateau
                    ' d values above 4 match no case and store nothing, so only players 1 to 4 are
                    ' ever dealt.
                    Select Case d
                        Case 1
                            assetsj1.Item(0) = a
                            assetsj1.Item(1) = c
                            assetsj1.Item(2) = reste
                            assetsj1.Item(3) = b
                            .bluej1.Text = reste.ToString
                            .redj1.Text = b.ToString
                            .greenj1.Text = c.ToString
                            .yellowj1.Text = a.ToString
                        Case 2
                            assetsj2.Item(0) = a
                            assetsj2.Item(1) = c
                            assetsj2.Item(2) = reste
                            assetsj2.Item(3) = b
                            .bluej2.Text = reste.ToString
                            .redj2.Text = b.ToString
                            .greenj2.Text = c.ToString
                            .yellowj2.Text = a.ToString
                        Case 3
                            assetsj3.Item(0) = a
                            assetsj3.Item(1) = c
                            assetsj3.Item(2) = reste
                            assetsj3.Item(3) = b
                            .bluej3.Text = reste.ToString
                            .redj3.Text = b.ToString
                            .greenj3.Text = c.ToString
                            .yellowj3.Text = a.ToString
                        Case 4
                            assetsj4.Item(0) = a
                            assetsj4.Item(1) = c
                            assetsj4.Item(2) = reste
                            assetsj4.Item(3) = b
                            .bluej4.Text = reste.ToString
                            .redj4.Text = b.ToString
                            .greenj4.Text = c.ToString
                            .yellowj4.Text = a.ToString
                    End Select
                End With
            Next
        Loop
    End Sub
End Module
