''' <summary>
''' A form that closes itself when its quit button is clicked, by calling Me.Close.
''' </summary>
Public Class FormMultiUnits_process

    Private Sub ButtonQuit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonQuit.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

    End Sub

End Class
