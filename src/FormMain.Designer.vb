<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Me.ButtonArrays = New System.Windows.Forms.Button()
        Me.ButtonUnused = New System.Windows.Forms.Button()
        Me.ButtonMultiUnits = New System.Windows.Forms.Button()
        Me.ButtonAddNote = New System.Windows.Forms.Button()
        Me.ButtonWellLog = New System.Windows.Forms.Button()
        Me.ButtonKeyboard = New System.Windows.Forms.Button()
        Me.ButtonWIFI = New System.Windows.Forms.Button()
        Me.LabelWIFI = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ButtonArrays
        '
        Me.ButtonArrays.Location = New System.Drawing.Point(24, 24)
        Me.ButtonArrays.Name = "ButtonArrays"
        Me.ButtonArrays.Size = New System.Drawing.Size(220, 36)
        Me.ButtonArrays.TabIndex = 0
        Me.ButtonArrays.Text = "Survey arrays"
        Me.ButtonArrays.UseVisualStyleBackColor = True
        '
        'ButtonUnused
        '
        Me.ButtonUnused.Location = New System.Drawing.Point(24, 72)
        Me.ButtonUnused.Name = "ButtonUnused"
        Me.ButtonUnused.Size = New System.Drawing.Size(220, 36)
        Me.ButtonUnused.TabIndex = 1
        Me.ButtonUnused.Text = "Unused electrodes"
        Me.ButtonUnused.UseVisualStyleBackColor = True
        '
        'ButtonMultiUnits
        '
        Me.ButtonMultiUnits.Location = New System.Drawing.Point(24, 120)
        Me.ButtonMultiUnits.Name = "ButtonMultiUnits"
        Me.ButtonMultiUnits.Size = New System.Drawing.Size(220, 36)
        Me.ButtonMultiUnits.TabIndex = 2
        Me.ButtonMultiUnits.Text = "Multiple units"
        Me.ButtonMultiUnits.UseVisualStyleBackColor = True
        '
        'ButtonAddNote
        '
        Me.ButtonAddNote.Location = New System.Drawing.Point(24, 168)
        Me.ButtonAddNote.Name = "ButtonAddNote"
        Me.ButtonAddNote.Size = New System.Drawing.Size(220, 36)
        Me.ButtonAddNote.TabIndex = 3
        Me.ButtonAddNote.Text = "Add note"
        Me.ButtonAddNote.UseVisualStyleBackColor = True
        '
        'ButtonWellLog
        '
        Me.ButtonWellLog.Location = New System.Drawing.Point(24, 216)
        Me.ButtonWellLog.Name = "ButtonWellLog"
        Me.ButtonWellLog.Size = New System.Drawing.Size(220, 36)
        Me.ButtonWellLog.TabIndex = 4
        Me.ButtonWellLog.Text = "Well-log B"
        Me.ButtonWellLog.UseVisualStyleBackColor = True
        '
        'ButtonKeyboard
        '
        Me.ButtonKeyboard.Location = New System.Drawing.Point(24, 264)
        Me.ButtonKeyboard.Name = "ButtonKeyboard"
        Me.ButtonKeyboard.Size = New System.Drawing.Size(220, 36)
        Me.ButtonKeyboard.TabIndex = 5
        Me.ButtonKeyboard.Text = "Keyboard"
        Me.ButtonKeyboard.UseVisualStyleBackColor = True
        '
        'ButtonWIFI
        '
        Me.ButtonWIFI.Location = New System.Drawing.Point(24, 312)
        Me.ButtonWIFI.Name = "ButtonWIFI"
        Me.ButtonWIFI.Size = New System.Drawing.Size(220, 36)
        Me.ButtonWIFI.TabIndex = 6
        Me.ButtonWIFI.Text = "Connect WIFI"
        Me.ButtonWIFI.UseVisualStyleBackColor = True
        '
        'LabelWIFI
        '
        Me.LabelWIFI.Location = New System.Drawing.Point(24, 354)
        Me.LabelWIFI.Name = "LabelWIFI"
        Me.LabelWIFI.Size = New System.Drawing.Size(220, 20)
        Me.LabelWIFI.TabIndex = 7
        Me.LabelWIFI.Text = "WIFI not connected"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(268, 386)
        Me.Controls.Add(Me.ButtonArrays)
        Me.Controls.Add(Me.ButtonUnused)
        Me.Controls.Add(Me.ButtonMultiUnits)
        Me.Controls.Add(Me.ButtonAddNote)
        Me.Controls.Add(Me.ButtonWellLog)
        Me.Controls.Add(Me.ButtonKeyboard)
        Me.Controls.Add(Me.ButtonWIFI)
        Me.Controls.Add(Me.LabelWIFI)
        Me.Name = "FormMain"
        Me.Text = "zzprs"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonArrays As Button
    Friend WithEvents ButtonUnused As Button
    Friend WithEvents ButtonMultiUnits As Button
    Friend WithEvents ButtonAddNote As Button
    Friend WithEvents ButtonWellLog As Button
    Friend WithEvents ButtonKeyboard As Button
    Friend WithEvents ButtonWIFI As Button
    Friend WithEvents LabelWIFI As Label
End Class
