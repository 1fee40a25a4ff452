''' <summary>
''' Shows one button that sets the shared readytoclose flag and then closes the form, using the same
''' close guard and reset as the colour forms.
''' </summary>
Public Class chance10

    Private Sub chance10_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        readytoclose = False
    End Sub

    Private Sub chance10_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If readytoclose = False Then
            e.Cancel = True
            MsgBox("You have to chose an answer")
        End If
    End Sub

    Private Sub chance10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This must be set before Close so FormClosing lets the close through, and FormClosed
        ' clears it again before deactivatetrick runs.
        readytoclose = True
        Close()
        deactivatetrick(1)
    End Sub
End Class
