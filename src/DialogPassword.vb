''' <summary>
''' Collects a well-log distance and bearing from two text boxes; OK copies both into
''' WellLog_Bdistance and WellLog_Bbearing and closes, while Cancel closes and leaves them
''' unchanged.
''' </summary>
Friend Class DialogPassword
    Inherits System.Windows.Forms.Form

    Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_renamed.Click
        Me.Close()
    End Sub

    Private Sub DialogPassword_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub OKButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click

        ' The text is assigned as typed, with no checking here, so an empty box is passed on as it
        ' is.
        WellLog_Bdistance = TextBoxWellLogDistance.Text
        WellLog_Bbearing = TextBoxWellLogBearing.Text
        Me.Close()
    End Sub

    Private Sub CancelButton_renamed_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton_renamed.Click
        Me.Close()

    End Sub
End Class
