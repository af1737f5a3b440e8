Module Module_Main

    ''' <summary>
    ''' The start. Opens the log, file log_file_no, that the array generators write to, sets the
    ''' electrode counts that the screens read, runs the main window and closes the log when it
    ''' ends.
    ''' </summary>
    Sub Main()
        FileOpen(log_file_no, "zzprs_log.txt", OpenMode.Output)

        total_electrode = Nele_unit * Nunits
        max_electrode = Nele_unit

        Application.Run(FormMain)

        FileClose(log_file_no)
    End Sub

End Module
