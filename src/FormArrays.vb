' Declares the designer-generated part of a Windows Forms window: a tooltip, numeric spinners,
' text boxes and labels, plus private numeric and Boolean state fields. The attribute marks the
' class as maintained by the Windows Forms Designer. Because the class is Partial, further
' declarations of FormArrays merge with these into one Form-derived class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FormArrays
    Inherits System.Windows.Forms.Form
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declared without WithEvents, so a Handles clause cannot bind to its events through this
    ''' field.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets methods handle this control's events with Handles clauses, and reassigning
    ''' the field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents NumericUpDownPLPL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Text_NAB_Wenner As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownZZL As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownDPDPL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownBPP_LL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBoxREALTotalABs As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    ''' <summary>
    ''' One As clause types every name before it, so all four are Short, limited to -32768 through
    ''' 32767.
    ''' </summary>
    Private c1, p1, c2, p2 As Short
    Private x, z As Single
    ''' <summary>
    ''' Starts as False until code assigns it.
    ''' </summary>
    Private docheck As Boolean
    Private xs, zs, zd, xd As Short
    Private xx, zz, rr As Integer
    Private xmaxx, zmaxx As Integer
    Private nlevel As Short
    'BMDATA - Bitmap layer (when Autoredraw = False)
    'GRAFDATA - Graphic layer

End Class
