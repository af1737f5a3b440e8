' Talks to the controller over one module-level TCP socket, as an alternative link to USB.
' link_WIFI connects to the address and port in the config file and replaces a socket left
' unconnected after a previous open. The read, write and buffer-drain routines all use that socket
' and are meant to run after a successful link. Reads update counters and flags shared with
' Module1 (N_block64, lost_data) and log to log_file_no.
Imports System
Imports System.Threading
Imports System.IO
Imports System.Net.Sockets


Module Module_WIFI
    ''' <summary>
    ''' Created when the module loads; link_WIFI swaps in a fresh socket because a closed socket
    ''' cannot be connected again.
    ''' </summary>
    Dim WIFI_socket As Socket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
    Public Function is_WIFI_connected() As Boolean
        Return WIFI_socket.Connected
    End Function

    Public Function link_WIFI() As Boolean
        If (WIFI_socket.Connected = False) Then

            ' The program thinks the link is open, but the socket is no longer connected, so the
            ' dropped socket is discarded before reconnecting.
            If is_MCU_opened = True Then
                WIFI_socket.Close()
                WIFI_socket.Dispose()
                Thread.Sleep(50)
                WIFI_socket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
            End If

            Try
                ' The controller's address and port are settings, WIFI_address and WIFI_port in the
                ' program's config file.
                WIFI_socket.Connect(System.Configuration.ConfigurationManager.AppSettings("WIFI_address"),
                                    CInt(System.Configuration.ConfigurationManager.AppSettings("WIFI_port")))
                link_WIFI = True

                is_MCU_opened = True

            Catch ex As Exception
                MsgBox("Can not connected to this WIFI." & vbCrLf & ex.Message)

                link_WIFI = False
                is_MCU_opened = False

            End Try

        End If

        ' Any failure ends the whole process, so this function returns only True to its callers.
        If (WIFI_socket.Connected = False) Then
            MsgBox("Connection failed, Stop. Restart this program.")
            End
        Else
            link_WIFI = True
        End If

    End Function
    Public Sub close_WIFI()

        If WIFI_socket.Connected Then
            ' Passing True allows the socket to be reused after disconnecting.
            WIFI_socket.Disconnect(True)

        End If

    End Sub
    Public Function get_Nbytes_in_WIFI_in_buffer() As Integer
        Return WIFI_socket.Available
    End Function
    Public Function clean_WIFI_buffer() As Integer
        Dim Nbytes As Integer

        Nbytes = WIFI_socket.Available

        If Nbytes > 0 Then
            ' Arrays in Visual Basic take an upper bound, so this buffer has one spare byte; the
            ' received bytes are discarded.
            Dim bytes(Nbytes) As Byte

            WIFI_socket.Receive(bytes, Nbytes, SocketFlags.None)

        End If

    End Function

    Public Function read_WIFI_data(ByRef wait_time_ms As Integer, ByRef Nbytes As Integer, ByRef bytes() As Byte) As Boolean
        Dim i As Integer
        Dim Ntimes As Integer
        Dim N1 As Integer

        ' Each pass with too few bytes sleeps about 1 ms, so wait_time_ms is roughly a timeout in
        ' milliseconds; 64 bytes arriving after 20 ms are read on about the 21st pass.
        For i = 1 To wait_time_ms
            Ntimes = WIFI_socket.Available

            If Ntimes >= Nbytes Then
                N1 = WIFI_socket.Receive(bytes, Nbytes, SocketFlags.None)
                N_block64 = N_block64 + 1
                PrintLine(log_file_no, " read WIFI data:  ", Nbytes, N1, N_block64)

                If N1 = Nbytes Then
                    PrintLine(log_file_no, "read one block--WIFI ", N1)
                    read_WIFI_data = True
                    lost_data = False
                    Exit Function
                Else
                    MsgBox("Did not get enough data in read_WIFI_data.  " & Nbytes & "  " & N1)
                    ' On a short read, the ByRef arguments report what happened: Nbytes holds the
                    ' count actually received and wait_time_ms is zeroed.
                    Nbytes = N1
                    wait_time_ms = 0
                    read_WIFI_data = False
                    lost_data = True
                    Exit Function

                End If

            Else
                Thread.Sleep(1)

            End If
        Next i

        ' On timeout, both ByRef counts are zeroed and lost_data is set, so callers can tell a
        ' timeout from success.
        wait_time_ms = 0
        Nbytes = 0
        read_WIFI_data = False
        lost_data = True
        Exit Function
    End Function
    Public Sub write_WIFI_data(ByRef Nbytes As Integer, ByRef bytes() As Byte)
        ' Sends the first Nbytes bytes of the buffer from offset 0.
        WIFI_socket.Send(bytes, 0, Nbytes, SocketFlags.None)

    End Sub

End Module
