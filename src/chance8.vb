''' <summary>
''' Offers one button that calls losebest and then deactivatetrick(1), and refuses to close until
''' the shared readytoclose flag is True.
''' </summary>
Public Class chance8

    Private Sub chance8_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        readytoclose = False
    End Sub

    Private Sub chance8_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any close attempt while the flag is False, including the window's close box, is
        ' cancelled with a message.
        If (readytoclose = False) Then
            e.Cancel = True
            MsgBox("You have to chose an answer")
        End If
    End Sub

    Private Sub chance8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        losebest()
        deactivatetrick(1)
    End Sub

End Class
