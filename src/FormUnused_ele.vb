Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

''' <summary>
''' set1_s..set2_e hold the last ranges Update applied, 1-based, with 0 meaning none.
''' </summary>
Friend Class FormUnused_ele
	Inherits System.Windows.Forms.Form

    '2008-01-22
    'a switch "Use_U64_not_U96" is added!


    '2007-10-30
    'allows to remove cables from set1 and set1


    '2006-04-05
    'this module allows to define the electrodes which are not connected
    'to preamps in the experiments

    Dim set1_s As Short
    Dim set1_e As Short
    Dim set2_s As Short
    Dim set2_e As Short


    Private Sub ComCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComCancel.Click

        Me.Close()

    End Sub

    Private Sub CommandOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandOK.Click
        Dim i As Short

        Nunused_electrodes = 0

        If unused_elec_unit1 = True Then

            For i = 1 To Nele_unit
                ' Box index is electrode number minus one, so box 0 is labelled 1.
                If Check1(i - 1).CheckState = System.Windows.Forms.CheckState.Checked Then
                    unused_electrodes(i) = 1
                    Nunused_electrodes = Nunused_electrodes + 1
                Else
                    unused_electrodes(i) = 0
                End If
            Next i

        Else

            For i = 1 To max_electrode
                If Check1(i - 1).CheckState = System.Windows.Forms.CheckState.Checked Then
                    ' The second unit's flags sit Nele_unit (64) above the electrode number, so box
                    ' 3 (index 2) sets unused_electrodes(67).
                    unused_electrodes(i + Nele_unit) = 1
                    Nunused_electrodes = Nunused_electrodes + 1
                Else
                    unused_electrodes(i + Nele_unit) = 0
                End If
            Next i

        End If

        Me.Close()


    End Sub

    ''' <summary>
    ''' Update first unticks the ranges it applied last time, so narrowing a range frees those
    ''' boxes. Boxes ticked by hand inside an old range are unticked too.
    ''' </summary>
    Private Sub ComUpdate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComUpdate.Click
        Dim i As Object
        Dim n As Short

        ' clear previously check boxes
        If set1_e >= set1_s And set1_s > 0 Then
            For i = set1_s To set1_e Step 1
                Check1(i - 1).CheckState = VB6.CheckState.Unchecked
            Next i
        End If
        ' clear previously check boxes
        If set2_e >= set2_s And set2_s > 0 Then
            For i = set2_s To set2_e Step 1
                Check1(i - 1).CheckState = VB6.CheckState.Unchecked
            Next i
        End If
        ' A set whose From or To is empty or not a whole number from -32768 to 32767 is skipped,
        ' but its last range stays stored and is cleared again on the next Update.
        If Not Short.TryParse(TextFrom1.Text, n) Or Not Short.TryParse(TextTo1.Text, n) Then GoTo trys2
        set1_s = CShort(TextFrom1.Text)
        ' The range is clamped to 1..Nele_unit, so 0 to 200 with Nele_unit 64 ticks 1 to 64.
        If set1_s < 1 Then set1_s = 1
        set1_e = CShort(TextTo1.Text)
        If set1_e > Nele_unit Then set1_e = Nele_unit
        ' A reversed range ticks nothing. It is still stored, and the clear test skips it later.
        If set1_e < set1_s Then GoTo trys2
        ' check as said in the set 1
        For i = set1_s To set1_e Step 1
            Check1(i - 1).CheckState = VB6.CheckState.Checked
        Next i

trys2:
        If Not Short.TryParse(TextFrom2.Text, n) Or Not Short.TryParse(TextTo2.Text, n) Then GoTo FinSub
        set2_s = CShort(TextFrom2.Text)
        If set2_s < 1 Then set2_s = 1
        set2_e = CShort(TextTo2.Text)
        If set2_e > Nele_unit Then set2_e = Nele_unit
        If set2_e < set2_s Then GoTo FinSub
        ' check as said in the set 2
        For i = set2_s To set2_e Step 1
            Check1(i - 1).CheckState = VB6.CheckState.Checked
        Next i

FinSub:
    End Sub

    Private Sub FormUnused_ele_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        '************************************************
        'check the version of ACQ
        '      <MAX64 or MAX96 channels

        '************************************************

        set1_s = 0
        ' Zero ranges make the first Update skip its clearing step.
        set1_e = 0
        set2_s = 0
        set2_e = 0

        ' On 64-channel setups, boxes 65 to 96 and the third cable button are hidden.
        If Use_U64_not_U96 = True Then
            _Check1_64.Visible = False
            _Check1_65.Visible = False
            _Check1_66.Visible = False
            _Check1_67.Visible = False
            _Check1_68.Visible = False
            _Check1_69.Visible = False
            _Check1_70.Visible = False
            _Check1_71.Visible = False
            _Check1_72.Visible = False
            _Check1_73.Visible = False
            _Check1_74.Visible = False
            _Check1_75.Visible = False
            _Check1_76.Visible = False
            _Check1_77.Visible = False
            _Check1_78.Visible = False
            _Check1_79.Visible = False
            _Check1_80.Visible = False
            _Check1_81.Visible = False
            _Check1_82.Visible = False
            _Check1_83.Visible = False
            _Check1_84.Visible = False
            _Check1_85.Visible = False
            _Check1_86.Visible = False
            _Check1_87.Visible = False
            _Check1_88.Visible = False
            _Check1_89.Visible = False
            _Check1_90.Visible = False
            _Check1_91.Visible = False
            _Check1_92.Visible = False
            _Check1_93.Visible = False
            _Check1_94.Visible = False
            _Check1_95.Visible = False
            ButRmCable3.Visible = False
        End If

    End Sub

    Private Sub ButRmCable1_Click(sender As System.Object, e As System.EventArgs) Handles ButRmCable1.Click
        Dim i As Integer
        ' Each cable covers 32 boxes: cable1 electrodes 1-32, cable2 33-64, cable3 65-96. These
        ' buttons only tick boxes and never untick them.
        For i = 0 To 31
            Me.Check1(i).CheckState = CheckState.Checked  'set the checkstate to true
        Next

    End Sub

    Private Sub ButRmCable2_Click(sender As System.Object, e As System.EventArgs) Handles ButRmCable2.Click
        Dim i As Integer
        For i = 0 To 31
            Me.Check1(i + 32).CheckState = CheckState.Checked  'set the checkstate to true
        Next
    End Sub

    Private Sub ButRmCable3_Click(sender As System.Object, e As System.EventArgs) Handles ButRmCable3.Click
        Dim i As Integer
        For i = 0 To 31
            Me.Check1(i + 64).CheckState = CheckState.Checked  'set the checkstate to true
        Next
    End Sub
End Class
