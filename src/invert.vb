''' <summary>
''' A form that makes the user pick two different entries, one from a first row of four controls
''' (jaune1, rouge1, vert1, bleu1) and one from a second row (jaune2, rouge2, vert2, bleu2).
''' Clicking a first-row control hides the other three first-row controls and the same-named
''' second-row control, and enables the other three second-row controls. Clicking a second-row
''' control passes its name to invertcase. The shared readytoclose flag decides whether the form may
''' close.
''' </summary>
Public Class invert
    Private Sub invert_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Reset after each close so the closing guard applies again the next time the form is
        ' shown.
        readytoclose = False
    End Sub
    Private Sub invert_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closing is cancelled for as long as readytoclose is False; nothing in this form sets it
        ' to True.
        If readytoclose = False Then
            e.Cancel = True
            MsgBox("You have to chose the shares you want to invert the values")
        End If

    End Sub
    Private Sub invert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

    End Sub
    ''' <summary>
    ''' Example: after jaune1, jaune2 is hidden and only rouge2, vert2 and bleu2 can be chosen, so
    ''' the same entry can't be picked twice. The other three first-row handlers follow the same
    ''' pattern.
    ''' </summary>
    Private Sub jaune1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jaune1.Click
        rouge1.Visible = False
        vert1.Visible = False
        bleu1.Visible = False
        jaune2.Visible = False
        rouge2.Enabled = True
        vert2.Enabled = True
        bleu2.Enabled = True
    End Sub

    Private Sub rouge1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rouge1.Click
        jaune1.Visible = False
        vert1.Visible = False
        bleu1.Visible = False
        rouge2.Visible = False
        jaune2.Enabled = True
        vert2.Enabled = True
        bleu2.Enabled = True
    End Sub

    Private Sub vert1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vert1.Click
        rouge1.Visible = False
        jaune1.Visible = False
        bleu1.Visible = False
        vert2.Visible = False
        rouge2.Enabled = True
        jaune2.Enabled = True
        bleu2.Enabled = True
    End Sub

    Private Sub bleu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bleu1.Click
        rouge1.Visible = False
        vert1.Visible = False
        jaune1.Visible = False
        bleu2.Visible = False
        rouge2.Enabled = True
        vert2.Enabled = True
        jaune2.Enabled = True
    End Sub

    Private Sub jaune2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jaune2.Click
        ' Each second-row handler differs only in the lowercase name string it hands to
        ' invertcase.
        invertcase("jaune")
    End Sub

    Private Sub rouge2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rouge2.Click
        invertcase("rouge")
    End Sub

    Private Sub vert2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vert2.Click

        invertcase("vert")
    End Sub

    Private Sub bleu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bleu2.Click
        invertcase("bleu")
    End Sub
End Class
