''' <summary>
''' Checks start-up through the program's own Sub Main: the electrode counts it sets, that its log
''' is writable while it runs and closed once it returns, that each main-window button opens the
''' expected screen, and that QUIT hides the multiple-units screen. Screens are caught by OnIdle or
''' WhenShown hooks registered before each click. Results are gathered into variables outside
''' InProgram and checked after Sub Main has returned.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Main_sets_up_then_each_button_of_the_main_window_opens_its_screen()
        Dim opened As New List(Of String)
        InProgram(Sub()
                      ' Sub Main must already have derived these counts: total_electrode is the
                      ' per-unit count times Nunits, and max_electrode equals one unit's count.
                      Assert.Equal(Nele_unit * Nunits, total_electrode)
                      Assert.Equal(Nele_unit, max_electrode)
                      ' This write succeeds only because the log is open while Sub Main runs.
                      output_current_time_20("log open")
                      Dim main As FormMain = Global.zz_prs.My.MyProject.Forms.FormMain
                      For Each button As Button In {main.ButtonArrays, main.ButtonUnused, main.ButtonMultiUnits,
                                                    main.ButtonAddNote, main.ButtonWellLog, main.ButtonKeyboard}
                          OnIdle(Sub()
                                     ' The newest open form is taken to be the screen the click
                                     ' just opened, since the hook runs at the next idle moment
                                     ' after that screen appears.
                                     Dim screen As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                     opened.Add(screen.Name)
                                     screen.Close()
                                 End Sub)
                          button.PerformClick()
                      Next
                  End Sub)

        ' The names follow the order of the button list, so each button is paired with the one
        ' form it must open.
        Assert.Equal({"FormArrays", "FormUnused_ele", "FormMultiUnits_process", "FormAddNote", "DialogPassword", "Dialog"}, opened)
        ' Sub Main has returned and closed the log, so the same write must now fail with an
        ' IOException.
        Assert.Throws(Of IO.IOException)(Sub() output_current_time_20("log closed"))
    End Sub

    <Fact>
    Sub Multiple_units_opens_from_the_main_window_and_QUIT_closes_it()
        Dim shown As Boolean = False
        InProgram(Sub()
                      WhenShown(Function(window) TypeOf window Is FormMultiUnits_process,
                                Sub(window)
                                    shown = True
                                    CType(window, FormMultiUnits_process).ButtonQuit.PerformClick()
                                End Sub)
                      Global.zz_prs.My.MyProject.Forms.FormMain.ButtonMultiUnits.PerformClick()
                      ' By the time the click returns, QUIT has already run, so the screen must no
                      ' longer be visible.
                      Assert.False(Global.zz_prs.My.MyProject.Forms.FormMultiUnits_process.Visible)
                  End Sub)
        ' Checked after InProgram so that a hook that never ran counts as a failure rather than a
        ' silent pass.
        Assert.True(shown)
    End Sub

End Class
