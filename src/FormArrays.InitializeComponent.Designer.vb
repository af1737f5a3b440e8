Partial Class FormArrays
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.RadioButtonCrosshole1 = New System.Windows.Forms.RadioButton
		Me.RadioButtonCrosshole2 = New System.Windows.Forms.RadioButton
		Me.NumericUpDownWennerL = New System.Windows.Forms.NumericUpDown
		Me.StatusBarArrays = New System.Windows.Forms.StatusStrip
		Me._StatusBarArrays_Panel1 = New System.Windows.Forms.ToolStripStatusLabel
		Me._StatusBarArrays_Panel2 = New System.Windows.Forms.ToolStripStatusLabel
		Me._StatusBarArrays_Panel3 = New System.Windows.Forms.ToolStripStatusLabel
		Me._StatusBarArrays_Panel4 = New System.Windows.Forms.ToolStripStatusLabel
		Me._StatusBarArrays_Panel5 = New System.Windows.Forms.ToolStripStatusLabel
		Me._StatusBarArrays_Panel6 = New System.Windows.Forms.ToolStripStatusLabel
		Me.TabArrays = New System.Windows.Forms.TabControl
		Me.__SSTab1_4_TabPage0 = New System.Windows.Forms.TabPage
		Me.Label53 = New System.Windows.Forms.Label
		Me.TextBoxREALTotalABs = New System.Windows.Forms.TextBox
		Me.Label52 = New System.Windows.Forms.Label
		Me.But_help_own_array = New System.Windows.Forms.Button
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.TextTimeNeeded = New System.Windows.Forms.TextBox
		Me.TextRealTotalABMN = New System.Windows.Forms.TextBox
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.TextNABMN_All = New System.Windows.Forms.TextBox
		Me.TextNAB_All = New System.Windows.Forms.TextBox
		Me.TextNAB_Own = New System.Windows.Forms.TextBox
		Me.TextNAB_Pole_pole = New System.Windows.Forms.TextBox
		Me.TextNAB_Pole_dipole = New System.Windows.Forms.TextBox
		Me.TextNAB_Gradient = New System.Windows.Forms.TextBox
		Me.TextNAB_BPBP = New System.Windows.Forms.TextBox
		Me.TextNAB_DPDP = New System.Windows.Forms.TextBox
		Me.TextNAB_Schlumberger = New System.Windows.Forms.TextBox
		Me.TextNAB_Wenner = New System.Windows.Forms.TextBox
		Me.TextNAB_ZZ = New System.Windows.Forms.TextBox
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me._CheckArrays_0 = New System.Windows.Forms.CheckBox
		Me._CheckArrays_1 = New System.Windows.Forms.CheckBox
		Me._CheckArrays_2 = New System.Windows.Forms.CheckBox
		Me._CheckArrays_3 = New System.Windows.Forms.CheckBox
		Me._CheckArrays_4 = New System.Windows.Forms.CheckBox
		Me._CheckArrays_5 = New System.Windows.Forms.CheckBox
		Me._CheckArrays_6 = New System.Windows.Forms.CheckBox
		Me._CheckArrays_7 = New System.Windows.Forms.CheckBox
		Me._CheckArrays_8 = New System.Windows.Forms.CheckBox
		Me.TextNlevelWenner = New System.Windows.Forms.TextBox
		Me.TextNlevelSchlumberger = New System.Windows.Forms.TextBox
		Me.TextNlevelDPDP = New System.Windows.Forms.TextBox
		Me.TextNlevelBPBP = New System.Windows.Forms.TextBox
		Me.TextNlevelGradient = New System.Windows.Forms.TextBox
		Me.TextNlevelBPP = New System.Windows.Forms.TextBox
		Me.TextNlevelPP = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_0 = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_1 = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_2 = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_3 = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_4 = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_5 = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_6 = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_7 = New System.Windows.Forms.TextBox
		Me._TextTotalPoints_8 = New System.Windows.Forms.TextBox
		Me.CommandQuit = New System.Windows.Forms.Button
		Me.TextFileNameMyOwn = New System.Windows.Forms.TextBox
		Me.Text5 = New System.Windows.Forms.TextBox
		Me.ComReCalculate = New System.Windows.Forms.Button
		Me.FrameTypeZZ = New System.Windows.Forms.GroupBox
		Me.Label51 = New System.Windows.Forms.Label
		Me.Label50 = New System.Windows.Forms.Label
		Me.OptSurface = New System.Windows.Forms.RadioButton
		Me.__SSTab1_4_TabPage1 = New System.Windows.Forms.TabPage
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.NumericUpDownZZL = New System.Windows.Forms.NumericUpDown
		Me.Label16 = New System.Windows.Forms.Label
		Me.Text_NAB_ZZsurface = New System.Windows.Forms.TextBox
		Me.Text_NABMN_ZZsurface = New System.Windows.Forms.TextBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.ButZZSurfaceBack = New System.Windows.Forms.Button
		Me.PictArrayGraphZZ = New System.Windows.Forms.PictureBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.__SSTab1_4_TabPage2 = New System.Windows.Forms.TabPage
		Me.Label24 = New System.Windows.Forms.Label
		Me.ButWennerBack = New System.Windows.Forms.Button
		Me.Label27 = New System.Windows.Forms.Label
		Me.Text_NAB_Wenner = New System.Windows.Forms.TextBox
		Me.Text_NABMN_Wenner = New System.Windows.Forms.TextBox
		Me.PictArrayGraph_Wenner = New System.Windows.Forms.PictureBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.__SSTab1_4_TabPage3 = New System.Windows.Forms.TabPage
		Me.Label41 = New System.Windows.Forms.Label
		Me.NumericUpDownSchlumbN = New System.Windows.Forms.NumericUpDown
		Me.NumericUpDownSchlumbM = New System.Windows.Forms.NumericUpDown
		Me.ButHelpSchlumberger = New System.Windows.Forms.Button
		Me.Label23 = New System.Windows.Forms.Label
		Me.ButSchlumbergerBack = New System.Windows.Forms.Button
		Me.Text_NAB_Schlumberger = New System.Windows.Forms.TextBox
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Text_NABMN_Schlumberger = New System.Windows.Forms.TextBox
		Me.PictArrayGraph_Schlumberger = New System.Windows.Forms.PictureBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.__SSTab1_4_TabPage4 = New System.Windows.Forms.TabPage
		Me.NumericUpDownDPDPL = New System.Windows.Forms.NumericUpDown
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.NumericUpDownDPDP = New System.Windows.Forms.NumericUpDown
		Me.ButDPDPBack = New System.Windows.Forms.Button
		Me.Text_NAB_DPDP = New System.Windows.Forms.TextBox
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.PictArrayGraph_DPDP = New System.Windows.Forms.PictureBox
		Me.Text_NABMN_DPDP = New System.Windows.Forms.TextBox
		Me.__SSTab1_4_TabPage5 = New System.Windows.Forms.TabPage
		Me.Label43 = New System.Windows.Forms.Label
		Me.NumericUpDownBPBP = New System.Windows.Forms.NumericUpDown
		Me.ButBPBPBack = New System.Windows.Forms.Button
		Me.Text_NAB_BPBP = New System.Windows.Forms.TextBox
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.PictArrayGraph_BPBP = New System.Windows.Forms.PictureBox
		Me.Text_NABMN_BPBP = New System.Windows.Forms.TextBox
		Me.__SSTab1_4_TabPage6 = New System.Windows.Forms.TabPage
		Me.Label44 = New System.Windows.Forms.Label
		Me.NumericUpDownGradient = New System.Windows.Forms.NumericUpDown
		Me.ButGradientBack = New System.Windows.Forms.Button
		Me.Text_NAB_Gradient = New System.Windows.Forms.TextBox
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.PictArrayGraph_Gradient = New System.Windows.Forms.PictureBox
		Me.Text_NABMN_Gradient = New System.Windows.Forms.TextBox
		Me.__SSTab1_4_TabPage7 = New System.Windows.Forms.TabPage
		Me.NumericUpDownBPP_LL = New System.Windows.Forms.NumericUpDown
		Me.Label49 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.NumericUpDownBPPL = New System.Windows.Forms.NumericUpDown
		Me.ButBPPBack = New System.Windows.Forms.Button
		Me.Text_NAB_BPP = New System.Windows.Forms.TextBox
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.PictArrayGraph_DPP = New System.Windows.Forms.PictureBox
		Me.Text_NABMN_BPP = New System.Windows.Forms.TextBox
		Me.__SSTab1_4_TabPage8 = New System.Windows.Forms.TabPage
		Me.Label46 = New System.Windows.Forms.Label
		Me.NumericUpDownPLPL = New System.Windows.Forms.NumericUpDown
		Me.ButPPBack = New System.Windows.Forms.Button
		Me.Text_NAB_PP = New System.Windows.Forms.TextBox
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.PictArrayGraph_PP = New System.Windows.Forms.PictureBox
		Me.Text_NABMN_PP = New System.Windows.Forms.TextBox
		Me.__SSTab1_4_TabPage9 = New System.Windows.Forms.TabPage
		Me.ButOwnBack = New System.Windows.Forms.Button
		Me.Text_NAB_Own = New System.Windows.Forms.TextBox
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Text_NABMN_Own = New System.Windows.Forms.TextBox
		Me.PictArrayGraph_Own = New System.Windows.Forms.PictureBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.CheckArrays = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(components)
		Me.PictArrayGraph = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(components)
		Me.SSTab1 = New Microsoft.VisualBasic.Compatibility.VB6.TabControlArray(components)
		Me.TextNDP = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.TextTotalPoints = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(components)
		Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
		CType(Me.NumericUpDownWennerL, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.StatusBarArrays.SuspendLayout()
		Me.TabArrays.SuspendLayout()
		Me.__SSTab1_4_TabPage0.SuspendLayout()
		Me.FrameTypeZZ.SuspendLayout()
		Me.__SSTab1_4_TabPage1.SuspendLayout()
		CType(Me.NumericUpDownZZL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictArrayGraphZZ, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.__SSTab1_4_TabPage2.SuspendLayout()
		CType(Me.PictArrayGraph_Wenner, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.__SSTab1_4_TabPage3.SuspendLayout()
		CType(Me.NumericUpDownSchlumbN, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDownSchlumbM, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictArrayGraph_Schlumberger, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.__SSTab1_4_TabPage4.SuspendLayout()
		CType(Me.NumericUpDownDPDPL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDownDPDP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictArrayGraph_DPDP, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.__SSTab1_4_TabPage5.SuspendLayout()
		CType(Me.NumericUpDownBPBP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictArrayGraph_BPBP, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.__SSTab1_4_TabPage6.SuspendLayout()
		CType(Me.NumericUpDownGradient, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictArrayGraph_Gradient, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.__SSTab1_4_TabPage7.SuspendLayout()
		CType(Me.NumericUpDownBPP_LL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.NumericUpDownBPPL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictArrayGraph_DPP, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.__SSTab1_4_TabPage8.SuspendLayout()
		CType(Me.NumericUpDownPLPL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictArrayGraph_PP, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.__SSTab1_4_TabPage9.SuspendLayout()
		CType(Me.PictArrayGraph_Own, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CheckArrays, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictArrayGraph, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SSTab1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextNDP, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TextTotalPoints, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'RadioButtonCrosshole1
		'
		Me.RadioButtonCrosshole1.BackColor = System.Drawing.SystemColors.Control
		Me.RadioButtonCrosshole1.Cursor = System.Windows.Forms.Cursors.Default
		Me.RadioButtonCrosshole1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.RadioButtonCrosshole1.Location = New System.Drawing.Point(13, 83)
		Me.RadioButtonCrosshole1.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButtonCrosshole1.Name = "RadioButtonCrosshole1"
		Me.RadioButtonCrosshole1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RadioButtonCrosshole1.Size = New System.Drawing.Size(122, 24)
		Me.RadioButtonCrosshole1.TabIndex = 85
		Me.RadioButtonCrosshole1.TabStop = True
		Me.RadioButtonCrosshole1.Text = "Crosshole"
		Me.ToolTip1.SetToolTip(Me.RadioButtonCrosshole1, "Use 256 AB pairs")
		Me.RadioButtonCrosshole1.UseVisualStyleBackColor = False
		'
		'RadioButtonCrosshole2
		'
		Me.RadioButtonCrosshole2.AutoSize = True
		Me.RadioButtonCrosshole2.BackColor = System.Drawing.SystemColors.Control
		Me.RadioButtonCrosshole2.Location = New System.Drawing.Point(13, 128)
		Me.RadioButtonCrosshole2.Margin = New System.Windows.Forms.Padding(2)
		Me.RadioButtonCrosshole2.Name = "RadioButtonCrosshole2"
		Me.RadioButtonCrosshole2.Size = New System.Drawing.Size(115, 23)
		Me.RadioButtonCrosshole2.TabIndex = 86
		Me.RadioButtonCrosshole2.TabStop = True
		Me.RadioButtonCrosshole2.Text = "Crosshole2"
		Me.ToolTip1.SetToolTip(Me.RadioButtonCrosshole2, "Use 1024 AB pairs")
		Me.RadioButtonCrosshole2.UseVisualStyleBackColor = False
		'
		'NumericUpDownWennerL
		'
		Me.NumericUpDownWennerL.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownWennerL.Location = New System.Drawing.Point(70, 11)
		Me.NumericUpDownWennerL.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
		Me.NumericUpDownWennerL.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.NumericUpDownWennerL.Name = "NumericUpDownWennerL"
		Me.NumericUpDownWennerL.Size = New System.Drawing.Size(62, 32)
		Me.NumericUpDownWennerL.TabIndex = 65
		Me.NumericUpDownWennerL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ToolTip1.SetToolTip(Me.NumericUpDownWennerL, "Can use arrow to increase or ...")
		Me.NumericUpDownWennerL.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'StatusBarArrays
		'
		Me.StatusBarArrays.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.StatusBarArrays.ImageScalingSize = New System.Drawing.Size(20, 20)
		Me.StatusBarArrays.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me._StatusBarArrays_Panel1, Me._StatusBarArrays_Panel2, Me._StatusBarArrays_Panel3, Me._StatusBarArrays_Panel4, Me._StatusBarArrays_Panel5, Me._StatusBarArrays_Panel6})
		Me.StatusBarArrays.Location = New System.Drawing.Point(0, 628)
		Me.StatusBarArrays.Name = "StatusBarArrays"
		Me.StatusBarArrays.Padding = New System.Windows.Forms.Padding(1, 0, 10, 0)
		Me.StatusBarArrays.Size = New System.Drawing.Size(964, 33)
		Me.StatusBarArrays.TabIndex = 74
		'
		'_StatusBarArrays_Panel1
		'
		Me._StatusBarArrays_Panel1.AutoSize = False
		Me._StatusBarArrays_Panel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._StatusBarArrays_Panel1.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._StatusBarArrays_Panel1.Margin = New System.Windows.Forms.Padding(0)
		Me._StatusBarArrays_Panel1.Name = "_StatusBarArrays_Panel1"
		Me._StatusBarArrays_Panel1.Size = New System.Drawing.Size(102, 33)
		Me._StatusBarArrays_Panel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_StatusBarArrays_Panel2
		'
		Me._StatusBarArrays_Panel2.AutoSize = False
		Me._StatusBarArrays_Panel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._StatusBarArrays_Panel2.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._StatusBarArrays_Panel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._StatusBarArrays_Panel2.Margin = New System.Windows.Forms.Padding(0)
		Me._StatusBarArrays_Panel2.Name = "_StatusBarArrays_Panel2"
		Me._StatusBarArrays_Panel2.Size = New System.Drawing.Size(160, 33)
		Me._StatusBarArrays_Panel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_StatusBarArrays_Panel3
		'
		Me._StatusBarArrays_Panel3.AutoSize = False
		Me._StatusBarArrays_Panel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._StatusBarArrays_Panel3.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._StatusBarArrays_Panel3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._StatusBarArrays_Panel3.Margin = New System.Windows.Forms.Padding(0)
		Me._StatusBarArrays_Panel3.Name = "_StatusBarArrays_Panel3"
		Me._StatusBarArrays_Panel3.Size = New System.Drawing.Size(190, 33)
		Me._StatusBarArrays_Panel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_StatusBarArrays_Panel4
		'
		Me._StatusBarArrays_Panel4.AutoSize = False
		Me._StatusBarArrays_Panel4.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._StatusBarArrays_Panel4.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._StatusBarArrays_Panel4.Margin = New System.Windows.Forms.Padding(0)
		Me._StatusBarArrays_Panel4.Name = "_StatusBarArrays_Panel4"
		Me._StatusBarArrays_Panel4.Size = New System.Drawing.Size(170, 33)
		Me._StatusBarArrays_Panel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_StatusBarArrays_Panel5
		'
		Me._StatusBarArrays_Panel5.AutoSize = False
		Me._StatusBarArrays_Panel5.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._StatusBarArrays_Panel5.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._StatusBarArrays_Panel5.Margin = New System.Windows.Forms.Padding(0)
		Me._StatusBarArrays_Panel5.Name = "_StatusBarArrays_Panel5"
		Me._StatusBarArrays_Panel5.Size = New System.Drawing.Size(170, 33)
		Me._StatusBarArrays_Panel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'_StatusBarArrays_Panel6
		'
		Me._StatusBarArrays_Panel6.AutoSize = False
		Me._StatusBarArrays_Panel6.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
		Me._StatusBarArrays_Panel6.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
		Me._StatusBarArrays_Panel6.Margin = New System.Windows.Forms.Padding(0)
		Me._StatusBarArrays_Panel6.Name = "_StatusBarArrays_Panel6"
		Me._StatusBarArrays_Panel6.Size = New System.Drawing.Size(96, 33)
		Me._StatusBarArrays_Panel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TabArrays
		'
		Me.TabArrays.Appearance = System.Windows.Forms.TabAppearance.Buttons
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage0)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage1)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage2)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage3)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage4)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage5)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage6)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage7)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage8)
		Me.TabArrays.Controls.Add(Me.__SSTab1_4_TabPage9)
		Me.TabArrays.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SSTab1.SetIndex(Me.TabArrays, CType(4, Short))
		Me.TabArrays.ItemSize = New System.Drawing.Size(42, 24)
		Me.TabArrays.Location = New System.Drawing.Point(0, 0)
		Me.TabArrays.Margin = New System.Windows.Forms.Padding(2)
		Me.TabArrays.Name = "TabArrays"
		Me.TabArrays.SelectedIndex = 0
		Me.TabArrays.Size = New System.Drawing.Size(958, 622)
		Me.TabArrays.TabIndex = 0
		'
		'__SSTab1_4_TabPage0
		'
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label53)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextBoxREALTotalABs)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label52)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.But_help_own_array)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextBox1)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextTimeNeeded)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextRealTotalABMN)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label22)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label21)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNABMN_All)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_All)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_Own)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_Pole_pole)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_Pole_dipole)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_Gradient)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_BPBP)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_DPDP)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_Schlumberger)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_Wenner)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNAB_ZZ)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label26)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label25)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label1)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label2)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label3)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label4)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label6)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Label7)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_0)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_1)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_2)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_3)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_4)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_5)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_6)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_7)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._CheckArrays_8)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNlevelWenner)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNlevelSchlumberger)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNlevelDPDP)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNlevelBPBP)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNlevelGradient)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNlevelBPP)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextNlevelPP)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_0)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_1)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_2)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_3)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_4)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_5)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_6)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_7)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me._TextTotalPoints_8)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.CommandQuit)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.TextFileNameMyOwn)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.Text5)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.ComReCalculate)
		Me.__SSTab1_4_TabPage0.Controls.Add(Me.FrameTypeZZ)
		Me.__SSTab1_4_TabPage0.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage0.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage0.Name = "__SSTab1_4_TabPage0"
		Me.__SSTab1_4_TabPage0.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage0.TabIndex = 0
		Me.__SSTab1_4_TabPage0.Text = " Summary "
		'
		'Label53
		'
		Me.Label53.AutoSize = True
		Me.Label53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label53.Location = New System.Drawing.Point(506, 363)
		Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(320, 19)
		Me.Label53.TabIndex = 105
		Me.Label53.Text = "Total_ABs * ((on_time+off_time)*2+1.2)/60"
		Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TextBoxREALTotalABs
		'
		Me.TextBoxREALTotalABs.Location = New System.Drawing.Point(587, 229)
		Me.TextBoxREALTotalABs.Name = "TextBoxREALTotalABs"
		Me.TextBoxREALTotalABs.Size = New System.Drawing.Size(75, 27)
		Me.TextBoxREALTotalABs.TabIndex = 104
		Me.TextBoxREALTotalABs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label52
		'
		Me.Label52.AutoSize = True
		Me.Label52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label52.Location = New System.Drawing.Point(477, 205)
		Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(380, 19)
		Me.Label52.TabIndex = 103
		Me.Label52.Text = "Total ABs after removing repeated and bad ones:"
		Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'But_help_own_array
		'
		Me.But_help_own_array.Location = New System.Drawing.Point(461, 551)
		Me.But_help_own_array.Name = "But_help_own_array"
		Me.But_help_own_array.Size = New System.Drawing.Size(225, 29)
		Me.But_help_own_array.TabIndex = 102
		Me.But_help_own_array.Text = "Help for own array"
		Me.But_help_own_array.UseVisualStyleBackColor = True
		'
		'TextBox1
		'
		Me.TextBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.Location = New System.Drawing.Point(887, 246)
		Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(32, 26)
		Me.TextBox1.TabIndex = 101
		Me.TextBox1.Visible = False
		'
		'TextTimeNeeded
		'
		Me.TextTimeNeeded.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextTimeNeeded.Location = New System.Drawing.Point(587, 388)
		Me.TextTimeNeeded.Margin = New System.Windows.Forms.Padding(2)
		Me.TextTimeNeeded.Name = "TextTimeNeeded"
		Me.TextTimeNeeded.Size = New System.Drawing.Size(76, 26)
		Me.TextTimeNeeded.TabIndex = 100
		Me.TextTimeNeeded.Text = "0"
		Me.TextTimeNeeded.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextRealTotalABMN
		'
		Me.TextRealTotalABMN.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextRealTotalABMN.Location = New System.Drawing.Point(587, 299)
		Me.TextRealTotalABMN.Margin = New System.Windows.Forms.Padding(2)
		Me.TextRealTotalABMN.Name = "TextRealTotalABMN"
		Me.TextRealTotalABMN.Size = New System.Drawing.Size(76, 26)
		Me.TextRealTotalABMN.TabIndex = 99
		Me.TextRealTotalABMN.Text = "0"
		Me.TextRealTotalABMN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.Location = New System.Drawing.Point(477, 343)
		Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(306, 19)
		Me.Label22.TabIndex = 98
		Me.Label22.Text = "Approx. time for the survey  (minutes) ="
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.Location = New System.Drawing.Point(477, 274)
		Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(423, 19)
		Me.Label21.TabIndex = 97
		Me.Label21.Text = "Total ABMNs = Total-ABs * (No.-of-used-electrodes - 3):"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'TextNABMN_All
		'
		Me.TextNABMN_All.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNABMN_All.Location = New System.Drawing.Point(228, 448)
		Me.TextNABMN_All.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNABMN_All.Name = "TextNABMN_All"
		Me.TextNABMN_All.Size = New System.Drawing.Size(66, 26)
		Me.TextNABMN_All.TabIndex = 96
		Me.TextNABMN_All.Text = "0"
		Me.TextNABMN_All.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_All
		'
		Me.TextNAB_All.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_All.Location = New System.Drawing.Point(356, 448)
		Me.TextNAB_All.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_All.Name = "TextNAB_All"
		Me.TextNAB_All.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_All.TabIndex = 95
		Me.TextNAB_All.Text = "0"
		Me.TextNAB_All.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_Own
		'
		Me.TextNAB_Own.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_Own.Location = New System.Drawing.Point(356, 394)
		Me.TextNAB_Own.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_Own.Name = "TextNAB_Own"
		Me.TextNAB_Own.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_Own.TabIndex = 94
		Me.TextNAB_Own.Text = "0"
		Me.TextNAB_Own.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_Pole_pole
		'
		Me.TextNAB_Pole_pole.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_Pole_pole.Location = New System.Drawing.Point(356, 341)
		Me.TextNAB_Pole_pole.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_Pole_pole.Name = "TextNAB_Pole_pole"
		Me.TextNAB_Pole_pole.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_Pole_pole.TabIndex = 93
		Me.TextNAB_Pole_pole.Text = "0"
		Me.TextNAB_Pole_pole.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_Pole_dipole
		'
		Me.TextNAB_Pole_dipole.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_Pole_dipole.Location = New System.Drawing.Point(356, 299)
		Me.TextNAB_Pole_dipole.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_Pole_dipole.Name = "TextNAB_Pole_dipole"
		Me.TextNAB_Pole_dipole.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_Pole_dipole.TabIndex = 92
		Me.TextNAB_Pole_dipole.Text = "0"
		Me.TextNAB_Pole_dipole.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_Gradient
		'
		Me.TextNAB_Gradient.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_Gradient.Location = New System.Drawing.Point(356, 257)
		Me.TextNAB_Gradient.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_Gradient.Name = "TextNAB_Gradient"
		Me.TextNAB_Gradient.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_Gradient.TabIndex = 91
		Me.TextNAB_Gradient.Text = "0"
		Me.TextNAB_Gradient.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_BPBP
		'
		Me.TextNAB_BPBP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_BPBP.Location = New System.Drawing.Point(356, 215)
		Me.TextNAB_BPBP.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_BPBP.Name = "TextNAB_BPBP"
		Me.TextNAB_BPBP.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_BPBP.TabIndex = 90
		Me.TextNAB_BPBP.Text = "0"
		Me.TextNAB_BPBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_DPDP
		'
		Me.TextNAB_DPDP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_DPDP.Location = New System.Drawing.Point(356, 173)
		Me.TextNAB_DPDP.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_DPDP.Name = "TextNAB_DPDP"
		Me.TextNAB_DPDP.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_DPDP.TabIndex = 89
		Me.TextNAB_DPDP.Text = "0"
		Me.TextNAB_DPDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_Schlumberger
		'
		Me.TextNAB_Schlumberger.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_Schlumberger.Location = New System.Drawing.Point(356, 131)
		Me.TextNAB_Schlumberger.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_Schlumberger.Name = "TextNAB_Schlumberger"
		Me.TextNAB_Schlumberger.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_Schlumberger.TabIndex = 88
		Me.TextNAB_Schlumberger.Text = "0"
		Me.TextNAB_Schlumberger.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_Wenner
		'
		Me.TextNAB_Wenner.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_Wenner.Location = New System.Drawing.Point(356, 89)
		Me.TextNAB_Wenner.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_Wenner.Name = "TextNAB_Wenner"
		Me.TextNAB_Wenner.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_Wenner.TabIndex = 87
		Me.TextNAB_Wenner.Text = "0"
		Me.TextNAB_Wenner.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TextNAB_ZZ
		'
		Me.TextNAB_ZZ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNAB_ZZ.Location = New System.Drawing.Point(356, 39)
		Me.TextNAB_ZZ.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNAB_ZZ.Name = "TextNAB_ZZ"
		Me.TextNAB_ZZ.Size = New System.Drawing.Size(56, 26)
		Me.TextNAB_ZZ.TabIndex = 86
		Me.TextNAB_ZZ.Text = "0"
		Me.TextNAB_ZZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.Location = New System.Drawing.Point(131, 451)
		Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(52, 19)
		Me.Label26.TabIndex = 85
		Me.Label26.Text = "Total:"
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label25.Location = New System.Drawing.Point(224, 18)
		Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(85, 20)
		Me.Label25.TabIndex = 84
		Me.Label25.Text = "ABMNs"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(352, 17)
		Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(66, 20)
		Me.Label1.TabIndex = 10
		Me.Label1.Text = "ABs"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(861, 211)
		Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(73, 38)
		Me.Label2.TabIndex = 11
		Me.Label2.Text = "Number of levels N="
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label2.Visible = False
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(474, 474)
		Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(150, 30)
		Me.Label3.TabIndex = 75
		Me.Label3.Text = "Exploration Depth(m) you want to reach"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label3.Visible = False
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(23, 519)
		Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(263, 18)
		Me.Label4.TabIndex = 76
		Me.Label4.Text = "File Name for your own arrays:"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(614, 484)
		Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(320, 23)
		Me.Label6.TabIndex = 80
		Me.Label6.Text = "The deeper the exploration depth, the longer the time needed for the data collect" & _
			"ion.   The default (normal) exploration depth is 20% of the survey line length." & _
			""
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label6.Visible = False
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(626, 474)
		Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(308, 46)
		Me.Label7.TabIndex = 81
		Me.Label7.Text = "You need to decide the 'Interval' in Tab SETUP of the main interface first, befor" & _
			"e changing this depth."
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label7.Visible = False
		'
		'_CheckArrays_0
		'
		Me._CheckArrays_0.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_0, CType(0, Short))
		Me._CheckArrays_0.Location = New System.Drawing.Point(55, 45)
		Me._CheckArrays_0.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_0.Name = "_CheckArrays_0"
		Me._CheckArrays_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_0.Size = New System.Drawing.Size(49, 20)
		Me._CheckArrays_0.TabIndex = 1
		Me._CheckArrays_0.Text = "ALNOVIK"
		Me._CheckArrays_0.UseVisualStyleBackColor = False
		'
		'_CheckArrays_1
		'
		Me._CheckArrays_1.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_1, CType(1, Short))
		Me._CheckArrays_1.Location = New System.Drawing.Point(55, 93)
		Me._CheckArrays_1.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_1.Name = "_CheckArrays_1"
		Me._CheckArrays_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_1.Size = New System.Drawing.Size(159, 22)
		Me._CheckArrays_1.TabIndex = 2
		Me._CheckArrays_1.Text = "Wenner"
		Me._CheckArrays_1.UseVisualStyleBackColor = False
		'
		'_CheckArrays_2
		'
		Me._CheckArrays_2.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_2, CType(2, Short))
		Me._CheckArrays_2.Location = New System.Drawing.Point(55, 136)
		Me._CheckArrays_2.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_2.Name = "_CheckArrays_2"
		Me._CheckArrays_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_2.Size = New System.Drawing.Size(159, 21)
		Me._CheckArrays_2.TabIndex = 3
		Me._CheckArrays_2.Text = "Schlumberger"
		Me._CheckArrays_2.UseVisualStyleBackColor = False
		'
		'_CheckArrays_3
		'
		Me._CheckArrays_3.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_3, CType(3, Short))
		Me._CheckArrays_3.Location = New System.Drawing.Point(55, 178)
		Me._CheckArrays_3.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_3.Name = "_CheckArrays_3"
		Me._CheckArrays_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_3.Size = New System.Drawing.Size(159, 22)
		Me._CheckArrays_3.TabIndex = 4
		Me._CheckArrays_3.Text = "Dipole-dipole"
		Me._CheckArrays_3.UseVisualStyleBackColor = False
		'
		'_CheckArrays_4
		'
		Me._CheckArrays_4.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_4, CType(4, Short))
		Me._CheckArrays_4.Location = New System.Drawing.Point(55, 221)
		Me._CheckArrays_4.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_4.Name = "_CheckArrays_4"
		Me._CheckArrays_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_4.Size = New System.Drawing.Size(159, 21)
		Me._CheckArrays_4.TabIndex = 5
		Me._CheckArrays_4.Text = "Bipole-bipole"
		Me._CheckArrays_4.UseVisualStyleBackColor = False
		'
		'_CheckArrays_5
		'
		Me._CheckArrays_5.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_5, CType(5, Short))
		Me._CheckArrays_5.Location = New System.Drawing.Point(55, 263)
		Me._CheckArrays_5.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_5.Name = "_CheckArrays_5"
		Me._CheckArrays_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_5.Size = New System.Drawing.Size(136, 21)
		Me._CheckArrays_5.TabIndex = 6
		Me._CheckArrays_5.Text = "Gradient"
		Me._CheckArrays_5.UseVisualStyleBackColor = False
		'
		'_CheckArrays_6
		'
		Me._CheckArrays_6.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_6, CType(6, Short))
		Me._CheckArrays_6.Location = New System.Drawing.Point(55, 305)
		Me._CheckArrays_6.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_6.Name = "_CheckArrays_6"
		Me._CheckArrays_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_6.Size = New System.Drawing.Size(169, 22)
		Me._CheckArrays_6.TabIndex = 7
		Me._CheckArrays_6.Text = "Pole-dipole x2"
		Me._CheckArrays_6.UseVisualStyleBackColor = False
		'
		'_CheckArrays_7
		'
		Me._CheckArrays_7.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_7, CType(7, Short))
		Me._CheckArrays_7.Location = New System.Drawing.Point(55, 348)
		Me._CheckArrays_7.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_7.Name = "_CheckArrays_7"
		Me._CheckArrays_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_7.Size = New System.Drawing.Size(136, 22)
		Me._CheckArrays_7.TabIndex = 8
		Me._CheckArrays_7.Text = "Pole-pole"
		Me._CheckArrays_7.UseVisualStyleBackColor = False
		'
		'_CheckArrays_8
		'
		Me._CheckArrays_8.BackColor = System.Drawing.SystemColors.Control
		Me._CheckArrays_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._CheckArrays_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._CheckArrays_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckArrays.SetIndex(Me._CheckArrays_8, CType(8, Short))
		Me._CheckArrays_8.Location = New System.Drawing.Point(55, 395)
		Me._CheckArrays_8.Margin = New System.Windows.Forms.Padding(2)
		Me._CheckArrays_8.Name = "_CheckArrays_8"
		Me._CheckArrays_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._CheckArrays_8.Size = New System.Drawing.Size(169, 25)
		Me._CheckArrays_8.TabIndex = 9
		Me._CheckArrays_8.Text = "Your Own Array"
		Me._CheckArrays_8.UseVisualStyleBackColor = False
		'
		'TextNlevelWenner
		'
		Me.TextNlevelWenner.AcceptsReturn = True
		Me.TextNlevelWenner.BackColor = System.Drawing.SystemColors.Window
		Me.TextNlevelWenner.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNlevelWenner.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNlevelWenner.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNlevelWenner.Location = New System.Drawing.Point(887, 290)
		Me.TextNlevelWenner.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNlevelWenner.MaxLength = 0
		Me.TextNlevelWenner.Name = "TextNlevelWenner"
		Me.TextNlevelWenner.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNlevelWenner.Size = New System.Drawing.Size(32, 26)
		Me.TextNlevelWenner.TabIndex = 14
		Me.TextNlevelWenner.Text = "0"
		Me.TextNlevelWenner.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextNlevelWenner.Visible = False
		'
		'TextNlevelSchlumberger
		'
		Me.TextNlevelSchlumberger.AcceptsReturn = True
		Me.TextNlevelSchlumberger.BackColor = System.Drawing.SystemColors.Window
		Me.TextNlevelSchlumberger.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNlevelSchlumberger.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNlevelSchlumberger.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNlevelSchlumberger.Location = New System.Drawing.Point(887, 316)
		Me.TextNlevelSchlumberger.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNlevelSchlumberger.MaxLength = 0
		Me.TextNlevelSchlumberger.Name = "TextNlevelSchlumberger"
		Me.TextNlevelSchlumberger.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNlevelSchlumberger.Size = New System.Drawing.Size(32, 26)
		Me.TextNlevelSchlumberger.TabIndex = 15
		Me.TextNlevelSchlumberger.Text = "0"
		Me.TextNlevelSchlumberger.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextNlevelSchlumberger.Visible = False
		'
		'TextNlevelDPDP
		'
		Me.TextNlevelDPDP.AcceptsReturn = True
		Me.TextNlevelDPDP.BackColor = System.Drawing.SystemColors.Window
		Me.TextNlevelDPDP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNlevelDPDP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNlevelDPDP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNlevelDPDP.Location = New System.Drawing.Point(887, 344)
		Me.TextNlevelDPDP.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNlevelDPDP.MaxLength = 0
		Me.TextNlevelDPDP.Name = "TextNlevelDPDP"
		Me.TextNlevelDPDP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNlevelDPDP.Size = New System.Drawing.Size(32, 26)
		Me.TextNlevelDPDP.TabIndex = 16
		Me.TextNlevelDPDP.Text = "0"
		Me.TextNlevelDPDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextNlevelDPDP.Visible = False
		'
		'TextNlevelBPBP
		'
		Me.TextNlevelBPBP.AcceptsReturn = True
		Me.TextNlevelBPBP.BackColor = System.Drawing.SystemColors.Window
		Me.TextNlevelBPBP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNlevelBPBP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNlevelBPBP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNlevelBPBP.Location = New System.Drawing.Point(887, 369)
		Me.TextNlevelBPBP.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNlevelBPBP.MaxLength = 0
		Me.TextNlevelBPBP.Name = "TextNlevelBPBP"
		Me.TextNlevelBPBP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNlevelBPBP.Size = New System.Drawing.Size(32, 26)
		Me.TextNlevelBPBP.TabIndex = 17
		Me.TextNlevelBPBP.Text = "0"
		Me.TextNlevelBPBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextNlevelBPBP.Visible = False
		'
		'TextNlevelGradient
		'
		Me.TextNlevelGradient.AcceptsReturn = True
		Me.TextNlevelGradient.BackColor = System.Drawing.SystemColors.Window
		Me.TextNlevelGradient.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNlevelGradient.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNlevelGradient.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNlevelGradient.Location = New System.Drawing.Point(887, 395)
		Me.TextNlevelGradient.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNlevelGradient.MaxLength = 0
		Me.TextNlevelGradient.Name = "TextNlevelGradient"
		Me.TextNlevelGradient.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNlevelGradient.Size = New System.Drawing.Size(32, 26)
		Me.TextNlevelGradient.TabIndex = 18
		Me.TextNlevelGradient.Text = "0"
		Me.TextNlevelGradient.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextNlevelGradient.Visible = False
		'
		'TextNlevelBPP
		'
		Me.TextNlevelBPP.AcceptsReturn = True
		Me.TextNlevelBPP.BackColor = System.Drawing.SystemColors.Window
		Me.TextNlevelBPP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNlevelBPP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNlevelBPP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNlevelBPP.Location = New System.Drawing.Point(887, 422)
		Me.TextNlevelBPP.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNlevelBPP.MaxLength = 0
		Me.TextNlevelBPP.Name = "TextNlevelBPP"
		Me.TextNlevelBPP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNlevelBPP.Size = New System.Drawing.Size(32, 26)
		Me.TextNlevelBPP.TabIndex = 19
		Me.TextNlevelBPP.Text = "0"
		Me.TextNlevelBPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextNlevelBPP.Visible = False
		'
		'TextNlevelPP
		'
		Me.TextNlevelPP.AcceptsReturn = True
		Me.TextNlevelPP.BackColor = System.Drawing.SystemColors.Window
		Me.TextNlevelPP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextNlevelPP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextNlevelPP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNlevelPP.Location = New System.Drawing.Point(887, 448)
		Me.TextNlevelPP.Margin = New System.Windows.Forms.Padding(2)
		Me.TextNlevelPP.MaxLength = 0
		Me.TextNlevelPP.Name = "TextNlevelPP"
		Me.TextNlevelPP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextNlevelPP.Size = New System.Drawing.Size(32, 26)
		Me.TextNlevelPP.TabIndex = 20
		Me.TextNlevelPP.Text = "0"
		Me.TextNlevelPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextNlevelPP.Visible = False
		'
		'_TextTotalPoints_0
		'
		Me._TextTotalPoints_0.AcceptsReturn = True
		Me._TextTotalPoints_0.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_0, CType(0, Short))
		Me._TextTotalPoints_0.Location = New System.Drawing.Point(228, 40)
		Me._TextTotalPoints_0.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_0.MaxLength = 0
		Me._TextTotalPoints_0.Name = "_TextTotalPoints_0"
		Me._TextTotalPoints_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_0.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_0.TabIndex = 21
		Me._TextTotalPoints_0.Text = "0"
		Me._TextTotalPoints_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TextTotalPoints_1
		'
		Me._TextTotalPoints_1.AcceptsReturn = True
		Me._TextTotalPoints_1.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_1, CType(1, Short))
		Me._TextTotalPoints_1.Location = New System.Drawing.Point(228, 89)
		Me._TextTotalPoints_1.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_1.MaxLength = 0
		Me._TextTotalPoints_1.Name = "_TextTotalPoints_1"
		Me._TextTotalPoints_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_1.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_1.TabIndex = 22
		Me._TextTotalPoints_1.Text = "0"
		Me._TextTotalPoints_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TextTotalPoints_2
		'
		Me._TextTotalPoints_2.AcceptsReturn = True
		Me._TextTotalPoints_2.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_2, CType(2, Short))
		Me._TextTotalPoints_2.Location = New System.Drawing.Point(228, 131)
		Me._TextTotalPoints_2.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_2.MaxLength = 0
		Me._TextTotalPoints_2.Name = "_TextTotalPoints_2"
		Me._TextTotalPoints_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_2.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_2.TabIndex = 23
		Me._TextTotalPoints_2.Text = "0"
		Me._TextTotalPoints_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TextTotalPoints_3
		'
		Me._TextTotalPoints_3.AcceptsReturn = True
		Me._TextTotalPoints_3.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_3, CType(3, Short))
		Me._TextTotalPoints_3.Location = New System.Drawing.Point(228, 173)
		Me._TextTotalPoints_3.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_3.MaxLength = 0
		Me._TextTotalPoints_3.Name = "_TextTotalPoints_3"
		Me._TextTotalPoints_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_3.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_3.TabIndex = 24
		Me._TextTotalPoints_3.Text = "0"
		Me._TextTotalPoints_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TextTotalPoints_4
		'
		Me._TextTotalPoints_4.AcceptsReturn = True
		Me._TextTotalPoints_4.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_4, CType(4, Short))
		Me._TextTotalPoints_4.Location = New System.Drawing.Point(228, 215)
		Me._TextTotalPoints_4.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_4.MaxLength = 0
		Me._TextTotalPoints_4.Name = "_TextTotalPoints_4"
		Me._TextTotalPoints_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_4.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_4.TabIndex = 25
		Me._TextTotalPoints_4.Text = "0"
		Me._TextTotalPoints_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TextTotalPoints_5
		'
		Me._TextTotalPoints_5.AcceptsReturn = True
		Me._TextTotalPoints_5.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_5, CType(5, Short))
		Me._TextTotalPoints_5.Location = New System.Drawing.Point(228, 257)
		Me._TextTotalPoints_5.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_5.MaxLength = 0
		Me._TextTotalPoints_5.Name = "_TextTotalPoints_5"
		Me._TextTotalPoints_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_5.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_5.TabIndex = 26
		Me._TextTotalPoints_5.Text = "0"
		Me._TextTotalPoints_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TextTotalPoints_6
		'
		Me._TextTotalPoints_6.AcceptsReturn = True
		Me._TextTotalPoints_6.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_6, CType(6, Short))
		Me._TextTotalPoints_6.Location = New System.Drawing.Point(228, 299)
		Me._TextTotalPoints_6.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_6.MaxLength = 0
		Me._TextTotalPoints_6.Name = "_TextTotalPoints_6"
		Me._TextTotalPoints_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_6.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_6.TabIndex = 27
		Me._TextTotalPoints_6.Text = "0"
		Me._TextTotalPoints_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TextTotalPoints_7
		'
		Me._TextTotalPoints_7.AcceptsReturn = True
		Me._TextTotalPoints_7.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_7, CType(7, Short))
		Me._TextTotalPoints_7.Location = New System.Drawing.Point(228, 341)
		Me._TextTotalPoints_7.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_7.MaxLength = 0
		Me._TextTotalPoints_7.Name = "_TextTotalPoints_7"
		Me._TextTotalPoints_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_7.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_7.TabIndex = 28
		Me._TextTotalPoints_7.Text = "0"
		Me._TextTotalPoints_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'_TextTotalPoints_8
		'
		Me._TextTotalPoints_8.AcceptsReturn = True
		Me._TextTotalPoints_8.BackColor = System.Drawing.SystemColors.Window
		Me._TextTotalPoints_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._TextTotalPoints_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._TextTotalPoints_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTotalPoints.SetIndex(Me._TextTotalPoints_8, CType(8, Short))
		Me._TextTotalPoints_8.Location = New System.Drawing.Point(228, 394)
		Me._TextTotalPoints_8.Margin = New System.Windows.Forms.Padding(2)
		Me._TextTotalPoints_8.MaxLength = 0
		Me._TextTotalPoints_8.Name = "_TextTotalPoints_8"
		Me._TextTotalPoints_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._TextTotalPoints_8.Size = New System.Drawing.Size(66, 26)
		Me._TextTotalPoints_8.TabIndex = 29
		Me._TextTotalPoints_8.Text = "0"
		Me._TextTotalPoints_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'CommandQuit
		'
		Me.CommandQuit.BackColor = System.Drawing.SystemColors.GradientActiveCaption
		Me.CommandQuit.Cursor = System.Windows.Forms.Cursors.Default
		Me.CommandQuit.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CommandQuit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CommandQuit.Location = New System.Drawing.Point(535, 435)
		Me.CommandQuit.Margin = New System.Windows.Forms.Padding(2)
		Me.CommandQuit.Name = "CommandQuit"
		Me.CommandQuit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommandQuit.Size = New System.Drawing.Size(247, 57)
		Me.CommandQuit.TabIndex = 54
		Me.CommandQuit.Text = "SAVE and QUIT"
		Me.CommandQuit.UseVisualStyleBackColor = False
		'
		'TextFileNameMyOwn
		'
		Me.TextFileNameMyOwn.AcceptsReturn = True
		Me.TextFileNameMyOwn.BackColor = System.Drawing.SystemColors.Window
		Me.TextFileNameMyOwn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextFileNameMyOwn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextFileNameMyOwn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextFileNameMyOwn.Location = New System.Drawing.Point(290, 517)
		Me.TextFileNameMyOwn.Margin = New System.Windows.Forms.Padding(2)
		Me.TextFileNameMyOwn.MaxLength = 0
		Me.TextFileNameMyOwn.Name = "TextFileNameMyOwn"
		Me.TextFileNameMyOwn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextFileNameMyOwn.Size = New System.Drawing.Size(647, 22)
		Me.TextFileNameMyOwn.TabIndex = 77
		'
		'Text5
		'
		Me.Text5.AcceptsReturn = True
		Me.Text5.BackColor = System.Drawing.SystemColors.Window
		Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text5.Location = New System.Drawing.Point(865, 429)
		Me.Text5.Margin = New System.Windows.Forms.Padding(2)
		Me.Text5.MaxLength = 0
		Me.Text5.Name = "Text5"
		Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text5.Size = New System.Drawing.Size(32, 26)
		Me.Text5.TabIndex = 78
		Me.Text5.Text = "0"
		Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Text5.Visible = False
		'
		'ComReCalculate
		'
		Me.ComReCalculate.BackColor = System.Drawing.SystemColors.Control
		Me.ComReCalculate.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComReCalculate.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComReCalculate.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ComReCalculate.Location = New System.Drawing.Point(610, 474)
		Me.ComReCalculate.Margin = New System.Windows.Forms.Padding(2)
		Me.ComReCalculate.Name = "ComReCalculate"
		Me.ComReCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComReCalculate.Size = New System.Drawing.Size(89, 23)
		Me.ComReCalculate.TabIndex = 82
		Me.ComReCalculate.Text = "ReCalculate"
		Me.ComReCalculate.UseVisualStyleBackColor = False
		Me.ComReCalculate.Visible = False
		'
		'FrameTypeZZ
		'
		Me.FrameTypeZZ.BackColor = System.Drawing.SystemColors.ButtonHighlight
		Me.FrameTypeZZ.Controls.Add(Me.Label51)
		Me.FrameTypeZZ.Controls.Add(Me.Label50)
		Me.FrameTypeZZ.Controls.Add(Me.RadioButtonCrosshole2)
		Me.FrameTypeZZ.Controls.Add(Me.RadioButtonCrosshole1)
		Me.FrameTypeZZ.Controls.Add(Me.OptSurface)
		Me.FrameTypeZZ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FrameTypeZZ.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FrameTypeZZ.Location = New System.Drawing.Point(480, 25)
		Me.FrameTypeZZ.Margin = New System.Windows.Forms.Padding(2)
		Me.FrameTypeZZ.Name = "FrameTypeZZ"
		Me.FrameTypeZZ.Padding = New System.Windows.Forms.Padding(0)
		Me.FrameTypeZZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FrameTypeZZ.Size = New System.Drawing.Size(439, 166)
		Me.FrameTypeZZ.TabIndex = 83
		Me.FrameTypeZZ.TabStop = False
		Me.FrameTypeZZ.Text = "ALNOVIK Survey Type"
		'
		'Label51
		'
		Me.Label51.AutoSize = True
		Me.Label51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label51.Location = New System.Drawing.Point(139, 128)
		Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(255, 19)
		Me.Label51.TabIndex = 104
		Me.Label51.Text = "(U64: 1024 ABs;  U96: 2304 ABs)"
		Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label50
		'
		Me.Label50.AutoSize = True
		Me.Label50.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label50.Location = New System.Drawing.Point(139, 83)
		Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label50.Name = "Label50"
		Me.Label50.Size = New System.Drawing.Size(237, 19)
		Me.Label50.TabIndex = 103
		Me.Label50.Text = "(U64: 256 ABs;  U96: 576 ABs)"
		Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'OptSurface
		'
		Me.OptSurface.BackColor = System.Drawing.SystemColors.Control
		Me.OptSurface.Checked = True
		Me.OptSurface.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptSurface.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptSurface.Location = New System.Drawing.Point(13, 38)
		Me.OptSurface.Margin = New System.Windows.Forms.Padding(2)
		Me.OptSurface.Name = "OptSurface"
		Me.OptSurface.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptSurface.Size = New System.Drawing.Size(123, 24)
		Me.OptSurface.TabIndex = 84
		Me.OptSurface.TabStop = True
		Me.OptSurface.Text = "Surface "
		Me.OptSurface.UseVisualStyleBackColor = False
		'
		'__SSTab1_4_TabPage1
		'
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.Label48)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.Label47)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.NumericUpDownZZL)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.Label16)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.Text_NAB_ZZsurface)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.Text_NABMN_ZZsurface)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.Label20)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.ButZZSurfaceBack)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.PictArrayGraphZZ)
		Me.__SSTab1_4_TabPage1.Controls.Add(Me.Label8)
		Me.__SSTab1_4_TabPage1.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage1.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage1.Name = "__SSTab1_4_TabPage1"
		Me.__SSTab1_4_TabPage1.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage1.TabIndex = 1
		Me.__SSTab1_4_TabPage1.Text = " ALNOVIK-Surface "
		'
		'Label48
		'
		Me.Label48.AutoSize = True
		Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label48.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label48.Location = New System.Drawing.Point(19, 79)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(846, 24)
		Me.Label48.TabIndex = 80
		Me.Label48.Text = "The more detailed and more in-depth information will be collected with bigger K." & _
			"   Refer to www.geo-vendor.example/ZZ_Array.pdf."
		'
		'Label47
		'
		Me.Label47.AutoSize = True
		Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label47.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label47.Location = New System.Drawing.Point(19, 56)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(748, 24)
		Me.Label47.TabIndex = 79
		Me.Label47.Text = "For ALNOVIK Array, only count AB pairs.  For one pair of AB,  all other electrodes are" & _
			" used for V simultaneously. "
		'
		'NumericUpDownZZL
		'
		Me.NumericUpDownZZL.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownZZL.Location = New System.Drawing.Point(72, 15)
		Me.NumericUpDownZZL.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
		Me.NumericUpDownZZL.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.NumericUpDownZZL.Name = "NumericUpDownZZL"
		Me.NumericUpDownZZL.Size = New System.Drawing.Size(62, 32)
		Me.NumericUpDownZZL.TabIndex = 78
		Me.NumericUpDownZZL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownZZL.Value = New Decimal(New Integer() {4, 0, 0, 0})
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.Location = New System.Drawing.Point(599, 22)
		Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(82, 22)
		Me.Label16.TabIndex = 75
		Me.Label16.Text = "Total ABs:"
		'
		'Text_NAB_ZZsurface
		'
		Me.Text_NAB_ZZsurface.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_ZZsurface.Location = New System.Drawing.Point(687, 17)
		Me.Text_NAB_ZZsurface.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_ZZsurface.Name = "Text_NAB_ZZsurface"
		Me.Text_NAB_ZZsurface.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_ZZsurface.TabIndex = 74
		Me.Text_NAB_ZZsurface.Text = "0"
		Me.Text_NAB_ZZsurface.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text_NABMN_ZZsurface
		'
		Me.Text_NABMN_ZZsurface.AcceptsReturn = True
		Me.Text_NABMN_ZZsurface.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_ZZsurface.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_ZZsurface.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_ZZsurface.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text_NABMN_ZZsurface.Location = New System.Drawing.Point(498, 17)
		Me.Text_NABMN_ZZsurface.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_ZZsurface.MaxLength = 0
		Me.Text_NABMN_ZZsurface.Name = "Text_NABMN_ZZsurface"
		Me.Text_NABMN_ZZsurface.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_ZZsurface.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_ZZsurface.TabIndex = 73
		Me.Text_NABMN_ZZsurface.Text = "0"
		Me.Text_NABMN_ZZsurface.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(372, 22)
		Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(123, 19)
		Me.Label20.TabIndex = 72
		Me.Label20.Text = "Total ABMNs:"
		'
		'ButZZSurfaceBack
		'
		Me.ButZZSurfaceBack.Location = New System.Drawing.Point(844, 16)
		Me.ButZZSurfaceBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButZZSurfaceBack.Name = "ButZZSurfaceBack"
		Me.ButZZSurfaceBack.Size = New System.Drawing.Size(66, 31)
		Me.ButZZSurfaceBack.TabIndex = 70
		Me.ButZZSurfaceBack.Text = "Back"
		Me.ButZZSurfaceBack.UseVisualStyleBackColor = True
		'
		'PictArrayGraphZZ
		'
		Me.PictArrayGraphZZ.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraphZZ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraphZZ.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraphZZ.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraphZZ, CType(1, Short))
		Me.PictArrayGraphZZ.Location = New System.Drawing.Point(18, 103)
		Me.PictArrayGraphZZ.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraphZZ.Name = "PictArrayGraphZZ"
		Me.PictArrayGraphZZ.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraphZZ.Size = New System.Drawing.Size(912, 468)
		Me.PictArrayGraphZZ.TabIndex = 30
		Me.PictArrayGraphZZ.TabStop = False
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(35, 21)
		Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(32, 20)
		Me.Label8.TabIndex = 52
		Me.Label8.Text = "K= "
		'
		'__SSTab1_4_TabPage2
		'
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.Label24)
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.NumericUpDownWennerL)
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.ButWennerBack)
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.Label27)
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.Text_NAB_Wenner)
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.Text_NABMN_Wenner)
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.PictArrayGraph_Wenner)
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.Label17)
		Me.__SSTab1_4_TabPage2.Controls.Add(Me.Label9)
		Me.__SSTab1_4_TabPage2.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage2.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage2.Name = "__SSTab1_4_TabPage2"
		Me.__SSTab1_4_TabPage2.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage2.TabIndex = 2
		Me.__SSTab1_4_TabPage2.Text = " Wenner "
		'
		'Label24
		'
		Me.Label24.AutoSize = True
		Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.Location = New System.Drawing.Point(17, 59)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(742, 24)
		Me.Label24.TabIndex = 66
		Me.Label24.Text = "A   (n*a)   M   (n*a)   N   (n*a)   B ,   a is electrode spacing, n=1 to K.  This " & _
			"is a special case of Schlumberger."
		'
		'ButWennerBack
		'
		Me.ButWennerBack.Location = New System.Drawing.Point(845, 12)
		Me.ButWennerBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButWennerBack.Name = "ButWennerBack"
		Me.ButWennerBack.Size = New System.Drawing.Size(66, 31)
		Me.ButWennerBack.TabIndex = 64
		Me.ButWennerBack.Text = "Back"
		Me.ButWennerBack.UseVisualStyleBackColor = True
		'
		'Label27
		'
		Me.Label27.AutoSize = True
		Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.Location = New System.Drawing.Point(599, 18)
		Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(82, 22)
		Me.Label27.TabIndex = 63
		Me.Label27.Text = "Total ABs:"
		'
		'Text_NAB_Wenner
		'
		Me.Text_NAB_Wenner.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_Wenner.ImeMode = System.Windows.Forms.ImeMode.NoControl
		Me.Text_NAB_Wenner.Location = New System.Drawing.Point(689, 13)
		Me.Text_NAB_Wenner.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_Wenner.Name = "Text_NAB_Wenner"
		Me.Text_NAB_Wenner.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_Wenner.TabIndex = 62
		Me.Text_NAB_Wenner.Text = "0"
		Me.Text_NAB_Wenner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Text_NAB_Wenner.WordWrap = False
		'
		'Text_NABMN_Wenner
		'
		Me.Text_NABMN_Wenner.AcceptsReturn = True
		Me.Text_NABMN_Wenner.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_Wenner.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_Wenner.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_Wenner.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNDP.SetIndex(Me.Text_NABMN_Wenner, CType(2, Short))
		Me.Text_NABMN_Wenner.Location = New System.Drawing.Point(498, 13)
		Me.Text_NABMN_Wenner.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_Wenner.MaxLength = 0
		Me.Text_NABMN_Wenner.Name = "Text_NABMN_Wenner"
		Me.Text_NABMN_Wenner.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_Wenner.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_Wenner.TabIndex = 59
		Me.Text_NABMN_Wenner.Text = "0"
		Me.Text_NABMN_Wenner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'PictArrayGraph_Wenner
		'
		Me.PictArrayGraph_Wenner.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraph_Wenner.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraph_Wenner.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraph_Wenner.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraph_Wenner, CType(2, Short))
		Me.PictArrayGraph_Wenner.Location = New System.Drawing.Point(17, 94)
		Me.PictArrayGraph_Wenner.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraph_Wenner.Name = "PictArrayGraph_Wenner"
		Me.PictArrayGraph_Wenner.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraph_Wenner.Size = New System.Drawing.Size(912, 479)
		Me.PictArrayGraph_Wenner.TabIndex = 12
		Me.PictArrayGraph_Wenner.TabStop = False
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label17.Location = New System.Drawing.Point(377, 18)
		Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(117, 19)
		Me.Label17.TabIndex = 58
		Me.Label17.Text = "Total ABMNs:"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(36, 17)
		Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(32, 20)
		Me.Label9.TabIndex = 38
		Me.Label9.Text = "K="
		'
		'__SSTab1_4_TabPage3
		'
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.Label41)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.NumericUpDownSchlumbN)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.NumericUpDownSchlumbM)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.ButHelpSchlumberger)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.Label23)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.ButSchlumbergerBack)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.Text_NAB_Schlumberger)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.Label34)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.Label28)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.Text_NABMN_Schlumberger)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.PictArrayGraph_Schlumberger)
		Me.__SSTab1_4_TabPage3.Controls.Add(Me.Label10)
		Me.__SSTab1_4_TabPage3.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage3.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage3.Name = "__SSTab1_4_TabPage3"
		Me.__SSTab1_4_TabPage3.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage3.TabIndex = 3
		Me.__SSTab1_4_TabPage3.Text = " Schlumberger "
		'
		'Label41
		'
		Me.Label41.AutoSize = True
		Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label41.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.Location = New System.Drawing.Point(18, 60)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(605, 24)
		Me.Label41.TabIndex = 75
		Me.Label41.Text = "A    (i*n*a)    M    (n*a)      N     (i*n*a)      B   ,    a is electrode spac" & _
			"ing, i=1 to K,  n=1 to L ."
		'
		'NumericUpDownSchlumbN
		'
		Me.NumericUpDownSchlumbN.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownSchlumbN.Location = New System.Drawing.Point(225, 14)
		Me.NumericUpDownSchlumbN.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
		Me.NumericUpDownSchlumbN.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDownSchlumbN.Name = "NumericUpDownSchlumbN"
		Me.NumericUpDownSchlumbN.Size = New System.Drawing.Size(55, 32)
		Me.NumericUpDownSchlumbN.TabIndex = 74
		Me.NumericUpDownSchlumbN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownSchlumbN.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'NumericUpDownSchlumbM
		'
		Me.NumericUpDownSchlumbM.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownSchlumbM.Location = New System.Drawing.Point(64, 14)
		Me.NumericUpDownSchlumbM.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
		Me.NumericUpDownSchlumbM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDownSchlumbM.Name = "NumericUpDownSchlumbM"
		Me.NumericUpDownSchlumbM.Size = New System.Drawing.Size(64, 32)
		Me.NumericUpDownSchlumbM.TabIndex = 73
		Me.NumericUpDownSchlumbM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownSchlumbM.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'ButHelpSchlumberger
		'
		Me.ButHelpSchlumberger.Location = New System.Drawing.Point(878, 15)
		Me.ButHelpSchlumberger.Name = "ButHelpSchlumberger"
		Me.ButHelpSchlumberger.Size = New System.Drawing.Size(66, 31)
		Me.ButHelpSchlumberger.TabIndex = 72
		Me.ButHelpSchlumberger.Text = "Help"
		Me.ButHelpSchlumberger.UseVisualStyleBackColor = True
		Me.ButHelpSchlumberger.Visible = False
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.SystemColors.Control
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label23.Location = New System.Drawing.Point(196, 20)
		Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(34, 20)
		Me.Label23.TabIndex = 68
		Me.Label23.Text = "L="
		'
		'ButSchlumbergerBack
		'
		Me.ButSchlumbergerBack.Location = New System.Drawing.Point(847, 15)
		Me.ButSchlumbergerBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButSchlumbergerBack.Name = "ButSchlumbergerBack"
		Me.ButSchlumbergerBack.Size = New System.Drawing.Size(66, 31)
		Me.ButSchlumbergerBack.TabIndex = 67
		Me.ButSchlumbergerBack.Text = "Back"
		Me.ButSchlumbergerBack.UseVisualStyleBackColor = True
		'
		'Text_NAB_Schlumberger
		'
		Me.Text_NAB_Schlumberger.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_Schlumberger.Location = New System.Drawing.Point(689, 16)
		Me.Text_NAB_Schlumberger.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_Schlumberger.Name = "Text_NAB_Schlumberger"
		Me.Text_NAB_Schlumberger.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_Schlumberger.TabIndex = 66
		Me.Text_NAB_Schlumberger.Text = "0"
		Me.Text_NAB_Schlumberger.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label34
		'
		Me.Label34.AutoSize = True
		Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.Location = New System.Drawing.Point(599, 21)
		Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(82, 22)
		Me.Label34.TabIndex = 65
		Me.Label34.Text = "Total ABs:"
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.SystemColors.Control
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(375, 21)
		Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(120, 19)
		Me.Label28.TabIndex = 64
		Me.Label28.Text = "Total ABMNs:"
		'
		'Text_NABMN_Schlumberger
		'
		Me.Text_NABMN_Schlumberger.AcceptsReturn = True
		Me.Text_NABMN_Schlumberger.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_Schlumberger.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_Schlumberger.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_Schlumberger.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNDP.SetIndex(Me.Text_NABMN_Schlumberger, CType(3, Short))
		Me.Text_NABMN_Schlumberger.Location = New System.Drawing.Point(499, 16)
		Me.Text_NABMN_Schlumberger.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_Schlumberger.MaxLength = 0
		Me.Text_NABMN_Schlumberger.Name = "Text_NABMN_Schlumberger"
		Me.Text_NABMN_Schlumberger.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_Schlumberger.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_Schlumberger.TabIndex = 61
		Me.Text_NABMN_Schlumberger.Text = "0"
		Me.Text_NABMN_Schlumberger.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'PictArrayGraph_Schlumberger
		'
		Me.PictArrayGraph_Schlumberger.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraph_Schlumberger.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraph_Schlumberger.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraph_Schlumberger.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraph_Schlumberger, CType(3, Short))
		Me.PictArrayGraph_Schlumberger.Location = New System.Drawing.Point(17, 94)
		Me.PictArrayGraph_Schlumberger.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraph_Schlumberger.Name = "PictArrayGraph_Schlumberger"
		Me.PictArrayGraph_Schlumberger.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraph_Schlumberger.Size = New System.Drawing.Size(912, 479)
		Me.PictArrayGraph_Schlumberger.TabIndex = 31
		Me.PictArrayGraph_Schlumberger.TabStop = False
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(35, 20)
		Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(34, 20)
		Me.Label10.TabIndex = 40
		Me.Label10.Text = "K="
		'
		'__SSTab1_4_TabPage4
		'
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.NumericUpDownDPDPL)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.Label19)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.Label42)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.NumericUpDownDPDP)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.ButDPDPBack)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.Text_NAB_DPDP)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.Label35)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.Label18)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.Label11)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.PictArrayGraph_DPDP)
		Me.__SSTab1_4_TabPage4.Controls.Add(Me.Text_NABMN_DPDP)
		Me.__SSTab1_4_TabPage4.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage4.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage4.Name = "__SSTab1_4_TabPage4"
		Me.__SSTab1_4_TabPage4.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage4.TabIndex = 4
		Me.__SSTab1_4_TabPage4.Text = " DP-DP "
		'
		'NumericUpDownDPDPL
		'
		Me.NumericUpDownDPDPL.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownDPDPL.Location = New System.Drawing.Point(68, 14)
		Me.NumericUpDownDPDPL.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.NumericUpDownDPDPL.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.NumericUpDownDPDPL.Name = "NumericUpDownDPDPL"
		Me.NumericUpDownDPDPL.Size = New System.Drawing.Size(58, 32)
		Me.NumericUpDownDPDPL.TabIndex = 73
		Me.NumericUpDownDPDPL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownDPDPL.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.SystemColors.Control
		Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label19.Location = New System.Drawing.Point(197, 20)
		Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label19.Size = New System.Drawing.Size(33, 20)
		Me.Label19.TabIndex = 72
		Me.Label19.Text = "L="
		'
		'Label42
		'
		Me.Label42.AutoSize = True
		Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label42.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label42.Location = New System.Drawing.Point(18, 59)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(578, 24)
		Me.Label42.TabIndex = 71
		Me.Label42.Text = "A    (i*a)    B    (n*i*a)      M    (i*a)      N   ,    a is electrode spacing," &
			" i=1 to K,  n=1 to L."
		'
		'NumericUpDownDPDP
		'
		Me.NumericUpDownDPDP.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownDPDP.Location = New System.Drawing.Point(235, 14)
		Me.NumericUpDownDPDP.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
		Me.NumericUpDownDPDP.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDownDPDP.Name = "NumericUpDownDPDP"
		Me.NumericUpDownDPDP.Size = New System.Drawing.Size(58, 32)
		Me.NumericUpDownDPDP.TabIndex = 70
		Me.NumericUpDownDPDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownDPDP.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'ButDPDPBack
		'
		Me.ButDPDPBack.Location = New System.Drawing.Point(846, 15)
		Me.ButDPDPBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButDPDPBack.Name = "ButDPDPBack"
		Me.ButDPDPBack.Size = New System.Drawing.Size(66, 31)
		Me.ButDPDPBack.TabIndex = 69
		Me.ButDPDPBack.Text = "Back"
		Me.ButDPDPBack.UseVisualStyleBackColor = True
		'
		'Text_NAB_DPDP
		'
		Me.Text_NAB_DPDP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_DPDP.Location = New System.Drawing.Point(688, 16)
		Me.Text_NAB_DPDP.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_DPDP.Name = "Text_NAB_DPDP"
		Me.Text_NAB_DPDP.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_DPDP.TabIndex = 68
		Me.Text_NAB_DPDP.Text = "0"
		Me.Text_NAB_DPDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label35
		'
		Me.Label35.AutoSize = True
		Me.Label35.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.Location = New System.Drawing.Point(598, 21)
		Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(82, 22)
		Me.Label35.TabIndex = 67
		Me.Label35.Text = "Total ABs:"
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.SystemColors.Control
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label18.Location = New System.Drawing.Point(380, 21)
		Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(115, 19)
		Me.Label18.TabIndex = 66
		Me.Label18.Text = "Total ABMNs:"
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(39, 20)
		Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(33, 20)
		Me.Label11.TabIndex = 42
		Me.Label11.Text = "K="
		'
		'PictArrayGraph_DPDP
		'
		Me.PictArrayGraph_DPDP.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraph_DPDP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraph_DPDP.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraph_DPDP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraph_DPDP, CType(4, Short))
		Me.PictArrayGraph_DPDP.Location = New System.Drawing.Point(17, 93)
		Me.PictArrayGraph_DPDP.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraph_DPDP.Name = "PictArrayGraph_DPDP"
		Me.PictArrayGraph_DPDP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraph_DPDP.Size = New System.Drawing.Size(912, 479)
		Me.PictArrayGraph_DPDP.TabIndex = 32
		Me.PictArrayGraph_DPDP.TabStop = False
		'
		'Text_NABMN_DPDP
		'
		Me.Text_NABMN_DPDP.AcceptsReturn = True
		Me.Text_NABMN_DPDP.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_DPDP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_DPDP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_DPDP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNDP.SetIndex(Me.Text_NABMN_DPDP, CType(4, Short))
		Me.Text_NABMN_DPDP.Location = New System.Drawing.Point(498, 16)
		Me.Text_NABMN_DPDP.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_DPDP.MaxLength = 0
		Me.Text_NABMN_DPDP.Name = "Text_NABMN_DPDP"
		Me.Text_NABMN_DPDP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_DPDP.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_DPDP.TabIndex = 63
		Me.Text_NABMN_DPDP.Text = "0"
		Me.Text_NABMN_DPDP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'__SSTab1_4_TabPage5
		'
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.Label43)
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.NumericUpDownBPBP)
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.ButBPBPBack)
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.Text_NAB_BPBP)
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.Label36)
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.Label29)
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.Label12)
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.PictArrayGraph_BPBP)
		Me.__SSTab1_4_TabPage5.Controls.Add(Me.Text_NABMN_BPBP)
		Me.__SSTab1_4_TabPage5.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage5.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage5.Name = "__SSTab1_4_TabPage5"
		Me.__SSTab1_4_TabPage5.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage5.TabIndex = 5
		Me.__SSTab1_4_TabPage5.Text = " BP-BP "
		'
		'Label43
		'
		Me.Label43.AutoSize = True
		Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label43.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.Location = New System.Drawing.Point(16, 56)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(715, 24)
		Me.Label43.TabIndex = 73
		Me.Label43.Text = " A    (i*a)    B    (i*a)     M     (i*a)     N  .     a is electrode spacing, i=" & _
			"1 to K.  This is a special case of DPDP."
		'
		'NumericUpDownBPBP
		'
		Me.NumericUpDownBPBP.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownBPBP.Location = New System.Drawing.Point(73, 14)
		Me.NumericUpDownBPBP.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
		Me.NumericUpDownBPBP.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.NumericUpDownBPBP.Name = "NumericUpDownBPBP"
		Me.NumericUpDownBPBP.Size = New System.Drawing.Size(56, 32)
		Me.NumericUpDownBPBP.TabIndex = 72
		Me.NumericUpDownBPBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownBPBP.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'ButBPBPBack
		'
		Me.ButBPBPBack.Location = New System.Drawing.Point(845, 15)
		Me.ButBPBPBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButBPBPBack.Name = "ButBPBPBack"
		Me.ButBPBPBack.Size = New System.Drawing.Size(66, 31)
		Me.ButBPBPBack.TabIndex = 71
		Me.ButBPBPBack.Text = "Back"
		Me.ButBPBPBack.UseVisualStyleBackColor = True
		'
		'Text_NAB_BPBP
		'
		Me.Text_NAB_BPBP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_BPBP.Location = New System.Drawing.Point(688, 16)
		Me.Text_NAB_BPBP.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_BPBP.Name = "Text_NAB_BPBP"
		Me.Text_NAB_BPBP.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_BPBP.TabIndex = 70
		Me.Text_NAB_BPBP.Text = "0"
		Me.Text_NAB_BPBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label36
		'
		Me.Label36.AutoSize = True
		Me.Label36.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.Location = New System.Drawing.Point(598, 21)
		Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(82, 22)
		Me.Label36.TabIndex = 69
		Me.Label36.Text = "Total ABs:"
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.SystemColors.Control
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(375, 21)
		Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(117, 19)
		Me.Label29.TabIndex = 68
		Me.Label29.Text = "Total ABMNs:"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(35, 20)
		Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(33, 20)
		Me.Label12.TabIndex = 44
		Me.Label12.Text = "K="
		'
		'PictArrayGraph_BPBP
		'
		Me.PictArrayGraph_BPBP.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraph_BPBP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraph_BPBP.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraph_BPBP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraph_BPBP, CType(5, Short))
		Me.PictArrayGraph_BPBP.Location = New System.Drawing.Point(16, 92)
		Me.PictArrayGraph_BPBP.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraph_BPBP.Name = "PictArrayGraph_BPBP"
		Me.PictArrayGraph_BPBP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraph_BPBP.Size = New System.Drawing.Size(912, 479)
		Me.PictArrayGraph_BPBP.TabIndex = 33
		Me.PictArrayGraph_BPBP.TabStop = False
		'
		'Text_NABMN_BPBP
		'
		Me.Text_NABMN_BPBP.AcceptsReturn = True
		Me.Text_NABMN_BPBP.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_BPBP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_BPBP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_BPBP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNDP.SetIndex(Me.Text_NABMN_BPBP, CType(5, Short))
		Me.Text_NABMN_BPBP.Location = New System.Drawing.Point(494, 16)
		Me.Text_NABMN_BPBP.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_BPBP.MaxLength = 0
		Me.Text_NABMN_BPBP.Name = "Text_NABMN_BPBP"
		Me.Text_NABMN_BPBP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_BPBP.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_BPBP.TabIndex = 65
		Me.Text_NABMN_BPBP.Text = "0"
		Me.Text_NABMN_BPBP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'__SSTab1_4_TabPage6
		'
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.Label44)
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.NumericUpDownGradient)
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.ButGradientBack)
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.Text_NAB_Gradient)
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.Label37)
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.Label30)
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.Label13)
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.PictArrayGraph_Gradient)
		Me.__SSTab1_4_TabPage6.Controls.Add(Me.Text_NABMN_Gradient)
		Me.__SSTab1_4_TabPage6.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage6.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage6.Name = "__SSTab1_4_TabPage6"
		Me.__SSTab1_4_TabPage6.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage6.TabIndex = 6
		Me.__SSTab1_4_TabPage6.Text = " Gradient "
		'
		'Label44
		'
		Me.Label44.AutoSize = True
		Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label44.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.Location = New System.Drawing.Point(17, 56)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(582, 24)
		Me.Label44.TabIndex = 75
		Me.Label44.Text = "A     (n*a)    M  (a)   N     (m*a)      B   ,    a is electrode spacing, n>0, " &
			"m>0, n+m=2 to K."
		'
		'NumericUpDownGradient
		'
		Me.NumericUpDownGradient.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownGradient.Location = New System.Drawing.Point(74, 15)
		Me.NumericUpDownGradient.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
		Me.NumericUpDownGradient.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
		Me.NumericUpDownGradient.Name = "NumericUpDownGradient"
		Me.NumericUpDownGradient.Size = New System.Drawing.Size(55, 33)
		Me.NumericUpDownGradient.TabIndex = 74
		Me.NumericUpDownGradient.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownGradient.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'ButGradientBack
		'
		Me.ButGradientBack.Location = New System.Drawing.Point(845, 16)
		Me.ButGradientBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButGradientBack.Name = "ButGradientBack"
		Me.ButGradientBack.Size = New System.Drawing.Size(66, 31)
		Me.ButGradientBack.TabIndex = 73
		Me.ButGradientBack.Text = "Back"
		Me.ButGradientBack.UseVisualStyleBackColor = True
		'
		'Text_NAB_Gradient
		'
		Me.Text_NAB_Gradient.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_Gradient.Location = New System.Drawing.Point(688, 17)
		Me.Text_NAB_Gradient.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_Gradient.Name = "Text_NAB_Gradient"
		Me.Text_NAB_Gradient.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_Gradient.TabIndex = 72
		Me.Text_NAB_Gradient.Text = "0"
		Me.Text_NAB_Gradient.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label37
		'
		Me.Label37.AutoSize = True
		Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.Location = New System.Drawing.Point(599, 22)
		Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(82, 22)
		Me.Label37.TabIndex = 71
		Me.Label37.Text = "Total ABs:"
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.SystemColors.Control
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(379, 22)
		Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(117, 19)
		Me.Label30.TabIndex = 70
		Me.Label30.Text = "Total ABMNs:"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(36, 21)
		Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(33, 20)
		Me.Label13.TabIndex = 46
		Me.Label13.Text = "K="
		'
		'PictArrayGraph_Gradient
		'
		Me.PictArrayGraph_Gradient.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraph_Gradient.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraph_Gradient.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraph_Gradient.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraph_Gradient, CType(6, Short))
		Me.PictArrayGraph_Gradient.Location = New System.Drawing.Point(17, 92)
		Me.PictArrayGraph_Gradient.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraph_Gradient.Name = "PictArrayGraph_Gradient"
		Me.PictArrayGraph_Gradient.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraph_Gradient.Size = New System.Drawing.Size(912, 479)
		Me.PictArrayGraph_Gradient.TabIndex = 34
		Me.PictArrayGraph_Gradient.TabStop = False
		'
		'Text_NABMN_Gradient
		'
		Me.Text_NABMN_Gradient.AcceptsReturn = True
		Me.Text_NABMN_Gradient.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_Gradient.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_Gradient.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_Gradient.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNDP.SetIndex(Me.Text_NABMN_Gradient, CType(6, Short))
		Me.Text_NABMN_Gradient.Location = New System.Drawing.Point(498, 17)
		Me.Text_NABMN_Gradient.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_Gradient.MaxLength = 0
		Me.Text_NABMN_Gradient.Name = "Text_NABMN_Gradient"
		Me.Text_NABMN_Gradient.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_Gradient.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_Gradient.TabIndex = 67
		Me.Text_NABMN_Gradient.Text = "0"
		Me.Text_NABMN_Gradient.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'__SSTab1_4_TabPage7
		'
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.NumericUpDownBPP_LL)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.Label49)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.Label45)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.NumericUpDownBPPL)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.ButBPPBack)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.Text_NAB_BPP)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.Label38)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.Label31)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.Label14)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.PictArrayGraph_DPP)
		Me.__SSTab1_4_TabPage7.Controls.Add(Me.Text_NABMN_BPP)
		Me.__SSTab1_4_TabPage7.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage7.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage7.Name = "__SSTab1_4_TabPage7"
		Me.__SSTab1_4_TabPage7.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage7.TabIndex = 7
		Me.__SSTab1_4_TabPage7.Text = " Pole-dipole "
		'
		'NumericUpDownBPP_LL
		'
		Me.NumericUpDownBPP_LL.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownBPP_LL.Location = New System.Drawing.Point(228, 14)
		Me.NumericUpDownBPP_LL.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
		Me.NumericUpDownBPP_LL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NumericUpDownBPP_LL.Name = "NumericUpDownBPP_LL"
		Me.NumericUpDownBPP_LL.Size = New System.Drawing.Size(60, 33)
		Me.NumericUpDownBPP_LL.TabIndex = 79
		Me.NumericUpDownBPP_LL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownBPP_LL.Value = New Decimal(New Integer() {1, 0, 0, 0})
		'
		'Label49
		'
		Me.Label49.BackColor = System.Drawing.SystemColors.Control
		Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label49.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label49.Location = New System.Drawing.Point(196, 20)
		Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label49.Name = "Label49"
		Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label49.Size = New System.Drawing.Size(38, 20)
		Me.Label49.TabIndex = 78
		Me.Label49.Text = "L="
		'
		'Label45
		'
		Me.Label45.AutoSize = True
		Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label45.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.Location = New System.Drawing.Point(16, 56)
		Me.Label45.Name = "Label45"
		Me.Label45.Size = New System.Drawing.Size(636, 24)
		Me.Label45.TabIndex = 77
		Me.Label45.Text = "A   (nia)   M    (ia)   N    +     M   (ia)   N    (nia)    B,    a is electrod" &
			"e spacing, n=1 to K, i=1 to L."
		'
		'NumericUpDownBPPL
		'
		Me.NumericUpDownBPPL.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownBPPL.Location = New System.Drawing.Point(67, 14)
		Me.NumericUpDownBPPL.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
		Me.NumericUpDownBPPL.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.NumericUpDownBPPL.Name = "NumericUpDownBPPL"
		Me.NumericUpDownBPPL.Size = New System.Drawing.Size(60, 33)
		Me.NumericUpDownBPPL.TabIndex = 76
		Me.NumericUpDownBPPL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownBPPL.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'ButBPPBack
		'
		Me.ButBPPBack.Location = New System.Drawing.Point(848, 15)
		Me.ButBPPBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButBPPBack.Name = "ButBPPBack"
		Me.ButBPPBack.Size = New System.Drawing.Size(66, 31)
		Me.ButBPPBack.TabIndex = 75
		Me.ButBPPBack.Text = "Back"
		Me.ButBPPBack.UseVisualStyleBackColor = True
		'
		'Text_NAB_BPP
		'
		Me.Text_NAB_BPP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_BPP.Location = New System.Drawing.Point(690, 16)
		Me.Text_NAB_BPP.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_BPP.Name = "Text_NAB_BPP"
		Me.Text_NAB_BPP.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_BPP.TabIndex = 74
		Me.Text_NAB_BPP.Text = "0"
		Me.Text_NAB_BPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label38
		'
		Me.Label38.AutoSize = True
		Me.Label38.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.Location = New System.Drawing.Point(600, 21)
		Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(82, 22)
		Me.Label38.TabIndex = 73
		Me.Label38.Text = "Total ABs:"
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.SystemColors.Control
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(377, 21)
		Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(117, 19)
		Me.Label31.TabIndex = 72
		Me.Label31.Text = "Total ABMNs:"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(35, 20)
		Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(38, 20)
		Me.Label14.TabIndex = 48
		Me.Label14.Text = "K="
		'
		'PictArrayGraph_DPP
		'
		Me.PictArrayGraph_DPP.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraph_DPP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraph_DPP.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraph_DPP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraph_DPP, CType(7, Short))
		Me.PictArrayGraph_DPP.Location = New System.Drawing.Point(16, 92)
		Me.PictArrayGraph_DPP.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraph_DPP.Name = "PictArrayGraph_DPP"
		Me.PictArrayGraph_DPP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraph_DPP.Size = New System.Drawing.Size(912, 479)
		Me.PictArrayGraph_DPP.TabIndex = 35
		Me.PictArrayGraph_DPP.TabStop = False
		'
		'Text_NABMN_BPP
		'
		Me.Text_NABMN_BPP.AcceptsReturn = True
		Me.Text_NABMN_BPP.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_BPP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_BPP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_BPP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNDP.SetIndex(Me.Text_NABMN_BPP, CType(7, Short))
		Me.Text_NABMN_BPP.Location = New System.Drawing.Point(497, 16)
		Me.Text_NABMN_BPP.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_BPP.MaxLength = 0
		Me.Text_NABMN_BPP.Name = "Text_NABMN_BPP"
		Me.Text_NABMN_BPP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_BPP.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_BPP.TabIndex = 69
		Me.Text_NABMN_BPP.Text = "0"
		Me.Text_NABMN_BPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'__SSTab1_4_TabPage8
		'
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.Label46)
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.NumericUpDownPLPL)
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.ButPPBack)
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.Text_NAB_PP)
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.Label39)
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.Label32)
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.Label15)
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.PictArrayGraph_PP)
		Me.__SSTab1_4_TabPage8.Controls.Add(Me.Text_NABMN_PP)
		Me.__SSTab1_4_TabPage8.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage8.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage8.Name = "__SSTab1_4_TabPage8"
		Me.__SSTab1_4_TabPage8.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage8.TabIndex = 8
		Me.__SSTab1_4_TabPage8.Text = " Pole-pole "
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label46.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.Location = New System.Drawing.Point(17, 55)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(568, 24)
		Me.Label46.TabIndex = 79
		Me.Label46.Text = "A    (na)    M   ,    a is electrode spacing, n=1 to K.  B and N are infinite " &
			"electrodes."
		'
		'NumericUpDownPLPL
		'
		Me.NumericUpDownPLPL.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NumericUpDownPLPL.Location = New System.Drawing.Point(74, 11)
		Me.NumericUpDownPLPL.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
		Me.NumericUpDownPLPL.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
		Me.NumericUpDownPLPL.Name = "NumericUpDownPLPL"
		Me.NumericUpDownPLPL.Size = New System.Drawing.Size(61, 33)
		Me.NumericUpDownPLPL.TabIndex = 78
		Me.NumericUpDownPLPL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.NumericUpDownPLPL.Value = New Decimal(New Integer() {8, 0, 0, 0})
		'
		'ButPPBack
		'
		Me.ButPPBack.Location = New System.Drawing.Point(845, 12)
		Me.ButPPBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButPPBack.Name = "ButPPBack"
		Me.ButPPBack.Size = New System.Drawing.Size(66, 31)
		Me.ButPPBack.TabIndex = 77
		Me.ButPPBack.Text = "Back"
		Me.ButPPBack.UseVisualStyleBackColor = True
		'
		'Text_NAB_PP
		'
		Me.Text_NAB_PP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_PP.Location = New System.Drawing.Point(689, 13)
		Me.Text_NAB_PP.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_PP.Name = "Text_NAB_PP"
		Me.Text_NAB_PP.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_PP.TabIndex = 76
		Me.Text_NAB_PP.Text = "0"
		Me.Text_NAB_PP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label39
		'
		Me.Label39.AutoSize = True
		Me.Label39.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.Location = New System.Drawing.Point(600, 18)
		Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(82, 22)
		Me.Label39.TabIndex = 75
		Me.Label39.Text = "Total ABs:"
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.SystemColors.Control
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(379, 18)
		Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(112, 19)
		Me.Label32.TabIndex = 74
		Me.Label32.Text = "Total ABMNs:"
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(35, 17)
		Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(34, 20)
		Me.Label15.TabIndex = 50
		Me.Label15.Text = "K="
		'
		'PictArrayGraph_PP
		'
		Me.PictArrayGraph_PP.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraph_PP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraph_PP.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraph_PP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraph_PP, CType(8, Short))
		Me.PictArrayGraph_PP.Location = New System.Drawing.Point(17, 91)
		Me.PictArrayGraph_PP.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraph_PP.Name = "PictArrayGraph_PP"
		Me.PictArrayGraph_PP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraph_PP.Size = New System.Drawing.Size(912, 479)
		Me.PictArrayGraph_PP.TabIndex = 36
		Me.PictArrayGraph_PP.TabStop = False
		'
		'Text_NABMN_PP
		'
		Me.Text_NABMN_PP.AcceptsReturn = True
		Me.Text_NABMN_PP.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_PP.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_PP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_PP.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNDP.SetIndex(Me.Text_NABMN_PP, CType(8, Short))
		Me.Text_NABMN_PP.Location = New System.Drawing.Point(497, 13)
		Me.Text_NABMN_PP.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_PP.MaxLength = 0
		Me.Text_NABMN_PP.Name = "Text_NABMN_PP"
		Me.Text_NABMN_PP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_PP.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_PP.TabIndex = 71
		Me.Text_NABMN_PP.Text = "0"
		Me.Text_NABMN_PP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'__SSTab1_4_TabPage9
		'
		Me.__SSTab1_4_TabPage9.Controls.Add(Me.ButOwnBack)
		Me.__SSTab1_4_TabPage9.Controls.Add(Me.Text_NAB_Own)
		Me.__SSTab1_4_TabPage9.Controls.Add(Me.Label40)
		Me.__SSTab1_4_TabPage9.Controls.Add(Me.Label33)
		Me.__SSTab1_4_TabPage9.Controls.Add(Me.Text_NABMN_Own)
		Me.__SSTab1_4_TabPage9.Controls.Add(Me.PictArrayGraph_Own)
		Me.__SSTab1_4_TabPage9.Location = New System.Drawing.Point(4, 28)
		Me.__SSTab1_4_TabPage9.Margin = New System.Windows.Forms.Padding(2)
		Me.__SSTab1_4_TabPage9.Name = "__SSTab1_4_TabPage9"
		Me.__SSTab1_4_TabPage9.Size = New System.Drawing.Size(950, 590)
		Me.__SSTab1_4_TabPage9.TabIndex = 9
		Me.__SSTab1_4_TabPage9.Text = " Your Own "
		'
		'ButOwnBack
		'
		Me.ButOwnBack.Location = New System.Drawing.Point(847, 12)
		Me.ButOwnBack.Margin = New System.Windows.Forms.Padding(2)
		Me.ButOwnBack.Name = "ButOwnBack"
		Me.ButOwnBack.Size = New System.Drawing.Size(66, 31)
		Me.ButOwnBack.TabIndex = 77
		Me.ButOwnBack.Text = "Back"
		Me.ButOwnBack.UseVisualStyleBackColor = True
		'
		'Text_NAB_Own
		'
		Me.Text_NAB_Own.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NAB_Own.Location = New System.Drawing.Point(687, 13)
		Me.Text_NAB_Own.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NAB_Own.Name = "Text_NAB_Own"
		Me.Text_NAB_Own.Size = New System.Drawing.Size(50, 29)
		Me.Text_NAB_Own.TabIndex = 76
		Me.Text_NAB_Own.Text = "0"
		Me.Text_NAB_Own.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label40
		'
		Me.Label40.AutoSize = True
		Me.Label40.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.Location = New System.Drawing.Point(598, 18)
		Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(82, 22)
		Me.Label40.TabIndex = 75
		Me.Label40.Text = "Total ABs:"
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.SystemColors.Control
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Arial Narrow", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(377, 18)
		Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(117, 19)
		Me.Label33.TabIndex = 74
		Me.Label33.Text = "Total ABMNs:"
		'
		'Text_NABMN_Own
		'
		Me.Text_NABMN_Own.AcceptsReturn = True
		Me.Text_NABMN_Own.BackColor = System.Drawing.SystemColors.Window
		Me.Text_NABMN_Own.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text_NABMN_Own.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text_NABMN_Own.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextNDP.SetIndex(Me.Text_NABMN_Own, CType(9, Short))
		Me.Text_NABMN_Own.Location = New System.Drawing.Point(498, 13)
		Me.Text_NABMN_Own.Margin = New System.Windows.Forms.Padding(2)
		Me.Text_NABMN_Own.MaxLength = 0
		Me.Text_NABMN_Own.Name = "Text_NABMN_Own"
		Me.Text_NABMN_Own.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text_NABMN_Own.Size = New System.Drawing.Size(66, 29)
		Me.Text_NABMN_Own.TabIndex = 73
		Me.Text_NABMN_Own.Text = "0"
		Me.Text_NABMN_Own.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'PictArrayGraph_Own
		'
		Me.PictArrayGraph_Own.BackColor = System.Drawing.SystemColors.Window
		Me.PictArrayGraph_Own.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictArrayGraph_Own.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictArrayGraph_Own.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictArrayGraph.SetIndex(Me.PictArrayGraph_Own, CType(9, Short))
		Me.PictArrayGraph_Own.Location = New System.Drawing.Point(17, 93)
		Me.PictArrayGraph_Own.Margin = New System.Windows.Forms.Padding(2)
		Me.PictArrayGraph_Own.Name = "PictArrayGraph_Own"
		Me.PictArrayGraph_Own.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictArrayGraph_Own.Size = New System.Drawing.Size(912, 479)
		Me.PictArrayGraph_Own.TabIndex = 37
		Me.PictArrayGraph_Own.TabStop = False
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(0, 0)
		Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(115, 33)
		Me.Label5.TabIndex = 79
		Me.Label5.Text = "Exploration Depth(m) you want to reach"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'OpenFileDialog
		'
		Me.OpenFileDialog.FileName = "OpenFileDialog1"
		'
		'FormArrays
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(964, 661)
		Me.Controls.Add(Me.StatusBarArrays)
		Me.Controls.Add(Me.TabArrays)
		Me.Controls.Add(Me.Label5)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(8, 30)
		Me.Margin = New System.Windows.Forms.Padding(2)
		Me.Name = "FormArrays"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Sellect Resistivity/IP Survey Arrays"
		CType(Me.NumericUpDownWennerL, System.ComponentModel.ISupportInitialize).EndInit()
		Me.StatusBarArrays.ResumeLayout(False)
		Me.StatusBarArrays.PerformLayout()
		Me.TabArrays.ResumeLayout(False)
		Me.__SSTab1_4_TabPage0.ResumeLayout(False)
		Me.__SSTab1_4_TabPage0.PerformLayout()
		Me.FrameTypeZZ.ResumeLayout(False)
		Me.FrameTypeZZ.PerformLayout()
		Me.__SSTab1_4_TabPage1.ResumeLayout(False)
		Me.__SSTab1_4_TabPage1.PerformLayout()
		CType(Me.NumericUpDownZZL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictArrayGraphZZ, System.ComponentModel.ISupportInitialize).EndInit()
		Me.__SSTab1_4_TabPage2.ResumeLayout(False)
		Me.__SSTab1_4_TabPage2.PerformLayout()
		CType(Me.PictArrayGraph_Wenner, System.ComponentModel.ISupportInitialize).EndInit()
		Me.__SSTab1_4_TabPage3.ResumeLayout(False)
		Me.__SSTab1_4_TabPage3.PerformLayout()
		CType(Me.NumericUpDownSchlumbN, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDownSchlumbM, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictArrayGraph_Schlumberger, System.ComponentModel.ISupportInitialize).EndInit()
		Me.__SSTab1_4_TabPage4.ResumeLayout(False)
		Me.__SSTab1_4_TabPage4.PerformLayout()
		CType(Me.NumericUpDownDPDPL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDownDPDP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictArrayGraph_DPDP, System.ComponentModel.ISupportInitialize).EndInit()
		Me.__SSTab1_4_TabPage5.ResumeLayout(False)
		Me.__SSTab1_4_TabPage5.PerformLayout()
		CType(Me.NumericUpDownBPBP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictArrayGraph_BPBP, System.ComponentModel.ISupportInitialize).EndInit()
		Me.__SSTab1_4_TabPage6.ResumeLayout(False)
		Me.__SSTab1_4_TabPage6.PerformLayout()
		CType(Me.NumericUpDownGradient, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictArrayGraph_Gradient, System.ComponentModel.ISupportInitialize).EndInit()
		Me.__SSTab1_4_TabPage7.ResumeLayout(False)
		Me.__SSTab1_4_TabPage7.PerformLayout()
		CType(Me.NumericUpDownBPP_LL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.NumericUpDownBPPL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictArrayGraph_DPP, System.ComponentModel.ISupportInitialize).EndInit()
		Me.__SSTab1_4_TabPage8.ResumeLayout(False)
		Me.__SSTab1_4_TabPage8.PerformLayout()
		CType(Me.NumericUpDownPLPL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictArrayGraph_PP, System.ComponentModel.ISupportInitialize).EndInit()
		Me.__SSTab1_4_TabPage9.ResumeLayout(False)
		Me.__SSTab1_4_TabPage9.PerformLayout()
		CType(Me.PictArrayGraph_Own, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CheckArrays, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictArrayGraph, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SSTab1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextNDP, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TextTotalPoints, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
