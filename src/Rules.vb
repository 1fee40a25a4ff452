''' <summary>
''' Closes the rules window when its button is clicked.
''' </summary>
Public Class rules

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
