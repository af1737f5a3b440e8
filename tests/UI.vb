<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers for driving the program's windows: the log that its generators write to, and an
''' action run once the message loop of a modal window is idle.
''' </summary>
Module UI

    Sub OpenLog()
        FileClose(log_file_no)
        FileOpen(log_file_no, IO.Path.Combine(IO.Path.GetTempPath(), "zzprs_tests_log.txt"), OpenMode.Output)
    End Sub

    Sub OnIdle(ByVal act As Action)
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      RemoveHandler Application.Idle, handler
                      act()
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

End Module
