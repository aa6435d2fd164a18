Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' The TCP link behind Common.TCPClient. Each request frame goes out as it is, CRC included; the
''' reply is complete once its last two bytes are the CRC of the bytes before them, or else when the
''' line falls quiet. ReadData gives each caller the part
''' of the reply it reads, without the CRC: the register data for reads (functions 3 and 4), the
''' bytes after the address for function 9, and the whole frame for the other functions.
''' </summary>
Public Class TCPLink
    Private Client As TcpClient
    Private Stream As NetworkStream
    Private Const QuietMs As Integer = 30

    Private _ReadSuccess As Boolean
    Private _ReadData As Byte() = New Byte() {}

    Public Sub New(ByVal Host As String, ByVal Port As Integer)
        Client = New TcpClient()
        Client.NoDelay = True
        Client.Connect(Host, Port)
        Stream = Client.GetStream()
    End Sub

    Public ReadOnly Property Connected As Boolean
        Get
            Return Client IsNot Nothing AndAlso Client.Connected
        End Get
    End Property

    ''' <summary>True once the reply to the last WriteAsyncData has arrived.</summary>
    Public ReadOnly Property ReadSuccess As Boolean
        Get
            Return _ReadSuccess
        End Get
    End Property

    Public ReadOnly Property ReadData As Byte()
        Get
            Return _ReadData
        End Get
    End Property

    ''' <summary>
    ''' Sends Frame and collects the reply in the background. StartAddr and Count name the request
    ''' for the caller's sake; the frame already holds them.
    ''' </summary>
    Public Sub WriteAsyncData(ByVal StartAddr As ULong, ByVal Count As Integer, ByVal FunNum As Byte, ByVal Frame As Byte())
        _ReadSuccess = False
        Try
            Dim stale(255) As Byte
            While Client.Available > 0
                Stream.Read(stale, 0, stale.Length)
            End While
            Stream.Write(Frame, 0, Frame.Length)
        Catch ex As Exception
            Close()
            Exit Sub
        End Try
        Dim t As New Thread(Sub() Receive(FunNum))
        t.IsBackground = True
        t.Start()
    End Sub

    Private Sub Receive(ByVal FunNum As Byte)
        Dim reply As New List(Of Byte)
        Dim buf(1023) As Byte
        Try
            Do
                ' Waits for the first byte as long as the caller does, then until the line is quiet.
                Dim waitUs As Integer = If(reply.Count = 0, 10000000, QuietMs * 1000)
                If Not Client.Client.Poll(waitUs, SelectMode.SelectRead) Then Exit Do
                Dim n As Integer = Stream.Read(buf, 0, buf.Length)
                If n <= 0 Then Exit Do
                reply.AddRange(buf.Take(n))
                If reply.Count >= 5 AndAlso Crc(reply) = 0 Then Exit Do
            Loop
        Catch ex As Exception
            Exit Sub
        End Try
        If reply.Count < 4 Then Exit Sub
        Dim skip As Integer = 0
        Select Case FunNum
            Case 3, 4
                skip = 3
            Case 9
                skip = 6
        End Select
        _ReadData = reply.Skip(skip).Take(reply.Count - 2 - skip).ToArray()
        _ReadSuccess = True
    End Sub

    ''' <summary>Modbus CRC-16 of Bytes; 0 when Bytes ends with its own CRC, low byte first.</summary>
    Private Shared Function Crc(ByVal Bytes As List(Of Byte)) As Integer
        Dim Value As Integer = &HFFFF
        For Each b As Byte In Bytes
            Value = Value Xor b
            For i As Integer = 1 To 8
                Value = If((Value And 1) = 1, (Value >> 1) Xor &HA001, Value >> 1)
            Next
        Next
        Return Value
    End Function

    Public Sub Close()
        Try
            If Client IsNot Nothing Then Client.Close()
        Catch ex As Exception
        End Try
    End Sub
End Class
