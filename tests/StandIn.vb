''' <summary>
''' Starts the controller stand-in (stubs/ControllerStandIn, built beside the tests) on a free
''' loopback port and points the program's TCP link at it. Stop ends the stand-in and leaves the
''' link as it is; Dispose also closes the link.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Public ReadOnly Port As Integer
    Private ReadOnly Proc As Process

    Public Sub New()
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        Port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ControllerStandIn.exe")
        Proc = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & Port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        For i = 1 To 200
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(50)
            End Try
        Next
        DALDARA.Common.ComStyle = 2
        DALDARA.Common.TCPClient = New DALDARA.TCPLink("127.0.0.1", Port)
        DALDARA.Common.ResetLink()
    End Sub

    Public Sub [Stop]()
        If Not Proc.HasExited Then Proc.Kill()
        Proc.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DALDARA.Common.TCPClient?.Close()
        [Stop]()
    End Sub
End Class
