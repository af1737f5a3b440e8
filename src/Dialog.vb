' On-screen keyboard form: each key click appends that key's caption to a buffer, OK copies the
' buffer into my_password and closes, Cancel closes without changing it.
Option Strict Off
Option Explicit On
Partial Friend Class Dialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text typed on the keys since the keyboard opened.
    ''' </summary>
    Dim typed_text As String = ""

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub Dialog_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Resetting on Load makes typing start from an empty buffer.
        typed_text = ""
    End Sub
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' All keys share this handler; GetIndex finds which one was clicked, so pressing keys
        ' captioned A then 7 builds "A7".
        Dim Index As Integer = Command1.GetIndex(eventSender)
        typed_text = typed_text & Command1(Index).Text
    End Sub
    Private Sub CancelButton_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelButton_Renamed.Click
        ' Cancel leaves my_password as it was.
        Me.Close()
    End Sub
    Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
        ' If no key was pressed, my_password becomes an empty string.
        my_password = typed_text
        Me.Close()
    End Sub
End Class
