''' <summary>
''' The window cannot be closed while readytoclose is False: the close is cancelled and a message is
''' shown. After a close, the flag is set back to False. Button1 runs selleverything and then
''' deactivatetrick with 1.
''' </summary>
Public Class chance5

    Private Sub chance5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        readytoclose = False
    End Sub

    Private Sub chance5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (readytoclose = False) Then
            e.Cancel = True
            MsgBox("You have to chose an answer")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        selleverything()
        deactivatetrick(1)
    End Sub

End Class
