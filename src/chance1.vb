''' <summary>
''' Lets the player pick one of four colours, passing that colour's name to doublevalue and then
''' calling deactivatetrick with 1. FormClosing cancels any close while the shared readytoclose flag
''' is False and shows a message. FormClosed sets the flag back to False, so the next form that
''' checks it starts blocked again.
''' </summary>
Public Class chance1

    Private Sub chance1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        readytoclose = False
    End Sub

    Private Sub chance1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If readytoclose = False Then
            e.Cancel = True
            MsgBox("You have to chose an answer")
        End If
    End Sub

    Private Sub chance1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub jaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jaune.Click
        ' Each colour button passes only its own lowercase name, and the rest of each handler is
        ' identical.
        doublevalue("jaune")
        deactivatetrick(1)
    End Sub

    Private Sub rouge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rouge.Click
        doublevalue("rouge")
        deactivatetrick(1)
    End Sub

    Private Sub vert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vert.Click
        doublevalue("vert")
        deactivatetrick(1)
    End Sub

    Private Sub bleu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bleu.Click
        doublevalue("bleu")
        deactivatetrick(1)
    End Sub
End Class
