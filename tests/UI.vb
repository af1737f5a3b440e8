<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers for driving the program's windows. Visual Basic file numbers belong to the assembly
''' that opens them, so the log (file log_file_no) that the generators write to is open only
''' while the program's own Sub Main runs: InProgram runs a test's steps inside it.
''' </summary>
Module UI

    Sub OnIdle(ByVal act As Action)
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      RemoveHandler Application.Idle, handler
                      act()
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    Sub InProgram(ByVal act As Action)
        Dim failure As Exception = Nothing
        Environment.CurrentDirectory = IO.Path.GetTempPath()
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
