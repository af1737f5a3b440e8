<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help4Own_Array
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextHelp = New System.Windows.Forms.TextBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextHelp
        '
        Me.TextHelp.Location = New System.Drawing.Point(12, 12)
        Me.TextHelp.Multiline = True
        Me.TextHelp.Name = "TextHelp"
        Me.TextHelp.ReadOnly = True
        Me.TextHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextHelp.Size = New System.Drawing.Size(660, 330)
        Me.TextHelp.TabIndex = 1
        Me.TextHelp.Text = "Your own array is read from a text file (*.txt). Its fields are separated by commas or line breaks, in this order:" & vbCrLf & _
            "1. A header: any fields, skipped up to and including the first field that starts with "":""." & vbCrLf & _
            "2. The number of data points." & vbCrLf & _
            "3. Any fields, skipped up to and including the next field that starts with "":""." & vbCrLf & _
            "4. For each data point the electrode numbers A, B, M, N. Use -1 for a remote electrode." & vbCrLf & vbCrLf & _
            "At most 8000 data points are read: a file that declares more is cut to 8000, with a warning." & vbCrLf & _
            "Total ABMNs is the number of data points that the file declares; Total ABs counts only the distinct A-B current pairs." & vbCrLf & vbCrLf & _
            "Example, two data points with one current pair:" & vbCrLf & _
            "My line 1" & vbCrLf & ":" & vbCrLf & "2" & vbCrLf & ":" & vbCrLf & "1,4,2,3" & vbCrLf & "1,4,5,6"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(552, 354)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(120, 32)
        Me.ButtonClose.TabIndex = 0
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'Help4Own_Array
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 398)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TextHelp)
        Me.Name = "Help4Own_Array"
        Me.Text = "Help for your own array"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextHelp As TextBox
    Friend WithEvents ButtonClose As Button
End Class
