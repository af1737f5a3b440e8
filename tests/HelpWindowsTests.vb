Public Class HelpWindowsTests

    Private Function ShownBy(ByVal button As Button, ByVal help As Form) As Boolean
        Dim shown As Boolean = False
        OnIdle(Sub()
                   shown = help.Visible
                   help.Close()
               End Sub)
        button.PerformClick()
        Return shown
    End Function

    <Fact>
    Sub Help_buttons_open_their_windows()
        InProgram(Sub()
                      Dim arrays_screen As New FormArrays
                      arrays_screen.Show()
                      Assert.True(ShownBy(arrays_screen.But_help_own_array, Global.zz_prs.My.MyProject.Forms.Help4Own_Array))
                      ' The Schlumberger tab's help button is hidden in the designer (it lies over
                      ' Back); shown here only so that a click can reach its handler.
                      arrays_screen.TabArrays.SelectedIndex = 3
                      arrays_screen.ButHelpSchlumberger.Visible = True
                      Assert.True(ShownBy(arrays_screen.ButHelpSchlumberger, Global.zz_prs.My.MyProject.Forms.Help4Schlumberger))
                      arrays_screen.Close()
                  End Sub)
    End Sub

End Class
