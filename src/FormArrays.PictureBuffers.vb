' Partial form class that holds fixed-size off-screen drawing buffers, small per-array Object
' arrays and the WithEvents control fields of the arrays window. Each bitmap is created at field
' initialization and gets a Graphics object made from it with Graphics.FromImage, so anything
' drawn through a graf_ field changes the pixels of the bitmap declared just above it. Field
' initializers run in declaration order before the constructor body calls InitializeComponent, so
' every buffer exists before any control is built. Dispose releases the designer components
' container and then hands off to the base form.
Partial Friend Class FormArrays
    Inherits System.Windows.Forms.Form

    'Picture buffers
    Dim xlong_Arrays As Integer = 900
    ''' <summary>
    ''' The width above (900) and this height (460) are used by every bitmap below, and they must
    ''' stay declared before them, because an Integer field not yet initialized is 0 and New
    ''' Bitmap(0, 0) throws an ArgumentException.
    ''' </summary>
    Dim zlong_Arrays As Integer = 460
    ' Graphic surface ALNOVIK
    Dim bmPictBox_ArrayZZsurface As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    ''' <summary>
    ''' The Graphics is created from the bitmap on the line before, which is why each bitmap is
    ''' declared ahead of its Graphics; drawing through graf_ArrayZZsurface writes directly into
    ''' bmPictBox_ArrayZZsurface.
    ''' </summary>
    Dim graf_ArrayZZsurface As Graphics = Graphics.FromImage(bmPictBox_ArrayZZsurface)
    ' Graphic surface Wenner
    Dim bmPictBox_ArrayWenner As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    Dim graf_ArrayWenner As Graphics = Graphics.FromImage(bmPictBox_ArrayWenner)
    'Graphic surface Schlumberger
    Dim bmPictBox_ArraySchlumberger As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    Dim graf_ArraySchlumberger As Graphics = Graphics.FromImage(bmPictBox_ArraySchlumberger)
    ' Graphic surface DPDP
    Dim bmPictBox_ArrayDPDP As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    Dim graf_ArrayDPDP As Graphics = Graphics.FromImage(bmPictBox_ArrayDPDP)
    'Graphic surface BPBP
    Dim bmPictBox_ArrayBPBP As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    Dim graf_ArrayBPBP As Graphics = Graphics.FromImage(bmPictBox_ArrayBPBP)

    ' Pics Gradient
    Dim bmPictBox_ArrayGradient As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    ''' <summary>
    ''' Each of these surfaces follows the same bitmap-then-Graphics pairing, each 900 by 460
    ''' pixels.
    ''' </summary>
    Dim graf_ArrayGradient As Graphics = Graphics.FromImage(bmPictBox_ArrayGradient)
    ' Pics BPP
    Dim bmPictBox_ArrayBPP As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    Dim graf_ArrayBPP As Graphics = Graphics.FromImage(bmPictBox_ArrayBPP)
    ' Pics PP
    Dim bmPictBox_ArrayPP As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    Dim graf_ArrayPP As Graphics = Graphics.FromImage(bmPictBox_ArrayPP)

    ' Self-surface
    Dim bmPictBox_ArrayOwn As Bitmap = New Bitmap(xlong_Arrays, zlong_Arrays)
    ''' <summary>
    ''' The own-surface buffer has the same 900 by 460 size as the other surfaces.
    ''' </summary>
    Dim graf_ArrayOwn As Graphics = Graphics.FromImage(bmPictBox_ArrayOwn)

    ''' <summary>
    ''' Declared with no As clause, so each field is an Object array; the bound 10 gives 11 slots,
    ''' indices 0 through 10.
    ''' </summary>
    Dim nAB4oneArray(10)
    Dim Ntext_NABMN_array(10)
    Dim Ntext_NAB_array(10)
    Dim NPictBox4oneArray(10)
    Dim NGraph4oneArray(10)
    Dim Nimage4oneArray(10)

    ''' <summary>
    ''' Starts False on each new instance of the form.
    ''' </summary>
    Dim form_loaded As Boolean = False

    ''' <summary>
    ''' By the time InitializeComponent runs, the field initializers above have already created
    ''' every bitmap and Graphics.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, so the components container is
        ' released only then and not during finalization.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form disposal runs in both cases, whatever the value of Disposing.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets Handles clauses on this class attach to these status labels, numbered Panel1
    ''' through Panel6.
    ''' </summary>
    Public WithEvents _StatusBarArrays_Panel1 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _StatusBarArrays_Panel2 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _StatusBarArrays_Panel3 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _StatusBarArrays_Panel4 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _StatusBarArrays_Panel5 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents _StatusBarArrays_Panel6 As System.Windows.Forms.ToolStripStatusLabel
    Public WithEvents StatusBarArrays As System.Windows.Forms.StatusStrip
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nine check boxes, suffixed _0 through _8.
    ''' </summary>
    Public WithEvents _CheckArrays_0 As System.Windows.Forms.CheckBox
    Public WithEvents _CheckArrays_1 As System.Windows.Forms.CheckBox
    Public WithEvents _CheckArrays_2 As System.Windows.Forms.CheckBox
    Public WithEvents _CheckArrays_3 As System.Windows.Forms.CheckBox
    Public WithEvents _CheckArrays_4 As System.Windows.Forms.CheckBox
    Public WithEvents _CheckArrays_5 As System.Windows.Forms.CheckBox
    Public WithEvents _CheckArrays_6 As System.Windows.Forms.CheckBox
    Public WithEvents _CheckArrays_7 As System.Windows.Forms.CheckBox
    Public WithEvents _CheckArrays_8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Seven level text boxes, one for each named array type, Wenner through PP.
    ''' </summary>
    Public WithEvents TextNlevelWenner As System.Windows.Forms.TextBox
    Public WithEvents TextNlevelSchlumberger As System.Windows.Forms.TextBox
    Public WithEvents TextNlevelDPDP As System.Windows.Forms.TextBox
    Public WithEvents TextNlevelBPBP As System.Windows.Forms.TextBox
    Public WithEvents TextNlevelGradient As System.Windows.Forms.TextBox
    Public WithEvents TextNlevelBPP As System.Windows.Forms.TextBox
    Public WithEvents TextNlevelPP As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Nine total-points boxes, suffixed _0 through _8, the same range as the check boxes above.
    ''' </summary>
    Public WithEvents _TextTotalPoints_0 As System.Windows.Forms.TextBox
    Public WithEvents _TextTotalPoints_1 As System.Windows.Forms.TextBox
    Public WithEvents _TextTotalPoints_2 As System.Windows.Forms.TextBox
    Public WithEvents _TextTotalPoints_3 As System.Windows.Forms.TextBox
    Public WithEvents _TextTotalPoints_4 As System.Windows.Forms.TextBox
    Public WithEvents _TextTotalPoints_5 As System.Windows.Forms.TextBox
    Public WithEvents _TextTotalPoints_6 As System.Windows.Forms.TextBox
    Public WithEvents _TextTotalPoints_7 As System.Windows.Forms.TextBox
    Public WithEvents _TextTotalPoints_8 As System.Windows.Forms.TextBox
    Public WithEvents CommandQuit As System.Windows.Forms.Button
    Public WithEvents TextFileNameMyOwn As System.Windows.Forms.TextBox
    Public WithEvents Text5 As System.Windows.Forms.TextBox
    Public WithEvents ComReCalculate As System.Windows.Forms.Button
    Public WithEvents RadioButtonCrosshole1 As System.Windows.Forms.RadioButton
    Public WithEvents OptSurface As System.Windows.Forms.RadioButton
    Public WithEvents FrameTypeZZ As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Tab pages suffixed TabPage0 through TabPage3, each paired below with a PictureBox and, from
    ''' TabPage1 on, a Text_NABMN_ box.
    ''' </summary>
    Public WithEvents __SSTab1_4_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents PictArrayGraphZZ As System.Windows.Forms.PictureBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents __SSTab1_4_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents Text_NABMN_Wenner As System.Windows.Forms.TextBox
    Public WithEvents PictArrayGraph_Wenner As System.Windows.Forms.PictureBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents __SSTab1_4_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents Text_NABMN_Schlumberger As System.Windows.Forms.TextBox
    Public WithEvents PictArrayGraph_Schlumberger As System.Windows.Forms.PictureBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents __SSTab1_4_TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents PictArrayGraph_DPDP As System.Windows.Forms.PictureBox
    Public WithEvents Text_NABMN_DPDP As System.Windows.Forms.TextBox
End Class
