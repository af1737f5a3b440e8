Partial Class FormArrays
    Inherits System.Windows.Forms.Form

    Public WithEvents __SSTab1_4_TabPage4 As System.Windows.Forms.TabPage
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents PictArrayGraph_BPBP As System.Windows.Forms.PictureBox
    Public WithEvents Text_NABMN_BPBP As System.Windows.Forms.TextBox
    Public WithEvents __SSTab1_4_TabPage5 As System.Windows.Forms.TabPage
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents PictArrayGraph_Gradient As System.Windows.Forms.PictureBox
    Public WithEvents Text_NABMN_Gradient As System.Windows.Forms.TextBox
    Public WithEvents __SSTab1_4_TabPage6 As System.Windows.Forms.TabPage
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents PictArrayGraph_DPP As System.Windows.Forms.PictureBox
    Public WithEvents Text_NABMN_BPP As System.Windows.Forms.TextBox
    Public WithEvents __SSTab1_4_TabPage7 As System.Windows.Forms.TabPage
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents PictArrayGraph_PP As System.Windows.Forms.PictureBox
    Public WithEvents Text_NABMN_PP As System.Windows.Forms.TextBox
    Public WithEvents __SSTab1_4_TabPage8 As System.Windows.Forms.TabPage
    Public WithEvents Text_NABMN_Own As System.Windows.Forms.TextBox
    Public WithEvents PictArrayGraph_Own As System.Windows.Forms.PictureBox
    Public WithEvents __SSTab1_4_TabPage9 As System.Windows.Forms.TabPage
    Public WithEvents TabArrays As System.Windows.Forms.TabControl
    Public WithEvents Label5 As System.Windows.Forms.Label

    Public WithEvents CheckArrays As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents PictArrayGraph As Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray
    Public WithEvents SSTab1 As Microsoft.VisualBasic.Compatibility.VB6.TabControlArray
    Public WithEvents TextNDP As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents TextTotalPoints As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
End Class
