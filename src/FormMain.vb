''' <summary>
''' The main window: each button opens one screen of the program modally.
''' </summary>
Public Class FormMain

    Private Sub ButtonArrays_Click(sender As Object, e As EventArgs) Handles ButtonArrays.Click
        FormArrays.ShowDialog()
    End Sub

    Private Sub ButtonUnused_Click(sender As Object, e As EventArgs) Handles ButtonUnused.Click
        FormUnused_ele.ShowDialog()
    End Sub

    Private Sub ButtonMultiUnits_Click(sender As Object, e As EventArgs) Handles ButtonMultiUnits.Click
        FormMultiUnits_process.ShowDialog()
    End Sub

    Private Sub ButtonAddNote_Click(sender As Object, e As EventArgs) Handles ButtonAddNote.Click
        FormAddNote.ShowDialog()
    End Sub

    Private Sub ButtonWellLog_Click(sender As Object, e As EventArgs) Handles ButtonWellLog.Click
        DialogPassword.ShowDialog()
    End Sub

    Private Sub ButtonKeyboard_Click(sender As Object, e As EventArgs) Handles ButtonKeyboard.Click
        Dialog.ShowDialog()
    End Sub
End Class
