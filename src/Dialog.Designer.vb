Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Dialog
	Inherits System.Windows.Forms.Form
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _Command1_38 As System.Windows.Forms.Button
	Public WithEvents _Command1_37 As System.Windows.Forms.Button
	Public WithEvents _Command1_36 As System.Windows.Forms.Button
	Public WithEvents _Command1_35 As System.Windows.Forms.Button
	Public WithEvents _Command1_34 As System.Windows.Forms.Button
	Public WithEvents _Command1_33 As System.Windows.Forms.Button
	Public WithEvents _Command1_32 As System.Windows.Forms.Button
	Public WithEvents _Command1_31 As System.Windows.Forms.Button
	Public WithEvents _Command1_30 As System.Windows.Forms.Button
	Public WithEvents _Command1_29 As System.Windows.Forms.Button
	Public WithEvents _Command1_28 As System.Windows.Forms.Button
	Public WithEvents _Command1_27 As System.Windows.Forms.Button
	Public WithEvents _Command1_26 As System.Windows.Forms.Button
	Public WithEvents _Command1_25 As System.Windows.Forms.Button
	Public WithEvents _Command1_24 As System.Windows.Forms.Button
	Public WithEvents _Command1_23 As System.Windows.Forms.Button
	Public WithEvents _Command1_22 As System.Windows.Forms.Button
	Public WithEvents _Command1_21 As System.Windows.Forms.Button
	Public WithEvents _Command1_20 As System.Windows.Forms.Button
	Public WithEvents _Command1_19 As System.Windows.Forms.Button
	Public WithEvents _Command1_18 As System.Windows.Forms.Button
	Public WithEvents _Command1_17 As System.Windows.Forms.Button
	Public WithEvents _Command1_16 As System.Windows.Forms.Button
	Public WithEvents _Command1_15 As System.Windows.Forms.Button
	Public WithEvents _Command1_14 As System.Windows.Forms.Button
	Public WithEvents _Command1_13 As System.Windows.Forms.Button
	Public WithEvents _Command1_12 As System.Windows.Forms.Button
	Public WithEvents _Command1_11 As System.Windows.Forms.Button
	Public WithEvents _Command1_10 As System.Windows.Forms.Button
	Public WithEvents _Command1_9 As System.Windows.Forms.Button
	Public WithEvents _Command1_8 As System.Windows.Forms.Button
	Public WithEvents _Command1_7 As System.Windows.Forms.Button
	Public WithEvents _Command1_6 As System.Windows.Forms.Button
	Public WithEvents _Command1_5 As System.Windows.Forms.Button
	Public WithEvents _Command1_4 As System.Windows.Forms.Button
	Public WithEvents _Command1_3 As System.Windows.Forms.Button
	Public WithEvents _Command1_2 As System.Windows.Forms.Button
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents CancelButton_Renamed As System.Windows.Forms.Button
	Public WithEvents OKButton As System.Windows.Forms.Button
	Public WithEvents Command1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Dialog))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me._Command1_38 = New System.Windows.Forms.Button()
        Me._Command1_37 = New System.Windows.Forms.Button()
        Me._Command1_36 = New System.Windows.Forms.Button()
        Me._Command1_35 = New System.Windows.Forms.Button()
        Me._Command1_34 = New System.Windows.Forms.Button()
        Me._Command1_33 = New System.Windows.Forms.Button()
        Me._Command1_32 = New System.Windows.Forms.Button()
        Me._Command1_31 = New System.Windows.Forms.Button()
        Me._Command1_30 = New System.Windows.Forms.Button()
        Me._Command1_29 = New System.Windows.Forms.Button()
        Me._Command1_28 = New System.Windows.Forms.Button()
        Me._Command1_27 = New System.Windows.Forms.Button()
        Me._Command1_26 = New System.Windows.Forms.Button()
        Me._Command1_25 = New System.Windows.Forms.Button()
        Me._Command1_24 = New System.Windows.Forms.Button()
        Me._Command1_23 = New System.Windows.Forms.Button()
        Me._Command1_22 = New System.Windows.Forms.Button()
        Me._Command1_21 = New System.Windows.Forms.Button()
        Me._Command1_20 = New System.Windows.Forms.Button()
        Me._Command1_19 = New System.Windows.Forms.Button()
        Me._Command1_18 = New System.Windows.Forms.Button()
        Me._Command1_17 = New System.Windows.Forms.Button()
        Me._Command1_16 = New System.Windows.Forms.Button()
        Me._Command1_15 = New System.Windows.Forms.Button()
        Me._Command1_14 = New System.Windows.Forms.Button()
        Me._Command1_13 = New System.Windows.Forms.Button()
        Me._Command1_12 = New System.Windows.Forms.Button()
        Me._Command1_11 = New System.Windows.Forms.Button()
        Me._Command1_10 = New System.Windows.Forms.Button()
        Me._Command1_9 = New System.Windows.Forms.Button()
        Me._Command1_8 = New System.Windows.Forms.Button()
        Me._Command1_7 = New System.Windows.Forms.Button()
        Me._Command1_6 = New System.Windows.Forms.Button()
        Me._Command1_5 = New System.Windows.Forms.Button()
        Me._Command1_4 = New System.Windows.Forms.Button()
        Me._Command1_3 = New System.Windows.Forms.Button()
        Me._Command1_2 = New System.Windows.Forms.Button()
        Me._Command1_1 = New System.Windows.Forms.Button()
        Me._Command1_0 = New System.Windows.Forms.Button()
        Me.CancelButton_Renamed = New System.Windows.Forms.Button()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.Command1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Keyboard"
        Me.ClientSize = New System.Drawing.Size(800, 354)
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "Dialog"
        Me._Command1_38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_38.Text = "1"
        Me._Command1_38.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_38.Size = New System.Drawing.Size(54, 54)
        Me._Command1_38.Location = New System.Drawing.Point(672, 240)
        Me._Command1_38.TabIndex = 40
        Me._Command1_38.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_38.CausesValidation = True
        Me._Command1_38.Enabled = True
        Me._Command1_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_38.TabStop = True
        Me._Command1_38.Name = "_Command1_38"
        Me._Command1_37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_37.Text = "M"
        Me._Command1_37.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_37.Size = New System.Drawing.Size(54, 54)
        Me._Command1_37.Location = New System.Drawing.Point(504, 216)
        Me._Command1_37.TabIndex = 39
        Me._Command1_37.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_37.CausesValidation = True
        Me._Command1_37.Enabled = True
        Me._Command1_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_37.TabStop = True
        Me._Command1_37.Name = "_Command1_37"
        Me._Command1_36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_36.Text = "N"
        Me._Command1_36.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_36.Size = New System.Drawing.Size(54, 54)
        Me._Command1_36.Location = New System.Drawing.Point(440, 216)
        Me._Command1_36.TabIndex = 38
        Me._Command1_36.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_36.CausesValidation = True
        Me._Command1_36.Enabled = True
        Me._Command1_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_36.TabStop = True
        Me._Command1_36.Name = "_Command1_36"
        Me._Command1_35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_35.Text = "B"
        Me._Command1_35.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_35.Size = New System.Drawing.Size(54, 54)
        Me._Command1_35.Location = New System.Drawing.Point(376, 216)
        Me._Command1_35.TabIndex = 37
        Me._Command1_35.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_35.CausesValidation = True
        Me._Command1_35.Enabled = True
        Me._Command1_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_35.TabStop = True
        Me._Command1_35.Name = "_Command1_35"
        Me._Command1_34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_34.Text = "V"
        Me._Command1_34.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_34.Size = New System.Drawing.Size(54, 54)
        Me._Command1_34.Location = New System.Drawing.Point(312, 216)
        Me._Command1_34.TabIndex = 36
        Me._Command1_34.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_34.CausesValidation = True
        Me._Command1_34.Enabled = True
        Me._Command1_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_34.TabStop = True
        Me._Command1_34.Name = "_Command1_34"
        Me._Command1_33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_33.Text = "C"
        Me._Command1_33.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_33.Size = New System.Drawing.Size(54, 54)
        Me._Command1_33.Location = New System.Drawing.Point(248, 216)
        Me._Command1_33.TabIndex = 35
        Me._Command1_33.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_33.CausesValidation = True
        Me._Command1_33.Enabled = True
        Me._Command1_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_33.TabStop = True
        Me._Command1_33.Name = "_Command1_33"
        Me._Command1_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_32.Text = "X"
        Me._Command1_32.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_32.Size = New System.Drawing.Size(54, 54)
        Me._Command1_32.Location = New System.Drawing.Point(184, 216)
        Me._Command1_32.TabIndex = 34
        Me._Command1_32.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_32.CausesValidation = True
        Me._Command1_32.Enabled = True
        Me._Command1_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_32.TabStop = True
        Me._Command1_32.Name = "_Command1_32"
        Me._Command1_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_31.Text = "Z"
        Me._Command1_31.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_31.Size = New System.Drawing.Size(54, 54)
        Me._Command1_31.Location = New System.Drawing.Point(120, 216)
        Me._Command1_31.TabIndex = 33
        Me._Command1_31.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_31.CausesValidation = True
        Me._Command1_31.Enabled = True
        Me._Command1_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_31.TabStop = True
        Me._Command1_31.Name = "_Command1_31"
        Me._Command1_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_30.Text = "L"
        Me._Command1_30.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_30.Size = New System.Drawing.Size(54, 54)
        Me._Command1_30.Location = New System.Drawing.Point(600, 152)
        Me._Command1_30.TabIndex = 32
        Me._Command1_30.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_30.CausesValidation = True
        Me._Command1_30.Enabled = True
        Me._Command1_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_30.TabStop = True
        Me._Command1_30.Name = "_Command1_30"
        Me._Command1_29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_29.Text = "K"
        Me._Command1_29.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_29.Size = New System.Drawing.Size(54, 54)
        Me._Command1_29.Location = New System.Drawing.Point(536, 152)
        Me._Command1_29.TabIndex = 31
        Me._Command1_29.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_29.CausesValidation = True
        Me._Command1_29.Enabled = True
        Me._Command1_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_29.TabStop = True
        Me._Command1_29.Name = "_Command1_29"
        Me._Command1_28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_28.Text = "J"
        Me._Command1_28.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_28.Size = New System.Drawing.Size(54, 54)
        Me._Command1_28.Location = New System.Drawing.Point(472, 152)
        Me._Command1_28.TabIndex = 30
        Me._Command1_28.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_28.CausesValidation = True
        Me._Command1_28.Enabled = True
        Me._Command1_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_28.TabStop = True
        Me._Command1_28.Name = "_Command1_28"
        Me._Command1_27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_27.Text = "H"
        Me._Command1_27.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_27.Size = New System.Drawing.Size(54, 54)
        Me._Command1_27.Location = New System.Drawing.Point(408, 152)
        Me._Command1_27.TabIndex = 29
        Me._Command1_27.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_27.CausesValidation = True
        Me._Command1_27.Enabled = True
        Me._Command1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_27.TabStop = True
        Me._Command1_27.Name = "_Command1_27"
        Me._Command1_26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_26.Text = "G"
        Me._Command1_26.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_26.Size = New System.Drawing.Size(54, 54)
        Me._Command1_26.Location = New System.Drawing.Point(344, 152)
        Me._Command1_26.TabIndex = 28
        Me._Command1_26.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_26.CausesValidation = True
        Me._Command1_26.Enabled = True
        Me._Command1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_26.TabStop = True
        Me._Command1_26.Name = "_Command1_26"
        Me._Command1_25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_25.Text = "F"
        Me._Command1_25.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_25.Size = New System.Drawing.Size(54, 54)
        Me._Command1_25.Location = New System.Drawing.Point(280, 152)
        Me._Command1_25.TabIndex = 27
        Me._Command1_25.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_25.CausesValidation = True
        Me._Command1_25.Enabled = True
        Me._Command1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_25.TabStop = True
        Me._Command1_25.Name = "_Command1_25"
        Me._Command1_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_24.Text = "D"
        Me._Command1_24.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_24.Size = New System.Drawing.Size(54, 54)
        Me._Command1_24.Location = New System.Drawing.Point(216, 152)
        Me._Command1_24.TabIndex = 26
        Me._Command1_24.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_24.CausesValidation = True
        Me._Command1_24.Enabled = True
        Me._Command1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_24.TabStop = True
        Me._Command1_24.Name = "_Command1_24"
        Me._Command1_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_23.Text = "S"
        Me._Command1_23.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_23.Size = New System.Drawing.Size(54, 54)
        Me._Command1_23.Location = New System.Drawing.Point(152, 152)
        Me._Command1_23.TabIndex = 25
        Me._Command1_23.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_23.CausesValidation = True
        Me._Command1_23.Enabled = True
        Me._Command1_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_23.TabStop = True
        Me._Command1_23.Name = "_Command1_23"
        Me._Command1_22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_22.Text = "A"
        Me._Command1_22.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_22.Size = New System.Drawing.Size(54, 54)
        Me._Command1_22.Location = New System.Drawing.Point(88, 152)
        Me._Command1_22.TabIndex = 24
        Me._Command1_22.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_22.CausesValidation = True
        Me._Command1_22.Enabled = True
        Me._Command1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_22.TabStop = True
        Me._Command1_22.Name = "_Command1_22"
        Me._Command1_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_21.Text = "P"
        Me._Command1_21.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_21.Size = New System.Drawing.Size(54, 54)
        Me._Command1_21.Location = New System.Drawing.Point(632, 88)
        Me._Command1_21.TabIndex = 23
        Me._Command1_21.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_21.CausesValidation = True
        Me._Command1_21.Enabled = True
        Me._Command1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_21.TabStop = True
        Me._Command1_21.Name = "_Command1_21"
        Me._Command1_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_20.Text = "O"
        Me._Command1_20.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_20.Size = New System.Drawing.Size(54, 54)
        Me._Command1_20.Location = New System.Drawing.Point(568, 88)
        Me._Command1_20.TabIndex = 22
        Me._Command1_20.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_20.CausesValidation = True
        Me._Command1_20.Enabled = True
        Me._Command1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_20.TabStop = True
        Me._Command1_20.Name = "_Command1_20"
        Me._Command1_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_19.Text = "I"
        Me._Command1_19.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_19.Size = New System.Drawing.Size(54, 54)
        Me._Command1_19.Location = New System.Drawing.Point(504, 88)
        Me._Command1_19.TabIndex = 21
        Me._Command1_19.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_19.CausesValidation = True
        Me._Command1_19.Enabled = True
        Me._Command1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_19.TabStop = True
        Me._Command1_19.Name = "_Command1_19"
        Me._Command1_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_18.Text = "U"
        Me._Command1_18.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_18.Size = New System.Drawing.Size(54, 54)
        Me._Command1_18.Location = New System.Drawing.Point(440, 88)
        Me._Command1_18.TabIndex = 20
        Me._Command1_18.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_18.CausesValidation = True
        Me._Command1_18.Enabled = True
        Me._Command1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_18.TabStop = True
        Me._Command1_18.Name = "_Command1_18"
        Me._Command1_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_17.Text = "Y"
        Me._Command1_17.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_17.Size = New System.Drawing.Size(54, 54)
        Me._Command1_17.Location = New System.Drawing.Point(376, 88)
        Me._Command1_17.TabIndex = 19
        Me._Command1_17.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_17.CausesValidation = True
        Me._Command1_17.Enabled = True
        Me._Command1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_17.TabStop = True
        Me._Command1_17.Name = "_Command1_17"
        Me._Command1_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_16.Text = "T"
        Me._Command1_16.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_16.Size = New System.Drawing.Size(54, 54)
        Me._Command1_16.Location = New System.Drawing.Point(312, 88)
        Me._Command1_16.TabIndex = 18
        Me._Command1_16.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_16.CausesValidation = True
        Me._Command1_16.Enabled = True
        Me._Command1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_16.TabStop = True
        Me._Command1_16.Name = "_Command1_16"
        Me._Command1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_15.Text = "R"
        Me._Command1_15.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_15.Size = New System.Drawing.Size(54, 54)
        Me._Command1_15.Location = New System.Drawing.Point(248, 88)
        Me._Command1_15.TabIndex = 17
        Me._Command1_15.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_15.CausesValidation = True
        Me._Command1_15.Enabled = True
        Me._Command1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_15.TabStop = True
        Me._Command1_15.Name = "_Command1_15"
        Me._Command1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_14.Text = "E"
        Me._Command1_14.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_14.Size = New System.Drawing.Size(54, 54)
        Me._Command1_14.Location = New System.Drawing.Point(184, 88)
        Me._Command1_14.TabIndex = 16
        Me._Command1_14.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_14.CausesValidation = True
        Me._Command1_14.Enabled = True
        Me._Command1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_14.TabStop = True
        Me._Command1_14.Name = "_Command1_14"
        Me._Command1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_13.Text = "W"
        Me._Command1_13.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_13.Size = New System.Drawing.Size(54, 54)
        Me._Command1_13.Location = New System.Drawing.Point(120, 88)
        Me._Command1_13.TabIndex = 15
        Me._Command1_13.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_13.CausesValidation = True
        Me._Command1_13.Enabled = True
        Me._Command1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_13.TabStop = True
        Me._Command1_13.Name = "_Command1_13"
        Me._Command1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_12.Text = "Q"
        Me._Command1_12.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_12.Size = New System.Drawing.Size(54, 54)
        Me._Command1_12.Location = New System.Drawing.Point(56, 88)
        Me._Command1_12.TabIndex = 14
        Me._Command1_12.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_12.CausesValidation = True
        Me._Command1_12.Enabled = True
        Me._Command1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_12.TabStop = True
        Me._Command1_12.Name = "_Command1_12"
        Me._Command1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_11.Text = "+"
        Me._Command1_11.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_11.Size = New System.Drawing.Size(54, 54)
        Me._Command1_11.Location = New System.Drawing.Point(728, 24)
        Me._Command1_11.TabIndex = 13
        Me._Command1_11.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_11.CausesValidation = True
        Me._Command1_11.Enabled = True
        Me._Command1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_11.TabStop = True
        Me._Command1_11.Name = "_Command1_11"
        Me._Command1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_10.Text = "-"
        Me._Command1_10.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_10.Size = New System.Drawing.Size(54, 54)
        Me._Command1_10.Location = New System.Drawing.Point(664, 24)
        Me._Command1_10.TabIndex = 12
        Me._Command1_10.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_10.CausesValidation = True
        Me._Command1_10.Enabled = True
        Me._Command1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_10.TabStop = True
        Me._Command1_10.Name = "_Command1_10"
        Me._Command1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_9.Text = "0"
        Me._Command1_9.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_9.Size = New System.Drawing.Size(54, 54)
        Me._Command1_9.Location = New System.Drawing.Point(600, 24)
        Me._Command1_9.TabIndex = 11
        Me._Command1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_9.CausesValidation = True
        Me._Command1_9.Enabled = True
        Me._Command1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_9.TabStop = True
        Me._Command1_9.Name = "_Command1_9"
        Me._Command1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_8.Text = "9"
        Me._Command1_8.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_8.Size = New System.Drawing.Size(54, 54)
        Me._Command1_8.Location = New System.Drawing.Point(536, 24)
        Me._Command1_8.TabIndex = 10
        Me._Command1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_8.CausesValidation = True
        Me._Command1_8.Enabled = True
        Me._Command1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_8.TabStop = True
        Me._Command1_8.Name = "_Command1_8"
        Me._Command1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_7.Text = "8"
        Me._Command1_7.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_7.Size = New System.Drawing.Size(54, 54)
        Me._Command1_7.Location = New System.Drawing.Point(472, 24)
        Me._Command1_7.TabIndex = 9
        Me._Command1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_7.CausesValidation = True
        Me._Command1_7.Enabled = True
        Me._Command1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_7.TabStop = True
        Me._Command1_7.Name = "_Command1_7"
        Me._Command1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_6.Text = "7"
        Me._Command1_6.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_6.Size = New System.Drawing.Size(54, 54)
        Me._Command1_6.Location = New System.Drawing.Point(408, 24)
        Me._Command1_6.TabIndex = 8
        Me._Command1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_6.CausesValidation = True
        Me._Command1_6.Enabled = True
        Me._Command1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_6.TabStop = True
        Me._Command1_6.Name = "_Command1_6"
        Me._Command1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_5.Text = "6"
        Me._Command1_5.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_5.Size = New System.Drawing.Size(54, 54)
        Me._Command1_5.Location = New System.Drawing.Point(344, 24)
        Me._Command1_5.TabIndex = 7
        Me._Command1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_5.CausesValidation = True
        Me._Command1_5.Enabled = True
        Me._Command1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_5.TabStop = True
        Me._Command1_5.Name = "_Command1_5"
        Me._Command1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_4.Text = "5"
        Me._Command1_4.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_4.Size = New System.Drawing.Size(54, 54)
        Me._Command1_4.Location = New System.Drawing.Point(280, 24)
        Me._Command1_4.TabIndex = 6
        Me._Command1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_4.CausesValidation = True
        Me._Command1_4.Enabled = True
        Me._Command1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_4.TabStop = True
        Me._Command1_4.Name = "_Command1_4"
        Me._Command1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_3.Text = "4"
        Me._Command1_3.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_3.Size = New System.Drawing.Size(54, 54)
        Me._Command1_3.Location = New System.Drawing.Point(216, 24)
        Me._Command1_3.TabIndex = 5
        Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_3.CausesValidation = True
        Me._Command1_3.Enabled = True
        Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_3.TabStop = True
        Me._Command1_3.Name = "_Command1_3"
        Me._Command1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_2.Text = "3"
        Me._Command1_2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_2.Size = New System.Drawing.Size(54, 54)
        Me._Command1_2.Location = New System.Drawing.Point(152, 24)
        Me._Command1_2.TabIndex = 4
        Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_2.CausesValidation = True
        Me._Command1_2.Enabled = True
        Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_2.TabStop = True
        Me._Command1_2.Name = "_Command1_2"
        Me._Command1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_1.Text = "2"
        Me._Command1_1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_1.Size = New System.Drawing.Size(54, 54)
        Me._Command1_1.Location = New System.Drawing.Point(88, 24)
        Me._Command1_1.TabIndex = 3
        Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_1.CausesValidation = True
        Me._Command1_1.Enabled = True
        Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_1.TabStop = True
        Me._Command1_1.Name = "_Command1_1"
        Me._Command1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command1_0.Text = "1"
        Me._Command1_0.Font = New System.Drawing.Font("Arial Rounded MT Bold", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_0.Size = New System.Drawing.Size(54, 54)
        Me._Command1_0.Location = New System.Drawing.Point(24, 24)
        Me._Command1_0.TabIndex = 2
        Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_0.CausesValidation = True
        Me._Command1_0.Enabled = True
        Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_0.TabStop = True
        Me._Command1_0.Name = "_Command1_0"
        Me.CancelButton_Renamed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CancelButton_Renamed.Text = "Cancel"
        Me.CancelButton_Renamed.Size = New System.Drawing.Size(81, 25)
        Me.CancelButton_Renamed.Location = New System.Drawing.Point(416, 320)
        Me.CancelButton_Renamed.TabIndex = 1
        Me.CancelButton_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton_Renamed.CausesValidation = True
        Me.CancelButton_Renamed.Enabled = True
        Me.CancelButton_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelButton_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.CancelButton_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelButton_Renamed.TabStop = True
        Me.CancelButton_Renamed.Name = "CancelButton_Renamed"
        Me.OKButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OKButton.Text = "Ok"
        Me.OKButton.Size = New System.Drawing.Size(81, 25)
        Me.OKButton.Location = New System.Drawing.Point(272, 320)
        Me.OKButton.TabIndex = 0
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.OKButton.CausesValidation = True
        Me.OKButton.Enabled = True
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OKButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OKButton.TabStop = True
        Me.OKButton.Name = "OKButton"
        Me.Controls.Add(_Command1_38)
        Me.Controls.Add(_Command1_37)
        Me.Controls.Add(_Command1_36)
        Me.Controls.Add(_Command1_35)
        Me.Controls.Add(_Command1_34)
        Me.Controls.Add(_Command1_33)
        Me.Controls.Add(_Command1_32)
        Me.Controls.Add(_Command1_31)
        Me.Controls.Add(_Command1_30)
        Me.Controls.Add(_Command1_29)
        Me.Controls.Add(_Command1_28)
        Me.Controls.Add(_Command1_27)
        Me.Controls.Add(_Command1_26)
        Me.Controls.Add(_Command1_25)
        Me.Controls.Add(_Command1_24)
        Me.Controls.Add(_Command1_23)
        Me.Controls.Add(_Command1_22)
        Me.Controls.Add(_Command1_21)
        Me.Controls.Add(_Command1_20)
        Me.Controls.Add(_Command1_19)
        Me.Controls.Add(_Command1_18)
        Me.Controls.Add(_Command1_17)
        Me.Controls.Add(_Command1_16)
        Me.Controls.Add(_Command1_15)
        Me.Controls.Add(_Command1_14)
        Me.Controls.Add(_Command1_13)
        Me.Controls.Add(_Command1_12)
        Me.Controls.Add(_Command1_11)
        Me.Controls.Add(_Command1_10)
        Me.Controls.Add(_Command1_9)
        Me.Controls.Add(_Command1_8)
        Me.Controls.Add(_Command1_7)
        Me.Controls.Add(_Command1_6)
        Me.Controls.Add(_Command1_5)
        Me.Controls.Add(_Command1_4)
        Me.Controls.Add(_Command1_3)
        Me.Controls.Add(_Command1_2)
        Me.Controls.Add(_Command1_1)
        Me.Controls.Add(_Command1_0)
        Me.Controls.Add(CancelButton_Renamed)
        Me.Controls.Add(OKButton)
        Me.Command1.SetIndex(_Command1_38, CType(38, Short))
        Me.Command1.SetIndex(_Command1_37, CType(37, Short))
        Me.Command1.SetIndex(_Command1_36, CType(36, Short))
        Me.Command1.SetIndex(_Command1_35, CType(35, Short))
        Me.Command1.SetIndex(_Command1_34, CType(34, Short))
        Me.Command1.SetIndex(_Command1_33, CType(33, Short))
        Me.Command1.SetIndex(_Command1_32, CType(32, Short))
        Me.Command1.SetIndex(_Command1_31, CType(31, Short))
        Me.Command1.SetIndex(_Command1_30, CType(30, Short))
        Me.Command1.SetIndex(_Command1_29, CType(29, Short))
        Me.Command1.SetIndex(_Command1_28, CType(28, Short))
        Me.Command1.SetIndex(_Command1_27, CType(27, Short))
        Me.Command1.SetIndex(_Command1_26, CType(26, Short))
        Me.Command1.SetIndex(_Command1_25, CType(25, Short))
        Me.Command1.SetIndex(_Command1_24, CType(24, Short))
        Me.Command1.SetIndex(_Command1_23, CType(23, Short))
        Me.Command1.SetIndex(_Command1_22, CType(22, Short))
        Me.Command1.SetIndex(_Command1_21, CType(21, Short))
        Me.Command1.SetIndex(_Command1_20, CType(20, Short))
        Me.Command1.SetIndex(_Command1_19, CType(19, Short))
        Me.Command1.SetIndex(_Command1_18, CType(18, Short))
        Me.Command1.SetIndex(_Command1_17, CType(17, Short))
        Me.Command1.SetIndex(_Command1_16, CType(16, Short))
        Me.Command1.SetIndex(_Command1_15, CType(15, Short))
        Me.Command1.SetIndex(_Command1_14, CType(14, Short))
        Me.Command1.SetIndex(_Command1_13, CType(13, Short))
        Me.Command1.SetIndex(_Command1_12, CType(12, Short))
        Me.Command1.SetIndex(_Command1_11, CType(11, Short))
        Me.Command1.SetIndex(_Command1_10, CType(10, Short))
        Me.Command1.SetIndex(_Command1_9, CType(9, Short))
        Me.Command1.SetIndex(_Command1_8, CType(8, Short))
        Me.Command1.SetIndex(_Command1_7, CType(7, Short))
        Me.Command1.SetIndex(_Command1_6, CType(6, Short))
        Me.Command1.SetIndex(_Command1_5, CType(5, Short))
        Me.Command1.SetIndex(_Command1_4, CType(4, Short))
        Me.Command1.SetIndex(_Command1_3, CType(3, Short))
        Me.Command1.SetIndex(_Command1_2, CType(2, Short))
        Me.Command1.SetIndex(_Command1_1, CType(1, Short))
        Me.Command1.SetIndex(_Command1_0, CType(0, Short))
        CType(Me.Command1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
