<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMultiUnits_process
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextNunits = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonQuit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LabelSubID1 = New System.Windows.Forms.Label()
        Me.LabelLabelSubID2 = New System.Windows.Forms.Label()
        Me.LabelLabelSubID3 = New System.Windows.Forms.Label()
        Me.LabelLabelSubID = New System.Windows.Forms.Label()
        Me.LabelSubID5 = New System.Windows.Forms.Label()
        Me.LabelSubyes5 = New System.Windows.Forms.Label()
        Me.LabelSubyes4 = New System.Windows.Forms.Label()
        Me.LabelSubyes3 = New System.Windows.Forms.Label()
        Me.LabelSubyes2 = New System.Windows.Forms.Label()
        Me.LabelSubyes1 = New System.Windows.Forms.Label()
        Me.CheckBoxSubChosed1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSubChosed2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSubChosed3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSubChosed4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSubChosed5 = New System.Windows.Forms.CheckBox()
        Me.LabelSubyes0 = New System.Windows.Forms.Label()
        Me.CheckBoxSubChosed0 = New System.Windows.Forms.CheckBox()
        Me.LabelSubID0 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Number of Units:"
        '
        'TextNunits
        '
        Me.TextNunits.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextNunits.Location = New System.Drawing.Point(276, 38)
        Me.TextNunits.Name = "TextNunits"
        Me.TextNunits.Size = New System.Drawing.Size(53, 31)
        Me.TextNunits.TabIndex = 1
        Me.TextNunits.Text = "1"
        Me.TextNunits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(116, 435)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(37, 27)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "D"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ButtonQuit
        '
        Me.ButtonQuit.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ButtonQuit.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQuit.Location = New System.Drawing.Point(604, 423)
        Me.ButtonQuit.Name = "ButtonQuit"
        Me.ButtonQuit.Size = New System.Drawing.Size(131, 39)
        Me.ButtonQuit.TabIndex = 3
        Me.ButtonQuit.Text = "QUIT"
        Me.ButtonQuit.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Main Unit:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 219)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Sub Unit 1:"
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 254)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 24)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Sub Unit 2:"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(44, 289)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(129, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Sub Unit 3:"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(44, 324)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Sub Unit 4:"
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 359)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 24)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Sub Unit 5:"
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(242, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 24)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Unit ID"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(407, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 24)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Connected"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(600, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 24)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Choose"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(386, 34)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(338, 38)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Check all possible UNITS"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LabelSubID1
        '
        Me.LabelSubID1.AutoSize = True
        Me.LabelSubID1.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubID1.Location = New System.Drawing.Point(242, 219)
        Me.LabelSubID1.Name = "LabelSubID1"
        Me.LabelSubID1.Size = New System.Drawing.Size(35, 24)
        Me.LabelSubID1.TabIndex = 14
        Me.LabelSubID1.Text = "ID"
        Me.LabelSubID1.Visible = False
        '
        'LabelLabelSubID2
        '
        Me.LabelLabelSubID2.AutoSize = True
        Me.LabelLabelSubID2.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLabelSubID2.Location = New System.Drawing.Point(242, 254)
        Me.LabelLabelSubID2.Name = "LabelLabelSubID2"
        Me.LabelLabelSubID2.Size = New System.Drawing.Size(35, 24)
        Me.LabelLabelSubID2.TabIndex = 15
        Me.LabelLabelSubID2.Text = "ID"
        Me.LabelLabelSubID2.Visible = False
        '
        'LabelLabelSubID3
        '
        Me.LabelLabelSubID3.AutoSize = True
        Me.LabelLabelSubID3.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLabelSubID3.Location = New System.Drawing.Point(242, 289)
        Me.LabelLabelSubID3.Name = "LabelLabelSubID3"
        Me.LabelLabelSubID3.Size = New System.Drawing.Size(35, 24)
        Me.LabelLabelSubID3.TabIndex = 16
        Me.LabelLabelSubID3.Text = "ID"
        Me.LabelLabelSubID3.Visible = False
        '
        'LabelLabelSubID
        '
        Me.LabelLabelSubID.AutoSize = True
        Me.LabelLabelSubID.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLabelSubID.Location = New System.Drawing.Point(242, 324)
        Me.LabelLabelSubID.Name = "LabelLabelSubID"
        Me.LabelLabelSubID.Size = New System.Drawing.Size(35, 24)
        Me.LabelLabelSubID.TabIndex = 17
        Me.LabelLabelSubID.Text = "ID"
        Me.LabelLabelSubID.Visible = False
        '
        'LabelSubID5
        '
        Me.LabelSubID5.AutoSize = True
        Me.LabelSubID5.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubID5.Location = New System.Drawing.Point(242, 359)
        Me.LabelSubID5.Name = "LabelSubID5"
        Me.LabelSubID5.Size = New System.Drawing.Size(35, 24)
        Me.LabelSubID5.TabIndex = 18
        Me.LabelSubID5.Text = "ID"
        Me.LabelSubID5.Visible = False
        '
        'LabelSubyes5
        '
        Me.LabelSubyes5.AutoSize = True
        Me.LabelSubyes5.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubyes5.Location = New System.Drawing.Point(420, 359)
        Me.LabelSubyes5.Name = "LabelSubyes5"
        Me.LabelSubyes5.Size = New System.Drawing.Size(44, 24)
        Me.LabelSubyes5.TabIndex = 23
        Me.LabelSubyes5.Text = "yes"
        Me.LabelSubyes5.Visible = False
        '
        'LabelSubyes4
        '
        Me.LabelSubyes4.AutoSize = True
        Me.LabelSubyes4.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubyes4.Location = New System.Drawing.Point(420, 324)
        Me.LabelSubyes4.Name = "LabelSubyes4"
        Me.LabelSubyes4.Size = New System.Drawing.Size(44, 24)
        Me.LabelSubyes4.TabIndex = 22
        Me.LabelSubyes4.Text = "yes"
        Me.LabelSubyes4.Visible = False
        '
        'LabelSubyes3
        '
        Me.LabelSubyes3.AutoSize = True
        Me.LabelSubyes3.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubyes3.Location = New System.Drawing.Point(420, 289)
        Me.LabelSubyes3.Name = "LabelSubyes3"
        Me.LabelSubyes3.Size = New System.Drawing.Size(44, 24)
        Me.LabelSubyes3.TabIndex = 21
        Me.LabelSubyes3.Text = "yes"
        Me.LabelSubyes3.Visible = False
        '
        'LabelSubyes2
        '
        Me.LabelSubyes2.AutoSize = True
        Me.LabelSubyes2.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubyes2.Location = New System.Drawing.Point(420, 254)
        Me.LabelSubyes2.Name = "LabelSubyes2"
        Me.LabelSubyes2.Size = New System.Drawing.Size(44, 24)
        Me.LabelSubyes2.TabIndex = 20
        Me.LabelSubyes2.Text = "yes"
        Me.LabelSubyes2.Visible = False
        '
        'LabelSubyes1
        '
        Me.LabelSubyes1.AutoSize = True
        Me.LabelSubyes1.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubyes1.Location = New System.Drawing.Point(420, 219)
        Me.LabelSubyes1.Name = "LabelSubyes1"
        Me.LabelSubyes1.Size = New System.Drawing.Size(44, 24)
        Me.LabelSubyes1.TabIndex = 19
        Me.LabelSubyes1.Text = "yes"
        Me.LabelSubyes1.Visible = False
        '
        'CheckBoxSubChosed1
        '
        Me.CheckBoxSubChosed1.AutoSize = True
        Me.CheckBoxSubChosed1.Font = New System.Drawing.Font("Clarendon Blk BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSubChosed1.Location = New System.Drawing.Point(614, 224)
        Me.CheckBoxSubChosed1.Name = "CheckBoxSubChosed1"
        Me.CheckBoxSubChosed1.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxSubChosed1.TabIndex = 24
        Me.CheckBoxSubChosed1.Text = "Chosed"
        Me.CheckBoxSubChosed1.UseVisualStyleBackColor = True
        Me.CheckBoxSubChosed1.Visible = False
        '
        'CheckBoxSubChosed2
        '
        Me.CheckBoxSubChosed2.AutoSize = True
        Me.CheckBoxSubChosed2.Font = New System.Drawing.Font("Clarendon Blk BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSubChosed2.Location = New System.Drawing.Point(614, 257)
        Me.CheckBoxSubChosed2.Name = "CheckBoxSubChosed2"
        Me.CheckBoxSubChosed2.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxSubChosed2.TabIndex = 25
        Me.CheckBoxSubChosed2.Text = "Chosed"
        Me.CheckBoxSubChosed2.UseVisualStyleBackColor = True
        Me.CheckBoxSubChosed2.Visible = False
        '
        'CheckBoxSubChosed3
        '
        Me.CheckBoxSubChosed3.AutoSize = True
        Me.CheckBoxSubChosed3.Font = New System.Drawing.Font("Clarendon Blk BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSubChosed3.Location = New System.Drawing.Point(614, 290)
        Me.CheckBoxSubChosed3.Name = "CheckBoxSubChosed3"
        Me.CheckBoxSubChosed3.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxSubChosed3.TabIndex = 26
        Me.CheckBoxSubChosed3.Text = "Chosed"
        Me.CheckBoxSubChosed3.UseVisualStyleBackColor = True
        Me.CheckBoxSubChosed3.Visible = False
        '
        'CheckBoxSubChosed4
        '
        Me.CheckBoxSubChosed4.AutoSize = True
        Me.CheckBoxSubChosed4.Font = New System.Drawing.Font("Clarendon Blk BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSubChosed4.Location = New System.Drawing.Point(614, 323)
        Me.CheckBoxSubChosed4.Name = "CheckBoxSubChosed4"
        Me.CheckBoxSubChosed4.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxSubChosed4.TabIndex = 27
        Me.CheckBoxSubChosed4.Text = "Chosed"
        Me.CheckBoxSubChosed4.UseVisualStyleBackColor = True
        Me.CheckBoxSubChosed4.Visible = False
        '
        'CheckBoxSubChosed5
        '
        Me.CheckBoxSubChosed5.AutoSize = True
        Me.CheckBoxSubChosed5.Font = New System.Drawing.Font("Clarendon Blk BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSubChosed5.Location = New System.Drawing.Point(614, 356)
        Me.CheckBoxSubChosed5.Name = "CheckBoxSubChosed5"
        Me.CheckBoxSubChosed5.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxSubChosed5.TabIndex = 28
        Me.CheckBoxSubChosed5.Text = "Chosed"
        Me.CheckBoxSubChosed5.UseVisualStyleBackColor = True
        Me.CheckBoxSubChosed5.Visible = False
        '
        'LabelSubyes0
        '
        Me.LabelSubyes0.AutoSize = True
        Me.LabelSubyes0.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubyes0.Location = New System.Drawing.Point(420, 184)
        Me.LabelSubyes0.Name = "LabelSubyes0"
        Me.LabelSubyes0.Size = New System.Drawing.Size(44, 24)
        Me.LabelSubyes0.TabIndex = 29
        Me.LabelSubyes0.Text = "yes"
        '
        'CheckBoxSubChosed0
        '
        Me.CheckBoxSubChosed0.AutoSize = True
        Me.CheckBoxSubChosed0.Checked = True
        Me.CheckBoxSubChosed0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSubChosed0.Font = New System.Drawing.Font("Clarendon Blk BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxSubChosed0.Location = New System.Drawing.Point(614, 186)
        Me.CheckBoxSubChosed0.Name = "CheckBoxSubChosed0"
        Me.CheckBoxSubChosed0.Size = New System.Drawing.Size(97, 24)
        Me.CheckBoxSubChosed0.TabIndex = 30
        Me.CheckBoxSubChosed0.Text = "Chosed"
        Me.CheckBoxSubChosed0.UseVisualStyleBackColor = True
        '
        'LabelSubID0
        '
        Me.LabelSubID0.AutoSize = True
        Me.LabelSubID0.Font = New System.Drawing.Font("Clarendon Blk BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubID0.Location = New System.Drawing.Point(242, 184)
        Me.LabelSubID0.Name = "LabelSubID0"
        Me.LabelSubID0.Size = New System.Drawing.Size(35, 24)
        Me.LabelSubID0.TabIndex = 31
        Me.LabelSubID0.Text = "ID"
        '
        'FormMultiUnits_process
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1311, 486)
        Me.Controls.Add(Me.LabelSubID0)
        Me.Controls.Add(Me.CheckBoxSubChosed0)
        Me.Controls.Add(Me.LabelSubyes0)
        Me.Controls.Add(Me.CheckBoxSubChosed5)
        Me.Controls.Add(Me.CheckBoxSubChosed4)
        Me.Controls.Add(Me.CheckBoxSubChosed3)
        Me.Controls.Add(Me.CheckBoxSubChosed2)
        Me.Controls.Add(Me.CheckBoxSubChosed1)
        Me.Controls.Add(Me.LabelSubyes5)
        Me.Controls.Add(Me.LabelSubyes4)
        Me.Controls.Add(Me.LabelSubyes3)
        Me.Controls.Add(Me.LabelSubyes2)
        Me.Controls.Add(Me.LabelSubyes1)
        Me.Controls.Add(Me.LabelSubID5)
        Me.Controls.Add(Me.LabelLabelSubID)
        Me.Controls.Add(Me.LabelLabelSubID3)
        Me.Controls.Add(Me.LabelLabelSubID2)
        Me.Controls.Add(Me.LabelSubID1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonQuit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextNunits)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormMultiUnits_process"
        Me.Text = "Multiple Units Process"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextNunits As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButtonQuit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LabelSubID1 As System.Windows.Forms.Label
    Friend WithEvents LabelLabelSubID2 As System.Windows.Forms.Label
    Friend WithEvents LabelLabelSubID3 As System.Windows.Forms.Label
    Friend WithEvents LabelLabelSubID As System.Windows.Forms.Label
    Friend WithEvents LabelSubID5 As System.Windows.Forms.Label
    Friend WithEvents LabelSubyes5 As System.Windows.Forms.Label
    Friend WithEvents LabelSubyes4 As System.Windows.Forms.Label
    Friend WithEvents LabelSubyes3 As System.Windows.Forms.Label
    Friend WithEvents LabelSubyes2 As System.Windows.Forms.Label
    Friend WithEvents LabelSubyes1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSubChosed1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSubChosed2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSubChosed3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSubChosed4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSubChosed5 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSubyes0 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSubChosed0 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSubID0 As System.Windows.Forms.Label
End Class
