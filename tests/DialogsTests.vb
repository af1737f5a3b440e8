''' <summary>
''' Drives three dialogs opened from the main window (the note editor, DialogPassword with its
''' distance and bearing boxes, and the on-screen keyboard Dialog) and checks that OK hands the
''' entered text to the program's shared variables while Cancel leaves the earlier values in place.
''' Each test runs inside InProgram, so Sub Main is running and the main window's default instance
''' exists. FromMainWindow registers an idle-time hook for the dialog type before pressing the
''' button, so the test's steps run while the dialog is open and visible. The assertions after each
''' FromMainWindow call rely on those steps having finished by then.
''' </summary>
Public Class DialogsTests

    ''' <summary>Opens a dialog from the main window as the program does and lets act use it.</summary>
    Private Shared Sub FromMainWindow(Of T As Form)(ByVal button As Func(Of FormMain, Button), ByVal act As Action(Of T))
        ' The hook must be waiting before the click so that it finds the dialog at the first idle
        ' moment once the dialog is visible; the callers then read the shared variables straight
        ' after the click returns.
        WhenShown(Function(window) TypeOf window Is T, Sub(window) act(window))
        ' The button selector picks a control on the main window's default instance, so this needs
        ' the main window already created, as InProgram provides.
        button(Global.zz_prs.My.MyProject.Forms.FormMain).PerformClick()
    End Sub

    <Fact>
    Sub Add_note_hands_on_the_note_and_Cancel_keeps_the_earlier_one()
        InProgram(Sub()
                      ' Holds what the box shows on the second opening, to prove it starts empty
                      ' rather than holding the stored note.
                      Dim opened_with As String = Nothing
                      FromMainWindow(Of FormAddNote)(Function(main) main.ButtonAddNote,
                                                     Sub(form)
                                                         form.TextAddNote.Text = "wet ground at 12"
                                                         form.ButtonOk.PerformClick()
                                                     End Sub)
                      ' OK copies the box text unchanged into text_from_addnote.
                      Assert.Equal("wet ground at 12", text_from_addnote)
                      FromMainWindow(Of FormAddNote)(Function(main) main.ButtonAddNote,
                                                     Sub(form)
                                                         opened_with = form.TextAddNote.Text
                                                         form.TextAddNote.Text = "other"
                                                         form.ButtonCancel.PerformClick()
                                                     End Sub)
                      ' The box opens empty even though a note is already stored.
                      Assert.Equal("", opened_with)
                      ' Cancel discards "other", so the note stored by the first OK is still
                      ' there.
                      Assert.Equal("wet ground at 12", text_from_addnote)
                  End Sub)
    End Sub

    <Fact>
    Sub Well_log_B_hands_on_distance_and_bearing_and_Cancel_stores_nothing()
        InProgram(Sub()
                      ' The well-log button opens DialogPassword, and OK stores both boxes as the
                      ' same strings that were typed, with no conversion.
                      FromMainWindow(Of DialogPassword)(Function(main) main.ButtonWellLog,
                                                        Sub(form)
                                                            form.TextBoxWellLogDistance.Text = "25.5"
                                                            form.TextBoxWellLogBearing.Text = "270"
                                                            form.OKButton.PerformClick()
                                                        End Sub)
                      Assert.Equal({"25.5", "270"}, {WellLog_Bdistance, WellLog_Bbearing})
                      FromMainWindow(Of DialogPassword)(Function(main) main.ButtonWellLog,
                                                        Sub(form)
                                                            form.TextBoxWellLogDistance.Text = "1"
                                                            form.CancelButton_renamed.PerformClick()
                                                        End Sub)
                      ' Cancel after editing the distance leaves both stored strings as the first
                      ' OK set them.
                      Assert.Equal({"25.5", "270"}, {WellLog_Bdistance, WellLog_Bbearing})
                  End Sub)
    End Sub

    <Fact>
    Sub The_keyboard_types_the_keys_clicked_and_Cancel_keeps_the_earlier_text()
        InProgram(Sub()
                      FromMainWindow(Of Dialog)(Function(main) main.ButtonKeyboard,
                                                Sub(form)
                                                    ' These four keys in this order must build "A2-N",
                                                    ' which ties each of these key controls to one
                                                    ' character.
                                                    For Each key As Button In {form._Command1_22, form._Command1_1, form._Command1_10, form._Command1_36}
                                                        key.PerformClick()
                                                    Next
                                                    form.OKButton.PerformClick()
                                                End Sub)
                      ' OK hands the typed characters to my_password.
                      Assert.Equal("A2-N", my_password)
                      FromMainWindow(Of Dialog)(Function(main) main.ButtonKeyboard,
                                                Sub(form)
                                                    form._Command1_12.PerformClick()
                                                    form.CancelButton_Renamed.PerformClick()
                                                End Sub)
                      ' A key press followed by Cancel leaves my_password unchanged.
                      Assert.Equal("A2-N", my_password)
                      ' The text starts empty each time the keyboard opens.
                      FromMainWindow(Of Dialog)(Function(main) main.ButtonKeyboard,
                                                Sub(form)
                                                    form._Command1_9.PerformClick()
                                                    form.OKButton.PerformClick()
                                                End Sub)
                      ' The new text replaces the stored one rather than being added to it: a
                      ' single key gives "0", not "A2-N0".
                      Assert.Equal("0", my_password)
                  End Sub)
    End Sub

End Class
