' Builds and filters electrode measurement plans for a multi-electrode resistivity instrument,
' estimates how long acquisition takes, and computes geometric factors, all through module-level
' state shared with the rest of the program. Generated A-B rows go into slot 1 of arrays, are
' compacted by remove_points_with_unused_electrodes, and are then reduced to distinct unordered
' pairs in AB_arrays by find_NAB_for_this_array. prepare_all_current_pairs_and_time merges every
' slot's pairs into current_pairs. Filtering must run before pair extraction so that pairs
' touching electrodes flagged in unused_electrodes never reach AB_arrays. Both time estimates read
' time4oneAB and write the Integer TotalTime.
Imports System

Imports System.IO


Module Module1

    Public SU_I_value As Single

    Public Use_U64_not_U96 As Boolean = True

    Public Use_Booster As Boolean = False

    Public use_multi_units As Boolean = False

    Public have_WIFI_module As Boolean = False
    Public use_USB_not_WIFI As Boolean = True
    Public this_is_old_U64 As Boolean = False
    Public test_old_U64 As Boolean = True

    Public simulation As Boolean = True
    Public do_debug As Boolean = False

    Public for_end_user As Boolean = False
    Public useI24 As Boolean = False
    Public useV24 As Boolean = False
    Public useI24_done As Boolean = False

    Public Booster_output As Boolean = False
    Public use_48core_cables As Boolean = False
    Public instrument_SN As Integer = 0

    ''' <summary>
    ''' stack times, default is 1. 
    ''' </summary>
    ''' <remarks></remarks>
    Public Nstack As Integer = 1
    Public illegal As Boolean = False
    Public expire_year As Integer = 2050
    Public expire_month As Integer = 1

    ''' <summary>
    ''' need for dongle?
    ''' </summary>
    ''' <remarks></remarks>
    Public need_dongle As Integer = 0

    Public undefined_V As Single = 98
    Public V_limit As Single = 9 - 0.01 '8.99V
    Public Q_limit As Single = 200 '200mC? originally

    Public output_SPV As Boolean = False
    Public crosshole As Boolean = False
    Public crosshole2 As Boolean = False '-9999, -9999
    Public output_extra As Boolean = False

    Public N_block64 As Integer = 0
    Public lost_data As Boolean = False
    Public is_MCU_opened As Boolean = False
    Public not_init_USB As Boolean = True

    Public use_extA As Boolean = False
    Public use_extB As Boolean = False



    Public log_file_no As Integer = 20
    ''' <summary>
    ''' Nunits allowed 1,2,3,
    ''' currently we planed 3 units:  25A, HV and CS
    ''' </summary>
    ''' <remarks>
    ''' notes: HV_unit&HV_unit2 are identical
    ''' library usin of Nunits:
    ''' 1. set_tr
    ''' 2. combine 1 unit data 
    ''' </remarks>
    Public Nunits As Integer = 1
    Public unit_nos(5) As Integer

    Public use_main_HV_or_sub_HV As Short = 0
    Public draw_main_unit_I As Boolean = True

    Public SU_V_data(256) As Single
    Public SU_I_data(256) As Single
    Public R_sensor As Single = 0.1
    Public current_gain As Single = 1
    Public voltage_gain As Single = 0.4

    Public Nele_unit As Short = 64
    Public unused_elec_unit1 As Boolean = True '
    ''' <summary>
    ''' Indexed by electrode number; an entry above 0 marks that electrode as unused for
    ''' unused_electrode and for every filter built on it.
    ''' </summary>
    Public unused_electrodes(320) As Short
    ''' <summary>
    ''' Subtracted from total_electrode when find_all_NABMN_NAB scales the row count of slot 1.
    ''' </summary>
    Public Nunused_electrodes As Short = 0
    Public do_unused_electrode_on_unit_N As Short = 0

    Public check_save(30, 97) As Single
    Public check_save2(30, 97) As Single

    Public nAB_max As Integer = 5000
    Public maximum_ABMN As Integer = 8000
    ''' <summary>
    ''' number of electrode including not used ones
    ''' </summary>
    ''' <remarks></remarks>
    Public total_electrode As Short

    Public max_electrode As Short

    ''' <summary>
    ''' considering using extra electrode unit: actually MATRIX shift register.
    ''' </summary>
    ''' <remarks></remarks>
    Public nrd As Short

    Public ncheck As Short 'based on N0+nrd*Nele_unit*(0 to 3)
    Public ncheck2 As Short
    Public spacing As Single

    '''array info ncase, n1, n2, n3 
    Public arrays_paras(10) As Integer

    Public narrays_choose As Integer

    Public ncurrent_pairs As Integer
    Public narrays_max As Integer = 10
    Public narrays As Integer = 9

    ''' <summary>
    ''' Per slot and row: column 1 is the A-B midpoint, column 2 is a quarter of the A-B span, and
    ''' column 3 is carried along when rows are filtered.
    ''' </summary>
    Public arrays_posi(narrays_max, maximum_ABMN, 4) As Single '4th for level only

    ''' <summary>
    ''' A, B, M, N, rho, mii
    ''' </summary>
    ''' <remarks>
    ''' A, B, M, N, mii(unit No.)
    ''' </remarks>
    Public arrays(narrays_max, maximum_ABMN, 7) As Short

    ''' <summary>
    ''' Row count per slot; a slot with zero or fewer rows is skipped by every routine here.
    ''' </summary>
    Public nABMN_arrays(narrays_max) As Integer
    Public nAB_arrays(narrays_max) As Integer
    ''' <summary>
    ''' Distinct unordered A-B pairs per slot, with nAB_arrays holding their count; (3,5) and (5,3)
    ''' occupy one entry.
    ''' </summary>
    Public AB_arrays(narrays_max, nAB_max, 3) As Integer
    ''' <summary>
    ''' Merged list of distinct current pairs across all slots, counted by ncurrent_pairs and filled
    ''' by prepare_all_current_pairs_and_time.
    ''' </summary>
    Public current_pairs(nAB_max, 4) As Short

    Public array_names(12) As String
    ''' <summary>
    ''' number of levels for medium/short/far, could use it for short/medium/far, 1, 2, 3...
    ''' </summary>
    ''' <remarks></remarks>
    Public Nlevel(10) As Integer

    Public ndepth_zz As Short = 4

    Public my_own_array_file_name As String
    Public total_ABMN As Integer
    Public total_NAB As Integer
    Public explo_depth As Single
    Public newTotalPairs As Short
    Public time_on As Short
    Public time_off As Short
    Public n_on_samples As Short
    Public n_off_samples As Short

    Public isit50HZ As Boolean = True
    Public nsamp60ms As Short = 4
    Public text_from_addnote As String = "00000000"
    Public Icurrent_volt As Integer = 0
    Public reading_AB_data As Boolean = False
    Public battery_scale As Single = 10.4
    Public posi_1chABMN(8, 3000) As Single
    Public WellLog_Bdistance As String = "1"
    Public WellLog_Bbearing As String = "0"
    Public spv(20, 320) As Single

    ''' <summary>
    ''' Recomputes the totals over all slots in three passes: filter out rows with unused
    ''' electrodes, count chosen slots and measurements, then rebuild each slot's distinct pairs and
    ''' total them. The filter pass comes first so that both counts reflect the surviving rows.
    ''' </summary>
    Sub find_all_NABMN_NAB()
        Dim i As Integer
        Dim ntotal As Integer

        narrays_choose = 0
        total_ABMN = 0
        total_NAB = 0

        For i = 1 To narrays
            If nABMN_arrays(i) > 0 Then remove_points_with_unused_electrodes(i)
        Next i

        For i = 1 To narrays
            If nABMN_arrays(i) > 0 Then
                narrays_choose = narrays_choose + 1

                ntotal = nABMN_arrays(i)
                ' Slot 1 is scaled by the number of usable electrodes minus 3; with 10 rows,
                ' total_electrode 64 and 4 unused, it adds 10 * 57 = 570.
                If i = 1 Then ntotal = ntotal * (total_electrode - 3 - Nunused_electrodes)
                total_ABMN = total_ABMN + ntotal

            End If

        Next i

        total_NAB = 0

        For i = 1 To narrays
            If nABMN_arrays(i) > 0 Then
                find_NAB_for_this_array(i)
                total_NAB = total_NAB + nAB_arrays(i)

            End If
        Next i

        Dim mytemp As Single

        ' The per-pair time plus 0.2, times the pair count, with a 10% margin, divided by 60; with
        ' time4oneAB 2 and 100 pairs, 2.2 * 100 * 1.1 / 60 ≈ 4.03, which becomes 4 when stored in
        ' the Integer TotalTime.
        mytemp = (time4oneAB + 0.2) * total_NAB * 1.1 / 60
        TotalTime = mytemp

    End Sub
    ''' <summary>
    ''' result 0 or 1, ii is the value to be checked
    ''' </summary>
    ''' <param name="ii">the value to be converted</param>
    ''' <param name="n">if ii out of 0~ n, then ii is reduced to either 1 or n</param>
    ''' <param name="boundary"></param>
    ''' <param name="result">result 0 or 1</param>
    ''' <remarks></remarks>
    Sub if_this_is_in_inside(ByRef ii As Short, ByVal n As Short, ByRef boundary As Short, ByRef result As Short)

        ' An in-range index (1 to n) gives result 1. An out-of-range index is clamped to 1 or n
        ' and accepted only while boundary is positive; boundary is then zeroed, so only the first
        ' overflow per boundary variable is clamped. With n = 10, ii = 12 and boundary = 1, this
        ' gives ii = 10, result 1 and boundary 0, and a later ii = 13 gives result 0.
        If ii > 0 And ii <= n Then
            result = 1
        Else
            If boundary > 0 Then
                If ii < 1 Then
                    ii = 1
                Else
                    ii = n
                End If

                result = 1
                boundary = 0
            Else
                result = 0

            End If

        End If

    End Sub
    ''' <summary>
    ''' Fills slot 1 of arrays and AB_arrays with the generated current pairs. AB holds 1000
    ''' pairs, so n above 1000 raises IndexOutOfRangeException. NAB returns n as generated, before
    ''' unused electrodes are removed.
    ''' </summary>
    Sub ZZ_array_surface(ByVal nele As Short, ByVal Ncase As Short, ByRef NAB As Short)
        Dim NP As Short
        Dim n As Integer
        Dim AB(2, 1000) As Integer
        Dim xz(2, 1000) As Single

        ' n comes back from the generator as the row count; AB(1,k) and AB(2,k) hold the A and B
        ' of row k.
        Call create_ZZ_surface_array(Ncase, nele, n, AB, xz)
        PrintLine(log_file_no, "ALNOVIK surface array:     No.          A           B")

        For NP = 1 To n
            arrays(1, NP, 1) = AB(1, NP)
            arrays(1, NP, 2) = AB(2, NP)
            AB_arrays(1, NP, 1) = AB(1, NP)
            AB_arrays(1, NP, 2) = AB(2, NP)
            ' For A = 3 and B = 11, the midpoint is 7 and column 2 gets (11 - 3) / 4 = 2.
            arrays_posi(1, NP, 1) = (AB(1, NP) + AB(2, NP)) / 2
            arrays_posi(1, NP, 2) = (AB(2, NP) - AB(1, NP)) / 2 / 2
            PrintLine(log_file_no, "ALNOVIK surface array:", NP, arrays(1, NP, 1), arrays(1, NP, 2))


        Next NP
        PrintLine(log_file_no, "*************************************************************")
        nABMN_arrays(1) = n
        ' Filtering runs before find_NAB_for_this_array so that pairs with unused electrodes do
        ' not enter AB_arrays(1).
        Call remove_points_with_unused_electrodes(1)

        Call find_NAB_for_this_array(1)

        NAB = n

    End Sub
    ''' <summary>
    ''' Same flow as the surface version, but positions are zeroed and slot 1's distinct pairs are
    ''' not rebuilt here.
    ''' </summary>
    Sub zz_array_crosshole(ByVal nele As Short, ByRef NAB As Short)
        Dim NP As Short
        Dim AB(2, 5000) As Integer

        Dim n As Integer

        ' NAB goes into the generator as an argument and is overwritten with the generated row
        ' count at the end.
        Call create_ZZ_crosshole_array(NAB, nele, n, AB)
        PrintLine(log_file_no, "ALNOVIK crosshole array:     No.          A           B")

        For NP = 1 To n
            arrays(1, NP, 1) = AB(1, NP)
            arrays(1, NP, 2) = AB(2, NP)
            AB_arrays(1, NP, 1) = AB(1, NP)
            AB_arrays(1, NP, 2) = AB(2, NP)
            arrays_posi(1, NP, 1) = 0
            arrays_posi(1, NP, 2) = 0
            PrintLine(log_file_no, "ALNOVIK crosshole array:", NP, arrays(1, NP, 1), arrays(1, NP, 2))


        Next NP
        PrintLine(log_file_no, "*************************************************************")
        nABMN_arrays(1) = n

        ' nAB_arrays(1) is not updated here; find_all_NABMN_NAB rebuilds it later from the
        ' filtered rows.
        Call remove_points_with_unused_electrodes(1)

        NAB = n

    End Sub
    ''' <summary>
    ''' Scans a slot's rows in order and keeps the first occurrence of each unordered A-B pair, so
    ''' AB_arrays keeps the order of first appearance.
    ''' </summary>
    Sub find_NAB_for_this_array(ByVal ii As Integer)
        Dim i, mm As Integer
        Dim AA, BB As Integer

        If nABMN_arrays(ii) <= 0 Then Exit Sub

        mm = 0
        For i = 1 To nABMN_arrays(ii)

            ' Once nAB_max distinct pairs exist, later rows are skipped rather than written past
            ' the end of AB_arrays.
            If mm < nAB_max Then
                AA = arrays(ii, i, 1)
                BB = arrays(ii, i, 2)

                Call Add_this_AB_if_no_repeat(ii, mm, AA, BB)
            End If

        Next i

        nAB_arrays(ii) = mm

        ' Reaching the cap shows the message, even if exactly nAB_max distinct pairs existed and
        ' none were dropped.
        If nAB_max <= mm Then MsgBox("Max AB pairs for this array is  " & nAB_max)

    End Sub
    ''' <summary>
    ''' Linear search over the mm stored pairs, matching either orientation; mm grows by one only
    ''' when the pair is new, and it is returned through ByRef.
    ''' </summary>
    Sub Add_this_AB_if_no_repeat(ByVal ii As Integer, ByRef mm As Integer, ByVal aa As Integer, ByVal bb As Integer)
        Dim j As Integer

        If mm > 0 Then
            For j = 1 To mm
                If (aa = AB_arrays(ii, j, 1) And bb = AB_arrays(ii, j, 2)) Or (aa = AB_arrays(ii, j, 2) And bb = AB_arrays(ii, j, 1)) Then
                    Exit Sub
                End If
            Next j
        End If

        mm = mm + 1
        AB_arrays(ii, mm, 1) = aa
        AB_arrays(ii, mm, 2) = bb


    End Sub
    ''' <summary>
    ''' Compacts the slot in place: kept rows are copied down to position mm. Because mm never
    ''' exceeds i, a row is always read before it can be overwritten. For example, rows (1,2), (3,0)
    ''' and (4,5) with electrode 5 unused leave one row, (1,2).
    ''' </summary>
    Sub remove_points_with_unused_electrodes(ByVal ii As Integer)

        Dim i, mm As Integer
        Dim AA, BB As Integer

        If nABMN_arrays(ii) <= 0 Then Exit Sub

        mm = 0
        For i = 1 To nABMN_arrays(ii)

            AA = arrays(ii, i, 1)
            BB = arrays(ii, i, 2)

            ' Both ends must be a real electrode (above 0) or the pseudo value -1; rows with 0 or
            ' other negatives are dropped.
            If AA > 0 Or AA = -1 Then
                If BB > 0 Or BB = -1 Then

                    If AA = -1 Or BB = -1 Then 'current pairs
                        mm = mm + 1
                        arrays(ii, mm, 1) = arrays(ii, i, 1)
                        arrays(ii, mm, 2) = arrays(ii, i, 2)
                        arrays(ii, mm, 3) = arrays(ii, i, 3)
                        arrays(ii, mm, 4) = arrays(ii, i, 4)

                        arrays_posi(ii, mm, 3) = arrays_posi(ii, i, 3)

                        arrays_posi(ii, mm, 1) = arrays_posi(ii, i, 1)
                        arrays_posi(ii, mm, 2) = arrays_posi(ii, i, 2)

                    Else
                        ' Rows with only real electrodes are kept only when neither electrode is
                        ' flagged as unused.
                        If unused_electrode(AA) + unused_electrode(BB) < 1 Then

                            mm = mm + 1
                            arrays(ii, mm, 1) = arrays(ii, i, 1)
                            arrays(ii, mm, 2) = arrays(ii, i, 2)
                            arrays(ii, mm, 3) = arrays(ii, i, 3)
                            arrays(ii, mm, 4) = arrays(ii, i, 4)

                            arrays_posi(ii, mm, 3) = arrays_posi(ii, i, 3)

                            arrays_posi(ii, mm, 1) = arrays_posi(ii, i, 1)
                            arrays_posi(ii, mm, 2) = arrays_posi(ii, i, 2)

                        End If

                    End If

                End If

            End If

        Next i

        ' The rows beyond the new count keep stale data, and only the count bounds later reads.
        nABMN_arrays(ii) = mm

    End Sub
    ''' <summary>
    ''' Geometric factor 4π / (1/AM − 1/BM − 1/AN + 1/BN plus the same terms for images of A and B
    ''' mirrored to −Z), using reciprocal distances. Surface electrodes at z = 0 make each image
    ''' term equal its direct term; a Wenner line at 0, 1, 2 and 3 then gives 4π / (2 × 1) = 2π ≈
    ''' 6.283.
    ''' </summary>
    Function cal_ABMN_gf_XYZ(ByVal XAA As Single, ByVal YAA As Single, ByVal ZAA As Single, ByVal XBB As Single, ByVal YBB As Single, ByVal ZBB As Single,
                     ByVal XMM As Single, ByVal YMM As Single, ByVal ZMM As Single, ByVal XNN As Single, ByVal YNN As Single, ByVal ZNN As Single) As Single

        Dim pi As Single
        Dim xtemp, ytemp, ztemp As Single
        Dim rMA, rMAp, rMB, rMBp, rNA, rNAp, rNB, rNBp As Single
        Dim temp As Single

        pi = Math.PI

        ''''''''''''''''''''for M  '''''''''''''''''
        xtemp = XMM - XAA
        ytemp = YMM - YAA
        ztemp = ZMM - ZAA

        Dim ztemp_p As Single

        ' Summing the z values gives the vertical distance from M to the image of A below the z =
        ' 0 plane.
        ztemp_p = ZMM + ZAA

        rMA = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rMAp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)


        xtemp = XMM - XBB
        ytemp = YMM - YBB
        ztemp = ZMM - ZBB

        ztemp_p = ZMM + ZBB

        rMB = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rMBp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        ''''''''''''''''''''''for N

        xtemp = XNN - XAA
        ytemp = YNN - YAA
        ztemp = ZNN - ZAA

        ztemp_p = ZNN + ZAA

        rNA = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rNAp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        xtemp = XNN - XBB
        ytemp = YNN - YBB
        ztemp = ZNN - ZBB

        ztemp_p = ZNN + ZBB

        rNB = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rNBp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        temp = rMA - rMB - rNA + rNB + (rMAp - rMBp - rNAp + rNBp)


        ' A near-zero potential difference would give a huge or infinite factor, so it is replaced
        ' by a fixed large value that marks the reading as unusable.
        If Math.Abs(temp) < 0.00001 Then

            cal_ABMN_gf_XYZ = 1000000 'infinity for bad measurments

        Else

            cal_ABMN_gf_XYZ = 4.0 * pi / temp

        End If

    End Function
    ''' <summary>
    ''' Same calculation as cal_ABMN_gf_XYZ with every electrode at z = 0, so each image term equals
    ''' its direct term and the sum is twice the plain surface sum.
    ''' </summary>
    Function cal_ABMN_gf_XY(ByVal XAA As Single, ByVal YAA As Single, ByVal XBB As Single, ByVal YBB As Single,
                     ByVal XMM As Single, ByVal YMM As Single, ByVal XNN As Single, ByVal YNN As Single) As Single

        Dim pi As Single
        Dim xtemp, ytemp, ztemp, ztemp_p As Single
        Dim rMA, rMAp, rMB, rMBp, rNA, rNAp, rNB, rNBp As Single
        Dim temp As Single

        Dim ZAA As Single = 0
        Dim ZBB As Single = 0
        Dim ZMM As Single = 0
        Dim ZNN As Single = 0

        pi = Math.PI

        ''''''''''''''''''''for M  '''''''''''''''''
        xtemp = XMM - XAA
        ytemp = YMM - YAA
        ztemp = ZMM - ZAA
        ztemp_p = ZMM + ZAA

        rMA = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rMAp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)


        xtemp = XMM - XBB
        ytemp = YMM - YBB
        ztemp = ZMM - ZBB
        ztemp_p = ZMM + ZBB

        rMB = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rMBp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        ''''''''''''''''''''''for N

        xtemp = XNN - XAA
        ytemp = YNN - YAA
        ztemp = ZNN - ZAA
        ztemp_p = ZNN + ZAA

        rNA = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rNAp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        xtemp = XNN - XBB
        ytemp = YNN - YBB
        ztemp = ZNN - ZBB
        ztemp_p = ZNN + ZBB

        rNB = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rNBp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        temp = rMA - rMB - rNA + rNB + (rMAp - rMBp - rNAp + rNBp)

        If Math.Abs(temp) < 0.00001 Then

            cal_ABMN_gf_XY = 1000000 'infinity for bad measurments

        Else

            cal_ABMN_gf_XY = 4.0 * pi / temp

        End If

    End Function
    ''' <summary>
    ''' Same calculation for electrodes on one line, with y and z both zero; only distances along x
    ''' matter.
    ''' </summary>
    Function cal_ABMN_gf_X(ByVal XAA As Single, ByVal XBB As Single,
                     ByVal XMM As Single, ByVal XNN As Single) As Single

        Dim pi As Single
        Dim xtemp, ytemp, ztemp, ztemp_p As Single
        Dim rMA, rMAp, rMB, rMBp, rNA, rNAp, rNB, rNBp As Single
        Dim temp As Single

        Dim YAA As Single = 0
        Dim YBB As Single = 0
        Dim YMM As Single = 0
        Dim YNN As Single = 0

        Dim ZAA As Single = 0
        Dim ZBB As Single = 0
        Dim ZMM As Single = 0
        Dim ZNN As Single = 0

        pi = Math.PI

        ''''''''''''''''''''for M  '''''''''''''''''
        xtemp = XMM - XAA
        ytemp = YMM - YAA
        ztemp = ZMM - ZAA
        ztemp_p = ZMM + ZAA

        rMA = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rMAp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)


        xtemp = XMM - XBB
        ytemp = YMM - YBB
        ztemp = ZMM - ZBB
        ztemp_p = ZMM + ZBB

        rMB = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rMBp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        ''''''''''''''''''''''for N

        xtemp = XNN - XAA
        ytemp = YNN - YAA
        ztemp = ZNN - ZAA
        ztemp_p = ZNN + ZAA

        rNA = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rNAp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        xtemp = XNN - XBB
        ytemp = YNN - YBB
        ztemp = ZNN - ZBB
        ztemp_p = ZNN + ZBB

        rNB = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp * ztemp)
        rNBp = 1 / Math.Sqrt(xtemp * xtemp + ytemp * ytemp + ztemp_p * ztemp_p)

        temp = rMA - rMB - rNA + rNB + (rMAp - rMBp - rNAp + rNBp)

        If Math.Abs(temp) < 0.00001 Then

            cal_ABMN_gf_X = 1000000 'infinity for bad measurments

        Else

            cal_ABMN_gf_X = 4.0 * pi / temp

        End If

    End Function

    '''''''''''''''''''''''''''''''''
    Sub output_current_time6(ByVal str1 As String)
        ' Writes to file number 6, which must already be open, with the current time of day
        ' appended.
        PrintLine(6, str1, TimeOfDay)
    End Sub
    '''''''''''''''''''''''''''''''''
    Sub output_current_time_20(ByVal str1 As String)
        ' Needs the log, file log_file_no, opened with FileOpen; otherwise PrintLine throws.
        PrintLine(log_file_no, str1, TimeOfDay)
    End Sub

    Public NcurrentABMN As Integer
    ''' <summary>
    ''' Returns 0 for the pseudo electrode -1 and for an in-use positive electrode, and 1 for a
    ''' flagged electrode, for 0 or for any other negative value; for example, 5 gives 1 when
    ''' unused_electrodes(5) = 3.
    ''' </summary>
    Function unused_electrode(n As Integer) As Integer
        Dim result As Integer

        If n = -1 Then 'pseudo AB
            result = 0
        ElseIf n > 0 Then
            If unused_electrodes(n) > 0 Then result = 1
        Else
            result = 1

        End If

        Return result

    End Function
    ''' <summary>
    ''' Seeds current_pairs with the first nAB_arrays(1) rows of slot 1 (including column 3), then
    ''' merges every slot's distinct pairs, skipping duplicates and pairs with unused electrodes,
    ''' and finally re-estimates TotalTime from the merged count.
    ''' </summary>
    Public Sub prepare_all_current_pairs_and_time()
        Dim ii As Integer
        Dim i As Integer
        Dim AA, BB As Integer
        Dim mytemp As Single

        ncurrent_pairs = 0
        If nAB_arrays(1) > 0 Then
            For i = 1 To nAB_arrays(1)
                current_pairs(i, 1) = arrays(1, i, 1)
                current_pairs(i, 2) = arrays(1, i, 2)
                current_pairs(i, 3) = arrays(1, i, 3)
                ncurrent_pairs = ncurrent_pairs + 1
            Next i

        End If

        For ii = 1 To narrays

            If nAB_arrays(ii) > 0 Then
                For i = 1 To nAB_arrays(ii)
                    AA = AB_arrays(ii, i, 1)
                    BB = AB_arrays(ii, i, 2)

                    ' Slot 1 is visited again here, but its pairs already seeded above match and
                    ' are skipped as duplicates.
                    Call Add_this_AB_to_current_pairs(AA, BB)
                Next i
            End If

        Next ii


        ' Uses 1.2 per pair with no margin, unlike the estimate in find_all_NABMN_NAB; 50 pairs
        ' with time4oneAB 3 give 4.2 * 50 / 60 = 3.5, which is then converted to an Integer.
        mytemp = (time4oneAB + 1.2) * ncurrent_pairs / 60
        TotalTime = mytemp

    End Sub
    Public Sub Add_this_AB_to_current_pairs(ByRef aa As Short, ByRef bb As Short)

        Dim i As Integer

        ' Only positive electrode numbers are tested, so pairs with -1 or 0 pass this check.
        If check_if_this_AB_are_unused_electrodes(aa, bb) Then Exit Sub

        If (ncurrent_pairs > 0) Then
            For i = 1 To ncurrent_pairs

                ' And binds tighter than Or, so this matches the pair in either orientation.
                If aa = current_pairs(i, 1) And bb = current_pairs(i, 2) Or aa = current_pairs(i, 2) And bb = current_pairs(i, 1) Then
                    Exit Sub
                End If

            Next i

        End If

        ncurrent_pairs = ncurrent_pairs + 1

        current_pairs(ncurrent_pairs, 1) = aa
        current_pairs(ncurrent_pairs, 2) = bb

        ' The logged index is zero-based, one less than the slot just filled.
        PrintLine(log_file_no, "AB pairs", ncurrent_pairs - 1, aa, bb)

    End Sub
    ''' <summary>
    ''' Differs from unused_electrode on its own: 0 and negative numbers are ignored, so (0, 5) with
    ''' electrode 5 in use returns False.
    ''' </summary>
    Function check_if_this_AB_are_unused_electrodes(aaa As Short, bbb As Short) As Boolean
        Dim n As Integer = 0
        If aaa > 0 Then n = n + unused_electrode(aaa)
        If bbb > 0 Then n = n + unused_electrode(bbb)

        If n < 1 Then Return False Else Return True

    End Function

    ' global working data, file name
    ''' <summary>
    ''' work file name
    ''' </summary>
    ''' <remarks></remarks>
    Public fnameg As String
    ''' <summary>
    ''' working directory
    ''' </summary>
    ''' <remarks></remarks>
    Public dirname As String
    Public error375 As String
    Public xmaxg As Short
    Public zmaxg As Short
    Public current_max As Single
    Public mousepointer As Integer

    Public N1chABMN As Integer
    ''' <summary>
    ''' timedelay for muux
    ''' </summary>
    ''' <remarks></remarks>
    Public nset_current_on As Short

    ''' <summary>
    ''' timedelay for muux
    ''' </summary>
    ''' <remarks></remarks>
    Public nset_current_off As Short
    ''' <summary>
    ''' Per-pair acquisition time that both TotalTime estimates scale by the pair count.
    ''' </summary>
    Public time4oneAB As Single
    ''' <summary>
    ''' acquisiation time 
    ''' </summary>
    ''' <remarks></remarks>
    Public TotalTime As Integer
    Public my_password As String
    Public val1 As Single
    Public val1_inc, val1_min, val1_max As Single
    Public val2 As Integer
    Public val2_inc, val2_min, val2_max As Integer
    Public int_or_float As Boolean

    Public Nspv As Short

End Module
