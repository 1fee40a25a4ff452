''' <summary>
''' Lets the player pick one of four colours, passing that colour's name to valueminusten and then
''' calling deactivatetrick with 1. FormClosing cancels any close while the shared readytoclose flag
''' is False and shows a message. FormClosed sets the flag back to False afterwards.
''' </summary>
Public Class chance2

    Private Sub chance2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        readytoclose = False
    End Sub

    Private Sub chance2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If readytoclose = False Then
            e.Cancel = True
            MsgBox("You have to chose an answer")
        End If
    End Sub

    Private Sub chance2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub jaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jaune.Click
        ' Each colour button passes only its own lowercase name, and the rest of each handler is
        ' identical.
        valueminusten("jaune")
        deactivatetrick(1)
    End Sub

    Private Sub rouge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rouge.Click
        valueminusten("rouge")
        deactivatetrick(1)
    End Sub

    Private Sub vert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vert.Click
        valueminusten("vert")
        deactivatetrick(1)
    End Sub

    Private Sub bleu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bleu.Click
        valueminusten("bleu")
        deactivatetrick(1)
    End Sub
End Class
