''' <summary>
''' Lets the player pick which colour of shares to give to the next player. Each of the four colour
''' buttons passes caseactuelle to its own echange routine. The shared sold counter decides whether
''' the window may close, and nothing in this form changes it.
''' </summary>
Public Class echange

    ''' <summary>
    ''' The four colour handlers differ only in the routine they call.
    ''' </summary>
    Private Sub jaune_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jaune.Click
        echangejaune(caseactuelle)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub echange_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub echange_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Setting e.Cancel keeps the form open, so every close attempt is refused while sold stays
        ' positive. For example, sold = 2 blocks closing and sold = 0 allows it.
        If sold > 0 Then

            MsgBox("You have to chose the shares you will give to the next player", , Nothing)
            e.Cancel = True
        End If

    End Sub

    Private Sub echange_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    Private Sub echange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub rouge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rouge.Click
        echangerouge(caseactuelle)
    End Sub

    Private Sub vert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vert.Click
        echangevert(caseactuelle)
    End Sub

    Private Sub bleu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bleu.Click
        echangebleu(caseactuelle)
    End Sub
End Class
