''' <summary>
''' Drives FormArrays the way a user would and then reads back the text boxes and the module-level
''' arrays they fill. A test ticks layout checkboxes, changes number boxes and mode buttons, answers
''' the own-array Open dialog, or opens the screen from FormMain. The expected totals assume 64
''' electrodes, so each ABMN total is the AB count times 61. Dialog answers are set up with
''' WhenShown before the action that opens the window. The SAVE and QUIT test relies on the module
''' arrays outliving the screen.
''' </summary>
Public Class ArraysScreenTests

    ''' <summary>
    ''' Answers the own-array file dialog with path (Open), or presses Cancel when path is Nothing.
    ''' </summary>
    Private Shared Sub AnswerFileDialog(ByVal path As String)
        ' Matches the file dialog by its Open title. Callers set this up before ticking the
        ' own-array box, and that tick is what opens the dialog.
        WhenShown(Function(window) window.Text = "Open",
                  Sub(dialog)
                      If path IsNot Nothing Then
                          ' Only an exact ComboBox in DropDown style is taken as the editable
                          ' file-name box; the GetType test skips subclasses.
                          Dim file_name As ComboBox = dialog.Controls.OfType(Of ComboBox)().First(
                              Function(box) box.GetType() Is GetType(ComboBox) AndAlso box.DropDownStyle = ComboBoxStyle.DropDown)
                          file_name.Text = path
                      End If
                      ' The button is picked by its text: Cancel when there is no path, Open
                      ' otherwise.
                      dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = If(path Is Nothing, "Cancel", "Open")).PerformClick()
                  End Sub)
    End Sub

    Private Shared Function OwnArrayFile(ByVal npoints As Integer, ByVal lines As String) As String
        ' The path is fixed, so each call overwrites the last file. The file holds a title line, a
        ' colon line, the point count, a colon line, then one A,B,M,N row per line.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "zzprs_own_array.txt")
        IO.File.WriteAllText(path, "My line, 64 electrodes" & vbCrLf & ":" & vbCrLf & npoints & vbCrLf & ":" & vbCrLf & lines)
        Return path
    End Function

    <Fact>
    Sub Ticking_each_layout_fills_its_boxes_and_the_totals_and_unticking_clears_it()
        InProgram(Sub()
                      Dim screen As New FormArrays
                      screen.Show()
                      ' ABMNs and ABs for 64 electrodes at the screen's default parameters, worked out
                      ' by hand; ALNOVIK's ABMNs are its 178 AB pairs times (64 - 3).
                      Dim abmn() As Integer = {10858, 404, 432, 404, 404, 1596, 936, 476}
                      Dim ab() As Integer = {178, 404, 432, 404, 404, 406, 64, 63}
                      Dim boxes() As TextBox = {screen.TextNAB_ZZ, screen.TextNAB_Wenner, screen.TextNAB_Schlumberger,
                          screen.TextNAB_DPDP, screen.TextNAB_BPBP, screen.TextNAB_Gradient, screen.TextNAB_Pole_dipole,
                          screen.TextNAB_Pole_pole}
                      For i As Integer = 0 To 7
                          screen.CheckArrays(i).CheckState = CheckState.Checked
                          ' TextTotalPoints and CheckArrays share the 0-based index of each
                          ' layout.
                          Assert.Equal(CStr(abmn(i)), screen.TextTotalPoints(i).Text)
                          Assert.Equal(CStr(ab(i)), boxes(i).Text)
                      Next
                      ' TextNAB_All is the plain sum of the eight AB counts, 2355.
                      Assert.Equal(CStr(178 + 404 + 432 + 404 + 404 + 406 + 64 + 63), screen.TextNAB_All.Text)
                      Dim real_ABs As Integer = CInt(screen.TextBoxREALTotalABs.Text)
                      ' Each real pair stands for 64 - 3 = 61 readings.
                      Assert.Equal(CStr(real_ABs * 61), screen.TextRealTotalABMN.Text)
                      ' Time in minutes: (time4oneAB + 1.2) seconds for each real pair, rounded by
                      ' CInt.
                      Assert.Equal(CStr(CInt((time4oneAB + 1.2) * real_ABs / 60)), screen.TextTimeNeeded.Text)

                      screen.CheckArrays(1).CheckState = CheckState.Unchecked
                      Assert.Equal("0", screen.TextTotalPoints(1).Text)
                      Assert.Equal("0", screen.TextNAB_Wenner.Text)
                      ' Checkbox 1 maps to module slot 2, because the module arrays start at 1.
                      Assert.Equal(0, nABMN_arrays(2))
                      ' Taking away Wenner's 404 leaves 1951.
                      Assert.Equal(CStr(178 + 432 + 404 + 404 + 406 + 64 + 63), screen.TextNAB_All.Text)
                      screen.Close()
                  End Sub)
    End Sub

    <Fact>
    Sub A_number_box_regenerates_its_layout_and_Back_returns_to_the_summary()
        InProgram(Sub()
                      Dim screen As New FormArrays
                      screen.Show()
                      screen.CheckArrays(1).CheckState = CheckState.Checked
                      screen.NumericUpDownWennerL.Value = 4
                      ' 61 + 58 + 55 + 52 Wenner points for a = 1 to 4.
                      Assert.Equal("226", screen.Text_NABMN_Wenner.Text)
                      Assert.Equal("226", screen.TextTotalPoints(1).Text)
                      Assert.Equal("226", screen.TextNAB_All.Text)
                      ' The test expects tab 2 after the change, and tab 0, the summary, after
                      ' ButWennerBack.
                      Assert.Equal(2, screen.TabArrays.SelectedIndex)
                      screen.ButWennerBack.PerformClick()
                      Assert.Equal(0, screen.TabArrays.SelectedIndex)
                      screen.Close()
                  End Sub)
    End Sub

    <Fact>
    Sub The_ALNOVIK_modes_rebuild_the_ALNOVIK_layout()
        InProgram(Sub()
                      Dim screen As New FormArrays
                      screen.Show()
                      screen.CheckArrays(0).CheckState = CheckState.Checked
                      screen.RadioButtonCrosshole1.Checked = True
                      ' 32 odd A electrodes with 8 B each; then every odd with every even one.
                      Assert.Equal("256", screen.TextNAB_ZZ.Text)
                      ' 256 pairs times 61 readings.
                      Assert.Equal(CStr(256 * 61), screen.TextTotalPoints(0).Text)
                      screen.RadioButtonCrosshole2.Checked = True
                      ' 32 times 32 gives 1024 pairs; only the crosshole2 flag stays set.
                      Assert.Equal("1024", screen.TextNAB_ZZ.Text)
                      Assert.True(crosshole2 And Not crosshole)
                      screen.OptSurface.Checked = True
                      ' Surface mode clears both flags and brings back the 178 surface pairs.
                      Assert.Equal("178", screen.TextNAB_ZZ.Text)
                      Assert.False(crosshole Or crosshole2)
                      screen.Close()
                  End Sub)
    End Sub

    <Fact>
    Sub Your_own_array_is_read_from_the_file_chosen_and_a_cancelled_choice_changes_nothing()
        InProgram(Sub()
                      Dim screen As New FormArrays
                      screen.Show()
                      ' Cancel leaves the file name empty and module slot 9, the own array, at 0
                      ' points.
                      AnswerFileDialog(Nothing)
                      screen.CheckArrays(8).CheckState = CheckState.Checked
                      Assert.Equal("", screen.TextFileNameMyOwn.Text)
                      Assert.Equal(0, nABMN_arrays(9))

                      ' Unticking first lets the next tick raise CheckStateChanged again.
                      screen.CheckArrays(8).CheckState = CheckState.Unchecked
                      Dim path As String = OwnArrayFile(3, "1,4,2,3" & vbCrLf & "1,4,5,6" & vbCrLf & "2,-1,3,-1")
                      AnswerFileDialog(path)
                      screen.CheckArrays(8).CheckState = CheckState.Checked
                      Assert.Equal(path, screen.TextFileNameMyOwn.Text)
                      Assert.Equal("3", screen.TextTotalPoints(8).Text)
                      ' There are three points but two AB pairs, because the first two rows share
                      ' 1-4.
                      Assert.Equal("2", screen.TextNAB_Own.Text)
                      Assert.Equal({1S, 4S, 2S, -1S}, {arrays(9, 1, 1), arrays(9, 1, 2), arrays(9, 2, 1), arrays(9, 2, 2)})
                      screen.Close()
                  End Sub)
    End Sub

    <Fact>
    Sub An_own_array_file_of_more_than_8000_points_is_cut_to_8000_with_a_warning()
        InProgram(Sub()
                      Dim screen As New FormArrays
                      screen.Show()
                      Dim warning As String = Nothing
                      ' The file holds 9000 copies of one row, so the count is cut to 8000 and
                      ' every point shares one AB pair.
                      AnswerFileDialog(OwnArrayFile(9000, String.Join(vbCrLf, Enumerable.Repeat("1,4,2,3", 9000))))
                      ' Catches the window that is neither the file dialog, the screen nor the
                      ' main window, keeps its text as the warning and closes it.
                      WhenShown(Function(window) window.Text <> "Open" AndAlso window IsNot screen AndAlso window IsNot Global.zz_prs.My.MyProject.Forms.FormMain,
                                Sub(box)
                                    warning = box.Text
                                    box.Close()
                                End Sub)
                      screen.CheckArrays(8).CheckState = CheckState.Checked
                      Assert.NotNull(warning)
                      Assert.Equal("8000", screen.TextTotalPoints(8).Text)
                      Assert.Equal("1", screen.TextNAB_Own.Text)
                      screen.Close()
                  End Sub)
    End Sub

    <Fact>
    Sub After_SAVE_and_QUIT_the_layouts_stay_and_the_screen_shows_them_again()
        InProgram(Sub()
                      Dim main As FormMain = Global.zz_prs.My.MyProject.Forms.FormMain
                      ' ButtonArrays opens the screen with ShowDialog, so the steps run in the
                      ' WhenShown handler: tick pole-pole, select tab 0, press CommandQuit.
                      WhenShown(Function(window) TypeOf window Is FormArrays,
                                Sub(window)
                                    Dim screen As FormArrays = window
                                    screen.CheckArrays(7).CheckState = CheckState.Checked
                                    screen.TabArrays.SelectedIndex = 0
                                    screen.CommandQuit.PerformClick()
                                End Sub)
                      main.ButtonArrays.PerformClick()
                      ' The layout outlives the closed screen in module slot 8.
                      Assert.Equal(476, nABMN_arrays(8))

                      Dim shown As String = Nothing
                      WhenShown(Function(window) TypeOf window Is FormArrays,
                                Sub(window)
                                    Dim screen As FormArrays = window
                                    ' On reopening, the check state, point count and AB total are
                                    ' read back; the check state enters the string as its number.
                                    shown = screen.CheckArrays(7).CheckState & " " & screen.TextTotalPoints(7).Text & " " & screen.TextNAB_All.Text
                                    screen.Close()
                                End Sub)
                      main.ButtonArrays.PerformClick()
                      Assert.Equal(CheckState.Checked & " 476 63", shown)
                  End Sub)
    End Sub

End Class
