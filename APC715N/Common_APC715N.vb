' Builds and exchanges Modbus-style frames through ReadWriteData, which every register read and
' write in this module passes through, and leaves the reply words in the shared InData array for
' the caller to read right after the call. Calc_CRC and ShiftR keep the running checksum in
' CRCH/CRCL, and Tmr_Rxd turns a silent link into a timeout by raising Tmr_Rxd_Flag. The event-log
' reader and clearer, the module-password check that opens InPW, the bit and unit display helpers,
' and the font download all sit on top of these calls. The font download clears, writes and then
' sends the code table through ReadWriteZiKu. Com_Hold is raised at the start of every
' ReadWriteData call and lowered whenever the call ends through ErrorHand1.
Imports System.Threading
''' <summary>
''' Shared helpers for the APC715N pages: register reads and writes over USB, serial or TCP, the
''' CRC, language-dependent lists, the event log, the password check and the font download.
''' Exchanges share InData, CRCH and CRCL, so only one frame may be in progress at a time.
''' </summary>
Public Module Common_APC715N
    ''' <summary>Raised by ReadEventlogF once the log is read and ordered.</summary>
    Public Event ReadOverEvent()
    ''' <summary>Raised by ClearEvent after both clearing writes.</summary>
    Public Event Clear_Event()

    ''' <summary>
    ''' Replaces the items with the list of the PC language; any language but the two Chinese ones
    ''' gets the English list. Str_R and Str_O stand for languages the PC interface does not offer
    ''' (callers pass Nothing).
    ''' </summary>
    Public Sub AddComboItem(ByRef Combo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String, ByVal Str_R() As String, ByVal Str_O() As String)
        ' Clearing first means a second call, for example after a language change, replaces the
        ' list instead of appending to it.
        Combo.Items.Clear()
        If Common.Language = Common._Language.SimplifiedChinese Then
            Combo.Items.AddRange(Str_C)
        ElseIf Common.Language = Common._Language.TraditionalChinese Then
            Combo.Items.AddRange(Str_TW)
        Else
            Combo.Items.AddRange(Str_E)
        End If
    End Sub

    ''' <summary>Waits Ms milliseconds while the window keeps handling its messages.</summary>
    Public Sub DelayTime(ByVal Ms As Integer)
        ' The deadline is set by the wall clock; an Ms of zero or less returns at once, and
        ' DoEvents lets clicks and other handlers run inside the wait.
        Dim Till As Date = Now.AddMilliseconds(Ms)
        While Now < Till
            Application.DoEvents()
            Thread.Sleep(1)
        End While
    End Sub

#Region "串口通讯函数：数据处理函数 2013.11.8校"
    ''函数参数：模块地址  功能码  起始地址  数据字节数  字符串字节数
    ''作用：对串口进行  写数据0x10功能码  读数据0x03功能码处理
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, _
    ByVal StartAddr As UInt16, ByVal DataLeng As UInt16, Optional ByVal ByteNum As UInt16 = 0) As Boolean
        Dim BufferWR() As Byte
        Dim AllDataLeng As UInt16 = 0
        Dim BegBytes As UInt16
        Dim i As UInt16
        Dim WR_Err As Boolean
        ' Each bad or missing reply costs one attempt, so a frame goes out at most three times.
        ' AttemptsLeft is set once per call, so every chunk of a long read draws on the same budget.
        Dim AttemptsLeft As Byte = 3
        Dim StartByte As Byte = 3
        Dim DataLengTemp1, DataLengTemp As UInt16
        Dim MaxLeng As UInt16
        DataLengTemp1 = 0
        On Error GoTo ErrorHand1
        '将通讯数据为true，忙状态在接收定时器中自动复位
        Com_Hold = True
        ' InData is sized once for the whole request, before the WriteEnd label, so each chunk of
        ' a long read fills the same array at offset AllDataLeng; functions 5 and 6 resize it to
        ' two words further down.
        ReDim InData(DataLeng - 1)
WriteEnd:
NUM701:     '701进入死循环
        ' On USB the address byte is replaced by the rolling YzCode counter, 1 to 255 and then 1
        ' again, so Addr only matters on serial and TCP. The counter steps once per chunk, because
        ' retries jump back to ReWriteData, which lies below this point. The chunk limit is 93
        ' registers on USB and 120 otherwise.
        If ComStyle = 0 Then
            MaxLeng = 93
            If YzCode = 255 Then YzCode = 0
            YzCode = YzCode + 1
            Addr = YzCode
        Else
            MaxLeng = 120
        End If
        ' Only reads are split. Example on USB, 200 registers: chunks of 93, 93 and 14 registers,
        ' with AllDataLeng 0, 93 and 186.
        If DataLeng > MaxLeng And FunNum = &H3 Then
            DataLengTemp = MaxLeng
        Else
            DataLengTemp = DataLeng
        End If

        '*************************************************************************************
ReWriteData:
        '***************************************判断通讯中断函数总程序***********************
WriteFalse:
        WR_Err = False
        ' A set Com_Err or a dropped TCP connection ends the call as failed before anything is
        ' sent.
        If Com_Err Then GoTo ErrorHand1 '如果通讯中断计数次数大于10则跳出
        If ComStyle = 2 Then
            If Not TCPClient Is Nothing Then
                If Not TCPClient.Connected Then GoTo ErrorHand1
            End If
        End If
        '**************************************************发送幀处理程序开始****************************
        '参数format转化
        If ByteNum = 0 Then
            If FunNum = &H3 Then
                ' Example: 10 registers give ByteNum 25 and BegBytes 20.
                ByteNum = DataLengTemp * 2 + 5
                '置返回数据字节数和数据开始位所在字节数           
                BegBytes = ByteNum - 5
                StartByte = 3
            ElseIf FunNum = &H5 Then
                ByteNum = 8
                BegBytes = ByteNum - 6
                StartByte = 4
                ReDim InData(BegBytes - 1)
            ElseIf FunNum = &H6 Then
                ByteNum = 8
                BegBytes = ByteNum - 6
                StartByte = 3
                ReDim InData(BegBytes - 1)
            End If
            '根据参数赋值返回数据字节数和数据开始位所在字节数，发送参数转化
        Else
            ' A ByteNum given by the caller sets the reply length directly; function &HC replies
            ' carry their data from byte 2 with four framing bytes.
            If FunNum = &HC Then
                '置返回数据字节数和数据开始位所在字节数
                BegBytes = ByteNum - 4
                StartByte = 2
            Else
                '置返回数据字节数和数据开始位所在字节数
                BegBytes = ByteNum - 5

                StartByte = 3
            End If
        End If

        ' The request is always 8 bytes; bytes 4 and 5 hold the register count for a read but the
        ' value itself for function 6, which is why callers pass the value to write as DataLeng.
        ReDim BufferWR(7) '下传数据幀8个数据
        BufferWR(0) = Addr
        BufferWR(1) = FunNum
        ' In VB, + binds tighter than >>, so this is the high byte of the chunk's start register.
        BufferWR(2) = StartAddr + AllDataLeng >> 8
        BufferWR(3) = (StartAddr + AllDataLeng) And &HFF
        BufferWR(4) = DataLengTemp >> 8
        BufferWR(5) = DataLengTemp And &HFF
        ' The checksum must start from &HFF in both bytes before the six frame bytes; the low byte
        ' goes out first.
        CRCH = &HFF
        CRCL = &HFF
        Call Calc_CRC(BufferWR(0))
        Call Calc_CRC(BufferWR(1))
        Call Calc_CRC(BufferWR(2))
        Call Calc_CRC(BufferWR(3))
        Call Calc_CRC(BufferWR(4))
        Call Calc_CRC(BufferWR(5))
        BufferWR(6) = CRCL
        BufferWR(7) = CRCH

        If ComStyle = 0 Then
            ' A zero from WriteReport ends the call as failed.
            If USB_HID_APC715N.WriteReport(BufferWR) = 0 Then GoTo ErrorHand1
        ElseIf ComStyle = 2 Then
' Nothing is sent here for TCP; the frame goes out below through WriteAsyncData, once the reply
' wait is set up.
CONTINUEVALUE:


        Else
            ' Both buffers are emptied before sending so bytes left over from an earlier exchange
            ' cannot be taken as this reply.
            COM.WriteTimeout = 2000
            COM.ReadTimeout = 2000
            COM.DiscardOutBuffer()
            COM.DiscardInBuffer()
            COM.Write(BufferWR, 0, 8)
        End If
        '***************************************发送幀处理程序结束*******************************

        '*****************************************返回帧处理程序****************************
        If ByteNum = 0 Then Return WR_Err

        ' The sent frame is kept for the TCP send, and BufferWR is then reused as the reply buffer
        ' of ByteNum bytes.
        Dim temData() As Byte = BufferWR
        ReDim BufferWR(ByteNum - 1)

        '对串口进行读数据
        Tmr_Rxd_Flag = False
        ' Each reply gets 3 seconds; Tmr_Rxd_Tick sets the flag when they run out.
        Tmr_Rxd.Interval = 3000
        Tmr_Rxd.Enabled = True
        If ComStyle = 0 Then
            ' USB polls ReadReport until a reply arrives or the time runs out; on a timeout the
            ' checksum test below fails and costs an attempt.
            While Not Tmr_Rxd_Flag
                If (USB_HID_APC715N.ReadReport(BufferWR)) Then Exit While
                Application.DoEvents()
            End While
            Tmr_Rxd.Enabled = False
        ElseIf ComStyle = 2 Then
            If Not TCPClient Is Nothing Then

                Thread.Sleep(20)
                TCPClient.WriteAsyncData(StartAddr + AllDataLeng, DataLengTemp, FunNum, temData)
                ' Changing the interval of a running System.Timers.Timer restarts its count, so a
                ' TCP reply gets 5 seconds from here.
                Tmr_Rxd.Interval = 5000 'TCP 5秒
                While Not Tmr_Rxd_Flag

                    If Not TCPClient Is Nothing Then

                        If TCPClient.ReadSuccess Then
                            BufferWR = TCPClient.ReadData
                            Exit While
                        End If
                    End If
                    Application.DoEvents()
                End While
                ' A TCP timeout spends one attempt and resends from ReWriteData; the third failure
                ' ends the call.
                If Tmr_Rxd_Flag Then
                    AttemptsLeft = AttemptsLeft - 1
                    If AttemptsLeft > 0 Then
                        GoTo ReWriteData
                    Else
                        GoTo ErrorHand1
                    End If
                End If
            Else
                GoTo ErrorHand1
            End If
            Tmr_Rxd.Enabled = False
        Else


            ' Serial waits until exactly ByteNum bytes are buffered, the timer fires, or
            ' ComCmd.WriteLangString is set. Read then takes ByteNum bytes under the 2-second
            ' ReadTimeout, and any further input is discarded.
            Thread.Sleep(100)
            While Not Tmr_Rxd_Flag
                If COM.BytesToRead = ByteNum Then Exit While

                Application.DoEvents()

                If ComCmd.WriteLangString = True Then Exit While
            End While

            Tmr_Rxd.Enabled = False
            COM.Read(BufferWR, 0, ByteNum)
            COM.DiscardInBuffer()
        End If


        ' The checksum covers all but the last two bytes and is matched below against the received
        ' pair, low byte first.
        If ComStyle <> 2 Then

            CRCH = &HFF
            CRCL = &HFF
            For i = 0 To ByteNum - 3
                Calc_CRC(BufferWR(i))   '计算校验码
                Application.DoEvents()  '更新CPU权，防止死机
            Next
        End If
        ' TCP replies are taken as bare data from byte 0, with no header or checksum, and any
        ' reply that arrived counts as success.
        If ComStyle = 2 Then
            For i = 0 To BegBytes - 1 Step 2
                InData(DataLengTemp1 + i \ 2 + AllDataLeng) = BufferWR(i)
                InData(DataLengTemp1 + i \ 2 + AllDataLeng) = (InData(DataLengTemp1 + i \ 2 + AllDataLeng) << 8) _
                + BufferWR(i + 1)
            Next
            WR_Err = True
        Else

            ' Words are big-endian: bytes &H01 and &H2C at StartByte give 300.
            If BufferWR(ByteNum - 2) = CRCL And BufferWR(ByteNum - 1) = CRCH Then '校验相等,CRCL在前
                '建立接收数据
                For i = 0 To BegBytes - 1 Step 2
                    InData(DataLengTemp1 + i \ 2 + AllDataLeng) = BufferWR(i + StartByte)
                    InData(DataLengTemp1 + i \ 2 + AllDataLeng) = (InData(DataLengTemp1 + i \ 2 + AllDataLeng) << 8) _
                    + BufferWR(i + StartByte + 1)
                Next
                WR_Err = True
            End If
        End If

        ' A failed check costs one attempt; with attempts left the same chunk is resent, since
        ' ReWriteData skips the chunk setup.
        If Not WR_Err Then
            AttemptsLeft = AttemptsLeft - 1

            If AttemptsLeft > 0 Then GoTo ReWriteData '返回帧不对则重新发送一遍，200.201总站,200.001单站忽略返回帧继续发送下一幀,经常会出错，最多发两遍
            GoTo ErrorHand1
        End If
        ' After a good chunk of a long read the window moves on and control loops back through
        ' WriteEnd. ByteNum goes back to 0 so the reply length is worked out again for the next
        ' chunk, for example 14 registers give 33 bytes.
        If DataLeng > MaxLeng And FunNum <> 1 And FunNum <> 5 And FunNum <> 6 Then
            AllDataLeng = AllDataLeng + MaxLeng
            DataLeng = DataLeng - MaxLeng
            ByteNum = 0
            GoTo WriteEnd
        End If
' Every failure path, every runtime error trapped by On Error, and the end of a good transfer meet
' here. ComData_Err is set to the opposite of the result, and Com_Hold is released.
ErrorHand1:
        If Not WR_Err Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        Com_Hold = False
        Return WR_Err

    End Function
#End Region

#Region "校验计算"
    ''' <summary>
    ''' Modbus CRC-16: each byte is XORed into the low byte, then the 16-bit pair is shifted right
    ''' eight times, with &amp;HA001 XORed in after any shift that pushed out a 1.
    ''' </summary>
    Public Sub Calc_CRC(ByVal Va As Byte)
        Dim i As Integer
        CRCL = CRCL Xor Va
        For i = 0 To 7
            If CRCL And 1 Then
                Call ShiftR(CRCH, CRCL) '先右移
                CRCH = CRCH Xor &HA0
                CRCL = CRCL Xor &H1
            Else
                Call ShiftR(CRCH, CRCL) '右移
            End If                                  '从最低位开始
        Next
    End Sub
    ''' <summary>
    ''' Shifts the 16-bit value VH:VL right by one bit: &amp;H03, &amp;H04 (&amp;H0304) become
    ''' &amp;H01, &amp;H82 (&amp;H0182).
    ''' </summary>
    Public Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        VL = VL \ 2
        If VH And 1 Then VL = VL Or &H80
        VH = VH \ 2
    End Sub
#End Region

#Region "接收定时器 2006-7-21"
    ''' <summary>
    ''' Elapsed runs on a pool thread, so the handler only sets a flag that the waiting loops poll.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New System.Timers.Timer

    Public Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Elapsed
        ' The timer stops itself, so each wait gets a single timeout.
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub
#End Region

#Region "有符号16位整数转换为无符号16位整数"
    ''' <summary>
    ''' Reads a register as signed: &amp;HFFFE (65534) gives -2, and values below &amp;H8000 pass
    ''' through unchanged.
    ''' </summary>
    Public Function Cint16(ByVal Data As UInt16) As Int16
        If Data >= &H8000 Then Return Data - &H10000 Else Return Data
    End Function
    ''' <summary>
    ''' The reverse mapping: -2 gives 65534.
    ''' </summary>
    Public Function Cuint16(ByVal Data As Int16) As UInt16
        If Data < 0 Then Return &H10000 + Data Else Return Data
    End Function
#End Region

#Region "判断D的d1位是否为1"
    ''' <summary>
    ''' d1 And 15 keeps the bit index within 0 to 15, so 18 tests bit 2. Example: D = &amp;H24, d1 =
    ''' 2 gives &amp;H24 &gt;&gt; 2 = 9, whose low bit is 1, so the result is True.
    ''' </summary>
    Public Function BitDataN(ByVal D As UInt16, ByVal d1 As UInt16) As Boolean
        Return IIf(((D >> (d1 And 15)) And &H1) = 1, True, False)
    End Function
#End Region
    ''' <summary>
    ''' Shows the closed or open switch picture, depending on the bit.
    ''' </summary>
    Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub
    ''' <summary>
    ''' Shows the lit or unlit LED, depending on the bit.
    ''' </summary>
    Public Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UInt16, ByVal bit1 As UInt16)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If

    End Sub

#Region "读事件记录 2015.1.30"
    ''' <summary>
    ''' Register 10000 holds the record count and 10001 the split position p, and each record is
    ''' five registers from 10002 on. The high byte of a record's first word picks a start/stop
    ''' event (0) or a shutdown alarm (1), and the low byte picks its text.
    ''' </summary>
    Public Function ReadEventlogF() As Boolean
        Dim EL, p As Short
        Dim RP As Short
        Dim i As Short
        Dim Mdata As String
        If ReadWriteData(ModAddr, &H3, 10000, 2) = False Then Return False
        EL = InData(0)
        p = InData(1)
        ' An empty log leaves a one-element array and raises no ReadOverEvent.
        If EL = 0 Then
            ReDim EventRecord(0)
            Return True
        End If
        ReDim EventRecord(EL - 1)

        ' All 5*EL registers are asked for in one call, and ReadWriteData splits them into chunks;
        ' 40 records are 200 registers.
        If ReadWriteData(ModAddr, &H3, 10002, 5 * EL) = False Then Return False

        ' Shutdown texts take the user's labels of the inputs and sensors (UserConfiguredStr).
        RP = 0
        For i = 0 To EL * 5 - 1 Step 5
            Select Case InData(i) >> 8
                Case &H0
                    EventRecord(RP).EventType = APC715NFunction.Info_615(ParaSet_APC715N.info_Text.开停机事件)
                    Mdata = APC715NFunction.GetLanString(InData(i) Mod 256, ParaSet_APC715N.StartEvent_C, ParaSet_APC715N.StartEvent_TW, ParaSet_APC715N.StartEvent_E)
                    EventRecord(RP).EventVal = " "
                Case &H1
                    EventRecord(RP).EventType = APC715NFunction.Info_615(ParaSet_APC715N.info_Text.停机报警事件)
                    Mdata = APC715NFunction.UserConfiguredStr(1, InData(i) Mod 256, APC715NFunction.GetLanString(InData(i) Mod 256, ParaSet_APC715N.ShutDown_C, ParaSet_APC715N.ShutDown_TW, ParaSet_APC715N.ShutDown_E))
                    If InData(i) Mod 256 = 1 Or InData(i) Mod 256 = 2 Then
                        ' The value comes byte-swapped from the fifth word: &H2C01 gives 1*256 +
                        ' 44 = 300, shown as "300rpm". Codes 1 and 2 are in rpm, 17 and 18 in ℃,
                        ' 21 and 22 in kPa.
                        EventRecord(RP).EventVal = (InData(i + 4) Mod 256) * 256 + (InData(i + 4) >> 8) & "rpm"

                    ElseIf InData(i) Mod 256 = 17 Or InData(i) Mod 256 = 18 Then
                        EventRecord(RP).EventVal = (InData(i + 4) Mod 256) * 256 + (InData(i + 4) >> 8) & "℃"
                    ElseIf InData(i) Mod 256 = 21 Or InData(i) Mod 256 = 22 Then
                        EventRecord(RP).EventVal = (InData(i + 4) Mod 256) * 256 + (InData(i + 4) >> 8) & "kPa"
                    Else
                        EventRecord(RP).EventVal = " "
                    End If




                ' Any other type gives blank texts.
                Case Else
                    EventRecord(RP).EventType = " "
                    Mdata = " "
            End Select
            ' An empty text stops the loop, and the later entries keep their default values.
            If Len(Mdata) = 0 Then Exit For
            EventRecord(RP).EventItem = Mdata
            ' In the second word, the low byte is the year after "20" and the high byte the month.
            ' The third word's low byte is the day and its high byte the hour. The fourth word's
            ' low byte is the minute and its high byte the second.
            EventRecord(RP).EventDate = "20" & Strings.Right(Format(InData(i + 1) Mod 256, "00"), 2) & "-" & Strings.Right(Format(InData(i + 1) >> 8, "00"), 2) & "-" & Strings.Right(Format(InData(i + 2) Mod 256, "00"), 2)
            EventRecord(RP).EventTime = Format(InData(i + 2) >> 8, "00") & ":" & Format(InData(i + 3) Mod 256, "00") & ":" & Format(InData(i + 3) >> 8, "00")
            RP = RP + 1
        Next

        ' With fewer than 99 records the whole array is reversed. Otherwise it is reversed as two
        ' runs split at p: with EL 99 and p 3, entries 0 to 2 are reversed among themselves and
        ' entries 3 to 98 among themselves.
        If EL < 99 Then
            Array.Reverse(EventRecord)

        Else
            If p = 0 Then
                Array.Reverse(EventRecord)
            Else
                Array.Reverse(EventRecord, 0, p)
                Array.Reverse(EventRecord, p, EL - p)
            End If

        End If

        RaiseEvent ReadOverEvent()
        Return True
    End Function
#End Region

#Region "清除事件记录 2006-5-15"
    Public Function ClearEvent() As Boolean
        ' Writes zero to 10000 and 10001, the count and split position that ReadEventlogF reads,
        ' with the value placed in the DataLeng slot of function 6.
        If ReadWriteData(0, &H6, 10000, 0) = False Then Return False
        If ReadWriteData(0, &H6, 10001, 0) = False Then Return False
        RaiseEvent Clear_Event()
        Return True
    End Function
#End Region

    Enum ReadPWResult
        通讯失败 = 0
        密码正确 = 1
        密码错误 = 2
    End Enum

#Region "读取模块密码 2015.1.30"
    ''' <summary>
    ''' The value read goes into ModPassword, the value InPW checks against. A match with
    ''' ContrPassword counts as correct without asking; otherwise the dialog decides, and closing it
    ''' any way but OK gives 密码错误.
    ''' </summary>
    Public Function ReadModulePassword() As ReadPWResult
        If ReadWriteData(ModAddr, 3, Addr_Config_1200 + Config_1200.密码设置, &H1) = False Then
            Return ReadPWResult.通讯失败
        End If
        ModPassword = InData(0)
        If ModPassword <> ContrPassword Then
            Using InPW As New InPW
                If InPW.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Return ReadPWResult.密码正确
                Else
                    Return ReadPWResult.密码错误
                End If
            End Using
        Else
            Return ReadPWResult.密码正确
        End If
    End Function
#End Region

#Region "设置EditConfig控件的小数点，最大最小值 2015-8-5"
    ''' <summary>
    ''' Point 0 sets whole kPa; any other point sets one decimal in MPa with scale 10. CValue is
    ''' read before the scale changes and written back after, so it ends as it was read.
    ''' </summary>
    Public Sub SetEditConfig(ByRef eg As UserControl.EditConfig_, ByVal point As Integer)
        Dim value As Int64
        If point = 0 Then
            value = eg.CValue
            eg.CNTScale = 1
            eg.CNumIncrement = 1
            eg.CNumPoint = 0
            eg.CValue = value
            eg.CUnit = "kPa"
            eg.CRange = "(0-9000)kPa"
        Else
            value = eg.CValue
            eg.CNTScale = 10
            eg.CNumIncrement = 0.1
            eg.CNumPoint = 1
            eg.CValue = value
            eg.CUnit = "MPa"
            eg.CRange = "(0-900.0)MPa"
        End If
    End Sub
#End Region

#Region "获取当前的单位 2016-7-9"
    ''' <summary>
    ''' value is a sensor number, and 0 gives 0. For a sensor of type 2 or 6, display unit 3 gives
    ''' 1, 4 gives 2 and anything else 0. Enum.Parse throws for a number with no matching name.
    ''' </summary>
    Public Function GetUnitType(ByVal value As Integer) As Integer
        Dim i, d As Integer
        If value = 0 Then Return 0
        i = CType(System.Enum.Parse(GetType(Config_1400), "传感器" & CStr(value) & "类型"), Integer)
        If BigConfig_1400.ConfigList(i).IndataValue = 2 Or BigConfig_1400.ConfigList(i).IndataValue = 6 Then
            d = CType(System.Enum.Parse(GetType(Config_1400), "传感器" & CStr(value) & "显示单位"), Integer)
            If BigConfig_1400.ConfigList(d).IndataValue = 3 Then
                Return 1
            ElseIf BigConfig_1400.ConfigList(d).IndataValue = 4 Then
                Return 2
            Else
                Return 0
            End If
        End If
        Return 0
    End Function
#End Region

#Region "新做字库"
    Public readzkList As New List(Of Byte)
    Public zkFlag As Boolean
    Public bzzkList As New List(Of Byte)

    ''' <summary>
    ''' 0->刷flash失败;   2->校验不通过
    ''' </summary>
    Public Function CheckZK() As Integer
        ' The expected bytes come from GetZiku's hex text, two digits per byte converted from
        ' "&Hxx", and are compared with readzkList after the function-11 call. The result is 0
        ' when that call fails, 2 on a count or byte mismatch, and 1 when all match.
        Dim i As Integer
        Dim Str, tmpstr As String

        readzkList.Clear()
        bzzkList.Clear()
        Str = ""
        ' Under five characters all are checked, with length NewZK_Num*48 (3 characters give 144);
        ' otherwise only the last five, &HF0 = 240 = 5*48, from an offset of (NewZK_Num-5)*24.
        If ZK.NewZK_Num < 5 Then
            '刷ASCLL
            For i = 1 To ZK.NewZK_Num
                Str = Str & GetZiku(AscW(Mid(ZK.NewZK_Str, i, 1)))
            Next
            For i = 1 To Len(Str) / 2
                bzzkList.Add("&H" & Mid(Str, (i - 1) * 2 + 1, 2))

            Next
            If Not ReadWriteZiKu(ModAddr, 11, &H803C800UL, ZK.NewZK_Num * 24 * 2, "0") Then Return 0
        Else '  如果是中英文混合
            tmpstr = Right(ZK.NewZK_Str, 5)
            For i = 1 To 5
                Str = Str & GetZiku(AscW(Mid(tmpstr, i, 1)))
            Next
            For i = 1 To Len(Str) / 2
                bzzkList.Add("&H" & Mid(Str, (i - 1) * 2 + 1, 2))
            Next

            If Not ReadWriteZiKu(ModAddr, 11, &H803C800UL + (ZK.NewZK_Num - 5) * 24, &HF0, "0") Then Return 0
        End If


        If (readzkList.Count <> bzzkList.Count) Then Return 2

        For i = 0 To bzzkList.Count - 1
            If bzzkList(i) <> readzkList(i) Then
                Return 2 '校验不通过
            End If
        Next
        Return 1
    End Function
    ''' <summary>
    '''    2016-6-30 新方法 只需要执行刷写文字命令
    ''' </summary>
    ''' <returns>true 返回成功; false 失败 </returns>
    Public Function NewZK_Write() As Boolean
        Dim i As Integer
        ' An empty string returns True without sending anything. The clear-and-write step gets up
        ' to three tries, then the code table gets up to three. Any exception gives False, and
        ' ReadUnicode runs after every path, the early return included.
        Try
            Dim bl As Boolean = False '刷写文字
            If Len(ZK.NewZK_Str) = 0 Then
                Return True
            End If
            For i = 0 To 2
                '刷写文字
                If Not ClrFlashZK_New() Then
                    Continue For
                End If
                If Not WriteFlashZK_New() Then Continue For
                bl = True
                Exit For
            Next
            If bl Then
                '刷写编码
                bl = False
                For i = 0 To 2
                    If Not WriteUcode_New() Then
                        Continue For
                    End If
                    bl = True
                    Exit For
                Next
                Return bl

            End If
            Return False

        Catch ex As Exception
            Return False
        Finally
            ReadUnicode()
        End Try

    End Function
#End Region

#Region "汉字新刷字库清空标志位"
    Public Function ClrFlashZK_New() As Boolean
        ' Progress starts at 10 or 35 depending on ComCmd.WConfig. Any failed call returns False,
        ' so NewZK_Write retries the whole clear.
        If ComCmd.WConfig Then
            Common.ProgressBar.Value = 10
        Else
            Common.ProgressBar.Value = 35
        End If
        If Not ReadWriteZiKu(ModAddr, 9, &H803C800UL, 0, "0") Then Return False
        For i As Integer = 0 To 4
            ' After the length-0 call, function 9 with length 1 goes to five addresses &H800
            ' apart, from the base up to base + &H2000.
            If Not ReadWriteZiKu(ModAddr, 9, &H803C800UL + &H800 * i, 1, "0") Then Return False
        Next
        Return True
    End Function
#End Region

#Region "串口下传新字模库 2013.11.20"
    Public Function WriteFlashZK_New() As Boolean
        Dim i As UInt16
        Dim LenStr As UInt16
        ' ZK.ByteNum collects the glyph hex text of every character. Function 10 sends it with its
        ' length counted in characters, then function 9 follows with length 2. WritingZK is set
        ' here and is not reset in this function.
        ZK.WritingZK = True

        ZK.ByteNum = ""
        LenStr = Len(ZK.NewZK_Str)
        For i = 1 To LenStr

            ZK.ByteNum = ZK.ByteNum & GetZiku(AscW(Mid(ZK.NewZK_Str, i, 1)))
        Next


        If Not ReadWriteZiKu(ModAddr, 10, &H803C800UL, Len(ZK.ByteNum), ZK.ByteNum) Then Return False
        '*********************************************发送以上字模库*******************************************
        If Not ReadWriteZiKu(ModAddr, 9, &H803C800UL, 2, "0") Then Return False
        Return True
    End Function
#End Region

#Region "写入Unicode码 2016-7-4"
    Public Function WriteUcode_New() As Boolean
        ' The code table goes to &H4E28 first; then function 6 writes the character count to
        ' &H4E21.
        If Not ReadWriteZiKu(ModAddr, 10, &H4E28, Len(ZK.NewZK_Unicode), ZK.NewZK_Unicode) Then Return False
        If Not ReadWriteData(ModAddr, &H6, &H4E21, Len(ZK.NewZK_Str)) Then Return False  '写入字符数
        Return True
    End Function
#End Region
End Module
