<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUnused_ele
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
    Public WithEvents ComUpdate As System.Windows.Forms.Button
    Public WithEvents TextTo2 As System.Windows.Forms.TextBox
    Public WithEvents TextFrom2 As System.Windows.Forms.TextBox
    Public WithEvents TextTo1 As System.Windows.Forms.TextBox
    Public WithEvents TextFrom1 As System.Windows.Forms.TextBox
    Public WithEvents ComCancel As System.Windows.Forms.Button
    Public WithEvents CommandOK As System.Windows.Forms.Button
    Public WithEvents _Check1_63 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_62 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_61 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_60 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_59 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_58 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_57 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_56 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_55 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_54 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_53 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_52 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_51 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_50 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_49 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_48 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_47 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_46 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_45 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_44 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_43 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_42 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_41 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_40 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_39 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_38 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_37 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_36 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_35 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_34 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_33 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_32 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_31 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_30 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_29 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_28 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_27 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_26 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_25 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_24 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_23 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_22 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_21 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_20 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_19 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_18 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_17 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_16 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_15 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_14 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_13 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_12 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_11 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_10 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_9 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_8 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_7 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_6 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_5 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_4 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_3 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_2 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_1 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_0 As System.Windows.Forms.CheckBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.ComUpdate = New System.Windows.Forms.Button()
        Me.TextTo2 = New System.Windows.Forms.TextBox()
        Me.TextFrom2 = New System.Windows.Forms.TextBox()
        Me.TextTo1 = New System.Windows.Forms.TextBox()
        Me.TextFrom1 = New System.Windows.Forms.TextBox()
        Me.ComCancel = New System.Windows.Forms.Button()
        Me.CommandOK = New System.Windows.Forms.Button()
        Me._Check1_63 = New System.Windows.Forms.CheckBox()
        Me._Check1_62 = New System.Windows.Forms.CheckBox()
        Me._Check1_61 = New System.Windows.Forms.CheckBox()
        Me._Check1_60 = New System.Windows.Forms.CheckBox()
        Me._Check1_59 = New System.Windows.Forms.CheckBox()
        Me._Check1_58 = New System.Windows.Forms.CheckBox()
        Me._Check1_57 = New System.Windows.Forms.CheckBox()
        Me._Check1_56 = New System.Windows.Forms.CheckBox()
        Me._Check1_55 = New System.Windows.Forms.CheckBox()
        Me._Check1_54 = New System.Windows.Forms.CheckBox()
        Me._Check1_53 = New System.Windows.Forms.CheckBox()
        Me._Check1_52 = New System.Windows.Forms.CheckBox()
        Me._Check1_51 = New System.Windows.Forms.CheckBox()
        Me._Check1_50 = New System.Windows.Forms.CheckBox()
        Me._Check1_49 = New System.Windows.Forms.CheckBox()
        Me._Check1_48 = New System.Windows.Forms.CheckBox()
        Me._Check1_47 = New System.Windows.Forms.CheckBox()
        Me._Check1_46 = New System.Windows.Forms.CheckBox()
        Me._Check1_45 = New System.Windows.Forms.CheckBox()
        Me._Check1_44 = New System.Windows.Forms.CheckBox()
        Me._Check1_43 = New System.Windows.Forms.CheckBox()
        Me._Check1_42 = New System.Windows.Forms.CheckBox()
        Me._Check1_41 = New System.Windows.Forms.CheckBox()
        Me._Check1_40 = New System.Windows.Forms.CheckBox()
        Me._Check1_39 = New System.Windows.Forms.CheckBox()
        Me._Check1_38 = New System.Windows.Forms.CheckBox()
        Me._Check1_37 = New System.Windows.Forms.CheckBox()
        Me._Check1_36 = New System.Windows.Forms.CheckBox()
        Me._Check1_35 = New System.Windows.Forms.CheckBox()
        Me._Check1_34 = New System.Windows.Forms.CheckBox()
        Me._Check1_33 = New System.Windows.Forms.CheckBox()
        Me._Check1_32 = New System.Windows.Forms.CheckBox()
        Me._Check1_31 = New System.Windows.Forms.CheckBox()
        Me._Check1_30 = New System.Windows.Forms.CheckBox()
        Me._Check1_29 = New System.Windows.Forms.CheckBox()
        Me._Check1_28 = New System.Windows.Forms.CheckBox()
        Me._Check1_27 = New System.Windows.Forms.CheckBox()
        Me._Check1_26 = New System.Windows.Forms.CheckBox()
        Me._Check1_25 = New System.Windows.Forms.CheckBox()
        Me._Check1_24 = New System.Windows.Forms.CheckBox()
        Me._Check1_23 = New System.Windows.Forms.CheckBox()
        Me._Check1_22 = New System.Windows.Forms.CheckBox()
        Me._Check1_21 = New System.Windows.Forms.CheckBox()
        Me._Check1_20 = New System.Windows.Forms.CheckBox()
        Me._Check1_19 = New System.Windows.Forms.CheckBox()
        Me._Check1_18 = New System.Windows.Forms.CheckBox()
        Me._Check1_17 = New System.Windows.Forms.CheckBox()
        Me._Check1_16 = New System.Windows.Forms.CheckBox()
        Me._Check1_15 = New System.Windows.Forms.CheckBox()
        Me._Check1_14 = New System.Windows.Forms.CheckBox()
        Me._Check1_13 = New System.Windows.Forms.CheckBox()
        Me._Check1_12 = New System.Windows.Forms.CheckBox()
        Me._Check1_11 = New System.Windows.Forms.CheckBox()
        Me._Check1_10 = New System.Windows.Forms.CheckBox()
        Me._Check1_9 = New System.Windows.Forms.CheckBox()
        Me._Check1_8 = New System.Windows.Forms.CheckBox()
        Me._Check1_7 = New System.Windows.Forms.CheckBox()
        Me._Check1_6 = New System.Windows.Forms.CheckBox()
        Me._Check1_5 = New System.Windows.Forms.CheckBox()
        Me._Check1_4 = New System.Windows.Forms.CheckBox()
        Me._Check1_3 = New System.Windows.Forms.CheckBox()
        Me._Check1_2 = New System.Windows.Forms.CheckBox()
        Me._Check1_1 = New System.Windows.Forms.CheckBox()
        Me._Check1_0 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Check1 = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me._Check1_71 = New System.Windows.Forms.CheckBox()
        Me._Check1_70 = New System.Windows.Forms.CheckBox()
        Me._Check1_69 = New System.Windows.Forms.CheckBox()
        Me._Check1_68 = New System.Windows.Forms.CheckBox()
        Me._Check1_67 = New System.Windows.Forms.CheckBox()
        Me._Check1_66 = New System.Windows.Forms.CheckBox()
        Me._Check1_65 = New System.Windows.Forms.CheckBox()
        Me._Check1_64 = New System.Windows.Forms.CheckBox()
        Me._Check1_95 = New System.Windows.Forms.CheckBox()
        Me._Check1_94 = New System.Windows.Forms.CheckBox()
        Me._Check1_93 = New System.Windows.Forms.CheckBox()
        Me._Check1_92 = New System.Windows.Forms.CheckBox()
        Me._Check1_91 = New System.Windows.Forms.CheckBox()
        Me._Check1_90 = New System.Windows.Forms.CheckBox()
        Me._Check1_89 = New System.Windows.Forms.CheckBox()
        Me._Check1_88 = New System.Windows.Forms.CheckBox()
        Me._Check1_87 = New System.Windows.Forms.CheckBox()
        Me._Check1_86 = New System.Windows.Forms.CheckBox()
        Me._Check1_85 = New System.Windows.Forms.CheckBox()
        Me._Check1_84 = New System.Windows.Forms.CheckBox()
        Me._Check1_83 = New System.Windows.Forms.CheckBox()
        Me._Check1_82 = New System.Windows.Forms.CheckBox()
        Me._Check1_81 = New System.Windows.Forms.CheckBox()
        Me._Check1_80 = New System.Windows.Forms.CheckBox()
        Me._Check1_79 = New System.Windows.Forms.CheckBox()
        Me._Check1_78 = New System.Windows.Forms.CheckBox()
        Me._Check1_77 = New System.Windows.Forms.CheckBox()
        Me._Check1_76 = New System.Windows.Forms.CheckBox()
        Me._Check1_75 = New System.Windows.Forms.CheckBox()
        Me._Check1_74 = New System.Windows.Forms.CheckBox()
        Me._Check1_73 = New System.Windows.Forms.CheckBox()
        Me._Check1_72 = New System.Windows.Forms.CheckBox()
        Me.ButRmCable1 = New System.Windows.Forms.Button
        Me.ButRmCable2 = New System.Windows.Forms.Button
        Me.ButRmCable3 = New System.Windows.Forms.Button
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComUpdate
        '
        Me.ComUpdate.BackColor = System.Drawing.Color.Lime
        Me.ComUpdate.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComUpdate.Font = New System.Drawing.Font("Swis721 Hv BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComUpdate.Location = New System.Drawing.Point(461, 489)
        Me.ComUpdate.Margin = New System.Windows.Forms.Padding(2)
        Me.ComUpdate.Name = "ComUpdate"
        Me.ComUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComUpdate.Size = New System.Drawing.Size(72, 48)
        Me.ComUpdate.TabIndex = 78
        Me.ComUpdate.Text = "Update"
        Me.ComUpdate.UseVisualStyleBackColor = False
        '
        'TextTo2
        '
        Me.TextTo2.AcceptsReturn = True
        Me.TextTo2.BackColor = System.Drawing.SystemColors.Window
        Me.TextTo2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextTo2.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTo2.Location = New System.Drawing.Point(349, 523)
        Me.TextTo2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextTo2.MaxLength = 0
        Me.TextTo2.Name = "TextTo2"
        Me.TextTo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextTo2.Size = New System.Drawing.Size(32, 27)
        Me.TextTo2.TabIndex = 74
        Me.TextTo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextFrom2
        '
        Me.TextFrom2.AcceptsReturn = True
        Me.TextFrom2.BackColor = System.Drawing.SystemColors.Window
        Me.TextFrom2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextFrom2.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFrom2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextFrom2.Location = New System.Drawing.Point(283, 523)
        Me.TextFrom2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextFrom2.MaxLength = 0
        Me.TextFrom2.Name = "TextFrom2"
        Me.TextFrom2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextFrom2.Size = New System.Drawing.Size(32, 27)
        Me.TextFrom2.TabIndex = 73
        Me.TextFrom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextTo1
        '
        Me.TextTo1.AcceptsReturn = True
        Me.TextTo1.BackColor = System.Drawing.SystemColors.Window
        Me.TextTo1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextTo1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextTo1.Location = New System.Drawing.Point(125, 523)
        Me.TextTo1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextTo1.MaxLength = 0
        Me.TextTo1.Name = "TextTo1"
        Me.TextTo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextTo1.Size = New System.Drawing.Size(32, 27)
        Me.TextTo1.TabIndex = 72
        Me.TextTo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextFrom1
        '
        Me.TextFrom1.AcceptsReturn = True
        Me.TextFrom1.BackColor = System.Drawing.SystemColors.Window
        Me.TextFrom1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextFrom1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextFrom1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextFrom1.Location = New System.Drawing.Point(61, 523)
        Me.TextFrom1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextFrom1.MaxLength = 0
        Me.TextFrom1.Name = "TextFrom1"
        Me.TextFrom1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextFrom1.Size = New System.Drawing.Size(32, 27)
        Me.TextFrom1.TabIndex = 67
        Me.TextFrom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComCancel
        '
        Me.ComCancel.BackColor = System.Drawing.Color.Lime
        Me.ComCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComCancel.Font = New System.Drawing.Font("Swis721 Hv BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComCancel.Location = New System.Drawing.Point(644, 487)
        Me.ComCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.ComCancel.Name = "ComCancel"
        Me.ComCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComCancel.Size = New System.Drawing.Size(71, 48)
        Me.ComCancel.TabIndex = 66
        Me.ComCancel.Text = "Cancel"
        Me.ComCancel.UseVisualStyleBackColor = False
        '
        'CommandOK
        '
        Me.CommandOK.BackColor = System.Drawing.Color.Lime
        Me.CommandOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandOK.Font = New System.Drawing.Font("Swis721 Hv BT", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandOK.Location = New System.Drawing.Point(546, 488)
        Me.CommandOK.Margin = New System.Windows.Forms.Padding(2)
        Me.CommandOK.Name = "CommandOK"
        Me.CommandOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandOK.Size = New System.Drawing.Size(85, 48)
        Me.CommandOK.TabIndex = 65
        Me.CommandOK.Text = "Ok+back"
        Me.CommandOK.UseVisualStyleBackColor = False
        '
        '_Check1_63
        '
        Me._Check1_63.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_63.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_63, CType(63, Short))
        Me._Check1_63.Location = New System.Drawing.Point(495, 399)
        Me._Check1_63.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_63.Name = "_Check1_63"
        Me._Check1_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_63.Size = New System.Drawing.Size(55, 23)
        Me._Check1_63.TabIndex = 64
        Me._Check1_63.Text = "64"
        Me._Check1_63.UseVisualStyleBackColor = False
        '
        '_Check1_62
        '
        Me._Check1_62.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_62.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_62, CType(62, Short))
        Me._Check1_62.Location = New System.Drawing.Point(495, 348)
        Me._Check1_62.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_62.Name = "_Check1_62"
        Me._Check1_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_62.Size = New System.Drawing.Size(55, 23)
        Me._Check1_62.TabIndex = 63
        Me._Check1_62.Text = "63"
        Me._Check1_62.UseVisualStyleBackColor = False
        '
        '_Check1_61
        '
        Me._Check1_61.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_61.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_61, CType(61, Short))
        Me._Check1_61.Location = New System.Drawing.Point(495, 298)
        Me._Check1_61.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_61.Name = "_Check1_61"
        Me._Check1_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_61.Size = New System.Drawing.Size(55, 23)
        Me._Check1_61.TabIndex = 62
        Me._Check1_61.Text = "62"
        Me._Check1_61.UseVisualStyleBackColor = False
        '
        '_Check1_60
        '
        Me._Check1_60.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_60.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_60, CType(60, Short))
        Me._Check1_60.Location = New System.Drawing.Point(495, 248)
        Me._Check1_60.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_60.Name = "_Check1_60"
        Me._Check1_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_60.Size = New System.Drawing.Size(55, 23)
        Me._Check1_60.TabIndex = 61
        Me._Check1_60.Text = "61"
        Me._Check1_60.UseVisualStyleBackColor = False
        '
        '_Check1_59
        '
        Me._Check1_59.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_59.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_59, CType(59, Short))
        Me._Check1_59.Location = New System.Drawing.Point(495, 196)
        Me._Check1_59.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_59.Name = "_Check1_59"
        Me._Check1_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_59.Size = New System.Drawing.Size(55, 23)
        Me._Check1_59.TabIndex = 60
        Me._Check1_59.Text = "60"
        Me._Check1_59.UseVisualStyleBackColor = False
        '
        '_Check1_58
        '
        Me._Check1_58.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_58.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_58.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_58, CType(58, Short))
        Me._Check1_58.Location = New System.Drawing.Point(495, 146)
        Me._Check1_58.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_58.Name = "_Check1_58"
        Me._Check1_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_58.Size = New System.Drawing.Size(55, 23)
        Me._Check1_58.TabIndex = 59
        Me._Check1_58.Text = "59"
        Me._Check1_58.UseVisualStyleBackColor = False
        '
        '_Check1_57
        '
        Me._Check1_57.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_57.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_57, CType(57, Short))
        Me._Check1_57.Location = New System.Drawing.Point(495, 96)
        Me._Check1_57.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_57.Name = "_Check1_57"
        Me._Check1_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_57.Size = New System.Drawing.Size(55, 23)
        Me._Check1_57.TabIndex = 58
        Me._Check1_57.Text = "58"
        Me._Check1_57.UseVisualStyleBackColor = False
        '
        '_Check1_56
        '
        Me._Check1_56.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_56.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_56, CType(56, Short))
        Me._Check1_56.Location = New System.Drawing.Point(495, 45)
        Me._Check1_56.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_56.Name = "_Check1_56"
        Me._Check1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_56.Size = New System.Drawing.Size(55, 23)
        Me._Check1_56.TabIndex = 57
        Me._Check1_56.Text = "57"
        Me._Check1_56.UseVisualStyleBackColor = False
        '
        '_Check1_55
        '
        Me._Check1_55.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_55, CType(55, Short))
        Me._Check1_55.Location = New System.Drawing.Point(427, 399)
        Me._Check1_55.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_55.Name = "_Check1_55"
        Me._Check1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_55.Size = New System.Drawing.Size(55, 23)
        Me._Check1_55.TabIndex = 56
        Me._Check1_55.Text = "56"
        Me._Check1_55.UseVisualStyleBackColor = False
        '
        '_Check1_54
        '
        Me._Check1_54.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_54, CType(54, Short))
        Me._Check1_54.Location = New System.Drawing.Point(427, 348)
        Me._Check1_54.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_54.Name = "_Check1_54"
        Me._Check1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_54.Size = New System.Drawing.Size(55, 23)
        Me._Check1_54.TabIndex = 55
        Me._Check1_54.Text = "55"
        Me._Check1_54.UseVisualStyleBackColor = False
        '
        '_Check1_53
        '
        Me._Check1_53.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_53, CType(53, Short))
        Me._Check1_53.Location = New System.Drawing.Point(427, 298)
        Me._Check1_53.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_53.Name = "_Check1_53"
        Me._Check1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_53.Size = New System.Drawing.Size(55, 23)
        Me._Check1_53.TabIndex = 54
        Me._Check1_53.Text = "54"
        Me._Check1_53.UseVisualStyleBackColor = False
        '
        '_Check1_52
        '
        Me._Check1_52.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_52, CType(52, Short))
        Me._Check1_52.Location = New System.Drawing.Point(427, 248)
        Me._Check1_52.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_52.Name = "_Check1_52"
        Me._Check1_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_52.Size = New System.Drawing.Size(55, 23)
        Me._Check1_52.TabIndex = 53
        Me._Check1_52.Text = "53"
        Me._Check1_52.UseVisualStyleBackColor = False
        '
        '_Check1_51
        '
        Me._Check1_51.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_51, CType(51, Short))
        Me._Check1_51.Location = New System.Drawing.Point(427, 196)
        Me._Check1_51.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_51.Name = "_Check1_51"
        Me._Check1_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_51.Size = New System.Drawing.Size(55, 23)
        Me._Check1_51.TabIndex = 52
        Me._Check1_51.Text = "52"
        Me._Check1_51.UseVisualStyleBackColor = False
        '
        '_Check1_50
        '
        Me._Check1_50.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_50, CType(50, Short))
        Me._Check1_50.Location = New System.Drawing.Point(427, 146)
        Me._Check1_50.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_50.Name = "_Check1_50"
        Me._Check1_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_50.Size = New System.Drawing.Size(55, 23)
        Me._Check1_50.TabIndex = 51
        Me._Check1_50.Text = "51"
        Me._Check1_50.UseVisualStyleBackColor = False
        '
        '_Check1_49
        '
        Me._Check1_49.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_49.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_49, CType(49, Short))
        Me._Check1_49.Location = New System.Drawing.Point(427, 96)
        Me._Check1_49.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_49.Name = "_Check1_49"
        Me._Check1_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_49.Size = New System.Drawing.Size(55, 23)
        Me._Check1_49.TabIndex = 50
        Me._Check1_49.Text = "50"
        Me._Check1_49.UseVisualStyleBackColor = False
        '
        '_Check1_48
        '
        Me._Check1_48.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_48, CType(48, Short))
        Me._Check1_48.Location = New System.Drawing.Point(427, 45)
        Me._Check1_48.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_48.Name = "_Check1_48"
        Me._Check1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_48.Size = New System.Drawing.Size(55, 23)
        Me._Check1_48.TabIndex = 49
        Me._Check1_48.Text = "49"
        Me._Check1_48.UseVisualStyleBackColor = False
        '
        '_Check1_47
        '
        Me._Check1_47.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_47, CType(47, Short))
        Me._Check1_47.Location = New System.Drawing.Point(360, 399)
        Me._Check1_47.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_47.Name = "_Check1_47"
        Me._Check1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_47.Size = New System.Drawing.Size(55, 23)
        Me._Check1_47.TabIndex = 48
        Me._Check1_47.Text = "48"
        Me._Check1_47.UseVisualStyleBackColor = False
        '
        '_Check1_46
        '
        Me._Check1_46.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_46, CType(46, Short))
        Me._Check1_46.Location = New System.Drawing.Point(360, 348)
        Me._Check1_46.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_46.Name = "_Check1_46"
        Me._Check1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_46.Size = New System.Drawing.Size(55, 23)
        Me._Check1_46.TabIndex = 47
        Me._Check1_46.Text = "47"
        Me._Check1_46.UseVisualStyleBackColor = False
        '
        '_Check1_45
        '
        Me._Check1_45.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_45, CType(45, Short))
        Me._Check1_45.Location = New System.Drawing.Point(360, 298)
        Me._Check1_45.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_45.Name = "_Check1_45"
        Me._Check1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_45.Size = New System.Drawing.Size(55, 23)
        Me._Check1_45.TabIndex = 46
        Me._Check1_45.Text = "46"
        Me._Check1_45.UseVisualStyleBackColor = False
        '
        '_Check1_44
        '
        Me._Check1_44.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_44, CType(44, Short))
        Me._Check1_44.Location = New System.Drawing.Point(360, 248)
        Me._Check1_44.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_44.Name = "_Check1_44"
        Me._Check1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_44.Size = New System.Drawing.Size(55, 23)
        Me._Check1_44.TabIndex = 45
        Me._Check1_44.Text = "45"
        Me._Check1_44.UseVisualStyleBackColor = False
        '
        '_Check1_43
        '
        Me._Check1_43.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_43, CType(43, Short))
        Me._Check1_43.Location = New System.Drawing.Point(360, 196)
        Me._Check1_43.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_43.Name = "_Check1_43"
        Me._Check1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_43.Size = New System.Drawing.Size(55, 23)
        Me._Check1_43.TabIndex = 44
        Me._Check1_43.Text = "44"
        Me._Check1_43.UseVisualStyleBackColor = False
        '
        '_Check1_42
        '
        Me._Check1_42.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_42.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_42, CType(42, Short))
        Me._Check1_42.Location = New System.Drawing.Point(360, 146)
        Me._Check1_42.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_42.Name = "_Check1_42"
        Me._Check1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_42.Size = New System.Drawing.Size(55, 23)
        Me._Check1_42.TabIndex = 43
        Me._Check1_42.Text = "43"
        Me._Check1_42.UseVisualStyleBackColor = False
        '
        '_Check1_41
        '
        Me._Check1_41.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_41, CType(41, Short))
        Me._Check1_41.Location = New System.Drawing.Point(360, 96)
        Me._Check1_41.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_41.Name = "_Check1_41"
        Me._Check1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_41.Size = New System.Drawing.Size(55, 23)
        Me._Check1_41.TabIndex = 42
        Me._Check1_41.Text = "42"
        Me._Check1_41.UseVisualStyleBackColor = False
        '
        '_Check1_40
        '
        Me._Check1_40.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_40, CType(40, Short))
        Me._Check1_40.Location = New System.Drawing.Point(360, 45)
        Me._Check1_40.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_40.Name = "_Check1_40"
        Me._Check1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_40.Size = New System.Drawing.Size(55, 23)
        Me._Check1_40.TabIndex = 41
        Me._Check1_40.Text = "41"
        Me._Check1_40.UseVisualStyleBackColor = False
        '
        '_Check1_39
        '
        Me._Check1_39.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_39, CType(39, Short))
        Me._Check1_39.Location = New System.Drawing.Point(292, 399)
        Me._Check1_39.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_39.Name = "_Check1_39"
        Me._Check1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_39.Size = New System.Drawing.Size(55, 23)
        Me._Check1_39.TabIndex = 40
        Me._Check1_39.Text = "40"
        Me._Check1_39.UseVisualStyleBackColor = False
        '
        '_Check1_38
        '
        Me._Check1_38.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_38, CType(38, Short))
        Me._Check1_38.Location = New System.Drawing.Point(292, 348)
        Me._Check1_38.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_38.Name = "_Check1_38"
        Me._Check1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_38.Size = New System.Drawing.Size(55, 23)
        Me._Check1_38.TabIndex = 39
        Me._Check1_38.Text = "39"
        Me._Check1_38.UseVisualStyleBackColor = False
        '
        '_Check1_37
        '
        Me._Check1_37.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_37, CType(37, Short))
        Me._Check1_37.Location = New System.Drawing.Point(292, 298)
        Me._Check1_37.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_37.Name = "_Check1_37"
        Me._Check1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_37.Size = New System.Drawing.Size(55, 23)
        Me._Check1_37.TabIndex = 38
        Me._Check1_37.Text = "38"
        Me._Check1_37.UseVisualStyleBackColor = False
        '
        '_Check1_36
        '
        Me._Check1_36.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_36, CType(36, Short))
        Me._Check1_36.Location = New System.Drawing.Point(292, 248)
        Me._Check1_36.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_36.Name = "_Check1_36"
        Me._Check1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_36.Size = New System.Drawing.Size(55, 23)
        Me._Check1_36.TabIndex = 37
        Me._Check1_36.Text = "37"
        Me._Check1_36.UseVisualStyleBackColor = False
        '
        '_Check1_35
        '
        Me._Check1_35.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_35, CType(35, Short))
        Me._Check1_35.Location = New System.Drawing.Point(292, 196)
        Me._Check1_35.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_35.Name = "_Check1_35"
        Me._Check1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_35.Size = New System.Drawing.Size(55, 23)
        Me._Check1_35.TabIndex = 36
        Me._Check1_35.Text = "36"
        Me._Check1_35.UseVisualStyleBackColor = False
        '
        '_Check1_34
        '
        Me._Check1_34.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_34, CType(34, Short))
        Me._Check1_34.Location = New System.Drawing.Point(292, 146)
        Me._Check1_34.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_34.Name = "_Check1_34"
        Me._Check1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_34.Size = New System.Drawing.Size(55, 23)
        Me._Check1_34.TabIndex = 35
        Me._Check1_34.Text = "35"
        Me._Check1_34.UseVisualStyleBackColor = False
        '
        '_Check1_33
        '
        Me._Check1_33.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_33, CType(33, Short))
        Me._Check1_33.Location = New System.Drawing.Point(292, 96)
        Me._Check1_33.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_33.Name = "_Check1_33"
        Me._Check1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_33.Size = New System.Drawing.Size(55, 23)
        Me._Check1_33.TabIndex = 34
        Me._Check1_33.Text = "34"
        Me._Check1_33.UseVisualStyleBackColor = False
        '
        '_Check1_32
        '
        Me._Check1_32.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_32, CType(32, Short))
        Me._Check1_32.Location = New System.Drawing.Point(292, 45)
        Me._Check1_32.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_32.Name = "_Check1_32"
        Me._Check1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_32.Size = New System.Drawing.Size(55, 23)
        Me._Check1_32.TabIndex = 33
        Me._Check1_32.Text = "33"
        Me._Check1_32.UseVisualStyleBackColor = False
        '
        '_Check1_31
        '
        Me._Check1_31.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_31, CType(31, Short))
        Me._Check1_31.Location = New System.Drawing.Point(224, 399)
        Me._Check1_31.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_31.Name = "_Check1_31"
        Me._Check1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_31.Size = New System.Drawing.Size(55, 23)
        Me._Check1_31.TabIndex = 32
        Me._Check1_31.Text = "32"
        Me._Check1_31.UseVisualStyleBackColor = False
        '
        '_Check1_30
        '
        Me._Check1_30.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_30, CType(30, Short))
        Me._Check1_30.Location = New System.Drawing.Point(224, 348)
        Me._Check1_30.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_30.Name = "_Check1_30"
        Me._Check1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_30.Size = New System.Drawing.Size(55, 23)
        Me._Check1_30.TabIndex = 31
        Me._Check1_30.Text = "31"
        Me._Check1_30.UseVisualStyleBackColor = False
        '
        '_Check1_29
        '
        Me._Check1_29.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_29, CType(29, Short))
        Me._Check1_29.Location = New System.Drawing.Point(224, 298)
        Me._Check1_29.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_29.Name = "_Check1_29"
        Me._Check1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_29.Size = New System.Drawing.Size(55, 23)
        Me._Check1_29.TabIndex = 30
        Me._Check1_29.Text = "30"
        Me._Check1_29.UseVisualStyleBackColor = False
        '
        '_Check1_28
        '
        Me._Check1_28.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_28, CType(28, Short))
        Me._Check1_28.Location = New System.Drawing.Point(224, 248)
        Me._Check1_28.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_28.Name = "_Check1_28"
        Me._Check1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_28.Size = New System.Drawing.Size(55, 23)
        Me._Check1_28.TabIndex = 29
        Me._Check1_28.Text = "29"
        Me._Check1_28.UseVisualStyleBackColor = False
        '
        '_Check1_27
        '
        Me._Check1_27.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_27, CType(27, Short))
        Me._Check1_27.Location = New System.Drawing.Point(224, 196)
        Me._Check1_27.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_27.Name = "_Check1_27"
        Me._Check1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_27.Size = New System.Drawing.Size(55, 23)
        Me._Check1_27.TabIndex = 28
        Me._Check1_27.Text = "28"
        Me._Check1_27.UseVisualStyleBackColor = False
        '
        '_Check1_26
        '
        Me._Check1_26.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_26, CType(26, Short))
        Me._Check1_26.Location = New System.Drawing.Point(224, 146)
        Me._Check1_26.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_26.Name = "_Check1_26"
        Me._Check1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_26.Size = New System.Drawing.Size(55, 23)
        Me._Check1_26.TabIndex = 27
        Me._Check1_26.Text = "27"
        Me._Check1_26.UseVisualStyleBackColor = False
        '
        '_Check1_25
        '
        Me._Check1_25.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_25, CType(25, Short))
        Me._Check1_25.Location = New System.Drawing.Point(224, 96)
        Me._Check1_25.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_25.Name = "_Check1_25"
        Me._Check1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_25.Size = New System.Drawing.Size(55, 23)
        Me._Check1_25.TabIndex = 26
        Me._Check1_25.Text = "26"
        Me._Check1_25.UseVisualStyleBackColor = False
        '
        '_Check1_24
        '
        Me._Check1_24.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_24, CType(24, Short))
        Me._Check1_24.Location = New System.Drawing.Point(224, 45)
        Me._Check1_24.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_24.Name = "_Check1_24"
        Me._Check1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_24.Size = New System.Drawing.Size(55, 23)
        Me._Check1_24.TabIndex = 25
        Me._Check1_24.Text = "25"
        Me._Check1_24.UseVisualStyleBackColor = False
        '
        '_Check1_23
        '
        Me._Check1_23.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_23, CType(23, Short))
        Me._Check1_23.Location = New System.Drawing.Point(157, 399)
        Me._Check1_23.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_23.Name = "_Check1_23"
        Me._Check1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_23.Size = New System.Drawing.Size(55, 23)
        Me._Check1_23.TabIndex = 24
        Me._Check1_23.Text = "24"
        Me._Check1_23.UseVisualStyleBackColor = False
        '
        '_Check1_22
        '
        Me._Check1_22.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_22, CType(22, Short))
        Me._Check1_22.Location = New System.Drawing.Point(157, 348)
        Me._Check1_22.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_22.Name = "_Check1_22"
        Me._Check1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_22.Size = New System.Drawing.Size(55, 23)
        Me._Check1_22.TabIndex = 23
        Me._Check1_22.Text = "23"
        Me._Check1_22.UseVisualStyleBackColor = False
        '
        '_Check1_21
        '
        Me._Check1_21.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_21, CType(21, Short))
        Me._Check1_21.Location = New System.Drawing.Point(157, 298)
        Me._Check1_21.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_21.Name = "_Check1_21"
        Me._Check1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_21.Size = New System.Drawing.Size(55, 23)
        Me._Check1_21.TabIndex = 22
        Me._Check1_21.Text = "22"
        Me._Check1_21.UseVisualStyleBackColor = False
        '
        '_Check1_20
        '
        Me._Check1_20.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_20, CType(20, Short))
        Me._Check1_20.Location = New System.Drawing.Point(157, 248)
        Me._Check1_20.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_20.Name = "_Check1_20"
        Me._Check1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_20.Size = New System.Drawing.Size(55, 23)
        Me._Check1_20.TabIndex = 21
        Me._Check1_20.Text = "21"
        Me._Check1_20.UseVisualStyleBackColor = False
        '
        '_Check1_19
        '
        Me._Check1_19.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_19, CType(19, Short))
        Me._Check1_19.Location = New System.Drawing.Point(157, 196)
        Me._Check1_19.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_19.Name = "_Check1_19"
        Me._Check1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_19.Size = New System.Drawing.Size(55, 23)
        Me._Check1_19.TabIndex = 20
        Me._Check1_19.Text = "20"
        Me._Check1_19.UseVisualStyleBackColor = False
        '
        '_Check1_18
        '
        Me._Check1_18.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_18, CType(18, Short))
        Me._Check1_18.Location = New System.Drawing.Point(157, 146)
        Me._Check1_18.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_18.Name = "_Check1_18"
        Me._Check1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_18.Size = New System.Drawing.Size(55, 23)
        Me._Check1_18.TabIndex = 19
        Me._Check1_18.Text = "19"
        Me._Check1_18.UseVisualStyleBackColor = False
        '
        '_Check1_17
        '
        Me._Check1_17.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_17, CType(17, Short))
        Me._Check1_17.Location = New System.Drawing.Point(157, 96)
        Me._Check1_17.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_17.Name = "_Check1_17"
        Me._Check1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_17.Size = New System.Drawing.Size(55, 23)
        Me._Check1_17.TabIndex = 18
        Me._Check1_17.Text = "18"
        Me._Check1_17.UseVisualStyleBackColor = False
        '
        '_Check1_16
        '
        Me._Check1_16.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_16, CType(16, Short))
        Me._Check1_16.Location = New System.Drawing.Point(157, 45)
        Me._Check1_16.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_16.Name = "_Check1_16"
        Me._Check1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_16.Size = New System.Drawing.Size(55, 23)
        Me._Check1_16.TabIndex = 17
        Me._Check1_16.Text = "17"
        Me._Check1_16.UseVisualStyleBackColor = False
        '
        '_Check1_15
        '
        Me._Check1_15.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_15, CType(15, Short))
        Me._Check1_15.Location = New System.Drawing.Point(89, 399)
        Me._Check1_15.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_15.Name = "_Check1_15"
        Me._Check1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_15.Size = New System.Drawing.Size(55, 23)
        Me._Check1_15.TabIndex = 16
        Me._Check1_15.Text = "16"
        Me._Check1_15.UseVisualStyleBackColor = False
        '
        '_Check1_14
        '
        Me._Check1_14.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_14, CType(14, Short))
        Me._Check1_14.Location = New System.Drawing.Point(89, 348)
        Me._Check1_14.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_14.Name = "_Check1_14"
        Me._Check1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_14.Size = New System.Drawing.Size(55, 23)
        Me._Check1_14.TabIndex = 15
        Me._Check1_14.Text = "15"
        Me._Check1_14.UseVisualStyleBackColor = False
        '
        '_Check1_13
        '
        Me._Check1_13.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_13, CType(13, Short))
        Me._Check1_13.Location = New System.Drawing.Point(89, 298)
        Me._Check1_13.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_13.Name = "_Check1_13"
        Me._Check1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_13.Size = New System.Drawing.Size(55, 23)
        Me._Check1_13.TabIndex = 14
        Me._Check1_13.Text = "14"
        Me._Check1_13.UseVisualStyleBackColor = False
        '
        '_Check1_12
        '
        Me._Check1_12.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_12, CType(12, Short))
        Me._Check1_12.Location = New System.Drawing.Point(89, 248)
        Me._Check1_12.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_12.Name = "_Check1_12"
        Me._Check1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_12.Size = New System.Drawing.Size(55, 23)
        Me._Check1_12.TabIndex = 13
        Me._Check1_12.Text = "13"
        Me._Check1_12.UseVisualStyleBackColor = False
        '
        '_Check1_11
        '
        Me._Check1_11.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_11, CType(11, Short))
        Me._Check1_11.Location = New System.Drawing.Point(89, 196)
        Me._Check1_11.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_11.Name = "_Check1_11"
        Me._Check1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_11.Size = New System.Drawing.Size(55, 23)
        Me._Check1_11.TabIndex = 12
        Me._Check1_11.Text = "12"
        Me._Check1_11.UseVisualStyleBackColor = False
        '
        '_Check1_10
        '
        Me._Check1_10.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_10, CType(10, Short))
        Me._Check1_10.Location = New System.Drawing.Point(89, 146)
        Me._Check1_10.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_10.Name = "_Check1_10"
        Me._Check1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_10.Size = New System.Drawing.Size(55, 23)
        Me._Check1_10.TabIndex = 11
        Me._Check1_10.Text = "11"
        Me._Check1_10.UseVisualStyleBackColor = False
        '
        '_Check1_9
        '
        Me._Check1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_9, CType(9, Short))
        Me._Check1_9.Location = New System.Drawing.Point(89, 96)
        Me._Check1_9.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_9.Name = "_Check1_9"
        Me._Check1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_9.Size = New System.Drawing.Size(55, 23)
        Me._Check1_9.TabIndex = 10
        Me._Check1_9.Text = "10"
        Me._Check1_9.UseVisualStyleBackColor = False
        '
        '_Check1_8
        '
        Me._Check1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_8, CType(8, Short))
        Me._Check1_8.Location = New System.Drawing.Point(89, 45)
        Me._Check1_8.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_8.Name = "_Check1_8"
        Me._Check1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_8.Size = New System.Drawing.Size(55, 23)
        Me._Check1_8.TabIndex = 9
        Me._Check1_8.Text = "9"
        Me._Check1_8.UseVisualStyleBackColor = False
        '
        '_Check1_7
        '
        Me._Check1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_7, CType(7, Short))
        Me._Check1_7.Location = New System.Drawing.Point(21, 399)
        Me._Check1_7.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_7.Name = "_Check1_7"
        Me._Check1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_7.Size = New System.Drawing.Size(55, 23)
        Me._Check1_7.TabIndex = 8
        Me._Check1_7.Text = "8"
        Me._Check1_7.UseVisualStyleBackColor = False
        '
        '_Check1_6
        '
        Me._Check1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_6, CType(6, Short))
        Me._Check1_6.Location = New System.Drawing.Point(21, 348)
        Me._Check1_6.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_6.Name = "_Check1_6"
        Me._Check1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_6.Size = New System.Drawing.Size(55, 23)
        Me._Check1_6.TabIndex = 7
        Me._Check1_6.Text = "7"
        Me._Check1_6.UseVisualStyleBackColor = False
        '
        '_Check1_5
        '
        Me._Check1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_5, CType(5, Short))
        Me._Check1_5.Location = New System.Drawing.Point(21, 298)
        Me._Check1_5.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_5.Name = "_Check1_5"
        Me._Check1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_5.Size = New System.Drawing.Size(55, 23)
        Me._Check1_5.TabIndex = 6
        Me._Check1_5.Text = "6"
        Me._Check1_5.UseVisualStyleBackColor = False
        '
        '_Check1_4
        '
        Me._Check1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_4, CType(4, Short))
        Me._Check1_4.Location = New System.Drawing.Point(21, 248)
        Me._Check1_4.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_4.Name = "_Check1_4"
        Me._Check1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_4.Size = New System.Drawing.Size(55, 23)
        Me._Check1_4.TabIndex = 5
        Me._Check1_4.Text = "5"
        Me._Check1_4.UseVisualStyleBackColor = False
        '
        '_Check1_3
        '
        Me._Check1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_3, CType(3, Short))
        Me._Check1_3.Location = New System.Drawing.Point(21, 196)
        Me._Check1_3.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_3.Name = "_Check1_3"
        Me._Check1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_3.Size = New System.Drawing.Size(55, 23)
        Me._Check1_3.TabIndex = 4
        Me._Check1_3.Text = "4"
        Me._Check1_3.UseVisualStyleBackColor = False
        '
        '_Check1_2
        '
        Me._Check1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_2, CType(2, Short))
        Me._Check1_2.Location = New System.Drawing.Point(21, 146)
        Me._Check1_2.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_2.Name = "_Check1_2"
        Me._Check1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_2.Size = New System.Drawing.Size(55, 23)
        Me._Check1_2.TabIndex = 3
        Me._Check1_2.Text = "3"
        Me._Check1_2.UseVisualStyleBackColor = False
        '
        '_Check1_1
        '
        Me._Check1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_1, CType(1, Short))
        Me._Check1_1.Location = New System.Drawing.Point(21, 96)
        Me._Check1_1.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_1.Name = "_Check1_1"
        Me._Check1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_1.Size = New System.Drawing.Size(55, 23)
        Me._Check1_1.TabIndex = 2
        Me._Check1_1.Text = "2"
        Me._Check1_1.UseVisualStyleBackColor = False
        '
        '_Check1_0
        '
        Me._Check1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_0, CType(0, Short))
        Me._Check1_0.Location = New System.Drawing.Point(21, 45)
        Me._Check1_0.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_0.Name = "_Check1_0"
        Me._Check1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_0.Size = New System.Drawing.Size(55, 23)
        Me._Check1_0.TabIndex = 1
        Me._Check1_0.Text = "1"
        Me._Check1_0.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(13, 444)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(815, 23)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "If there are too many continuous electrodes unused, use the the following text bo" & _
            "xes to remove them."
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(124, 501)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(38, 16)
        Me.Label7.TabIndex = 76
        Me.Label7.Text = "To"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(274, 502)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(59, 15)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "From"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(348, 503)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(45, 14)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "To"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(234, 479)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(232, 22)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Unused electrodes (set2)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(53, 501)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(50, 14)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "From"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(13, 479)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(217, 22)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Unused electrodes (set1)"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Swis721 Blk BT", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(29, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(530, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please tick all electrodes you DO NOT use in this survey"
        '
        '_Check1_71
        '
        Me._Check1_71.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_71.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_71, CType(71, Short))
        Me._Check1_71.Location = New System.Drawing.Point(563, 399)
        Me._Check1_71.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_71.Name = "_Check1_71"
        Me._Check1_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_71.Size = New System.Drawing.Size(55, 23)
        Me._Check1_71.TabIndex = 86
        Me._Check1_71.Text = "72"
        Me._Check1_71.UseVisualStyleBackColor = False
        '
        '_Check1_70
        '
        Me._Check1_70.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_70.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_70.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_70, CType(70, Short))
        Me._Check1_70.Location = New System.Drawing.Point(563, 348)
        Me._Check1_70.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_70.Name = "_Check1_70"
        Me._Check1_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_70.Size = New System.Drawing.Size(55, 23)
        Me._Check1_70.TabIndex = 85
        Me._Check1_70.Text = "71"
        Me._Check1_70.UseVisualStyleBackColor = False
        '
        '_Check1_69
        '
        Me._Check1_69.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_69.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_69, CType(69, Short))
        Me._Check1_69.Location = New System.Drawing.Point(563, 298)
        Me._Check1_69.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_69.Name = "_Check1_69"
        Me._Check1_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_69.Size = New System.Drawing.Size(55, 23)
        Me._Check1_69.TabIndex = 84
        Me._Check1_69.Text = "70"
        Me._Check1_69.UseVisualStyleBackColor = False
        '
        '_Check1_68
        '
        Me._Check1_68.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_68.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_68, CType(68, Short))
        Me._Check1_68.Location = New System.Drawing.Point(563, 248)
        Me._Check1_68.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_68.Name = "_Check1_68"
        Me._Check1_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_68.Size = New System.Drawing.Size(55, 23)
        Me._Check1_68.TabIndex = 83
        Me._Check1_68.Text = "69"
        Me._Check1_68.UseVisualStyleBackColor = False
        '
        '_Check1_67
        '
        Me._Check1_67.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_67.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_67.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_67, CType(67, Short))
        Me._Check1_67.Location = New System.Drawing.Point(563, 196)
        Me._Check1_67.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_67.Name = "_Check1_67"
        Me._Check1_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_67.Size = New System.Drawing.Size(55, 23)
        Me._Check1_67.TabIndex = 82
        Me._Check1_67.Text = "68"
        Me._Check1_67.UseVisualStyleBackColor = False
        '
        '_Check1_66
        '
        Me._Check1_66.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_66.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_66.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_66, CType(66, Short))
        Me._Check1_66.Location = New System.Drawing.Point(563, 146)
        Me._Check1_66.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_66.Name = "_Check1_66"
        Me._Check1_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_66.Size = New System.Drawing.Size(55, 23)
        Me._Check1_66.TabIndex = 81
        Me._Check1_66.Text = "67"
        Me._Check1_66.UseVisualStyleBackColor = False
        '
        '_Check1_65
        '
        Me._Check1_65.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_65.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_65.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_65, CType(65, Short))
        Me._Check1_65.Location = New System.Drawing.Point(563, 96)
        Me._Check1_65.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_65.Name = "_Check1_65"
        Me._Check1_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_65.Size = New System.Drawing.Size(55, 23)
        Me._Check1_65.TabIndex = 80
        Me._Check1_65.Text = "66"
        Me._Check1_65.UseVisualStyleBackColor = False
        '
        '_Check1_64
        '
        Me._Check1_64.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_64.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_64, CType(64, Short))
        Me._Check1_64.Location = New System.Drawing.Point(563, 45)
        Me._Check1_64.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_64.Name = "_Check1_64"
        Me._Check1_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_64.Size = New System.Drawing.Size(55, 23)
        Me._Check1_64.TabIndex = 79
        Me._Check1_64.Text = "65"
        Me._Check1_64.UseVisualStyleBackColor = False
        '
        '_Check1_95
        '
        Me._Check1_95.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_95.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_95.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_95, CType(95, Short))
        Me._Check1_95.Location = New System.Drawing.Point(766, 399)
        Me._Check1_95.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_95.Name = "_Check1_95"
        Me._Check1_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_95.Size = New System.Drawing.Size(55, 23)
        Me._Check1_95.TabIndex = 110
        Me._Check1_95.Text = "96"
        Me._Check1_95.UseVisualStyleBackColor = False
        '
        '_Check1_94
        '
        Me._Check1_94.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_94.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_94.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_94, CType(94, Short))
        Me._Check1_94.Location = New System.Drawing.Point(766, 349)
        Me._Check1_94.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_94.Name = "_Check1_94"
        Me._Check1_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_94.Size = New System.Drawing.Size(55, 23)
        Me._Check1_94.TabIndex = 109
        Me._Check1_94.Text = "95"
        Me._Check1_94.UseVisualStyleBackColor = False
        '
        '_Check1_93
        '
        Me._Check1_93.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_93.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_93.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_93, CType(93, Short))
        Me._Check1_93.Location = New System.Drawing.Point(766, 299)
        Me._Check1_93.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_93.Name = "_Check1_93"
        Me._Check1_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_93.Size = New System.Drawing.Size(55, 23)
        Me._Check1_93.TabIndex = 108
        Me._Check1_93.Text = "94"
        Me._Check1_93.UseVisualStyleBackColor = False
        '
        '_Check1_92
        '
        Me._Check1_92.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_92.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_92.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_92, CType(92, Short))
        Me._Check1_92.Location = New System.Drawing.Point(766, 248)
        Me._Check1_92.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_92.Name = "_Check1_92"
        Me._Check1_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_92.Size = New System.Drawing.Size(55, 23)
        Me._Check1_92.TabIndex = 107
        Me._Check1_92.Text = "93"
        Me._Check1_92.UseVisualStyleBackColor = False
        '
        '_Check1_91
        '
        Me._Check1_91.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_91.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_91, CType(91, Short))
        Me._Check1_91.Location = New System.Drawing.Point(766, 197)
        Me._Check1_91.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_91.Name = "_Check1_91"
        Me._Check1_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_91.Size = New System.Drawing.Size(55, 23)
        Me._Check1_91.TabIndex = 106
        Me._Check1_91.Text = "92"
        Me._Check1_91.UseVisualStyleBackColor = False
        '
        '_Check1_90
        '
        Me._Check1_90.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_90.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_90.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_90, CType(90, Short))
        Me._Check1_90.Location = New System.Drawing.Point(766, 147)
        Me._Check1_90.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_90.Name = "_Check1_90"
        Me._Check1_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_90.Size = New System.Drawing.Size(55, 23)
        Me._Check1_90.TabIndex = 105
        Me._Check1_90.Text = "91"
        Me._Check1_90.UseVisualStyleBackColor = False
        '
        '_Check1_89
        '
        Me._Check1_89.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_89.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_89.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_89, CType(89, Short))
        Me._Check1_89.Location = New System.Drawing.Point(766, 96)
        Me._Check1_89.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_89.Name = "_Check1_89"
        Me._Check1_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_89.Size = New System.Drawing.Size(55, 23)
        Me._Check1_89.TabIndex = 104
        Me._Check1_89.Text = "90"
        Me._Check1_89.UseVisualStyleBackColor = False
        '
        '_Check1_88
        '
        Me._Check1_88.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_88.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_88.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_88, CType(88, Short))
        Me._Check1_88.Location = New System.Drawing.Point(766, 46)
        Me._Check1_88.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_88.Name = "_Check1_88"
        Me._Check1_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_88.Size = New System.Drawing.Size(55, 23)
        Me._Check1_88.TabIndex = 103
        Me._Check1_88.Text = "89"
        Me._Check1_88.UseVisualStyleBackColor = False
        '
        '_Check1_87
        '
        Me._Check1_87.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_87.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_87.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_87, CType(87, Short))
        Me._Check1_87.Location = New System.Drawing.Point(699, 399)
        Me._Check1_87.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_87.Name = "_Check1_87"
        Me._Check1_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_87.Size = New System.Drawing.Size(55, 23)
        Me._Check1_87.TabIndex = 102
        Me._Check1_87.Text = "88"
        Me._Check1_87.UseVisualStyleBackColor = False
        '
        '_Check1_86
        '
        Me._Check1_86.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_86.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_86.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_86, CType(86, Short))
        Me._Check1_86.Location = New System.Drawing.Point(699, 348)
        Me._Check1_86.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_86.Name = "_Check1_86"
        Me._Check1_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_86.Size = New System.Drawing.Size(55, 23)
        Me._Check1_86.TabIndex = 101
        Me._Check1_86.Text = "87"
        Me._Check1_86.UseVisualStyleBackColor = False
        '
        '_Check1_85
        '
        Me._Check1_85.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_85.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_85.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_85, CType(85, Short))
        Me._Check1_85.Location = New System.Drawing.Point(699, 298)
        Me._Check1_85.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_85.Name = "_Check1_85"
        Me._Check1_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_85.Size = New System.Drawing.Size(55, 23)
        Me._Check1_85.TabIndex = 100
        Me._Check1_85.Text = "86"
        Me._Check1_85.UseVisualStyleBackColor = False
        '
        '_Check1_84
        '
        Me._Check1_84.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_84.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_84.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_84, CType(84, Short))
        Me._Check1_84.Location = New System.Drawing.Point(699, 248)
        Me._Check1_84.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_84.Name = "_Check1_84"
        Me._Check1_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_84.Size = New System.Drawing.Size(55, 23)
        Me._Check1_84.TabIndex = 99
        Me._Check1_84.Text = "85"
        Me._Check1_84.UseVisualStyleBackColor = False
        '
        '_Check1_83
        '
        Me._Check1_83.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_83.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_83.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_83, CType(83, Short))
        Me._Check1_83.Location = New System.Drawing.Point(699, 196)
        Me._Check1_83.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_83.Name = "_Check1_83"
        Me._Check1_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_83.Size = New System.Drawing.Size(55, 23)
        Me._Check1_83.TabIndex = 98
        Me._Check1_83.Text = "84"
        Me._Check1_83.UseVisualStyleBackColor = False
        '
        '_Check1_82
        '
        Me._Check1_82.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_82.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_82.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_82, CType(82, Short))
        Me._Check1_82.Location = New System.Drawing.Point(699, 146)
        Me._Check1_82.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_82.Name = "_Check1_82"
        Me._Check1_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_82.Size = New System.Drawing.Size(55, 23)
        Me._Check1_82.TabIndex = 97
        Me._Check1_82.Text = "83"
        Me._Check1_82.UseVisualStyleBackColor = False
        '
        '_Check1_81
        '
        Me._Check1_81.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_81.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_81.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_81, CType(81, Short))
        Me._Check1_81.Location = New System.Drawing.Point(699, 96)
        Me._Check1_81.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_81.Name = "_Check1_81"
        Me._Check1_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_81.Size = New System.Drawing.Size(55, 23)
        Me._Check1_81.TabIndex = 96
        Me._Check1_81.Text = "82"
        Me._Check1_81.UseVisualStyleBackColor = False
        '
        '_Check1_80
        '
        Me._Check1_80.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_80.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_80.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_80, CType(80, Short))
        Me._Check1_80.Location = New System.Drawing.Point(699, 45)
        Me._Check1_80.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_80.Name = "_Check1_80"
        Me._Check1_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_80.Size = New System.Drawing.Size(55, 23)
        Me._Check1_80.TabIndex = 95
        Me._Check1_80.Text = "81"
        Me._Check1_80.UseVisualStyleBackColor = False
        '
        '_Check1_79
        '
        Me._Check1_79.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_79.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_79.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_79, CType(79, Short))
        Me._Check1_79.Location = New System.Drawing.Point(631, 399)
        Me._Check1_79.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_79.Name = "_Check1_79"
        Me._Check1_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_79.Size = New System.Drawing.Size(55, 23)
        Me._Check1_79.TabIndex = 94
        Me._Check1_79.Text = "80"
        Me._Check1_79.UseVisualStyleBackColor = False
        '
        '_Check1_78
        '
        Me._Check1_78.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_78.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_78.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_78, CType(78, Short))
        Me._Check1_78.Location = New System.Drawing.Point(631, 348)
        Me._Check1_78.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_78.Name = "_Check1_78"
        Me._Check1_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_78.Size = New System.Drawing.Size(55, 23)
        Me._Check1_78.TabIndex = 93
        Me._Check1_78.Text = "79"
        Me._Check1_78.UseVisualStyleBackColor = False
        '
        '_Check1_77
        '
        Me._Check1_77.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_77.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_77.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_77, CType(77, Short))
        Me._Check1_77.Location = New System.Drawing.Point(631, 298)
        Me._Check1_77.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_77.Name = "_Check1_77"
        Me._Check1_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_77.Size = New System.Drawing.Size(55, 23)
        Me._Check1_77.TabIndex = 92
        Me._Check1_77.Text = "78"
        Me._Check1_77.UseVisualStyleBackColor = False
        '
        '_Check1_76
        '
        Me._Check1_76.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_76.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_76.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_76, CType(76, Short))
        Me._Check1_76.Location = New System.Drawing.Point(631, 248)
        Me._Check1_76.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_76.Name = "_Check1_76"
        Me._Check1_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_76.Size = New System.Drawing.Size(55, 23)
        Me._Check1_76.TabIndex = 91
        Me._Check1_76.Text = "77"
        Me._Check1_76.UseVisualStyleBackColor = False
        '
        '_Check1_75
        '
        Me._Check1_75.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_75.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_75.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_75, CType(75, Short))
        Me._Check1_75.Location = New System.Drawing.Point(631, 196)
        Me._Check1_75.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_75.Name = "_Check1_75"
        Me._Check1_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_75.Size = New System.Drawing.Size(55, 23)
        Me._Check1_75.TabIndex = 90
        Me._Check1_75.Text = "76"
        Me._Check1_75.UseVisualStyleBackColor = False
        '
        '_Check1_74
        '
        Me._Check1_74.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_74.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_74.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_74, CType(74, Short))
        Me._Check1_74.Location = New System.Drawing.Point(631, 146)
        Me._Check1_74.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_74.Name = "_Check1_74"
        Me._Check1_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_74.Size = New System.Drawing.Size(55, 23)
        Me._Check1_74.TabIndex = 89
        Me._Check1_74.Text = "75"
        Me._Check1_74.UseVisualStyleBackColor = False
        '
        '_Check1_73
        '
        Me._Check1_73.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_73.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_73.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_73, CType(73, Short))
        Me._Check1_73.Location = New System.Drawing.Point(631, 96)
        Me._Check1_73.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_73.Name = "_Check1_73"
        Me._Check1_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_73.Size = New System.Drawing.Size(55, 23)
        Me._Check1_73.TabIndex = 88
        Me._Check1_73.Text = "74"
        Me._Check1_73.UseVisualStyleBackColor = False
        '
        '_Check1_72
        '
        Me._Check1_72.BackColor = System.Drawing.SystemColors.Control
        Me._Check1_72.Cursor = System.Windows.Forms.Cursors.Default
        Me._Check1_72.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Check1_72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.SetIndex(Me._Check1_72, CType(72, Short))
        Me._Check1_72.Location = New System.Drawing.Point(631, 45)
        Me._Check1_72.Margin = New System.Windows.Forms.Padding(2)
        Me._Check1_72.Name = "_Check1_72"
        Me._Check1_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Check1_72.Size = New System.Drawing.Size(55, 23)
        Me._Check1_72.TabIndex = 87
        Me._Check1_72.Text = "73"
        Me._Check1_72.UseVisualStyleBackColor = False
        '
        'ButRmCable1
        '
        Me.ButRmCable1.BackColor = System.Drawing.Color.Yellow
        Me.ButRmCable1.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButRmCable1.Location = New System.Drawing.Point(730, 470)
        Me.ButRmCable1.Name = "ButRmCable1"
        Me.ButRmCable1.Size = New System.Drawing.Size(102, 22)
        Me.ButRmCable1.TabIndex = 111
        Me.ButRmCable1.Text = "Rm cable1"
        Me.ButRmCable1.UseVisualStyleBackColor = False
        '
        'ButRmCable2
        '
        Me.ButRmCable2.BackColor = System.Drawing.Color.Yellow
        Me.ButRmCable2.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButRmCable2.Location = New System.Drawing.Point(730, 499)
        Me.ButRmCable2.Name = "ButRmCable2"
        Me.ButRmCable2.Size = New System.Drawing.Size(102, 22)
        Me.ButRmCable2.TabIndex = 112
        Me.ButRmCable2.Text = "Rm cable2"
        Me.ButRmCable2.UseVisualStyleBackColor = False
        '
        'ButRmCable3
        '
        Me.ButRmCable3.BackColor = System.Drawing.Color.Yellow
        Me.ButRmCable3.Font = New System.Drawing.Font("SimSun", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButRmCable3.Location = New System.Drawing.Point(730, 528)
        Me.ButRmCable3.Name = "ButRmCable3"
        Me.ButRmCable3.Size = New System.Drawing.Size(102, 22)
        Me.ButRmCable3.TabIndex = 113
        Me.ButRmCable3.Text = "Rm cable3"
        Me.ButRmCable3.UseVisualStyleBackColor = False
        '
        'FormUnused_ele
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(844, 561)
        Me.Controls.Add(Me.ButRmCable3)
        Me.Controls.Add(Me.ButRmCable2)
        Me.Controls.Add(Me.ButRmCable1)
        Me.Controls.Add(Me._Check1_95)
        Me.Controls.Add(Me._Check1_94)
        Me.Controls.Add(Me._Check1_93)
        Me.Controls.Add(Me._Check1_92)
        Me.Controls.Add(Me._Check1_91)
        Me.Controls.Add(Me._Check1_90)
        Me.Controls.Add(Me._Check1_89)
        Me.Controls.Add(Me._Check1_88)
        Me.Controls.Add(Me._Check1_87)
        Me.Controls.Add(Me._Check1_86)
        Me.Controls.Add(Me._Check1_85)
        Me.Controls.Add(Me._Check1_84)
        Me.Controls.Add(Me._Check1_83)
        Me.Controls.Add(Me._Check1_82)
        Me.Controls.Add(Me._Check1_81)
        Me.Controls.Add(Me._Check1_80)
        Me.Controls.Add(Me._Check1_79)
        Me.Controls.Add(Me._Check1_78)
        Me.Controls.Add(Me._Check1_77)
        Me.Controls.Add(Me._Check1_76)
        Me.Controls.Add(Me._Check1_75)
        Me.Controls.Add(Me._Check1_74)
        Me.Controls.Add(Me._Check1_73)
        Me.Controls.Add(Me._Check1_72)
        Me.Controls.Add(Me._Check1_71)
        Me.Controls.Add(Me._Check1_70)
        Me.Controls.Add(Me._Check1_69)
        Me.Controls.Add(Me._Check1_68)
        Me.Controls.Add(Me._Check1_67)
        Me.Controls.Add(Me._Check1_66)
        Me.Controls.Add(Me._Check1_65)
        Me.Controls.Add(Me._Check1_64)
        Me.Controls.Add(Me.ComUpdate)
        Me.Controls.Add(Me.TextTo2)
        Me.Controls.Add(Me.TextFrom2)
        Me.Controls.Add(Me.TextTo1)
        Me.Controls.Add(Me.TextFrom1)
        Me.Controls.Add(Me.ComCancel)
        Me.Controls.Add(Me.CommandOK)
        Me.Controls.Add(Me._Check1_63)
        Me.Controls.Add(Me._Check1_62)
        Me.Controls.Add(Me._Check1_61)
        Me.Controls.Add(Me._Check1_60)
        Me.Controls.Add(Me._Check1_59)
        Me.Controls.Add(Me._Check1_58)
        Me.Controls.Add(Me._Check1_57)
        Me.Controls.Add(Me._Check1_56)
        Me.Controls.Add(Me._Check1_55)
        Me.Controls.Add(Me._Check1_54)
        Me.Controls.Add(Me._Check1_53)
        Me.Controls.Add(Me._Check1_52)
        Me.Controls.Add(Me._Check1_51)
        Me.Controls.Add(Me._Check1_50)
        Me.Controls.Add(Me._Check1_49)
        Me.Controls.Add(Me._Check1_48)
        Me.Controls.Add(Me._Check1_47)
        Me.Controls.Add(Me._Check1_46)
        Me.Controls.Add(Me._Check1_45)
        Me.Controls.Add(Me._Check1_44)
        Me.Controls.Add(Me._Check1_43)
        Me.Controls.Add(Me._Check1_42)
        Me.Controls.Add(Me._Check1_41)
        Me.Controls.Add(Me._Check1_40)
        Me.Controls.Add(Me._Check1_39)
        Me.Controls.Add(Me._Check1_38)
        Me.Controls.Add(Me._Check1_37)
        Me.Controls.Add(Me._Check1_36)
        Me.Controls.Add(Me._Check1_35)
        Me.Controls.Add(Me._Check1_34)
        Me.Controls.Add(Me._Check1_33)
        Me.Controls.Add(Me._Check1_32)
        Me.Controls.Add(Me._Check1_31)
        Me.Controls.Add(Me._Check1_30)
        Me.Controls.Add(Me._Check1_29)
        Me.Controls.Add(Me._Check1_28)
        Me.Controls.Add(Me._Check1_27)
        Me.Controls.Add(Me._Check1_26)
        Me.Controls.Add(Me._Check1_25)
        Me.Controls.Add(Me._Check1_24)
        Me.Controls.Add(Me._Check1_23)
        Me.Controls.Add(Me._Check1_22)
        Me.Controls.Add(Me._Check1_21)
        Me.Controls.Add(Me._Check1_20)
        Me.Controls.Add(Me._Check1_19)
        Me.Controls.Add(Me._Check1_18)
        Me.Controls.Add(Me._Check1_17)
        Me.Controls.Add(Me._Check1_16)
        Me.Controls.Add(Me._Check1_15)
        Me.Controls.Add(Me._Check1_14)
        Me.Controls.Add(Me._Check1_13)
        Me.Controls.Add(Me._Check1_12)
        Me.Controls.Add(Me._Check1_11)
        Me.Controls.Add(Me._Check1_10)
        Me.Controls.Add(Me._Check1_9)
        Me.Controls.Add(Me._Check1_8)
        Me.Controls.Add(Me._Check1_7)
        Me.Controls.Add(Me._Check1_6)
        Me.Controls.Add(Me._Check1_5)
        Me.Controls.Add(Me._Check1_4)
        Me.Controls.Add(Me._Check1_3)
        Me.Controls.Add(Me._Check1_2)
        Me.Controls.Add(Me._Check1_1)
        Me.Controls.Add(Me._Check1_0)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "FormUnused_ele"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "Specify the unused electrodes "
        CType(Me.Check1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
    Public WithEvents _Check1_71 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_70 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_69 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_68 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_67 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_66 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_65 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_64 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_95 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_94 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_93 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_92 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_91 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_90 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_89 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_88 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_87 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_86 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_85 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_84 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_83 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_82 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_81 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_80 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_79 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_78 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_77 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_76 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_75 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_74 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_73 As System.Windows.Forms.CheckBox
    Public WithEvents _Check1_72 As System.Windows.Forms.CheckBox
    Public WithEvents Check1 As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Friend WithEvents ButRmCable1 As System.Windows.Forms.Button
    Friend WithEvents ButRmCable2 As System.Windows.Forms.Button
    Friend WithEvents ButRmCable3 As System.Windows.Forms.Button
End Class
