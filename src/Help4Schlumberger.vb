''' <summary>
''' A help window that closes itself when ButtonClose is clicked.
''' </summary>
Public Class Help4Schlumberger

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
