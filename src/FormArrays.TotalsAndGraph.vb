' Keeps the array-design form's totals and per-array plots in step with the electrode arrays the
' user picks. Checking or unchecking an array type, or pressing recalculate, either runs that
' type's generator or zeroes its counts. After that, get_all_NABMN_NAB_info refreshes the overall
' totals and the time needed. Per-array data (nAB_arrays, nABMN_arrays, arrays_paras) is indexed
' from 1, while check boxes, text boxes and graphics are indexed from 0, so data slot 1 matches
' control 0. ZZ_array shows the order a generator follows: generate, drop unused electrodes,
' count, then draw.
#Region "Imports"
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO.File
#End Region

Partial Friend Class FormArrays
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' Two totals are shown: the raw ones from find_all_NABMN_NAB and the ones after
    ''' prepare_all_current_pairs_and_time has built the shared current-pair list.
    ''' </summary>
    Sub get_all_NABMN_NAB_info()
        Call find_all_NABMN_NAB()
        TextNAB_All.Text = total_NAB
        TextNABMN_All.Text = total_ABMN
        Call prepare_all_current_pairs_and_time()
        TextBoxREALTotalABs.Text = ncurrent_pairs
        ' Each current pair is counted with every electrode left over after the pair and unused
        ' electrodes are removed. For example, 10 pairs with 32 electrodes and 2 unused gives 10 *
        ' (32 - 3 - 2) = 270.
        TextRealTotalABMN.Text = ncurrent_pairs * (total_electrode - 3 - Nunused_electrodes)
        TextTimeNeeded.Text = TotalTime
    End Sub

    ''' <summary>
    ''' Appends to the shared list starting at row 1. ncurrent_pairs must be zero before a fresh
    ''' list is built, or old pairs stay in front.
    ''' </summary>
    Private Sub add_this_AB(ByVal aa As Integer, ByVal bb As Integer)
        ncurrent_pairs = ncurrent_pairs + 1
        current_pairs(ncurrent_pairs, 1) = aa
        current_pairs(ncurrent_pairs, 2) = bb
    End Sub

    ''' <summary>
    ''' Here ia is the 0-based control index. Reassigning the image makes the picture box show the
    ''' cleared bitmap.
    ''' </summary>
    Private Sub remove_array_Graph(ByRef ia As Integer)
        NGraph4oneArray(ia).clear(Color.White)
        NPictBox4oneArray(ia).image = Nimage4oneArray(ia)
    End Sub

    ''' <summary>
    ''' Here ia is the 1-based data index, so every graphics object is reached with ia - 1.
    ''' </summary>
    Private Sub draw_array_graph(ByRef ia As Integer)
        Dim MyPen As New Pen(Color.Blue)
        'Declare some variables
        Dim myFont As New Font("Arial", 7)
        Dim myBrush As New SolidBrush(Color.Black)
        Dim pixels_per_electrode As Single
        Dim a_point As Integer
        Dim i As Integer
        Dim iAB As Long
        Dim xx As Single, y1 As Single
        Dim x1, y2, x2, ivar As Integer
        Dim top_y, y As Single
        Dim y0, factor_y As Single
        iAB = nABMN_arrays(ia) 'put all electrodes together to draw the array
        NGraph4oneArray(ia - 1).Clear(Color.White)
        ' The local xx is still 0 here, so the spacing is the width divided by (electrodes + 6).
        ' Example: width 900 and 32 electrodes give about 23.7 pixels per electrode.
        pixels_per_electrode = (xlong_Arrays - xx) / (total_electrode + 6)
        xx = 3.5 * pixels_per_electrode
        y1 = 0.9 * pixels_per_electrode
        y0 = zlong_Arrays / 15
        x1 = xx
        x2 = xx + (total_electrode - 1) * pixels_per_electrode
        y2 = y0
        a_point = y0 + y1 * 10
        MyPen.Color = System.Drawing.Color.FromArgb(255, 0, 0)
        ' The red baseline runs from electrode 1 to the last electrode at y0, one fifteenth of the
        ' picture height.
        NGraph4oneArray(ia - 1).DrawLine(MyPen, x1, y2, x2, y2)
        MyPen.Color = System.Drawing.Color.FromArgb(0, 0, 255)
        NGraph4oneArray(ia - 1).DrawString((1), myFont, myBrush, xx - 3, y0 - 18)
        NGraph4oneArray(ia - 1).DrawLine(MyPen, xx, y0 + 5, xx, y0 - 5)
        ' Ticks and labels go at electrode 1 and then every 8th electrode. One-digit labels shift
        ' left by 3 pixels and two-digit labels by 7, to stay centred on the tick.
        For ivar = 8 To total_electrode Step 8
            x1 = xx + pixels_per_electrode * (ivar - 1)
            NGraph4oneArray(ia - 1).DrawLine(MyPen, x1, y0 + 5, x1, y0 - 5)
            If (ivar < 10) Then
                NGraph4oneArray(ia - 1).DrawString(ivar, myFont, myBrush, x1 - 3, y0 - 18)
            Else
                NGraph4oneArray(ia - 1).DrawString(ivar, myFont, myBrush, x1 - 7, y0 - 18)
            End If
        Next ivar
        'first, let's determine the scale for Y-axis
        top_y = 0
        x1 = xx
        ' This first pass only finds the deepest point, so the vertical scale can be fitted before
        ' anything is drawn.
        For i = 1 To iAB
            x1 = xx + pixels_per_electrode * (arrays_posi(ia, i, 1) - 1.5)
            y2 = y0 + y1 * arrays_posi(ia, i, 2)
            If y2 > top_y Then
                top_y = y2
            End If
        Next i
        ' The depth is turned back into levels, with at least 10 assumed. The level spacing then
        ' becomes y1 * (32 / levels) * 0.9. For example, a deepest level of 20 scales y1 by 1.44,
        ' and 5 levels scale it by 2.88.
        y = (top_y - y0) / y1
        If y < 10 Then
            y = 10
        End If
        top_y = y
        top_y = 32 / top_y 'default scale 32 levels
        y1 = y1 * top_y * 0.9
        'Now, Let's draw points
        top_y = 0
        x1 = xx
        For i = 1 To iAB
            ' x is shifted 1.5 electrode spacings left of the stored position, and y grows
            ' downward with the stored level. Each point is a 4x4 pixel dot.
            x1 = xx + pixels_per_electrode * (arrays_posi(ia, i, 1) - 1.5)
            y2 = y0 + y1 * arrays_posi(ia, i, 2)
            If y2 > top_y Then
                top_y = y2
            End If
            NGraph4oneArray(ia - 1).FillEllipse(myBrush, x1, y2, 4, 4)
        Next i
        x1 = xx
        x2 = xx + pixels_per_electrode * (total_electrode - 1)
        factor_y = 1.5
        For ivar = 5 To y + 1 Step 5
            y2 = y0 + y1 * (ivar + 0.75) * factor_y
        Next ivar

        For i = 1 To iAB
            Me.xx = xx + pixels_per_electrode * (arrays(ia, i, 1) + arrays(ia, i, 2)) / 2
            zz = y0 - y1 * Math.Abs(arrays(ia, i, 1) - arrays(ia, i, 2)) / 2
        Next i
        ' The bitmap is only shown once every point has been drawn into it.
        NPictBox4oneArray(ia - 1).Image = Nimage4oneArray(ia - 1)
    End Sub

    ''' <summary>
    ''' Returns 2*pi / (1/AM - 1/BM - 1/AN + 1/BN), written as 4*pi over twice that sum. For
    ''' example, Wenner spacing 1 with A=0, B=3, M=1, N=2 gives a=1, b=2, d=2, e=1, so m=1, n=-1,
    ''' g=2 and the result is 2*pi, about 6.283.
    ''' </summary>
    Function cal_Gfactor1D_surface(ByVal XAA As Single, ByVal XBB As Single, ByVal XMM As Single, ByVal XNN As Single) As Single
        'this function was from 1D resistivty inversion program
        'Since G factor is always the current electrode pairs a and B, they are not changed during inversion
        '     A        B       M        N
        '(1)  0        1       2        3 (normal)
        '(2)   1       0       3        2 (reversion)
        '=> so we only need the distance of M-B or M-A then we can know what is (1) or (2)
        Dim a, b, d, e, m, n, g As Single
        Dim pi As Single
        pi = Math.PI
        a = Math.Abs(XMM - XAA)
        b = Math.Abs(XMM - XBB)
        d = Math.Abs(XNN - XAA)
        e = Math.Abs(XNN - XBB)
        m = (2 * b - 2 * a) / (a * b)
        n = (2 * e - 2 * d) / (d * e)
        g = m - n
        ' When M and N are nearly equipotential, the sum is about zero. In that case 1.0E+07 is
        ' returned instead of dividing by it.
        If (Math.Abs(g) < 0.000001) Then g = 1.0E+07 : GoTo jump1
        g = (4# * pi) / g
jump1:
        cal_Gfactor1D_surface = g
    End Function

    Private Sub CheckArrays_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckArrays.CheckStateChanged
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim Index As Integer = CheckArrays.GetIndex(eventSender)
        ' docheck gates the handler, so check states can be changed from code without regenerating
        ' arrays.
        If docheck = True Then
            If CheckArrays(Index).CheckState = CheckState.Checked Then
                ' The check-box index picks the array type: 0 ZZ, 1 Wenner, 2 Schlumberger, 3
                ' dpdp, 4 bpbp, 5 gradient, 6 pole-dipole, 7 pole-pole, 8 own array.
                Select Case Index
                    Case 0
                        Call ZZ_array()
                    Case 1 : Call calculate_wenner_array()
                    Case 2 : Call Schlumberger()
                    Case 3 : Call dpdp()
                    Case 4 : Call bpbp()
                    Case 5 : Call gradient()
                    Case 6 : Call pole_dipole_x2()
                    Case 7 : Call polepole()
                    Case 8 : Call get_own_array()
                End Select
            Else
                ' Unchecking clears data slot Index + 1 but control and graph slot Index, which
                ' follows the off-by-one mapping between data and controls.
                nAB_arrays(Index + 1) = 0
                nABMN_arrays(Index + 1) = 0
                arrays_paras(Index + 1) = 0
                TextTotalPoints(Index).Text = CStr(0)
                nAB4oneArray(Index).Text = CStr(0)
                Ntext_NABMN_array(Index).Text = CStr(0)
                Ntext_NAB_array(Index).Text = CStr(0)
                Call remove_array_Graph(Index)
            End If
            ' Totals are rebuilt after either branch, so unchecked arrays drop out of the overall
            ' counts.
            Call get_all_NABMN_NAB_info()
        End If
        mousepointer = 10000
    End Sub
    Private Sub ComReCalculate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComReCalculate.Click
        Dim ia As Short
        For ia = 1 To narrays
            ' Only arrays that currently have points are rebuilt. An unchecked array was zeroed
            ' and is skipped.
            If nABMN_arrays(ia) > 0 Then
                ' ia - 1 turns the data index back into the check-box index, so the cases match
                ' the check-box handler.
                Select Case ia - 1
                    Case 0 : Call ZZ_array()
                    Case 1 : Call calculate_wenner_array()
                    Case 2 : Call Schlumberger()
                    Case 3 : Call dpdp()
                    Case 4 : Call bpbp()
                    Case 5 : Call gradient()
                    Case 6 : Call pole_dipole_x2()
                    Case 7 : Call polepole()
                    Case 8 : Call get_own_array()
                End Select
            End If
        Next
        Call get_all_NABMN_NAB_info()
        ComReCalculate.visible = False
    End Sub

    Sub ZZ_array()
        Dim ia As Short
        Dim n As Short
        Dim temp_array_length As Short
        ia = 1 'for index 0, zz
        ' Crosshole layouts pass n = 1 or 2 into the crosshole generator and store n - 1 as the
        ' parameter. The surface layout stores the user's chosen array length.
        If (crosshole = True) Then
            n = 1
            arrays_paras(ia) = n - 1
            Call zz_array_crosshole(total_electrode, n)
        ElseIf (crosshole2 = True) Then
            n = 2
            arrays_paras(ia) = n - 1
            Call zz_array_crosshole(total_electrode, n)
        Else
            temp_array_length = NumericUpDownZZL.value
            arrays_paras(ia) = temp_array_length
            Call ZZ_array_surface(total_electrode, temp_array_length, n)
        End If
        ' n, as it stands after the generator call, becomes the ABMN count.
        nABMN_arrays(ia) = n
        ' Points that use unused electrodes are removed, so the count is read back afterwards.
        Call remove_points_with_unused_electrodes(ia)
        n = nABMN_arrays(ia)
        _TextTotalPoints_0.Text = ""
        ' The shown count is n times (electrodes - 3). For example, n = 5 with 32 electrodes gives
        ' 145.
        TextTotalPoints(ia - 1).Text = CStr(n * (total_electrode - 3))
        Text_NABMN_ZZsurface.Text = (n * (total_electrode - 3))
        Call find_NAB_for_this_array(ia)
        TextNAB_ZZ.Text = CStr(nAB_arrays(ia))
        Text_NAB_ZZsurface.Text = CStr(nAB_arrays(ia))
        ' The plot is drawn last, from the filtered point list.
        Call draw_array_graph(ia)
    End Sub

End Class
