Option Strict Off
Option Explicit On
Partial Friend Class Dialog
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every key and button field stays Nothing until InitializeComponent runs here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click

    End Sub
    Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click

    End Sub
End Class
