<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DialogPassword
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents TextPassword As System.Windows.Forms.TextBox
	Public WithEvents CancelButton_renamed As System.Windows.Forms.Button
	Public WithEvents OKButton As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.TextPassword = New System.Windows.Forms.TextBox
		Me.CancelButton_renamed = New System.Windows.Forms.Button
		Me.OKButton = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.TextBoxWellLogDistance = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.TextBoxWellLogBearing = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		Me.TextPassword.AcceptsReturn = True
		Me.TextPassword.BackColor = System.Drawing.SystemColors.Window
		Me.TextPassword.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextPassword.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextPassword.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.TextPassword.Location = New System.Drawing.Point(24, 193)
		Me.TextPassword.MaxLength = 0
		Me.TextPassword.Name = "TextPassword"
		Me.TextPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
		Me.TextPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextPassword.Size = New System.Drawing.Size(74, 29)
		Me.TextPassword.TabIndex = 3
		Me.TextPassword.Text = "0"
		Me.TextPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.TextPassword.Visible = False
		Me.CancelButton_renamed.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton_renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.CancelButton_renamed.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CancelButton_renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CancelButton_renamed.Location = New System.Drawing.Point(270, 187)
		Me.CancelButton_renamed.Name = "CancelButton_renamed"
		Me.CancelButton_renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CancelButton_renamed.Size = New System.Drawing.Size(101, 38)
		Me.CancelButton_renamed.TabIndex = 1
		Me.CancelButton_renamed.Text = "Cancel"
		Me.CancelButton_renamed.UseVisualStyleBackColor = False
		Me.OKButton.BackColor = System.Drawing.SystemColors.Control
		Me.OKButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.OKButton.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OKButton.Location = New System.Drawing.Point(144, 187)
		Me.OKButton.Name = "OKButton"
		Me.OKButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OKButton.Size = New System.Drawing.Size(81, 38)
		Me.OKButton.TabIndex = 0
		Me.OKButton.Text = "OK"
		Me.OKButton.UseVisualStyleBackColor = False
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(51, 28)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(452, 25)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "Please input the distance and bearing of B"
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(124, 53)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(261, 22)
		Me.Label2.TabIndex = 4
		Me.Label2.Text = "relative to this borehole."
		Me.Label3.AutoSize = True
		Me.Label3.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(171, 129)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(29, 22)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "m"
		Me.TextBoxWellLogDistance.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxWellLogDistance.Location = New System.Drawing.Point(96, 126)
		Me.TextBoxWellLogDistance.Name = "TextBoxWellLogDistance"
		Me.TextBoxWellLogDistance.Size = New System.Drawing.Size(69, 29)
		Me.TextBoxWellLogDistance.TabIndex = 6
		Me.TextBoxWellLogDistance.Text = "1"
		Me.TextBoxWellLogDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Label4.AutoSize = True
		Me.Label4.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Location = New System.Drawing.Point(92, 101)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(95, 22)
		Me.Label4.TabIndex = 7
		Me.Label4.Text = "distance"
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Location = New System.Drawing.Point(313, 101)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(87, 22)
		Me.Label5.TabIndex = 8
		Me.Label5.Text = "bearing"
		Me.Label6.AutoSize = True
		Me.Label6.Font = New System.Drawing.Font("Clarendon Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Location = New System.Drawing.Point(397, 129)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(77, 22)
		Me.Label6.TabIndex = 9
		Me.Label6.Text = "degree"
		Me.TextBoxWellLogBearing.Font = New System.Drawing.Font("Clarendon Blk BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBoxWellLogBearing.Location = New System.Drawing.Point(317, 126)
		Me.TextBoxWellLogBearing.Name = "TextBoxWellLogBearing"
		Me.TextBoxWellLogBearing.Size = New System.Drawing.Size(77, 28)
		Me.TextBoxWellLogBearing.TabIndex = 10
		Me.TextBoxWellLogBearing.Text = "0"
		Me.TextBoxWellLogBearing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(586, 252)
		Me.Controls.Add(Me.TextBoxWellLogBearing)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.TextBoxWellLogDistance)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.TextPassword)
		Me.Controls.Add(Me.CancelButton_renamed)
		Me.Controls.Add(Me.OKButton)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(184, 250)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "DialogPassword"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Input Parameters"
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWellLogDistance As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWellLogBearing As System.Windows.Forms.TextBox
#End Region
End Class
