Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading

''' <summary>
''' The USB link (Common.ComStyle 0): the controller's frames as HID reports over the device file of
''' the settings (a hidraw device). Reports are 64 bytes after the report number 0; a reply is
''' taken from the reports the reader thread has queued.
''' </summary>
Public Module USB_HID_APC715N
    Public DevicePath As String = "/dev/hidraw0"
    Private Const ReportSize As Integer = 64
    Private Device As FileStream
    Private ReadOnly Reports As New ConcurrentQueue(Of Byte())

    Private Function Open() As Boolean
        If Device IsNot Nothing Then Return True
        Try
            Device = New FileStream(DevicePath, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, ReportSize + 1)
        Catch ex As Exception
            Return False
        End Try
        Dim reader As New Thread(AddressOf ReadLoop)
        reader.IsBackground = True
        reader.Start()
        Return True
    End Function

    Private Sub ReadLoop()
        Dim buf(ReportSize - 1) As Byte
        Try
            Do
                Dim n As Integer = Device.Read(buf, 0, buf.Length)
                If n <= 0 Then Exit Do
                Reports.Enqueue(buf.Take(n).ToArray())
            Loop
        Catch ex As Exception
        End Try
        Close()
    End Sub

    ''' <summary>Sends one frame; returns the bytes written, 0 when the device cannot be used.</summary>
    Public Function WriteReport(ByVal Frame As Byte()) As Integer
        If Not Open() Then Return 0
        Dim report(ReportSize) As Byte
        Array.Copy(Frame, 0, report, 1, Math.Min(Frame.Length, ReportSize))
        Try
            Device.Write(report, 0, report.Length)
            Device.Flush()
        Catch ex As Exception
            Close()
            Return 0
        End Try
        Return Frame.Length
    End Function

    ''' <summary>Fills Buffer from the next queued report; False when none has arrived.</summary>
    Public Function ReadReport(ByRef Buffer As Byte()) As Boolean
        Dim report As Byte() = Nothing
        If Not Reports.TryDequeue(report) Then Return False
        Array.Copy(report, Buffer, Math.Min(report.Length, Buffer.Length))
        Return True
    End Function

    Public Sub Close()
        If Device IsNot Nothing Then
            Try
                Device.Dispose()
            Catch ex As Exception
            End Try
            Device = Nothing
        End If
    End Sub
End Module
