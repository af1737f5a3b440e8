''' <summary>
''' Builds electrode-index lists for surveys on a line of Nele numbered electrodes and computes
''' geometric factors for them. Each four-electrode create_ routine walks spacing and position loops
''' and builds a candidate A, B, M, N quadruple. It drops the candidate if check_if_any_elect_is_bad
''' rejects any index; otherwise it appends it as a column of ABMN, puts its center in xz row 1 and
''' a spacing value in row 2, and returns the count through NABMN. A −1 index marks an electrode
''' left out of the quadruple; the check skips it and Cal_gf4ABMN_1D_int moves it far away. The
''' four-electrode routines stop at the shared maximum_ABMN, while the ZZ routines emit
''' two-electrode pairs with no cap.
''' </summary>
Module Module_Arrays

    ''' <summary>
    ''' Places A, M, N, B at equal steps j, so for j 2 and k 1 the quadruple is c1 1, p1 3, p2 5, c2
    ''' 7, with xz row 1 set to 4 and row 2 to 3. ABMN and xz are written in place, so the caller
    ''' must size them with upper bounds of at least 4 and 2 in the first dimension and maximum_ABMN
    ''' in the second.
    ''' </summary>
    Public Sub create_wenner_array(ByVal N As Integer, ByVal Nele As Integer, ByRef NABMN As Integer, ByRef ABMN As Integer(,), ByRef xz As Single(,))
        ' The loop counters are Short, so N and Nele must stay within the Short range.
        Dim i, j, k As Short
        Dim c1, c2, p1, p2 As Integer
        Dim iabmn As Integer

        iabmn = 0

        For i = 1 To N
            j = i
            For k = 1 To Nele
                c1 = k
                c2 = c1 + 3 * j
                p1 = c1 + j
                p2 = p1 + j
                ' Candidates running past Nele or touching a flagged electrode are skipped before
                ' being counted, so positions near the end of the line drop out as the step grows.
                If check_if_any_elect_is_bad(c1, c2, p1, p2, Nele) = True Then Continue For
                iabmn = iabmn + 1
                ' Going one past the cap undoes the increment and leaves both loops, so at most
                ' maximum_ABMN entries are written and NABMN equals the number stored.
                If iabmn > maximum_ABMN Then
                    iabmn = iabmn - 1
                    GoTo end_of_wenner_loop
                End If
                xz(1, iabmn) = 0.5 * (p1 + p2) 'center point
                xz(2, iabmn) = 0.5 * System.Math.Abs(c2 - c1) 'half spac.
                ABMN(1, iabmn) = c1
                ABMN(2, iabmn) = c2
                ABMN(3, iabmn) = p1
                ABMN(4, iabmn) = p2
            Next k
        Next i

        GoTo next_line

end_of_wenner_loop:

next_line:

        NABMN = iabmn
    End Sub

    ''' <summary>
    ''' Puts a potential dipole of length ip between A and B, each n·ip outside it. For ip 1, n 2
    ''' and k 1 it yields c1 1, p1 3, p2 4, c2 6, center 3.5 and spacing value 0.25 × |4 − 10| =
    ''' 1.5.
    ''' </summary>
    Public Sub create_Schlumberger_array(ByVal N As Integer, ByVal Nele As Integer, ByRef NABMN As Integer, ByRef ABMN As Integer(,), ByRef xz As Single(,))
        Dim j, k, i As Short
        Dim ip As Short
        Dim c1, c2, p1, p2, iabmn As Integer
        Dim NMAX, MMAX As Integer

        iabmn = 0

        ' N packs two counts: the thousands part bounds the dipole length and the remainder bounds
        ' n, e.g. 3005 gives NMAX 3 and MMAX 5. CInt rounds rather than truncates, so with a
        ' remainder above 500, as in 3600, NMAX becomes 4, MMAX −400 and no entries are made.
        NMAX = CInt(N / 1000)  'number of different MN's
        MMAX = N - NMAX * 1000  'number of different n spacings 

        For i = 1 To NMAX
            ip = i
            For j = 1 To MMAX
                ' N is ByVal, so reusing it as the n factor does not reach the caller; the packed
                ' value was already decoded above.
                N = j
                For k = 1 To Nele
                    c1 = k
                    p1 = c1 + N * ip
                    p2 = p1 + ip
                    c2 = p2 + N * ip
                    If check_if_any_elect_is_bad(c1, c2, p1, p2, Nele) = True Then Continue For

                    iabmn = iabmn + 1
                    If iabmn > maximum_ABMN Then
                        iabmn = iabmn - 1
                        GoTo end_of_schlumberger_loop
                    End If

                    xz(1, iabmn) = 0.5 * (p1 + p2) 'center point
                    xz(2, iabmn) = 0.25 * System.Math.Abs(c1 + p1 - (c2 + p2)) 'half spac.


                    ABMN(1, iabmn) = c1
                    ABMN(2, iabmn) = c2
                    ABMN(3, iabmn) = p1
                    ABMN(4, iabmn) = p2
                Next k
            Next j
        Next i


        GoTo next_line

end_of_schlumberger_loop:



next_line:

        NABMN = iabmn
    End Sub


    ''' <summary>
    ''' Places a current dipole c1–c2 and a potential dipole p1–p2, each ip long, with n·ip between
    ''' c2 and p1. Here the outer loop runs to the remainder MMAX as the dipole length and the
    ''' middle loop to the thousands part NMAX as n, the reverse of create_Schlumberger_array. For
    ''' ip 1, n 1 and k 1 the quadruple is 1, 2, 3, 4, with center 2.5 and spacing value 1.
    ''' </summary>
    Public Sub create_DPDP_array(ByVal N As Integer, ByVal Nele As Integer, ByRef NABMN As Integer, ByRef ABMN As Integer(,), ByRef xz As Single(,))

        Dim j, k, i As Short
        Dim ip As Short
        Dim c1, c2, p1, p2, iabmn As Integer
        Dim NMAX, MMAX As Integer

        iabmn = 0

        ' Decoded as in create_Schlumberger_array, with the same CInt rounding.
        NMAX = CInt(N / 1000)  'number of different MN's
        MMAX = N - NMAX * 1000  'number of different n spacings 

        For i = 1 To MMAX
            ip = i
            For j = 1 To NMAX
                N = j
                For k = 1 To Nele
                    c1 = k
                    c2 = c1 + ip
                    p1 = c2 + ip * N
                    p2 = p1 + ip

                    If check_if_any_elect_is_bad(c1, c2, p1, p2, Nele) = True Then Continue For

                    iabmn = iabmn + 1
                    If iabmn > maximum_ABMN Then
                        iabmn = iabmn - 1
                        GoTo end_of_DPDP_loop
                    End If

                    ' The center is the midpoint of the two dipole midpoints, and row 2 is half
                    ' the distance between those midpoints.
                    xz(1, iabmn) = 0.5 * (0.5 * (c1 + c2) + 0.5 * (p1 + p2)) 'center point
                    xz(2, iabmn) = 0.5 * System.Math.Abs((p1 + p2) / 2 - (c1 + c2) / 2) 'half spac.

                    ABMN(1, iabmn) = c1
                    ABMN(2, iabmn) = c2
                    ABMN(3, iabmn) = p1
                    ABMN(4, iabmn) = p2
                Next k
            Next j
        Next i

        GoTo next_line

end_of_DPDP_loop:


next_line:

        NABMN = iabmn
    End Sub


    ''' <summary>
    ''' Four equally spaced electrodes in the order c1, c2, p1, p2, with the step running from 1 to
    ''' the given N. For step 1 and k 1 this is 1, 2, 3, 4, center 2.5 and spacing value 0.5 × (4 −
    ''' 1) = 1.5.
    ''' </summary>
    Public Sub create_BPBP_array(ByVal N As Integer, ByVal Nele As Integer, ByRef NABMN As Integer, ByRef ABMN As Integer(,), ByRef xz As Single(,))
        Dim j, k As Short
        Dim c1, c2, p1, p2, iabmn As Integer
        Dim NMAX As Integer

        iabmn = 0
        NMAX = N
        For j = 1 To NMAX
            ' Reuses the ByVal N as the current step; the caller's value is unaffected.
            N = j
            For k = 1 To Nele
                c1 = k
                c2 = c1 + N
                p1 = c2 + N
                p2 = p1 + N

                If check_if_any_elect_is_bad(c1, c2, p1, p2, Nele) = True Then Continue For

                iabmn = iabmn + 1
                If iabmn > maximum_ABMN Then
                    iabmn = iabmn - 1
                    GoTo end_of_BPBP_loop
                End If

                xz(1, iabmn) = 0.5 * (0.5 * (c1 + c2) + 0.5 * (p1 + p2)) 'center point
                xz(2, iabmn) = 0.5 * System.Math.Abs(p2 - c1) 'half spac.

                ' Writes to the log, file log_file_no, which must be open before this routine runs.
                PrintLine(log_file_no, "bipole-bipole array:", iabmn, c1, c2, p1, p2, xz(1, iabmn), xz(2, iabmn))

                ABMN(1, iabmn) = c1
                ABMN(2, iabmn) = c2
                ABMN(3, iabmn) = p1
                ABMN(4, iabmn) = p2
            Next k
        Next j


end_of_BPBP_loop:

        NABMN = iabmn
    End Sub

    ''' <summary>
    ''' For each span j from 2 to N, tries every split into an offset a from c1 to p1 and a
    ''' remainder S = j − a from p2 to c2. The unit potential dipole p1–p2 therefore sits between
    ''' the current electrodes, and c2 − c1 is always j + 1. For j 3, a 1 and k 1 this gives c1 1,
    ''' p1 2, p2 3, c2 5, center 0.25 × 11 = 2.75 and spacing value 0.25 × |3 − 8| = 1.25. N below 2
    ''' makes no entries.
    ''' </summary>
    Public Sub create_gradient_array(ByVal N As Integer, ByVal Nele As Integer, ByRef NABMN As Integer, ByRef ABMN As Integer(,), ByRef xz As Single(,))

        Dim i, j, k As Short
        Dim c1, c2, p1, p2, iabmn As Integer
        Dim NMAX As Integer
        Dim S, a As Short

        iabmn = 0
        NMAX = N
        For i = 2 To NMAX
            j = i
            For a = 1 To j - 1
                N = a
                S = j - N
                For k = 1 To Nele
                    c1 = k
                    p1 = c1 + N
                    p2 = p1 + 1
                    c2 = p2 + S

                    If check_if_any_elect_is_bad(c1, c2, p1, p2, Nele) = True Then Continue For

                    iabmn = iabmn + 1
                    If iabmn > maximum_ABMN Then
                        iabmn = iabmn - 1
                        GoTo end_of_gradient_loop
                    End If

                    xz(1, iabmn) = 0.25 * (p1 + p2 + c1 + c2) 'center point
                    xz(2, iabmn) = 0.25 * System.Math.Abs(c1 + p1 - (p2 + c2)) 'half spac.

                    ' Writes to the log, file log_file_no, which must be open before this routine runs.
                    PrintLine(log_file_no, "bipole-bipole array:", iabmn, c1, c2, p1, p2, xz(1, iabmn), xz(2, iabmn))

                    ABMN(1, iabmn) = c1
                    ABMN(2, iabmn) = c2
                    ABMN(3, iabmn) = p1
                    ABMN(4, iabmn) = p2
                Next k
            Next a
        Next i


end_of_gradient_loop:

        NABMN = iabmn
    End Sub
    ''' <summary>
    ''' Builds pole-dipole quadruples in two orientations: the first j loop puts the current pole
    ''' before the potential dipole and the second puts it after. Each uses dipole length i and a
    ''' pole-to-dipole gap of j × i, and ABMN row 2 holds −1. N is packed as in
    ''' create_Schlumberger_array. For i 1, j 1 and k 1, the forward entry is c 1, pp 2, ppp 3 with
    ''' center 1.75, and the reverse is pp 1, ppp 2, c 3 with center 2.25; both have spacing value
    ''' 1.
    ''' </summary>
    Public Sub create_pole_dipole_x2_array(ByVal N As Integer, ByVal Nele As Integer, ByRef NABMN As Integer, ByRef ABMN As Integer(,), ByRef xz As Single(,))
        Dim i, j, k As Short
        Dim ip As Short
        Dim c1, iabmn As Integer
        Dim NMAX, MMAX As Integer
        Dim c, pp, ppp As Integer

        iabmn = 0

        NMAX = CInt(N / 1000)  'number of different MN's
        MMAX = N - NMAX * 1000  'number of different n spacings 

        For i = 1 To NMAX
            For j = 1 To MMAX
                ip = j * i
                For k = 1 To Nele

                    c = k
                    pp = c + ip
                    ppp = pp + i
                    c1 = -1
                    If check_if_any_elect_is_bad(c, c1, pp, ppp, Nele) = True Then Continue For

                    iabmn = iabmn + 1
                    If iabmn > maximum_ABMN Then
                        iabmn = iabmn - 1
                        GoTo end_of_pole_dipole_loop
                    End If

                    xz(1, iabmn) = 0.5 * (0.5 * (pp + ppp) + c) 'center point
                    xz(2, iabmn) = 0.5 * System.Math.Abs(ppp - c) 'half spac.


                    ABMN(1, iabmn) = c
                    ABMN(2, iabmn) = c1
                    ABMN(3, iabmn) = pp
                    ABMN(4, iabmn) = ppp
                Next k
            Next j


            For j = 1 To MMAX
                ip = j * i
                For k = 1 To Nele

                    c1 = -1
                    pp = k
                    ppp = pp + i
                    c = ppp + ip
                    ' The argument order differs from the forward loop, but the check treats all
                    ' four indices alike, so only their values matter.
                    If check_if_any_elect_is_bad(c1, c, pp, ppp, Nele) = True Then Continue For

                    iabmn = iabmn + 1
                    If iabmn > maximum_ABMN Then
                        iabmn = iabmn - 1
                        GoTo end_of_pole_dipole_loop
                    End If

                    xz(1, iabmn) = 0.5 * (0.5 * (pp + ppp) + c) 'center point
                    xz(2, iabmn) = 0.5 * System.Math.Abs(c - pp) 'half spac.


                    ABMN(1, iabmn) = c
                    ABMN(2, iabmn) = c1
                    ABMN(3, iabmn) = pp
                    ABMN(4, iabmn) = ppp
                Next k
            Next j

' The jump target sits inside the i loop, so reaching the cap only ends the current i. Each later
' i hits the cap again on its first accepted candidate and jumps back here, so nothing past
' maximum_ABMN is stored.
end_of_pole_dipole_loop:

        Next i

        NABMN = iabmn

    End Sub
    ''' <summary>
    ''' Only c1 and p1 are real electrodes, N apart; c2 and p2 are −1, which the check ignores. For
    ''' step 2 and k 1 the pair is 1 and 3, with center 2 and spacing value 1.
    ''' </summary>
    Public Sub create_pole_pole_array(ByVal N As Integer, ByVal Nele As Integer, ByRef NABMN As Integer, ByRef ABMN As Integer(,), ByRef xz As Single(,))
        Dim j, k As Short
        Dim c1, c2, p1, p2, iabmn As Integer
        Dim NMAX As Integer

        iabmn = 0
        NMAX = N
        For j = 1 To NMAX
            N = j
            For k = 1 To Nele
                c1 = k
                c2 = -1
                p1 = c1 + N
                p2 = -1

                If check_if_any_elect_is_bad(c1, c2, p1, p2, Nele) = True Then Continue For

                iabmn = iabmn + 1
                If iabmn > maximum_ABMN Then
                    iabmn = iabmn - 1
                    GoTo end_of_pole_pole_loop
                End If

                xz(1, iabmn) = 0.5 * (p1 + c1) 'center point
                xz(2, iabmn) = 0.5 * System.Math.Abs(p1 - c1) 'half spac.


                ABMN(1, iabmn) = c1
                ABMN(2, iabmn) = c2
                ABMN(3, iabmn) = p1
                ABMN(4, iabmn) = p2
            Next k
        Next j


end_of_pole_pole_loop:

        NABMN = iabmn
    End Sub

    ''' <summary>
    ''' Produces current pairs only, symmetric about a center electrode i: for each of Ntilt offsets
    ''' jx from the table below, the pair i − jx and i + jx is kept when both ends lie in 1..Nele.
    ''' For jx 4 and i 5 the pair is 1 and 9, with xz row 1 set to 5 and row 2 to 8 / 2 / 2 = 2.
    ''' There is no maximum_ABMN cap and no unused_electrodes check here, so AB and xz must have
    ''' room for every pair.
    ''' </summary>
    Public Sub create_ZZ_surface_array(ByVal N As Integer, ByVal Nele As Integer, ByRef NAB As Integer, ByRef AB As Integer(,), ByRef xz As Single(,))

        Dim j, jx As Short
        Dim iab, tilt() As Integer
        ReDim tilt(20)
        Dim Ntilt As Integer
        Dim E1, E2, i As Integer

        iab = 0
        Ntilt = CShort(N)

        ' N is clamped to the table rows 2 through 15; tilt is sized to index 20, which covers the
        ' largest row of 15 offsets.
        If Ntilt < 2 Then Ntilt = 2
        If Ntilt > 15 Then Ntilt = 15

        Select Case Ntilt
            Case 2
                tilt(1) = 4
                tilt(2) = 7
            Case 3
                tilt(1) = 4
                tilt(2) = 7
                tilt(3) = 13

            Case 4
                tilt(1) = 3
                tilt(2) = 7
                tilt(3) = 12
                tilt(4) = 17
            Case 5
                tilt(1) = 3
                tilt(2) = 7
                tilt(3) = 12
                tilt(4) = 17
                tilt(5) = 22

            Case 6
                tilt(1) = 2
                tilt(2) = 6
                tilt(3) = 10
                tilt(4) = 14
                tilt(5) = 19
                tilt(6) = 25

            Case 7
                tilt(1) = 2
                tilt(2) = 5
                tilt(3) = 9
                tilt(4) = 13
                tilt(5) = 17
                tilt(6) = 21
                tilt(7) = 25

            Case 8
                tilt(1) = 2
                tilt(2) = 5
                tilt(3) = 9
                tilt(4) = 13
                tilt(5) = 17
                tilt(6) = 21
                tilt(7) = 25
                tilt(8) = 29

            Case 9
                tilt(1) = 2
                tilt(2) = 5
                tilt(3) = 9
                tilt(4) = 13
                tilt(5) = 17
                tilt(6) = 21
                tilt(7) = 25
                tilt(8) = 29
                tilt(9) = 33

            Case 10
                tilt(1) = 2
                tilt(2) = 5
                tilt(3) = 8
                tilt(4) = 11
                tilt(5) = 14
                tilt(6) = 17
                tilt(7) = 20
                tilt(8) = 23
                tilt(9) = 26
                tilt(10) = 29


            Case 11
                tilt(1) = 2
                tilt(2) = 5
                tilt(3) = 8
                tilt(4) = 11
                tilt(5) = 14
                tilt(6) = 17
                tilt(7) = 20
                tilt(8) = 23
                tilt(9) = 26
                tilt(10) = 29
                tilt(11) = 33

            Case 12
                tilt(1) = 2
                tilt(2) = 5
                tilt(3) = 8
                tilt(4) = 11
                tilt(5) = 14
                tilt(6) = 17
                tilt(7) = 20
                tilt(8) = 23
                tilt(9) = 26
                tilt(10) = 29
                tilt(11) = 33
                tilt(12) = 37

            Case 13
                tilt(1) = 2
                tilt(2) = 4
                tilt(3) = 6
                tilt(4) = 9
                tilt(5) = 12
                tilt(6) = 15
                tilt(7) = 18
                tilt(8) = 21
                tilt(9) = 24
                tilt(10) = 27
                tilt(11) = 30
                tilt(12) = 33
                tilt(13) = 37

            Case 14
                tilt(1) = 2
                tilt(2) = 4
                tilt(3) = 6
                tilt(4) = 8
                tilt(5) = 10
                tilt(6) = 12
                tilt(7) = 15
                tilt(8) = 18
                tilt(9) = 21
                tilt(10) = 24
                tilt(11) = 27
                tilt(12) = 31
                tilt(13) = 35
                tilt(14) = 39

            Case 15
                tilt(1) = 2
                tilt(2) = 4
                tilt(3) = 6
                tilt(4) = 8
                tilt(5) = 10
                tilt(6) = 12
                tilt(7) = 14
                tilt(8) = 16
                tilt(9) = 18
                tilt(10) = 21
                tilt(11) = 24
                tilt(12) = 28
                tilt(13) = 32
                tilt(14) = 36
                tilt(15) = 41

        End Select

        For j = 1 To Ntilt
            jx = tilt(j)
            ' Centers run from 3 to Nele − 2, and the bounds test below decides which pairs fit,
            ' so larger offsets keep fewer centers.
            For i = 3 To CShort(Nele - 2)
                E1 = i - jx
                E2 = i + jx
                If (E1 > 0 And E2 < Nele + 1) Then
                    iab = iab + 1

                    AB(1, iab) = E1
                    AB(2, iab) = E2

                    xz(1, iab) = (E1 + E2) / 2
                    xz(2, iab) = (E2 - E1) / 2 / 2

                    If output_extra Then

                    End If

                End If
            Next i
        Next j

        NAB = iab

    End Sub

    ''' <summary>
    ''' Selects one of four pair generators by N from 1 to 4; any other N calls nothing and leaves
    ''' NAB2 and AB2 as passed.
    ''' </summary>
    Public Sub create_ZZ_crosshole_array(ByVal N As Integer, ByVal Nele2 As Integer, ByRef NAB2 As Integer, ByRef AB2(,) As Integer)


        Select Case N

            Case 1
                create_ZZ_crosshole_256_scan(Nele2, NAB2, AB2)

            Case 2
                create_ZZ_crosshole_1024_scan(Nele2, NAB2, AB2)

            Case 3
                create_ZZ_crosshole_256_cross(Nele2, NAB2, AB2)

            Case 4
                create_ZZ_crosshole_1024_cross(Nele2, NAB2, AB2)

        End Select


    End Sub


    ''' <summary>
    ''' Pairs each odd electrode a with the electrodes 3, 11, 19 and so on further along, wrapping
    ''' past Nele2 back to the start. Because b never exceeds a + Nele2 − 1, one subtraction is
    ''' enough and a wrapped n1 lands below a. For Nele2 16, a 1 gives 4 and 12, and a 15 gives 18
    ''' and 26, wrapped to 2 and 10; the 8 odd values of a yield 16 pairs in all.
    ''' </summary>
    Public Sub create_ZZ_crosshole_256_scan(ByVal Nele2 As Integer, ByRef NAB2 As Integer, ByRef AB2(,) As Integer)

        Dim a, b, iab2 As Integer
        Dim n1 As Integer
        iab2 = 0

        For a = 1 To Nele2 Step 2
            For b = a + 3 To a + Nele2 - 1 Step 8
                n1 = b
                iab2 = iab2 + 1

                If n1 > Nele2 Then n1 = n1 - Nele2
                AB2(1, iab2) = a
                AB2(2, iab2) = n1


            Next b
        Next a

        NAB2 = iab2

    End Sub

    ''' <summary>
    ''' Pairs every odd electrode with every even one in a-major order, so Nele2 16 gives 8 × 8 = 64
    ''' pairs.
    ''' </summary>
    Public Sub create_ZZ_crosshole_1024_scan(ByVal Nele2 As Integer, ByRef NAB2 As Integer, ByRef AB2(,) As Integer)

        Dim a, b, iab2 As Integer
        Dim n1 As Integer


        iab2 = 0

        For a = 1 To Nele2 Step 2
            For b = 2 To Nele2 Step 2

                n1 = b
                iab2 = iab2 + 1


                AB2(1, iab2) = a
                AB2(2, iab2) = n1

            Next b
        Next a

        NAB2 = iab2

    End Sub


    ''' <summary>
    ''' Pairs each first-half electrode a with every fourth electrode starting 3 further on. Indices
    ''' past Nele2 are pulled back by NeleM rather than Nele2, so they land in the upper half. For
    ''' Nele2 16, a 1 gives 4, 8, 12, 16, and a 2 gives 5, 9, 13 and 17, which becomes 9.
    ''' </summary>
    Public Sub create_ZZ_crosshole_256_cross(ByVal Nele2 As Integer, ByRef NAB2 As Integer, ByRef AB2(,) As Integer)
        Dim a, b, iab2 As Integer
        Dim n1 As Integer

        iab2 = 0

        Dim NeleM As Integer
        ' The Integer assignment rounds the division to even, so Nele2 15 gives NeleM 8 but 13
        ' gives 6.
        NeleM = Nele2 / 2
        For a = 1 To NeleM
            For b = a + 3 To a + Nele2 - 1 Step 4
                n1 = b
                iab2 = iab2 + 1

                If n1 > Nele2 Then n1 = n1 - NeleM
                AB2(1, iab2) = a
                AB2(2, iab2) = n1


            Next b
        Next a


        NAB2 = iab2

    End Sub


    ''' <summary>
    ''' Pairs each first-half electrode with each second-half one, NeleM × (Nele2 − NeleM) pairs in
    ''' all, 64 for Nele2 16.
    ''' </summary>
    Public Sub create_ZZ_crosshole_1024_cross(ByVal Nele2 As Integer, ByRef NAB2 As Integer, ByRef AB2(,) As Integer)

        Dim a, b, iab2 As Integer
        Dim n1 As Integer

        iab2 = 0

        Dim NeleM As Integer
        NeleM = Nele2 / 2
        For a = 1 To NeleM
            For b = NeleM + 1 To Nele2
                n1 = b
                iab2 = iab2 + 1


                AB2(1, iab2) = a
                AB2(2, iab2) = n1


            Next b
        Next a


        NAB2 = iab2


    End Sub


    ''' <summary>
    ''' Returns the geometric factor 4π / G for current electrodes A, B and potential electrodes M,
    ''' N. For each source–receiver pair it uses the direct distance and the distance to the
    ''' source's mirror image across z = 0, found by adding the z values. Each fraction simplifies
    ''' to (1/AM + 1/AM′) − (1/BM + 1/BM′), so G is that sum at M minus the same sum at N. With all
    ''' z at 0 the image distance equals the direct one and the result matches Cal_gf4ABMN_1D.
    ''' </summary>
    Function Cal_gf4ABMN_3D(ByVal XAA As Single, ByVal YAA As Single, ByVal ZAA As Single, ByVal XBB As Single, ByVal YBB As Single, ByVal ZBB As Single, ByVal XMM As Single, ByVal YMM As Single, ByVal ZMM As Single, ByVal XNN As Single, ByVal YNN As Single, ByVal ZNN As Single) As Single

        Dim pi As Single = Math.PI
        Dim DAMP, DBMP, DANP, DBNP As Single
        Dim GAMNP As Single 'potential resulting from electrodes A M  p

        Dim DX, DY, DZ, DP As Single
        Dim DAP2, DBP2, DAN2, DBN2 As Single
        Dim GAM As Single
        Dim GBN As Single

        'temporary variables

        DX = XMM - XAA
        DY = YMM - YAA
        DZ = ZMM - ZAA
        DP = ZMM + ZAA
        DAMP = System.Math.Sqrt(DX * DX + DY * DY + DZ * DZ)
        DAP2 = System.Math.Sqrt(DX * DX + DY * DY + DP * DP)

        DX = XMM - XBB
        DY = YMM - YBB
        DZ = ZMM - ZBB
        DP = ZMM + ZBB
        DBMP = System.Math.Sqrt(DX * DX + DY * DY + DZ * DZ)
        DBP2 = System.Math.Sqrt(DX * DX + DY * DY + DP * DP)

        DX = XNN - XAA
        DY = YNN - YAA
        DZ = ZNN - ZAA
        DP = ZNN + ZAA
        DANP = System.Math.Sqrt(DX * DX + DY * DY + DZ * DZ)
        DAN2 = System.Math.Sqrt(DX * DX + DY * DY + DP * DP)

        DX = XNN - XBB
        DY = YNN - YBB
        DZ = ZNN - ZBB
        DP = ZNN + ZBB
        DBNP = System.Math.Sqrt(DX * DX + DY * DY + DZ * DZ)
        DBN2 = System.Math.Sqrt(DX * DX + DY * DY + DP * DP)

        ' A receiver on top of a source makes a direct distance 0; G is then set to a tiny value
        ' that the next test catches, so 12000000 is returned instead of a division by zero.
        If (DAMP * DBMP * DANP * DBNP = 0) Then
            GAM = 0.000000001
        Else
            GAMNP = (((DAP2 + DAMP) * DBMP * DBP2) - ((DBMP + DBP2) * DAMP * DAP2)) / (DAMP * DAP2 * DBMP * DBP2)
            GBN = (((DAN2 + DANP) * DBNP * DBN2) - ((DBN2 + DBNP) * DANP * DAN2)) / (DANP * DAN2 * DBNP * DBN2)
            GAM = GAMNP - GBN

        End If

        ' A near-zero G, as when AM equals AN and BM equals BN, is reported as the fixed large
        ' factor 12000000 rather than an unbounded value.
        If Math.Abs(GAM) < 0.000001 Then
            Cal_gf4ABMN_3D = 12000000
        Else
            Cal_gf4ABMN_3D = 4.0 * pi / GAM


        End If

    End Function

    ''' <summary>
    ''' Same computation as Cal_gf4ABMN_3D with the y terms removed, for electrodes in the x–z
    ''' plane.
    ''' </summary>
    Function Cal_gf4ABMN_2D(ByVal XAA As Single, ByVal ZAA As Single, ByVal XBB As Single, ByVal ZBB As Single, ByVal XMM As Single, ByVal ZMM As Single, ByVal XNN As Single, ByVal ZNN As Single) As Single

        Dim pi As Single = Math.PI
        Dim DAMP, DBMP, DANP, DBNP As Single
        Dim GAMNP As Single 'potential resulting from electrodes A M  p

        Dim DX, DZ, DP As Single
        Dim DAP2, DBP2, DAN2, DBN2 As Single
        Dim GAM As Single
        Dim GBN As Single

        'temporary variables

        DX = XMM - XAA
        DZ = ZMM - ZAA
        DP = ZMM + ZAA
        DAMP = System.Math.Sqrt(DX * DX + DZ * DZ)
        DAP2 = System.Math.Sqrt(DX * DX + DP * DP)

        DX = XMM - XBB
        DZ = ZMM - ZBB
        DP = ZMM + ZBB
        DBMP = System.Math.Sqrt(DX * DX + DZ * DZ)
        DBP2 = System.Math.Sqrt(DX * DX + DP * DP)

        DX = XNN - XAA
        DZ = ZNN - ZAA
        DP = ZNN + ZAA
        DANP = System.Math.Sqrt(DX * DX + DZ * DZ)
        DAN2 = System.Math.Sqrt(DX * DX + DP * DP)

        DX = XNN - XBB
        DZ = ZNN - ZBB
        DP = ZNN + ZBB
        DBNP = System.Math.Sqrt(DX * DX + DZ * DZ)
        DBN2 = System.Math.Sqrt(DX * DX + DP * DP)

        If (DAMP * DBMP * DANP * DBNP = 0) Then
            GAM = 0.000000001
        Else
            GAMNP = (((DAP2 + DAMP) * DBMP * DBP2) - ((DBMP + DBP2) * DAMP * DAP2)) / (DAMP * DAP2 * DBMP * DBP2)
            GBN = (((DAN2 + DANP) * DBNP * DBN2) - ((DBN2 + DBNP) * DANP * DAN2)) / (DANP * DAN2 * DBNP * DBN2)
            GAM = GAMNP - GBN

        End If

        If Math.Abs(GAM) < 0.000001 Then
            Cal_gf4ABMN_2D = 12000000
        Else
            Cal_gf4ABMN_2D = 4.0 * pi / GAM


        End If

    End Function


    ''' <summary>
    ''' Line-only version in which image distances equal direct ones, so each term doubles. For A 0,
    ''' M 1, N 2 and B 3, the distances are AM 1, BM 2, AN 2 and BN 1, so GAMNP = 2 − 1 = 1, GBN = 1
    ''' − 2 = −1 and G = 2. The result is 4π / 2 ≈ 6.28.
    ''' </summary>
    Function Cal_gf4ABMN_1D(ByVal XAA As Single, ByVal XBB As Single, ByVal XMM As Single, ByVal XNN As Single) As Single

        Dim pi As Single = Math.PI
        Dim DAMP As Single
        Dim DBMP As Single
        Dim DANP As Single
        Dim DBNP As Single
        Dim GAMNP As Single 'potential resulting from electrodes A M  p

        Dim DAP2, DBP2, DAN2, DBN2 As Single
        Dim GAM As Single
        Dim GBN As Single

        'temporary variables
        DAMP = (Math.Abs(XMM - XAA))
        DAP2 = DAMP
        DBMP = (Math.Abs(XMM - XBB))
        DBP2 = DBMP
        DANP = (Math.Abs(XNN - XAA))
        DAN2 = DANP
        DBNP = (Math.Abs(XNN - XBB))
        DBN2 = DBNP

        If (DAMP * DBMP * DANP * DBNP = 0) Then
            GAM = 0.000000001
        Else
            GAMNP = (((DAP2 + DAMP) * DBMP * DBP2) - ((DBMP + DBP2) * DAMP * DAP2)) / (DAMP * DAP2 * DBMP * DBP2)
            GBN = (((DAN2 + DANP) * DBNP * DBN2) - ((DBN2 + DBNP) * DANP * DAN2)) / (DANP * DAN2 * DBNP * DBN2)
            GAM = GAMNP - GBN

        End If

        If Math.Abs(GAM) < 0.000001 Then
            Cal_gf4ABMN_1D = 12000000
        Else
            Cal_gf4ABMN_1D = 4.0 * pi / GAM


        End If
    End Function

    ''' <summary>
    ''' Integer entry point taking ABMN indices: a −1 A or B moves to +1e8 and a −1 M or N to −1e8,
    ''' so their inverse-distance terms become almost 0. For A 1 and M 3 with B and N at −1, G ≈ 2/2
    ''' = 1 and the result is about 4π.
    ''' </summary>
    Function Cal_gf4ABMN_1D_int(ByVal XAA As Integer, ByVal XBB As Integer, ByVal XMM As Integer, ByVal XNN As Integer) As Single
        Dim XA, XB, XM, XN As Single

        If XAA = -1 Then XA = 100000000.0F Else XA = XAA
        If XBB = -1 Then XB = 100000000.0F Else XB = XBB
        If XMM = -1 Then XM = -100000000.0F Else XM = XMM
        If XNN = -1 Then XN = -100000000.0F Else XN = XNN

        Cal_gf4ABMN_1D_int = Cal_gf4ABMN_1D(XA, XB, XM, XN)


    End Function


    ''' <summary>
    ''' Returns True when any positive index exceeds Nlimit or has a value above 0 in
    ''' unused_electrodes. Indices of 0 or below, such as the −1 for a left-out electrode, are never
    ''' tested, and the default False stands when nothing is rejected.
    ''' </summary>
    Function check_if_any_elect_is_bad(ByVal c1 As Integer, ByVal c2 As Integer, ByVal p1 As Integer, ByVal p2 As Integer, ByVal Nlimit As Integer) As Boolean
        check_if_any_elect_is_bad = False
        ' OrElse tests Nlimit first, so unused_electrodes is never read past the line.
        If c1 > 0 Then If c1 > Nlimit OrElse unused_electrodes(c1) > 0 Then Return True
        If c2 > 0 Then If c2 > Nlimit OrElse unused_electrodes(c2) > 0 Then Return True
        If p1 > 0 Then If p1 > Nlimit OrElse unused_electrodes(p1) > 0 Then Return True
        If p2 > 0 Then If p2 > Nlimit OrElse unused_electrodes(p2) > 0 Then Return True
    End Function
End Module
