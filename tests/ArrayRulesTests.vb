''' <summary>
''' The rules that the layouts rest on, each checked against values worked out by hand for a short
''' line of 8 (or 16) electrodes.
''' </summary>
Public Class ArrayRulesTests

    ''' <summary>
    ''' Each point is one column, counted from 1: rows 1 to 4 hold A, B, M and N. Row 1 of xz is the
    ''' mean of the electrode numbers with remote ones left out; for example, 1, 7, 3, 5 gives 4.
    ''' </summary>
    Private ABMN(4, maximum_ABMN) As Integer
    Private xz(2, maximum_ABMN) As Single
    Private count As Integer

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test here starts with no electrode marked
    ''' unused.
    ''' </summary>
    Public Sub New()
        Array.Clear(unused_electrodes, 0, unused_electrodes.Length)
    End Sub

    ''' <summary>
    ''' Copies one point's A, B, M and N so the row can be compared with an array literal.
    ''' </summary>
    Private Function Row(ByVal i As Integer) As Integer()
        Return {ABMN(1, i), ABMN(2, i), ABMN(3, i), ABMN(4, i)}
    End Function

    <Fact>
    Sub Wenner_Schlumberger_and_dipole_dipole_generators()
        ' Spacing 1 gives 5 points (1-4 up to 5-8) and spacing 2 gives two (1-7 and 2-8), so 7 in
        ' all. Row 5 is the last spacing-1 point and row 6 the first spacing-2 one.
        create_wenner_array(2, 8, count, ABMN, xz)
        Assert.Equal(7, count)
        Assert.Equal({5, 8, 6, 7}, Row(5))
        Assert.Equal({1, 7, 3, 5}, Row(6))
        Assert.Equal({4.0F, 3.0F}, {xz(1, 6), xz(2, 6)})

        ' K = 2 spacings n, L = 1 MN spacing, packed as L * 1000 + K.
        create_Schlumberger_array(1002, 8, count, ABMN, xz)
        ' With n = 1 a point spans 4 electrodes, giving 5 points; with n = 2 it spans 6, giving 3.
        ' Row 6 is the first n = 2 point.
        Assert.Equal(8, count)
        Assert.Equal({1, 4, 2, 3}, Row(1))
        Assert.Equal({1, 6, 3, 4}, Row(6))
        Assert.Equal({3.5F, 1.5F}, {xz(1, 6), xz(2, 6)})

        ' n = 1 to 2, dipole length 1.
        create_DPDP_array(2001, 8, count, ABMN, xz)
        ' With n = 1 a point spans 4 electrodes (5 points) and with n = 2 it spans 5 (4 points),
        ' so 9 in all.
        Assert.Equal(9, count)
        Assert.Equal({1, 2, 4, 5}, Row(6))
        Assert.Equal({3.0F, 1.5F}, {xz(1, 6), xz(2, 6)})
    End Sub

    <Fact>
    Sub Bipole_bipole_and_gradient_generators()
        InProgram(Sub()
                      create_BPBP_array(2, 8, count, ABMN, xz)
                      ' Spacing 1 gives 5 points; spacing 2 adds 1-3-5-7 and 2-4-6-8.
                      Assert.Equal(7, count)
                      Assert.Equal({1, 3, 5, 7}, Row(6))
                      Assert.Equal({4.0F, 3.0F}, {xz(1, 6), xz(2, 6)})

                      create_gradient_array(3, 8, count, ABMN, xz)
                      Assert.Equal(13, count)
                      ' Rows 6 and 10 keep A = 1 and B = 5 while M and N move from 2-3 to 3-4.
                      Assert.Equal({1, 5, 2, 3}, Row(6))
                      Assert.Equal({1, 5, 3, 4}, Row(10))
                  End Sub)
    End Sub

    <Fact>
    Sub Pole_dipole_and_pole_pole_generators_use_minus_one_for_the_remote_electrode()
        create_pole_dipole_x2_array(1002, 8, count, ABMN, xz)
        ' B = -1 marks the remote electrode. The forward pass has A at 1 to 6 for n = 1 and at 1
        ' to 5 for n = 2, 11 points; the mirror pass adds 11 more.
        Assert.Equal(22, count)
        Assert.Equal({1, -1, 2, 3}, Row(1))
        Assert.Equal({1, -1, 3, 4}, Row(7))
        ' The mirror pass: the current electrode right of the potential dipole.
        Assert.Equal({3, -1, 1, 2}, Row(12))
        Assert.Equal({8, -1, 5, 6}, Row(22))

        create_pole_pole_array(2, 8, count, ABMN, xz)
        ' Both B and N are remote. Spacing 1 takes A from 1 to 7 and spacing 2 from 1 to 6, so row
        ' 8 is the first spacing-2 point.
        Assert.Equal(13, count)
        Assert.Equal({1, -1, 3, -1}, Row(8))
        Assert.Equal({2.0F, 1.0F}, {xz(1, 8), xz(2, 8)})
    End Sub

    <Fact>
    Sub ALNOVIK_surface_and_crosshole_generators()
        Dim AB(2, 5000) As Integer
        Dim n As Integer
        ' Levels below 2 are taken as 2: tilts 4 and 7 on 16 electrodes.
        create_ZZ_surface_array(1, 16, n, AB, xz)
        Assert.Equal(10, n)
        Assert.Equal({1, 9, 8, 16, 1, 15, 2, 16}, {AB(1, 1), AB(2, 1), AB(1, 8), AB(2, 8), AB(1, 9), AB(2, 9), AB(1, 10), AB(2, 10)})
        Assert.Equal({5.0F, 2.0F}, {xz(1, 1), xz(2, 1)})

        create_ZZ_crosshole_array(1, 16, n, AB)
        ' Mode 1 gives two B electrodes to each of the 8 odd A electrodes, as rows 15 and 16 show
        ' for A = 15.
        Assert.Equal(16, n)
        Assert.Equal({15, 2, 15, 10}, {AB(1, 15), AB(2, 15), AB(1, 16), AB(2, 16)})
        create_ZZ_crosshole_array(2, 16, n, AB)
        ' Mode 2 pairs every odd electrode with every even one: 8 times 8 gives 64 pairs, ending
        ' with 15-16.
        Assert.Equal(64, n)
        Assert.Equal({15, 16}, {AB(1, 64), AB(2, 64)})
        create_ZZ_crosshole_array(3, 16, n, AB)
        Assert.Equal(32, n)
        Assert.Equal({4, 8, 12, 16}, {AB(2, 1), AB(2, 2), AB(2, 3), AB(2, 4)})
        create_ZZ_crosshole_array(4, 16, n, AB)
        Assert.Equal(64, n)
        Assert.Equal({1, 9, 8, 16}, {AB(1, 1), AB(2, 1), AB(1, 64), AB(2, 64)})
        create_ZZ_crosshole_array(5, 16, n, AB)
        Assert.Equal(64, n)
    End Sub

    <Fact>
    Sub Unused_electrodes_are_left_out_and_the_remote_electrode_is_always_usable()
        unused_electrodes(5) = 1
        ' Electrode -1 counts as usable; 0, -5 and the marked electrode 5 count as unused.
        Assert.Equal({0, 1, 1, 1, 0}, {unused_electrode(-1), unused_electrode(0), unused_electrode(-5), unused_electrode(5), unused_electrode(6)})
        ' B = 5 makes the point bad; B = -1 does not.
        Assert.True(check_if_any_elect_is_bad(1, 5, 2, 3, 64))
        Assert.False(check_if_any_elect_is_bad(1, -1, 2, 3, 64))
        ' Past the line, and past the end of unused_electrodes, as a wide Schlumberger layout reaches.
        Assert.True(check_if_any_elect_is_bad(1, 400, 2, 3, 64))

        ' With electrode 5 out, only 1-4-2-3 and 2-8-4-6 of the 7 points avoid it.
        create_wenner_array(2, 8, count, ABMN, xz)
        Assert.Equal(2, count)
        Assert.Equal({2, 8, 4, 6}, Row(2))

        Dim rows(,) As Short = {{1, 4, 2, 3}, {5, 8, 6, 7}, {5, -1, 6, -1}, {0, 4, 2, 3}}
        For i As Integer = 0 To 3
            For k As Integer = 0 To 3
                arrays(3, i + 1, k + 1) = rows(i, k)
            Next
            arrays_posi(3, i + 1, 1) = i + 1
        Next
        nABMN_arrays(3) = 4
        ' The kept rows close up in order and keep their arrays_posi, so the third input row moves
        ' to slot 2 and keeps position 3.
        remove_points_with_unused_electrodes(3)
        Assert.Equal(2, nABMN_arrays(3))
        Assert.Equal({5S, -1S, 6S, -1S}, {arrays(3, 2, 1), arrays(3, 2, 2), arrays(3, 2, 3), arrays(3, 2, 4)})
        Assert.Equal(3.0F, arrays_posi(3, 2, 1))
        ' The module arrays persist between tests, so slot 3 is emptied here.
        nABMN_arrays(3) = 0
    End Sub

    <Fact>
    Sub Repeated_AB_pairs_count_once_in_either_order()
        InProgram(Sub()
                      Dim pairs(,) As Short = {{3, 7}, {7, 3}, {3, 8}}
                      For i As Integer = 0 To 2
                          arrays(4, i + 1, 1) = pairs(i, 0)
                          arrays(4, i + 1, 2) = pairs(i, 1)
                      Next
                      nABMN_arrays(4) = 3
                      find_NAB_for_this_array(4)
                      ' 3-7 and 7-3 count as one pair, so 3-8 is the second.
                      Assert.Equal(2, nAB_arrays(4))
                      Assert.Equal({3, 8}, {AB_arrays(4, 2, 1), AB_arrays(4, 2, 2)})

                      ' ALNOVIK's pairs come first; the other arrays' (2, then 4) join unless repeated or unused.
                      unused_electrodes(5) = 1
                      arrays(1, 1, 1) = 1 : arrays(1, 1, 2) = 9
                      AB_arrays(1, 1, 1) = 1 : AB_arrays(1, 1, 2) = 9
                      nAB_arrays(1) = 1
                      Dim others(,) As Integer = {{9, 1}, {2, 5}, {3, -1}}
                      For i As Integer = 0 To 2
                          AB_arrays(2, i + 1, 1) = others(i, 0)
                          AB_arrays(2, i + 1, 2) = others(i, 1)
                      Next
                      nAB_arrays(2) = 3
                      time4oneAB = 58.8
                      prepare_all_current_pairs_and_time()
                      ' Array 2 adds only 3, -1 (9-1 repeats 1-9, and 2-5 uses electrode 5); array
                      ' 4 then adds 3-7 and 3-8.
                      Assert.Equal(4, ncurrent_pairs)
                      Assert.Equal({3S, -1S, 3S, 8S}, {current_pairs(2, 1), current_pairs(2, 2), current_pairs(4, 1), current_pairs(4, 2)})
                      ' (58.8 + 1.2) seconds for each of 4 pairs is 240 seconds, or 4 minutes.
                      Assert.Equal(4, TotalTime)
                  End Sub)
    End Sub

    <Fact>
    Sub The_totals_scale_ALNOVIK_by_the_usable_electrodes()
        InProgram(Sub()
                      For i As Integer = 1 To 10
                          arrays(1, i, 1) = i
                          arrays(1, i, 2) = i + 8
                      Next
                      nABMN_arrays(1) = 10
                      unused_electrodes(60) = 1
                      Nunused_electrodes = 1
                      time4oneAB = 10.7
                      find_all_NABMN_NAB()
                      ' 10 pairs times (64 - 3 - 1) readings gives 600.
                      Assert.Equal(600, total_ABMN)
                      Assert.Equal(10, total_NAB)
                      Assert.Equal(1, narrays_choose)
                      ' (10.7 + 1.2) times 10 divided by 60 is 1.98, rounded to 2 minutes.
                      Assert.Equal(2, TotalTime)
                  End Sub)
    End Sub

    <Fact>
    Sub Geometric_factors_give_two_pi_a_for_Wenner_and_a_marker_for_a_bad_layout()
        Dim two_pi As Double = 2 * Math.PI
        Dim arrays_screen As New FormArrays
        ' Wenner with a = 1: A = 0, M = 1, N = 2, B = 3.
        Assert.Equal(two_pi, cal_ABMN_gf_XYZ(0, 0, 0, 3, 0, 0, 1, 0, 0, 2, 0, 0), 4)
        Assert.Equal(two_pi, cal_ABMN_gf_XY(0, 0, 3, 0, 1, 0, 2, 0), 4)
        Assert.Equal(two_pi, cal_ABMN_gf_X(0, 3, 1, 2), 4)
        Assert.Equal(two_pi, Cal_gf4ABMN_3D(0, 0, 0, 3, 0, 0, 1, 0, 0, 2, 0, 0), 4)
        Assert.Equal(two_pi, Cal_gf4ABMN_2D(0, 0, 3, 0, 1, 0, 2, 0), 4)
        Assert.Equal(two_pi, Cal_gf4ABMN_1D(0, 3, 1, 2), 4)
        ' Electrode numbers 1, 4, 2, 3 are one apart, the same as positions 0, 3, 1, 2.
        Assert.Equal(two_pi, Cal_gf4ABMN_1D_int(1, 4, 2, 3), 4)
        Assert.Equal(two_pi, arrays_screen.cal_Gfactor1D_surface(0, 3, 1, 2), 4)
        ' Pole-pole, A = 1 and M = 3 with B and N remote: 2 pi AM.
        Assert.Equal(2 * two_pi, Cal_gf4ABMN_1D_int(1, -1, 3, -1), 3)
        ' M on N: no potential difference.
        Assert.Equal(1000000.0F, cal_ABMN_gf_XYZ(0, 0, 0, 3, 0, 0, 1, 0, 0, 1, 0, 0))
        Assert.Equal(1000000.0F, cal_ABMN_gf_XY(0, 0, 3, 0, 1, 0, 1, 0))
        Assert.Equal(1000000.0F, cal_ABMN_gf_X(0, 3, 1, 1))
        ' The markers differ: 1,000,000 from the XYZ, XY and X helpers, 12,000,000 here, and
        ' 10,000,000 from cal_Gfactor1D_surface.
        Assert.Equal(12000000.0F, Cal_gf4ABMN_1D(0, 3, 1, 1))
        Assert.Equal(10000000.0F, arrays_screen.cal_Gfactor1D_surface(0, 3, 1, 1))
        ' A on M.
        Assert.Equal(12000000.0F, Cal_gf4ABMN_3D(0, 0, 0, 3, 0, 0, 0, 0, 0, 2, 0, 0))
        Assert.Equal(12000000.0F, Cal_gf4ABMN_2D(0, 0, 3, 0, 0, 0, 2, 0))
        ' The screen is never shown; it is only needed to call cal_Gfactor1D_surface.
        arrays_screen.Dispose()
    End Sub

End Class
