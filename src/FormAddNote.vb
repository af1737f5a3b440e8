''' <summary>
''' Collects one note from the user: OK copies the box text into text_from_addnote and closes,
''' Cancel closes without setting it, and each load empties and focuses the box.
''' </summary>
Public Class FormAddNote

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        text_from_addnote = TextAddNote.Text
        Me.Close()
    End Sub

    Private Sub FormAddNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextAddNote.Text = ""
        TextAddNote.Focus()
    End Sub
End Class
