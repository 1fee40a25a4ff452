' Event handlers for the board form. Each buy or sell button passes only a colour name to acheter
' or vendre. A debug button feeds a chosen die value into the move routine or, once a turn has
' ended, hands play to the next player. A timer repeatedly calls endofthegame, and another button
' opens the rules window. The dice handler depends on shared form state: endturn decides between
' moving and changing turn, tour holds the current player and wraps using nbjoueurs, and
' dicenumber is set before the move.
Imports System.Math
Partial Public Class plateau
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buttons for the same colour under different suffixes all make the same call, so the button's
    ''' identity reaches acheter only as the colour string.
    ''' </summary>
    Private Sub achetervertj3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles achetervertj3.Click
        acheter("vert")
    End Sub

    Private Sub acheterbleuj3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterbleuj3.Click
        acheter("bleu")
    End Sub

    Private Sub acheterjaunej2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterjaunej2.Click
        acheter("jaune")
    End Sub

    Private Sub acheterrougej2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterrougej2.Click
        acheter("rouge")
    End Sub

    Private Sub achetervertj2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles achetervertj2.Click
        acheter("vert")
    End Sub

    Private Sub acheterbleuj2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterbleuj2.Click
        acheter("bleu")
    End Sub

    Private Sub acheterjaunej1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterjaunej1.Click
        acheter("jaune")
    End Sub

    Private Sub acheterrougej1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterrougej1.Click
        acheter("rouge")
    End Sub

    Private Sub achetervertj1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles achetervertj1.Click
        acheter("vert")
    End Sub

    Private Sub acheterbleuj1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterbleuj1.Click
        acheter("bleu")
    End Sub


    ''' <summary>
    ''' As with buying, the sell buttons differ only in the colour they pass, so vendre receives
    ''' nothing else about which button was pressed.
    ''' </summary>
    Private Sub vendrejaunej1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrejaunej1.Click
        vendre("jaune")
    End Sub

    Private Sub vendrerougej1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrerougej1.Click
        vendre("rouge")
    End Sub

    Private Sub vendrevertj1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrevertj1.Click
        vendre("vert")
    End Sub

    Private Sub vendrejaunej2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrejaunej2.Click
        vendre("jaune")
    End Sub

    Private Sub vendrerougej2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrerougej2.Click
        vendre("rouge")
    End Sub

    Private Sub vendrevertj2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrevertj2.Click
        vendre("vert")
    End Sub


    Private Sub vendrebleuj2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrebleuj2.Click
        vendre("bleu")
    End Sub

    Private Sub vendrejaunej3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrejaunej3.Click
        vendre("jaune")
    End Sub

    Private Sub vendrerougej3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrerougej3.Click
        vendre("rouge")
    End Sub

    Private Sub vendrevertj3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrevertj3.Click
        vendre("vert")
    End Sub

    Private Sub vendrebleuj3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrebleuj3.Click
        vendre("bleu")
    End Sub

    Private Sub vendrerougej4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrerougej4.Click
        vendre("rouge")
    End Sub

    Private Sub vendrevertj4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrevertj4.Click
        vendre("vert")
    End Sub

    Private Sub vendrebleuj4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrebleuj4.Click
        vendre("bleu")
    End Sub

    Private Sub debugdicebutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles debugdicebutton.Click


        If endturn = False Then
            ' CInt rounds the control's value to a whole number, rounding halves to even, so
            ' dicenumber is always an integer.
            dicenumber = CInt(debugdice.Value)
            ' Only tour values 1 to 4 do anything, and all four cases are identical; any other
            ' value skips the move and leaves the display unchanged.
            Select Case tour
                Case 1
                    avancerj()
                    play.Visible = False
                    ' The label shows the same value that was stored in dicenumber before avancerj
                    ' ran.
                    des.Text = dicenumber.ToString
                Case 2
                    avancerj()
                    play.Visible = False
                    des.Text = dicenumber.ToString
                Case 3
                    avancerj()
                    play.Visible = False
                    des.Text = dicenumber.ToString
                Case 4
                    avancerj()
                    play.Visible = False
                    des.Text = dicenumber.ToString
            End Select
        Else
            ' Clearing endturn makes the next click of this button move the player instead of
            ' changing turn again; newturn is raised for code that reads it.
            endturn = False
            newturn = True
            tour += 1
            ' With nbjoueurs = 3, tour goes from 3 to 4, equals nbjoueurs + 1 and wraps to 1; the
            ' test is an exact equality, so it relies on tour never exceeding nbjoueurs before the
            ' increment.
            If tour = nbjoueurs + 1 Then
                tour = 1
            End If
            randomvalue()
            play.Text = "Roll the dice"
            ' tourj runs only after tour has been advanced and wrapped, so it receives the
            ' incoming player's number.
            tourj(tour)

        End If

    End Sub

    Private Sub inflationtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inflationtext.Click

    End Sub

    Private Sub findujeu_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles findujeu.Tick
        ' Runs on every tick for as long as the timer is enabled, so endofthegame is called
        ' repeatedly.
        endofthegame()
    End Sub

    Private Sub Label34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label34.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show opens the rules form without blocking, through its default instance, so the board
        ' stays usable while the rules are open.
        rules.Show()
    End Sub
End Class
