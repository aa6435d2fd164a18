''' <summary>
''' A stand-in for the controller device, to run the program and its tests without one. Started as
''' "mono ControllerStandIn.exe PORT [seedfile]", it listens on 127.0.0.1:PORT, takes one client
''' after another, and answers the program's frames as the device answers them on its serial line:
''' whole frames with the Modbus CRC (reflected &amp;HA001, start &amp;HFFFF, low byte first), each
''' reply in one write. It keeps 65536 registers, 65536 coils and the flash bytes &amp;H08000000 to
''' &amp;H0807FFFF in memory and answers from them, so what is written is what is read back.
''' Registers start from seed.txt beside it (or the file named), all else at 0.
'''   3  read registers     addr 03 startHi startLo nHi nLo crc  → addr 03 2n data[2n] crc
'''   5  write coil         addr 05 coilHi coilLo FF|00 00 crc   → the same 8 bytes
'''   6  write register     addr 06 regHi regLo valueHi valueLo crc → the same 8 bytes
'''   9  flash command      addr 09 A3 A2 A1 A0 argHi argLo crc  → addr 09 A3..A0 02 55 AA crc
'''      (arg 0 begins, 1 erases the 2 KB sector holding A to &amp;HFF, 2 commits)
'''   10 write flash bytes  addr 0A A3..A0 n data[n] crc         → addr 0A A3..A0 02 55 AA crc
'''   11 read flash bytes   addr 0B A3..A0 n crc                 → addr 0B A3..A0 n data[n] crc
''' Registers 40000 to 48191 are the PLC image in flash at &amp;H08041000, two bytes each, low byte
''' first: the program writes that image as flash bytes and reads it back by register.
''' Function 10 below the flash writes registers instead: byte address &amp;H4E20 + k is byte k of
''' the registers from 20000 on, high byte first, where the program writes its glyph code list.
''' A frame with a bad CRC or an unknown function, or flash outside the range, gets no answer.
''' </summary>
Module ControllerStandIn
    Private Regs(65535) As UShort
    Private Coils(65535) As Boolean
    Private Const FlashBase As Long = &H8000000L
    Private Flash(&H7FFFF) As Byte
    Private Const PlcReg As Integer = 40000
    Private Const PlcRegs As Integer = 8192
    Private Const PlcFlash As Integer = &H41000
    Private Const RegBytes As Integer = &H4E20

    Sub Main(ByVal args() As String)
        Dim seed As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "seed.txt"))
        If File.Exists(seed) Then
            For Each line As String In File.ReadAllLines(seed)
                Dim f() As String = line.Split("#"c)(0).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If f.Length >= 2 Then Regs(CInt(f(0))) = CInt(f(1)) And &HFFFF
            Next
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("Controller stand-in listening on 127.0.0.1:" & args(0))
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                client.NoDelay = True
                Serve(client.GetStream())
            End Using
        Loop
    End Sub

    ''' <summary>Answers the frames of one client until it goes.</summary>
    Private Sub Serve(ByVal s As NetworkStream)
        Dim buf As New List(Of Byte)
        Dim chunk(4095) As Byte
        Try
            Do
                Dim n As Integer = s.Read(chunk, 0, chunk.Length)
                If n <= 0 Then Exit Do
                buf.AddRange(chunk.Take(n))
                Do
                    Dim need As Integer = FrameLength(buf)
                    If need < 0 Then buf.Clear()
                    If need <= 0 OrElse buf.Count < need Then Exit Do
                    Dim frame() As Byte = buf.Take(need).ToArray()
                    buf.RemoveRange(0, need)
                    If Crc(frame, need - 2) <> (frame(need - 2) Or CInt(frame(need - 1)) << 8) Then
                        buf.Clear()
                        Exit Do
                    End If
                    Dim reply() As Byte = Answer(frame)
                    If reply IsNot Nothing Then s.Write(reply, 0, reply.Length)
                Loop
            Loop
        Catch ex As IOException
        End Try
    End Sub

    ''' <summary>The length of the frame buf starts with: 0 while not yet known, -1 for an unknown function.</summary>
    Private Function FrameLength(ByVal buf As List(Of Byte)) As Integer
        If buf.Count < 2 Then Return 0
        Select Case buf(1)
            Case 3, 5, 6
                Return 8
            Case 9
                Return 10
            Case 10
                Return If(buf.Count < 7, 0, 9 + buf(6))
            Case 11
                Return 9
        End Select
        Return -1
    End Function

    Private Function Answer(ByVal f() As Byte) As Byte()
        Dim a As Integer = CInt(f(2)) << 8 Or f(3)       ' register or coil
        Dim v As Integer = CInt(f(4)) << 8 Or f(5)       ' count or value
        Dim fa As Long = (CLng(f(2)) << 24 Or CLng(f(3)) << 16 Or CLng(f(4)) << 8 Or f(5)) - FlashBase
        Dim r As New List(Of Byte)(f.Take(f.Length - 2))
        Select Case f(1)
            Case 3
                r = New List(Of Byte) From {f(0), 3, CByte(v * 2 And &HFF)}
                For i As Integer = a To a + v - 1
                    Dim p As Integer = PlcAt(i And &HFFFF)
                    Dim w As Integer = If(p < 0, Regs(i And &HFFFF), Flash(p) Or CInt(Flash(p + 1)) << 8)
                    r.Add(CByte(w >> 8))
                    r.Add(CByte(w And &HFF))
                Next
            Case 5
                Coils(a) = (v = &HFF00)
            Case 6
                Dim p As Integer = PlcAt(a)
                If p < 0 Then
                    Regs(a) = v
                Else
                    Flash(p) = v And &HFF
                    Flash(p + 1) = v >> 8
                End If
            Case 9, 10, 11
                Dim wipe As Boolean = f(1) = 9 AndAlso f(6) = 0 AndAlso f(7) = 1
                Dim n As Integer = If(f(1) = 9, If(wipe, 2048, 0), f(6))
                If f(1) = 9 Then fa = fa And Not &H7FFL
                If f(1) = 10 AndAlso fa + FlashBase >= RegBytes AndAlso fa + FlashBase + n <= RegBytes + 2 * (65536 - RegBytes) Then
                    For i As Integer = 0 To n - 1
                        Dim k As Long = fa + FlashBase - RegBytes + i
                        Dim reg As Integer = CInt(RegBytes + k \ 2)
                        Regs(reg) = If(k Mod 2 = 0, (Regs(reg) And &HFF) Or CInt(f(7 + i)) << 8, (Regs(reg) And &HFF00) Or f(7 + i))
                    Next
                    fa = 0
                    n = 0
                End If
                If fa < 0 OrElse fa + n > Flash.Length Then Return Nothing
                If wipe Then
                    For i As Integer = 0 To 2047
                        Flash(fa + i) = &HFF
                    Next
                ElseIf f(1) = 10 Then
                    Array.Copy(f, 7, Flash, fa, n)
                End If
                r = New List(Of Byte)(f.Take(6))
                If f(1) = 11 Then
                    r.Add(f(6))
                    r.AddRange(Flash.Skip(CInt(fa)).Take(n))
                Else
                    r.AddRange(New Byte() {2, &H55, &HAA})
                End If
        End Select
        Dim c As Integer = Crc(r, r.Count)
        r.Add(CByte(c And &HFF))
        r.Add(CByte(c >> 8))
        Return r.ToArray()
    End Function

    ''' <summary>Where in Flash the two bytes behind register r lie, or -1 for a plain register.</summary>
    Private Function PlcAt(ByVal r As Integer) As Integer
        If r < PlcReg OrElse r >= PlcReg + PlcRegs Then Return -1
        Return PlcFlash + 2 * (r - PlcReg)
    End Function

    ''' <summary>Modbus CRC-16 of the first count bytes of b.</summary>
    Private Function Crc(ByVal b As IList(Of Byte), ByVal count As Integer) As Integer
        Dim c As Integer = &HFFFF
        For i As Integer = 0 To count - 1
            c = c Xor b(i)
            For k As Integer = 1 To 8
                c = If((c And 1) <> 0, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function
End Module
