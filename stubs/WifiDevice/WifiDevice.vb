' Stand-in for the instrument's WIFI controller, a device that is not rebuilt here: a TCP server
' on 127.0.0.1, on the port it is given, that sends back every byte it receives, so that
' Module_WIFI's own code can run against it. Start it with: mono WifiDevice.exe 8899
Public Module WifiDevice

    Sub Main(ByVal args() As String)
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("WIFI stand-in listening on 127.0.0.1:" & args(0))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim echo_thread As New Threading.Thread(Sub() Echo(client))
            echo_thread.IsBackground = True
            echo_thread.Start()
        Loop
    End Sub

    Private Sub Echo(ByVal client As TcpClient)
        Using client
            Dim stream As NetworkStream = client.GetStream()
            Dim buffer(4095) As Byte
            Dim n As Integer = stream.Read(buffer, 0, buffer.Length)
            While n > 0
                stream.Write(buffer, 0, n)
                n = stream.Read(buffer, 0, buffer.Length)
            End While
        End Using
    End Sub

End Module
