Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Friend Class FormArrays
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region 

    Private Sub calculate_wenner_array()
        Dim j, n_this_array As Integer
        Dim nABMN As Short
        Dim nABMN_raw As Integer
        Dim ABMN(4, maximum_ABMN) As Integer
        Dim xz(2, maximum_ABMN) As Single

        ' The tab index equals the array type j, and the TextTotalPoints and nAB4oneArray entries
        ' for type j sit at index j - 1.
        TabArrays.SelectedIndex = 2 ' The third tab strip is for Wenner array
        j = 2 ' this is the array type
        n_this_array = 0

        nlevel = NumericUpDownWennerL.Value
        arrays_paras(j) = nlevel

        Call create_wenner_array(nlevel, total_electrode, nABMN_raw, ABMN, xz)

        ' The log, file log_file_no, must already be open for output, otherwise PrintLine throws.
        PrintLine(log_file_no, "wenner array:      No.          A           B            M            N ")
        For nABMN = 1 To nABMN_raw
            arrays(j, nABMN, 1) = ABMN(1, nABMN) ' copy the arrray
            arrays(j, nABMN, 2) = ABMN(2, nABMN) ' copy the arrray
            arrays(j, nABMN, 3) = ABMN(3, nABMN) ' copy the arrray
            arrays(j, nABMN, 4) = ABMN(4, nABMN) ' copy the arrray
            ' Slot 3 holds the Cal_gf4ABMN_1D_int result; slots 1 and 2 hold the centre x and z
            ' taken from xz.
            arrays_posi(j, nABMN, 3) = Cal_gf4ABMN_1D_int(ABMN(1, nABMN), ABMN(2, nABMN), ABMN(3, nABMN), ABMN(4, nABMN))
            arrays_posi(j, nABMN, 1) = xz(1, nABMN) ' center point x for this ABMN
            arrays_posi(j, nABMN, 2) = xz(2, nABMN) ' center point z
            PrintLine(log_file_no, "wenner array:", nABMN, arrays(j, nABMN, 1), arrays(j, nABMN, 2), arrays(j, nABMN, 3), arrays(j, nABMN, 4))
        Next nABMN

        PrintLine(log_file_no, "*************************************************************")
        n_this_array = nABMN_raw
        nABMN_arrays(j) = n_this_array

        ' nABMN_arrays(j) must hold the raw count before this call, because the count is read back
        ' from it afterwards.
        Call remove_points_with_unused_electrodes(j)

        ' The displayed count is what remains after the removal call, not nABMN_raw.
        n_this_array = nABMN_arrays(j)

        Text_NABMN_Wenner.Text = CStr(n_this_array)
        TextTotalPoints.Item(j - 1).Text = CStr(n_this_array)

        ' This must run after the removal call so the current pairs are counted from the remaining
        ' points. It fills nAB_arrays(j), which is read on the next lines.
        Call find_NAB_for_this_array(j)
        Text_NAB_Wenner.Text = nAB_arrays(j)
        nAB4oneArray(j - 1).Text = nAB_arrays(j)

        Call draw_array_graph(j)
    End Sub

    Private Sub Schlumberger()
        Dim j, n_this_array As Integer
        Dim o, s As Short
        Dim nABMN, nABMN_raw As Integer
        Dim ABMN(4, maximum_ABMN) As Integer
        Dim xz(2, maximum_ABMN) As Single

        TabArrays.SelectedIndex = 3  ' The fourth tab strip is for Schlumberger array
        j = 3 ' this is the array type
        n_this_array = 0 ' this is the number of data points

        ' begin the main work here
        o = NumericUpDownSchlumbM.Value
        s = NumericUpDownSchlumbN.Value
        ' Two parameters are packed into one value, for example s = 2 and o = 5 give 2005. They
        ' only stay separable while o is below 1000.
        arrays_paras(j) = s * 1000 + o

        Call create_Schlumberger_array(arrays_paras(j), total_electrode, nABMN_raw, ABMN, xz)

        PrintLine(log_file_no, "Schlumberger array:      No.          A           B            M            N ")
        For nABMN = 1 To nABMN_raw
            arrays(j, nABMN, 1) = ABMN(1, nABMN) ' copy the arrray
            arrays(j, nABMN, 2) = ABMN(2, nABMN) ' copy the arrray
            arrays(j, nABMN, 3) = ABMN(3, nABMN) ' copy the arrray
            arrays(j, nABMN, 4) = ABMN(4, nABMN) ' copy the arrray
            arrays_posi(j, nABMN, 3) = Cal_gf4ABMN_1D_int(ABMN(1, nABMN), ABMN(2, nABMN), ABMN(3, nABMN), ABMN(4, nABMN))
            arrays_posi(j, nABMN, 1) = xz(1, nABMN) ' center point x for this ABMN
            arrays_posi(j, nABMN, 2) = xz(2, nABMN) ' center point z
            PrintLine(log_file_no, "Schlumberger array:", nABMN, arrays(j, nABMN, 1), arrays(j, nABMN, 2), arrays(j, nABMN, 3), arrays(j, nABMN, 4))
        Next nABMN

        PrintLine(log_file_no, "*************************************************************")
        n_this_array = nABMN_raw
        nABMN_arrays(j) = n_this_array

        Call remove_points_with_unused_electrodes(j)

        n_this_array = nABMN_arrays(j)

        Text_NABMN_Schlumberger.Text = CStr(n_this_array)
        TextTotalPoints.Item(j - 1).Text = CStr(n_this_array)
        Call find_NAB_for_this_array(j)
        Text_NAB_Schlumberger.Text = nAB_arrays(j)
        nAB4oneArray(j - 1).Text = nAB_arrays(j)
        Call draw_array_graph(j)
    End Sub

    Private Sub dpdp()
        Dim j, n_this_array As Integer
        Dim o, s As Short
        Dim nABMN, nABMN_raw As Integer
        Dim ABMN(4, maximum_ABMN) As Integer
        Dim xz(2, maximum_ABMN) As Single

        TabArrays.SelectedIndex = 4 ' The fifth tab strip is for dipole-dipole array
        j = 4 ' this is the array type
        n_this_array = 0 ' this is the number of data points

        ' begin the main work here
        s = NumericUpDownDPDP.Value
        o = NumericUpDownDPDPL.Value
        arrays_paras(j) = s * 1000 + o

        Call create_DPDP_array(arrays_paras(j), total_electrode, nABMN_raw, ABMN, xz)

        PrintLine(log_file_no, "DPDP array:      No.          A           B            M            N ")
        For nABMN = 1 To nABMN_raw
            arrays(j, nABMN, 1) = ABMN(1, nABMN) ' copy the arrray
            arrays(j, nABMN, 2) = ABMN(2, nABMN) ' copy the arrray
            arrays(j, nABMN, 3) = ABMN(3, nABMN) ' copy the arrray
            arrays(j, nABMN, 4) = ABMN(4, nABMN) ' copy the arrray
            arrays_posi(j, nABMN, 3) = Cal_gf4ABMN_1D_int(ABMN(1, nABMN), ABMN(2, nABMN), ABMN(3, nABMN), ABMN(4, nABMN))
            arrays_posi(j, nABMN, 1) = xz(1, nABMN) ' center point x for this ABMN
            arrays_posi(j, nABMN, 2) = xz(2, nABMN) ' center point z
            PrintLine(log_file_no, "DPDP array:", nABMN, arrays(j, nABMN, 1), arrays(j, nABMN, 2), arrays(j, nABMN, 3), arrays(j, nABMN, 4))
        Next nABMN

        PrintLine(log_file_no, "*************************************************************")
        n_this_array = nABMN_raw
        nABMN_arrays(j) = n_this_array

        Call remove_points_with_unused_electrodes(j)

        n_this_array = nABMN_arrays(j)

        Text_NABMN_DPDP.Text = CStr(n_this_array)
        TextTotalPoints.Item(j - 1).Text = CStr(n_this_array)

        Call find_NAB_for_this_array(j)
        Text_NAB_DPDP.Text = nAB_arrays(j)
        nAB4oneArray(j - 1).Text = nAB_arrays(j)
        Call draw_array_graph(j)
    End Sub

    Private Sub bpbp()
        Dim j, n_this_array As Integer
        Dim s As Short
        Dim nABMN, nABMN_raw As Integer
        Dim ABMN(4, maximum_ABMN) As Integer
        Dim xz(2, maximum_ABMN) As Single

        TabArrays.SelectedIndex = 5 ' The sixth tab strip is for bp-bp array
        j = 5 ' this is the array type

        ' begin the main work here
        s = NumericUpDownBPBP.Value ' this is buffer pole separation
        ' This layout has a single parameter, stored unpacked.
        arrays_paras(j) = s

        Call create_BPBP_array(s, total_electrode, nABMN_raw, ABMN, xz)

        PrintLine(log_file_no, "BPBP array:      No.          A           B            M            N ")
        For nABMN = 1 To nABMN_raw
            arrays(j, nABMN, 1) = ABMN(1, nABMN) ' copy the arrray
            arrays(j, nABMN, 2) = ABMN(2, nABMN) ' copy the arrray
            arrays(j, nABMN, 3) = ABMN(3, nABMN) ' copy the arrray
            arrays(j, nABMN, 4) = ABMN(4, nABMN) ' copy the arrray
            arrays_posi(j, nABMN, 3) = Cal_gf4ABMN_1D_int(ABMN(1, nABMN), ABMN(2, nABMN), ABMN(3, nABMN), ABMN(4, nABMN))
            arrays_posi(j, nABMN, 1) = xz(1, nABMN) ' center point x for this ABMN
            arrays_posi(j, nABMN, 2) = xz(2, nABMN) ' center point z
            PrintLine(log_file_no, "BPBP array:", nABMN, arrays(j, nABMN, 1), arrays(j, nABMN, 2), arrays(j, nABMN, 3), arrays(j, nABMN, 4))
        Next nABMN

        PrintLine(log_file_no, "*************************************************************")
        n_this_array = nABMN_raw
        nABMN_arrays(j) = n_this_array

        Call remove_points_with_unused_electrodes(j)

        n_this_array = nABMN_arrays(j)

        Text_NABMN_BPBP.Text = CStr(n_this_array)
        TextTotalPoints.Item(j - 1).Text = CStr(n_this_array)

        Call find_NAB_for_this_array(j)
        Text_NAB_BPBP.Text = nAB_arrays(j)
        nAB4oneArray(j - 1).Text = nAB_arrays(j)
        Call draw_array_graph(j)
    End Sub

    Private Sub gradient()
        Dim j, n_this_array As Integer
        Dim o As Short
        Dim nABMN, nABMN_raw As Integer
        Dim ABMN(4, maximum_ABMN) As Integer
        Dim xz(2, maximum_ABMN) As Single

        TabArrays.SelectedIndex = 6 ' The seventh tab strip is for the gradient array
        j = 6 ' this is the array type

        ' begin the main work here
        ' o is the cutting hole size
        o = NumericUpDownGradient.Value
        arrays_paras(j) = o

        Call create_gradient_array(o, total_electrode, nABMN_raw, ABMN, xz)

        PrintLine(log_file_no, "Gradient array:      No.          A           B            M            N ")
        For nABMN = 1 To nABMN_raw
            arrays(j, nABMN, 1) = ABMN(1, nABMN) ' copy the arrray
            arrays(j, nABMN, 2) = ABMN(2, nABMN) ' copy the arrray
            arrays(j, nABMN, 3) = ABMN(3, nABMN) ' copy the arrray
            arrays(j, nABMN, 4) = ABMN(4, nABMN) ' copy the arrray
            arrays_posi(j, nABMN, 3) = Cal_gf4ABMN_1D_int(ABMN(1, nABMN), ABMN(2, nABMN), ABMN(3, nABMN), ABMN(4, nABMN))
            arrays_posi(j, nABMN, 1) = xz(1, nABMN) ' center point x for this ABMN
            arrays_posi(j, nABMN, 2) = xz(2, nABMN) ' center point z
            PrintLine(log_file_no, "gradient array:", nABMN, arrays(j, nABMN, 1), arrays(j, nABMN, 2), arrays(j, nABMN, 3), arrays(j, nABMN, 4))
        Next nABMN

        PrintLine(log_file_no, "*************************************************************")
        n_this_array = nABMN_raw
        nABMN_arrays(j) = n_this_array


        Call remove_points_with_unused_electrodes(j)

        n_this_array = nABMN_arrays(j)

        Text_NABMN_Gradient.Text = CStr(n_this_array)
        TextTotalPoints.Item(j - 1).Text = CStr(n_this_array)

        Call find_NAB_for_this_array(j)
        Text_NAB_Gradient.Text = nAB_arrays(j)
        nAB4oneArray(j - 1).Text = nAB_arrays(j)
        Call draw_array_graph(j)

    End Sub

    Private Sub VES()
        Dim i, j As Integer
        Dim o, n_electrode As Short

        j = 6 ' this is the array type
        i = 0 ' this is the number of data points

        ' The level count is fixed here, not taken from a control.
        nlevel = 20

        ' Starting at 3 and stopping at total_electrode - 1 keeps level 1 (c1 = n - 2, c2 = n + 1)
        ' inside the line. Higher levels can still run off either end and are caught below.
        For n_electrode = 3 To total_electrode - 1
            For o = 1 To nlevel
                ' Worked example: n_electrode = 5 and o = 2 give c1 = 1, p1 = 2, p2 = 7, c2 = 8.
                ' Each level moves A out by two electrodes and widens the MN gap by four.
                c1 = n_electrode - 2 - (o - 1) * 2
                p1 = c1 + 1
                p2 = p1 + 1 + (o - 1) * 4
                c2 = p2 + 1
                ' Layouts with an electrode off the line are skipped and not counted, so i only
                ' advances for layouts that are kept.
                If c2 > total_electrode Or c1 < 1 Then
                    ' bad array configuration, restart the loop
                Else
                    i = i + 1
                    ' Roll the count back so it stays at maximum_ABMN, then jump out of both loops
                    ' at once. Layouts beyond the cap are dropped silently.
                    If i > maximum_ABMN Then
                        i = i - 1
                        GoTo step50
                    End If
                    ' For c1 = 1, c2 = 8, p1 = 2, p2 = 7 this gives x = 4.5 and z = 0.5 * (3.5 +
                    ' 2.5) = 3.0.
                    x = (c1 + c2) / 2
                    z = 0.5 * ((c2 - c1) / 2 + (p2 - p1) / 2)
                    PrintLine(log_file_no, "VES array:", i, c1, c2, p1, p2, x, z)
                    arrays(j, i, 1) = c1
                    arrays(j, i, 2) = c2
                    arrays(j, i, 3) = p1
                    arrays(j, i, 4) = p2
                    arrays_posi(j, i, 3) = Cal_gf4ABMN_1D_int(c1, c2, p1, p2)
                    arrays_posi(j, i, 1) = x ' center point x for this ABMN
                    arrays_posi(j, i, 2) = z ' center point z
                End If
            Next o
        Next n_electrode

step50:
        ' Unlike the other layouts, this one skips remove_points_with_unused_electrodes,
        ' find_NAB_for_this_array and drawing, so nAB_arrays(6) is not updated here.
        nABMN_arrays(j) = i

        TextTotalPoints.Item(j - 1).Text = CStr(i)
    End Sub

    Private Sub pole_dipole_x2()
        Dim i, j, s, nABMN, nABMN_raw As Integer
        Dim ABMN(4, maximum_ABMN) As Integer
        Dim xz(2, maximum_ABMN) As Single

        TabArrays.SelectedIndex = 7 ' The 8th tab strip is for pole-dipole
        j = 7 ' this is the array type

        nlevel = NumericUpDownBPPL.Value
        s = NumericUpDownBPP_LL.Value
        ' Packed the same way as Schlumberger, for example s = 3 and nlevel = 6 give 3006.
        arrays_paras(j) = s * 1000 + nlevel

        Call create_pole_dipole_x2_array(arrays_paras(j), total_electrode, nABMN_raw, ABMN, xz)

        PrintLine(log_file_no, "Pole-dipole array:      No.          A           B            M            N ")
        For nABMN = 1 To nABMN_raw
            arrays(j, nABMN, 1) = ABMN(1, nABMN) ' copy the arrray
            arrays(j, nABMN, 2) = ABMN(2, nABMN) ' copy the arrray
            arrays(j, nABMN, 3) = ABMN(3, nABMN) ' copy the arrray
            arrays(j, nABMN, 4) = ABMN(4, nABMN) ' copy the arrray
            arrays_posi(j, nABMN, 3) = Cal_gf4ABMN_1D_int(ABMN(1, nABMN), ABMN(2, nABMN), ABMN(3, nABMN), ABMN(4, nABMN))
            arrays_posi(j, nABMN, 1) = xz(1, nABMN) ' center point x for this ABMN
            arrays_posi(j, nABMN, 2) = xz(2, nABMN) ' center point z
            PrintLine(log_file_no, "pole-dipole array:", nABMN, arrays(j, nABMN, 1), arrays(j, nABMN, 2), arrays(j, nABMN, 3), arrays(j, nABMN, 4))
        Next nABMN

        PrintLine(log_file_no, "*************************************************************")
        i = nABMN_raw
        nABMN_arrays(j) = i

        Call remove_points_with_unused_electrodes(j)

        i = nABMN_arrays(j)

        Text_NABMN_BPP.Text = CStr(i)
        TextTotalPoints.Item(j - 1).Text = CStr(i)

        Call find_NAB_for_this_array(j)
        Text_NAB_BPP.Text = nAB_arrays(j)
        nAB4oneArray(j - 1).Text = nAB_arrays(j)

        Call draw_array_graph(j)
    End Sub

    Private Sub polepole()
        Dim i, j, nABMN, nABMN_raw As Integer
        Dim ABMN(4, maximum_ABMN) As Integer
        Dim xz(2, maximum_ABMN) As Single

        TabArrays.SelectedIndex = 8 ' The 9th tab strip is for pole-pole
        j = 8 ' this is the array type

        nlevel = NumericUpDownPLPL.Value
        arrays_paras(j) = nlevel

        Call create_pole_pole_array(nlevel, total_electrode, nABMN_raw, ABMN, xz)

        PrintLine(log_file_no, "Pole-pole array:      No.          A           B            M            N ")
        For nABMN = 1 To nABMN_raw
            arrays(j, nABMN, 1) = ABMN(1, nABMN) ' copy the arrray
            arrays(j, nABMN, 2) = ABMN(2, nABMN) ' copy the arrray
            arrays(j, nABMN, 3) = ABMN(3, nABMN) ' copy the arrray
            arrays(j, nABMN, 4) = ABMN(4, nABMN) ' copy the arrray
            arrays_posi(j, nABMN, 3) = Cal_gf4ABMN_1D_int(ABMN(1, nABMN), ABMN(2, nABMN), ABMN(3, nABMN), ABMN(4, nABMN))
            arrays_posi(j, nABMN, 1) = xz(1, nABMN) ' center point x for this ABMN
            arrays_posi(j, nABMN, 2) = xz(2, nABMN) ' center point z
            PrintLine(log_file_no, "pole-pole array:", nABMN, arrays(j, nABMN, 1), arrays(j, nABMN, 2), arrays(j, nABMN, 3), arrays(j, nABMN, 4))
        Next nABMN

        PrintLine(log_file_no, "*************************************************************")
        i = nABMN_raw
        nABMN_arrays(j) = i

        Call remove_points_with_unused_electrodes(j)

        i = nABMN_arrays(j)

        Text_NABMN_PP.Text = CStr(i)
        TextTotalPoints.Item(j - 1).Text = CStr(i)

        Call find_NAB_for_this_array(j)
        Text_NAB_PP.Text = nAB_arrays(j)
        nAB4oneArray(j - 1).Text = nAB_arrays(j)

        Call draw_array_graph(j)
    End Sub

    Private Sub get_own_array()
        Dim i, nu, n, k As Short
        Dim c3, c1, c2, p1, p2 As Integer
        Dim text As String

        ' click on the input list bottom,
        With OpenFileDialog
            .Filter = "Text file(*.txt)|*.txt"
            .FileName = ""
        End With
        i = OpenFileDialog.ShowDialog

        ' Closing the dialog also returns DialogResult.Cancel, and then nothing is read or
        ' changed.
        If i = DialogResult.Cancel Then
            Exit Sub
        End If

        ' save the file name in the text file
        Dim file_name As String = OpenFileDialog.FileName
        TextFileNameMyOwn.Text = file_name
        my_own_array_file_name = file_name

        ' File number 9 and the array type nu = 9 are separate uses of the same number. The own
        ' layout's count box is TextTotalPoints index 8. A file left open by an earlier read that
        ' failed part way is closed first.
        FileClose(9)
        FileOpen(9, file_name, OpenMode.Input)
        nu = 9

        ' get rid of the head of the .inv file
        text = 1
        ' Skips header fields up to the first one starting with ":". Input reads comma or line
        ' delimited fields, not whole lines. If no marker appears within 1000 fields, reading
        ' simply carries on from there.
        For i = 1 To 1000
            Input(9, text)
            If Microsoft.VisualBasic.Left(text, 1) = ":" Then
                Exit For
            End If
        Next i

        ' The declared number of data points, read into a Short. A second ":" marker must follow
        ' before the data.
        Input(9, n)
        For i = 1 To 1000
            Input(9, text)
            If Microsoft.VisualBasic.Left(text, 1) = ":" Then
                Exit For
            End If
        Next i

        c3 = 0
        For i = 1 To n
            ' When i passes maximum_ABMN (8000), n is cut to it and the loop ends. For example, a
            ' file declaring 9000 points yields 8000, and the rest are never read.
            If i > maximum_ABMN Then
                n = maximum_ABMN
                MsgBox("Warning: There are too many data points in MY_OWN_ARRAY.  Maximum is " & maximum_ABMN)
                Exit For
            End If
            ' Only A and B are kept. M and N are read to stay in step with the file and are only
            ' logged.
            Input(9, c1)
            Input(9, c2)
            Input(9, p1)
            Input(9, p2)
            PrintLine(log_file_no, "My_own array:", i, c1, c2, p1, p2)

            ' Collect distinct current pairs with a linear search. (1, 2) and (2, 1) count as
            ' different pairs. The first pair seeds slot 1 directly.
            If c3 > 0 Then
                For k = 1 To c3
                    If arrays(nu, k, 1) = c1 And arrays(nu, k, 2) = c2 Then
                        ' A repeated pair jumps past the append, so c3 is unchanged.
                        GoTo step80
                    End If
                Next k
                c3 = c3 + 1
                arrays(nu, c3, 1) = c1
                arrays(nu, c3, 2) = c2
step80:
            Else
                arrays(nu, 1, 1) = c1
                arrays(nu, 1, 2) = c2
                c3 = 1
            End If
        Next i
        FileClose(9)

        ' This is the declared, capped point count, not the number of entries written. arrays(nu,
        ' k, 1..2) hold distinct current pairs, and slots 3 and 4 are not written here.
        nABMN_arrays(nu) = n
        Text_NABMN_Own.Text = CStr(n)
        TextTotalPoints.Item(nu - 1).Text = CStr(n)

        ' The number of distinct A-B current pairs found in the file.
        nAB_arrays(nu) = c3
        Text_NAB_Own.Text = nAB_arrays(nu)
        nAB4oneArray(nu - 1).Text = nAB_arrays(nu)

    End Sub

    Private Sub CommandQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandQuit.Click
        Me.Close()
    End Sub

    Private Sub FormArrays_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

End Class
