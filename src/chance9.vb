''' <summary>
''' Offers one button that sets inflationvalue to 0.4, shows it as 40% in plateau's inflationtext,
''' and then closes the form.
''' </summary>
Public Class chance9

    Private Sub chance9_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        readytoclose = False
    End Sub

    Private Sub chance9_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If (readytoclose = False) Then
            e.Cancel = True
            MsgBox("You have to chose an answer")
        End If
    End Sub

    Private Sub chance9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        inflationvalue = 0.4
        plateau.inflationtext.Text = "40%"
        deactivatetrick(1)
        ' The flag must be set before Me.Close, or the FormClosing handler cancels the close;
        ' FormClosed then clears the flag again.
        readytoclose = True
        Me.Close()
    End Sub

End Class
