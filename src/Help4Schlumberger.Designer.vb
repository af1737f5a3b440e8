<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help4Schlumberger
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
        Me.TextHelp.Text = "Schlumberger array:  A  (i*n*a)  M  (n*a)  N  (i*n*a)  B,  a is the electrode spacing." & vbCrLf & vbCrLf & _
            "K (the left box, 1 to 48): i runs from 1 to K, the distance from A to M and from N to B in units of MN." & vbCrLf & _
            "L (the right box, 1 to 50): n runs from 1 to L, the distance from M to N in electrode spacings." & vbCrLf & vbCrLf & _
            "For every n and i, A is put on each electrode in turn, with M = A + i*n, N = M + n and B = N + i*n." & vbCrLf & _
            "A layout that runs past the last electrode or uses an unused electrode is left out; at most 8000 data points are made." & vbCrLf & vbCrLf & _
            "Example: K = 8, L = 1 gives the usual Schlumberger sounding with MN = 1 and AM = NB = 1 to 8 electrode spacings."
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
        'Help4Schlumberger
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 398)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TextHelp)
        Me.Name = "Help4Schlumberger"
        Me.Text = "Help for Schlumberger array"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextHelp As TextBox
    Friend WithEvents ButtonClose As Button
End Class
