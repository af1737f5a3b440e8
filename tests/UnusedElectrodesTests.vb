''' <summary>
''' Tests the unused-electrode screen: its range boxes and Update button, its OK and Cancel buttons,
''' and how the flags it stores in unused_electrodes and Nunused_electrodes keep those electrodes
''' out of the layouts generated next. Ticked reads the 96 check boxes as a comma list of one-based
''' electrode numbers, and Update fills the four range boxes and presses the update button. Each
''' test starts from no unused electrodes through InProgram. Later steps within a test depend on the
''' ticks and flags left by earlier ones.
''' </summary>
Public Class UnusedElectrodesTests

    Private Shared Function Ticked(ByVal form As FormUnused_ele) As String
        ' Box index i - 1 stands for electrode i, so a tick in Check1(7) reads as 8.
        Return String.Join(",", Enumerable.Range(1, 96).Where(Function(i) form.Check1(i - 1).CheckState = CheckState.Checked))
    End Function

    Private Shared Sub Update(ByVal form As FormUnused_ele, ByVal from1 As String, ByVal to1 As String, ByVal from2 As String, ByVal to2 As String)
        form.TextFrom1.Text = from1
        form.TextTo1.Text = to1
        form.TextFrom2.Text = from2
        form.TextTo2.Text = to2
        form.ComUpdate.PerformClick()
    End Sub

    <Fact>
    Sub Update_ticks_the_ranges_within_the_unit_and_first_unticks_the_ranges_it_applied_last()
        InProgram(AddressOf Update_ticks_the_ranges)
    End Sub

    Private Sub Update_ticks_the_ranges()
        Dim form As New FormUnused_ele
        form.Show()
        ' Ranges 3 to 5 and 0 to 2 together tick 1 to 5, because electrode 0 has no box.
        Update(form, "3", "5", "0", "2")
        Assert.Equal("1,2,3,4,5", Ticked(form))
        ' Electrode 8 is ticked by hand, outside any range, so the following Updates must leave it
        ' ticked.
        form.Check1(7).CheckState = CheckState.Checked
        ' An empty set is skipped and a reversed one ticks nothing; both old ranges are cleared.
        Update(form, "", "9", "8", "6")
        ' Only the hand tick remains: 1 to 5 are cleared and neither new set ticks anything.
        Assert.Equal("8", Ticked(form))
        Update(form, "60", "200", "", "")
        ' 60 to 200 is cut at the unit's last box, 64, giving 60 to 64 beside the hand-ticked 8.
        Assert.Equal("8,60,61,62,63,64", Ticked(form))
        ' A From or To that is no whole number, or past a Short, skips its set like an empty one.
        Update(form, "abc", "5", "1", "99999")
        ' Both sets are skipped, yet 60 to 64 from the last applied range is still cleared.
        Assert.Equal("8", Ticked(form))
        ' Only 64 boxes belong to the unit here: electrodes 65 and 96 and the third cable button
        ' stay hidden.
        Assert.False(form._Check1_64.Visible Or form._Check1_95.Visible Or form.ButRmCable3.Visible)
        form.Close()
    End Sub

    <Fact>
    Sub OK_stores_exactly_the_ticked_electrodes_and_Cancel_stores_nothing()
        InProgram(AddressOf OK_stores_the_ticked_electrodes)
    End Sub

    Private Sub OK_stores_the_ticked_electrodes()
        Dim form As New FormUnused_ele
        form.Show()
        ' The second cable button must tick exactly electrodes 33 to 64, which the single tick on
        ' electrode 1 brings to 33 in all.
        form.ButRmCable2.PerformClick()
        form.Check1(0).CheckState = CheckState.Checked
        form.CommandOK.PerformClick()
        Assert.False(form.Visible)
        Assert.Equal(33S, Nunused_electrodes)
        ' Flags are stored one-based in unused_electrodes(1) to (64), with 1 meaning unused and 0
        ' meaning in use.
        Assert.Equal(33, Enumerable.Range(1, 64).Count(Function(i) unused_electrodes(i) = 1))
        Assert.Equal({1S, 0S, 1S, 1S}, {unused_electrodes(1), unused_electrodes(32), unused_electrodes(33), unused_electrodes(64)})

        form = New FormUnused_ele
        form.Show()
        ' Only box 40 is ticked on this new form, and OK replaces the earlier 33 flags entirely,
        ' leaving electrode 41 as the only one flagged.
        form.Check1(40).CheckState = CheckState.Checked
        form.CommandOK.PerformClick()
        Assert.Equal(1S, Nunused_electrodes)
        Assert.Equal({0S, 1S, 0S}, {unused_electrodes(1), unused_electrodes(41), unused_electrodes(64)})

        form = New FormUnused_ele
        form.Show()
        form.ButRmCable1.PerformClick()
        ' Cancel after pressing the first cable button must hide the form and change neither the
        ' count nor any flag.
        form.ComCancel.PerformClick()
        Assert.False(form.Visible)
        Assert.Equal(1S, Nunused_electrodes)
        Assert.Equal(0S, unused_electrodes(1))

        ' The second unit's electrodes are flagged 64 above their boxes.
        unused_elec_unit1 = False
        form = New FormUnused_ele
        form.Show()
        form.Check1(2).CheckState = CheckState.Checked
        form.CommandOK.PerformClick()
        ' Box 2 is electrode 3 of the second unit, so its flag lands at 3 + 64 = 67.
        Assert.Equal(1S, unused_electrodes(67))
        form = New FormUnused_ele
        form.Show()
        ' OK with no box ticked clears the second unit's flag and brings the count to zero.
        form.CommandOK.PerformClick()
        Assert.Equal(0S, unused_electrodes(67))
        Assert.Equal(0S, Nunused_electrodes)
    End Sub

    <Fact>
    Sub An_electrode_flagged_from_the_main_window_is_left_out_of_the_layouts_generated_next()
        InProgram(Sub()
                      Dim main As FormMain = Global.zz_prs.My.MyProject.Forms.FormMain
                      WhenShown(Function(window) TypeOf window Is FormUnused_ele,
                                Sub(window)
                                    Dim form As FormUnused_ele = window
                                    ' Box 4 flags electrode 5.
                                    form.Check1(4).CheckState = CheckState.Checked
                                    form.CommandOK.PerformClick()
                                End Sub)
                      main.ButtonUnused.PerformClick()

                      Dim screen As New FormArrays
                      screen.Show()
                      ' Ticking this choice fills arrays(2, ...) with its layouts and sets their
                      ' count in nABMN_arrays(2), which the loop below reads.
                      screen.CheckArrays(1).CheckState = CheckState.Checked
                      ' 404 Wenner points less the 15 that touch electrode 5, worked out by hand.
                      Assert.Equal("389", screen.TextTotalPoints(1).Text)
                      For i As Integer = 1 To nABMN_arrays(2)
                          ' No layout may use electrode 5 in any of its four positions.
                          Assert.DoesNotContain(5S, {arrays(2, i, 1), arrays(2, i, 2), arrays(2, i, 3), arrays(2, i, 4)})
                      Next
                      ' The ABMN total must be exactly the AB total times 60 (64 - 3 - 1); for
                      ' example, 10 AB points must give 600.
                      Assert.Equal(CStr(CInt(screen.TextBoxREALTotalABs.Text) * (64 - 3 - 1)), screen.TextRealTotalABMN.Text)
                      screen.Close()
                  End Sub)
    End Sub

End Class
