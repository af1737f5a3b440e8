''' <summary>
''' The main window: each button opens one screen of the program modally, or links to the
''' instrument's WIFI controller.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' ShowDialog blocks here, so the main window takes no clicks until the arrays screen closes.
    ''' </summary>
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
        ' This button opens DialogPassword.
        DialogPassword.ShowDialog()
    End Sub

    Private Sub ButtonKeyboard_Click(sender As Object, e As EventArgs) Handles ButtonKeyboard.Click
        Dialog.ShowDialog()
    End Sub

    Private Sub ButtonWIFI_Click(sender As Object, e As EventArgs) Handles ButtonWIFI.Click
        link_WIFI()
        ' The label is set from is_WIFI_connected after the link attempt, so a failed link_WIFI
        ' shows as not connected.
        LabelWIFI.Text = If(is_WIFI_connected(), "WIFI connected", "WIFI not connected")
    End Sub

    ''' <summary>
    ''' Closing the main window drops the WIFI link; Main then leaves Application.Run and closes the
    ''' log.
    ''' </summary>
    Private Sub FormMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        close_WIFI()
    End Sub
End Class
