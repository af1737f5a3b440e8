''' <summary>
''' Module_WIFI against the stand-in device, which the tests start on the port that tests.dll.config
''' names, beside the address 127.0.0.1 that the program reads from the same setting.
''' </summary>
Public Class WifiTests

    ''' <summary>
    ''' Runs once before any test in the class. It starts the device on a background thread so that
    ''' the device does not keep the test process alive, then gives it 300 ms to get ready before
    ''' the first link.
    ''' </summary>
    Shared Sub New()
        Dim port As String = Configuration.ConfigurationManager.AppSettings("WIFI_port")
        Dim device As New Threading.Thread(Sub() WifiDevice.WifiDevice.Main({port}))
        device.IsBackground = True
        device.Start()
        Threading.Thread.Sleep(300)
    End Sub

    <Fact>
    Sub Connect_WIFI_on_the_main_window_links_and_closing_the_window_unlinks()
        Dim shown As String = Nothing
        InProgram(Sub()
                      Dim main As FormMain = Global.zz_prs.My.MyProject.Forms.FormMain
                      main.ButtonWIFI.PerformClick()
                      ' The label is read inside InProgram because closing the main window drops
                      ' the link.
                      shown = main.LabelWIFI.Text
                  End Sub)
        Assert.Equal("WIFI connected", shown)
        ' Checked after Sub Main returns: closing the main window must have unlinked.
        Assert.False(is_WIFI_connected())
    End Sub

    <Fact>
    Sub A_block_goes_out_and_back_a_short_block_is_lost_and_the_buffer_can_be_cleaned()
        InProgram(Sub()
                      Assert.True(link_WIFI())
                      Dim sent() As Byte = {1, 2, 3, 250, 0, 64}
                      Dim received(63) As Byte
                      write_WIFI_data(sent.Length, sent)
                      ' The test expects the device to return the six bytes unchanged within 2000
                      ' ms.
                      Assert.True(read_WIFI_data(2000, sent.Length, received))
                      Assert.Equal(sent, received.Take(sent.Length))
                      Assert.False(lost_data)

                      write_WIFI_data(3, sent)
                      Dim wait_ms As Integer = 300
                      Dim wanted As Integer = 8
                      ' Only 3 of the 6 bytes are sent while 8 are awaited, so the read gives up
                      ' after 300 ms, reports failure, sets lost_data and leaves the 3 bytes in
                      ' the buffer.
                      Assert.False(read_WIFI_data(wait_ms, wanted, received))
                      Assert.True(lost_data)
                      Assert.Equal(3, get_Nbytes_in_WIFI_in_buffer())

                      ' Discards those 3 leftover bytes so that a later read does not pick them
                      ' up.
                      clean_WIFI_buffer()
                      Assert.Equal(0, get_Nbytes_in_WIFI_in_buffer())
                      close_WIFI()
                      Assert.False(is_WIFI_connected())
                  End Sub)
    End Sub

End Class
