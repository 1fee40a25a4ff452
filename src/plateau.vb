' Windows Forms board window whose handlers hold no logic of their own: the play button calls
' clickdice, each tick of the avancer timer calls timertick, and buy and sell buttons call acheter
' or vendre with a colour name. The handlers share no fields here, so any state they depend on
' lives in those routines.
Partial Public Class plateau
    Inherits System.Windows.Forms.Form

    Private Sub plateau_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub vendrebleuj1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrebleuj1.Click
        vendre("bleu")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub play_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles play.Click
        clickdice()
    End Sub

    ''' <summary>
    ''' Runs at the timer's interval, and all work done per tick happens inside timertick.
    ''' </summary>
    Private Sub avancer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles avancer.Tick
        timertick()
    End Sub

    ''' <summary>
    ''' Only the colour string is passed, so the player suffix in a button name (j1, j3, j4) never
    ''' reaches vendre or acheter.
    ''' </summary>
    Private Sub vendrejaunej4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vendrejaunej4.Click
        vendre("jaune")

    End Sub

    Private Sub acheterjaunej4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterjaunej4.Click
        acheter("jaune")

    End Sub

    Private Sub acheterrougej4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterrougej4.Click
        acheter("rouge")

    End Sub

    Private Sub achetervertj4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles achetervertj4.Click
        acheter("vert")
    End Sub

    Private Sub acheterbleuj4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterbleuj4.Click
        acheter("bleu")

    End Sub

    ''' <summary>
    ''' The j3 and j4 yellow buttons make the identical call acheter("jaune").
    ''' </summary>
    Private Sub acheterjaunej3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterjaunej3.Click
        acheter("jaune")

    End Sub

    Private Sub acheterrougej3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acheterrougej3.Click
        acheter("rouge")

    End Sub

End Class
