''' <summary>
''' Offers three answer buttons, each passing its own number (1, 2 or 3) to giveworst and then
''' calling deactivatetrick(1), and refuses to close while the shared readytoclose flag is False.
''' </summary>
Public Class chance7

    Private Sub chance7_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Resetting the shared flag after closing makes the next form that checks it refuse to
        ' close until the flag is set True again.
        readytoclose = False
    End Sub

    Private Sub chance7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (readytoclose = False) Then
            e.Cancel = True
            MsgBox("You have to chose an answer")
        End If
    End Sub

    Private Sub chance7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        giveworst(1)
        deactivatetrick(1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        giveworst(2)
        deactivatetrick(1)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        giveworst(3)
        deactivatetrick(1)
    End Sub


End Class
