<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers for driving the program's windows. Visual Basic file numbers belong to the assembly
''' that opens them, so the log (file log_file_no) that the generators write to is open only
''' while the program's own Sub Main runs: InProgram runs a test's steps inside it, starting from
''' no layouts and no unused electrodes.
''' </summary>
Module UI

    Sub OnIdle(ByVal act As Action)
        WhenShown(Function(window) True, Sub(window) act())
    End Sub

    ''' <summary>Runs act on the first open window that fits, once the message loop is idle.</summary>
    Sub WhenShown(ByVal fits As Func(Of Form, Boolean), ByVal act As Action(Of Form))
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      For Each window As Form In Application.OpenForms
                          If window.Visible AndAlso fits(window) Then
                              RemoveHandler Application.Idle, handler
                              act(window)
                              Exit For
                          End If
                      Next
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    Sub InProgram(ByVal act As Action)
        Dim failure As Exception = Nothing
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        Array.Clear(nABMN_arrays, 0, nABMN_arrays.Length)
        Array.Clear(nAB_arrays, 0, nAB_arrays.Length)
        Array.Clear(unused_electrodes, 0, unused_electrodes.Length)
        Nunused_electrodes = 0
        unused_elec_unit1 = True
        crosshole = False
        crosshole2 = False
        OnIdle(Sub()
                   Try
                       act()
                   Catch ex As Exception
                       failure = ex
                   End Try
                   Global.zz_prs.My.MyProject.Forms.FormMain.Close()
               End Sub)
        Module_Main.Main()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

End Module
