' Transfers a PLC logic program and its parameter blocks between the application and a controller
' over USB HID, serial port or TCP, and decodes stored condition records into node labels.
' WritePLCData sends a series of function-9 commands, then writes the record count and each byte
' block with function 10 to consecutive addresses from PLC_Addr_PLCCount. ReadPLCData reads the
' count register, then reads all remaining data in one function-3 request and slices it back into
' the same module-level arrays. Both go through ReadWriteDataPLC, which builds each frame, splits
' function-3 and function-10 transfers into packets, waits for replies against the shared Tmr_Rxd
' timer, checks CRC or acknowledgement bytes and collects read words in InData. Common.Com_Hold is
' raised for each exchange, and Common.ComData_Err records its outcome.
Imports DALDARA

Module Mod_PLCReadWrite
    ''' <summary>
    ''' Write-side layout: the two-byte record count sits at the base, and each block starts at the
    ''' running total of the earlier sizes. For example, Counter is at +42 = 2 + 40 timer bytes,
    ''' Function at +82 = 42 + 40, and the logic records at +2882 = 1202 + 1680.
    ''' </summary>
    Public Const PLC_Addr_PLCCount As UInt32 = &H8041000UI
    Public Const PLC_Addr_Timer As UInt32 = &H8041000UI + 2UI
    Public Const PLC_Addr_Counter As UInt32 = &H8041000UI + 42UI
    Public Const PLC_Addr_Function As UInt32 = &H8041000UI + 82UI
    Public Const PLC_Addr_CycleTimer As UInt32 = &H8041000UI + 682UI
    Public Const PLC_Addr_CommRT As UInt32 = &H8041000UI + 762UI
    Public Const PLC_Addr_CustomDis As UInt32 = &H8041000UI + 1202UI
    Public Const PLC_Addr_LogicV12 As UInt32 = &H8041000UI + 2882UI
    ''' <summary>
    ''' Register address used for reading: register 40000 holds the record count and the blocks
    ''' follow from 40001, two bytes per register, in the same order as the write layout.
    ''' </summary>
    Public Const PLC_Addr_ReadDataV12 As UInt16 = 40000
    ''' <summary>
    ''' Number of 16-byte logic records in use; ReadPLCData accepts only values up to 690, the row
    ''' count of PLC_Logic_Data.
    ''' </summary>
    Public PLC_Count As Integer
    ''' <summary>
    ''' Byte image of the whole block read, rebuilt by ReadPLCData on every read.
    ''' </summary>
    Private tempPLCData() As Byte
    ''' <summary>
    ''' VB bounds are inclusive, so (689, 15) gives 690 rows × 16 bytes, and each array here holds
    ''' one more element than its bound; for example, (39) is 40 bytes.
    ''' </summary>
    Public PLC_Logic_Data(689, 15) As Byte
    Public PLC_Timer_Data(39) As Byte
    Public PLC_Counter_Data(39) As Byte
    Public PLC_Function_Data(599) As Byte
    Public PLC_CycleTimer_Data(79) As Byte
    Public PLC_CommRT_Data(439) As Byte
    Public PLC_CustomDis_Data(1679) As Byte

    ''' <summary>
    ''' Register address and word buffer for debug data, with flag arrays of 40, 20, 20, 40, 20 and
    ''' 80 entries.
    ''' </summary>
    Public Const PLC_Addr_DebugData As UInt16 = 50000
    Public PLC_Debug_Data(322) As UInt16
    Public PLC_Debug_Use_Flag(39) As Boolean
    Public PLC_Debug_Use_Counter(19) As Boolean  '计数器
    Public PLC_Debug_Use_Timer(19) As Boolean   '定时器
    Public PLC_Debug_Use_Variable(39) As Boolean  '变量
    Public PLC_Debug_Use_CycleTimer(19) As Boolean
    Public PLC_Debug_Use_CommRT(79) As Boolean  '通讯实时数据

    ''' <summary>
    ''' Zero-fills the six block buffers by reallocating them at their declared sizes, so the
    ''' lengths WritePLCData sends stay fixed, then rebuilds the alarm strings.
    ''' </summary>
    Public Sub InitPLC()
        PLC_Count = 0

        PLC_Timer_Data = New Byte(39) {}
        PLC_Counter_Data = New Byte(39) {}
        PLC_Function_Data = New Byte(599) {}
        PLC_CycleTimer_Data = New Byte(79) {}
        PLC_CommRT_Data = New Byte(439) {}
        PLC_CustomDis_Data = New Byte(1679) {}

        PLC_Define.InitPLCAlarmStr()
    End Sub

    ''' <summary>
    ''' Returns True only when every step succeeds. Any failed exchange sets WorkNum to 0 and leaves
    ''' at once, and an exception is printed to the debug output; both cases give False. The
    ''' progress ranges passed to the calls rise from 10 to 95 in order, so the bar only moves
    ''' forward before the final 100.
    ''' </summary>
    Public Function WritePLCData() As Boolean
        WritePLCData = False

        Try
            Common.ProgressBar.Value = 10
            If ReadWriteDataPLC(0, 9, PLC_Addr_PLCCount, 0, , 10, 15) = False Then
                WorkNum = 0
                Exit Function
            End If
            DelayTime(10)

            ' Eight function-9 commands with length 1, stepping the address by 2048 each, cover 8
            ' × 2048 = 16384 bytes from the base; the first failure aborts the write.
            For i As Integer = 0 To 7
                If ReadWriteDataPLC(0, 9, PLC_Addr_PLCCount + 2048 * i, 1, , 15, 20) = False Then
                    WorkNum = 0
                    Exit Function
                End If
            Next

            DelayTime(250)
            Dim tempByteData(1) As Byte
            ' The count goes out low byte first: 300 becomes 44, then 1.
            tempByteData(0) = PLC_Count And 255
            tempByteData(1) = PLC_Count >> 8

            If ReadWriteDataPLC(0, 10, PLC_Addr_PLCCount, 2, tempByteData, 20, 25) = False Then
                WorkNum = 0
                Exit Function
            End If

            DelayTime(100)
            ' Each block goes to its own base address at full length. ReadWriteDataPLC cuts it
            ' into packets of at most 54 bytes over USB HID or 120 otherwise, and moves the target
            ' address on by the bytes already sent.
            If ReadWriteDataPLC(0, 10, PLC_Addr_Timer, PLC_Timer_Data.Length, PLC_Timer_Data, 25, 28) = False Then
                WorkNum = 0
                Exit Function
            End If

            DelayTime(100)
            If ReadWriteDataPLC(0, 10, PLC_Addr_Counter, PLC_Counter_Data.Length, PLC_Counter_Data, 28, 30) = False Then
                WorkNum = 0
                Exit Function
            End If

            DelayTime(100)
            If ReadWriteDataPLC(0, 10, PLC_Addr_Function, PLC_Function_Data.Length, PLC_Function_Data, 35, 40) = False Then
                WorkNum = 0
                Exit Function
            End If

            DelayTime(100)
            If ReadWriteDataPLC(0, 10, PLC_Addr_CycleTimer, PLC_CycleTimer_Data.Length, PLC_CycleTimer_Data, 45, 50) = False Then
                WorkNum = 0
                Exit Function
            End If

            DelayTime(100)
            If ReadWriteDataPLC(0, 10, PLC_Addr_CommRT, PLC_CommRT_Data.Length, PLC_CommRT_Data, 50, 55) = False Then
                WorkNum = 0
                Exit Function
            End If

            DelayTime(100)
            If ReadWriteDataPLC(0, 10, PLC_Addr_CustomDis, PLC_CustomDis_Data.Length, PLC_CustomDis_Data, 55, 70) = False Then
                WorkNum = 0
                Exit Function
            End If

            DelayTime(100)
            ' With no records, nothing is written to the logic area. Otherwise only the first
            ' PLC_Count rows are flattened, so 5 records send 80 bytes.
            If PLC_Count > 0 Then
                Dim tempData() As Byte = TwoToOneArray(PLC_Logic_Data, PLC_Count)
                If ReadWriteDataPLC(0, 10, PLC_Addr_LogicV12, tempData.Length, tempData, 70, 95) = False Then
                    WorkNum = 0
                    Exit Function
                End If
                DelayTime(100)
            End If

            ' Closing function-9 command with length 2 at the base address; only after it succeeds
            ' does the method report success.
            If ReadWriteDataPLC(0, 9, PLC_Addr_PLCCount, 2) = False Then
                WorkNum = 0
                Exit Function
            End If
            WritePLCData = True
            Common.ProgressBar.Value = 100
        Catch ex As Exception : Debug.Print(ex.ToString)
        End Try
        Exit Function
    End Function

    ''' <summary>
    ''' Reads into the module arrays in place. It returns False if the count read fails or the count
    ''' exceeds 690, leaving PLC_Count unchanged in both cases, and returns True once all blocks are
    ''' copied.
    ''' </summary>
    Public Function ReadPLCData() As Boolean
        Frm_PLC.ListBox2.Items.Clear()

        ' Function 3 for one register at 40000; ReadWriteDataPLC leaves the word in InData(0).
        If ReadWriteDataPLC(Common.ModAddr, 3, PLC_Addr_ReadDataV12, 1) = False Then
            WorkNum = 0
            Exit Function
        End If

        Dim readCount As Integer = CInt(InData(0))
        If readCount > 690 Then Exit Function
        PLC_Count = readCount

#Region "开始读取所有数据"

        Dim ProcessStartValue As Short = -1
        Dim ProcessEndValue As Short = -1

        ' Small programs get no progress updates, because -1 tells ReadWriteDataPLC to skip the
        ' bar; above 10 records the bar moves from 40 to 100.
        If PLC_Count > 10 Then
            ProcessStartValue = 40
            ProcessEndValue = 100
        End If

        ' The block sizes summed are PLC_Count × 16 + 2880 bytes; function 3 counts registers of
        ' two bytes, so 5 rows give 1480 registers.
        If ReadWriteDataPLC(Common.ModAddr, 3, PLC_Addr_ReadDataV12 + 1, (PLC_Count * 16 + 40 + 40 + 600 + 80 + 440 + 1680) \ 2, Nothing, ProcessStartValue, ProcessEndValue) = False Then
            WorkNum = 0
            Exit Function
        End If

        ' InData ends exactly at the last register read. Each register is split low byte first, so
        ' a register received as 12 34 (value &H1234) becomes 34, then 12, in tempPLCData.
        ReDim tempPLCData(InData.Length * 2 - 1)
        Dim i As Integer

        For i = 0 To InData.Length - 1
            tempPLCData(i * 2) = InData(i) And 255
            tempPLCData(i * 2 + 1) = CUShort(InData(i)) >> 8
        Next

        ' These offsets are the write offsets minus 2, because the count comes separately from
        ' register 40000: timer 0-39, counter 40-79, function 80-679, cycle timer 680-759, comm
        ' real-time 760-1199, custom display 1200-2879.
        For i = 0 To 39
            PLC_Timer_Data(i) = tempPLCData(i)
        Next

        For i = 40 To 79
            PLC_Counter_Data(i - 40) = tempPLCData(i)
        Next

        For i = 80 To 679
            PLC_Function_Data(i - 80) = tempPLCData(i)
        Next

        For i = 680 To 759
            PLC_CycleTimer_Data(i - 680) = tempPLCData(i)
        Next

        For i = 760 To 1199
            PLC_CommRT_Data(i - 760) = tempPLCData(i)
        Next

        For i = 1200 To 2879
            PLC_CustomDis_Data(i - 1200) = tempPLCData(i)
        Next

        If PLC_Count = 0 Then
            Return True
        Else
            ' Record r occupies bytes 2880 + r × 16 through 2895 + r × 16; for example, record 2
            ' starts at 2912. Rows beyond PLC_Count keep their earlier contents.
            For i1 As Integer = 0 To PLC_Count - 1
                For j1 As UInt16 = 0 To 15
                    PLC_Logic_Data(i1, j1) = tempPLCData(2880 + i1 * 16 + j1)
                Next
            Next
            Return True
        End If

#End Region

    End Function

    ''' <summary>
    ''' Turns row i of a 16-byte record table into a leaf condition node. Byte 4 picks the condition
    ''' type, and the other bytes are decoded per type into LblTop and, for comparisons, LblBottom.
    ''' Multi-byte fields are little-endian: two-byte values use bytes 5-6, 8-9 or 10-11, and
    ''' four-byte values use bytes 8-11 and 12-15.
    ''' </summary>
    Private Sub RestoreNode(ByRef tempNode As PLC_Condition_Node, ByVal i As Integer, ByVal tempPLCData(,) As Byte)
        tempNode.NodeType = Enum_NodeType.Leaf
        tempNode.NodeConditionType = tempPLCData(i, 4)

        Select Case tempPLCData(i, 4) '条件结点类型
            Case 0
                ' Source is a 16-bit output index: byte 5 = 3 and byte 6 = 1 give 259, which
                ' indexes the output name table of the current language.
                tempNode.Source = tempPLCData(i, 6) * 256 + tempPLCData(i, 5)
                If Common.Language = Common._Language.SimplifiedChinese Then
                    tempNode.LblTop.Text = (ParaSet_APC715N.Output_C(tempNode.Source))
                ElseIf Common.Language = Common._Language.TraditionalChinese Then
                    tempNode.LblTop.Text = (ParaSet_APC715N.Output_TW(tempNode.Source))
                Else
                    tempNode.LblTop.Text = (ParaSet_APC715N.Output_E(tempNode.Source))
                End If
            Case 1  '计数器
                ' Counter, timer and variable numbers are stored from 0 and shown from 1, so a
                ' stored 0 displays as 1.
                tempNode.Counter = tempPLCData(i, 5)
                tempNode.LblTop.Text = (GetLanStr("计数器 ", "Counter# ", "計數器 ") & tempNode.Counter + 1)
            Case 2  '定时器
                tempNode.Timer = tempPLCData(i, 5)
                tempNode.LblTop.Text = GetLanStr("定时器 ", "Timer# ", "定時器 ") & tempNode.Timer + 1
            Case 3  '仪表 
                tempNode.Instrument = tempPLCData(i, 5)
                tempNode.InstrumentOperator_ID = tempPLCData(i, 7)
                ' Bytes 8-11 and 12-15 are summed as Doubles through powers of two, then passed to
                ' SharedFun.Cint32; byte 7 is the comparison operator.
                tempNode.Operator_Value1 = SharedFun.Cint32(tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8))
                tempNode.Operator_Value2 = SharedFun.Cint32(tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12))
                tempNode.LblTop.Text = APC715NFunction.GetLanString(tempNode.Instrument,
                                                    PLC_Define.Str_Instrument_HGM9420N_C,
                                                    PLC_Define.Str_Instrument_HGM9420N_TW,
                                                    PLC_Define.Str_Instrument_HGM9420N_E)

                Dim unit As String = GetUnit(tempNode.Instrument)
                ' Operator 5 shows both values joined by the operator text; any other operator
                ' shows the operator followed by the first value only.
                If tempNode.InstrumentOperator_ID = 5 Then
                    Select Case tempNode.Instrument
                        ' Instruments 2, 3 and 4 carry one implied decimal, so a stored 1234 is
                        ' shown as 123.4.
                        Case 2, 3, 4
                            tempNode.LblBottom.Text = Format(tempNode.Operator_Value1 / 10, "0.0") & unit & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value2 / 10, "0.0") & unit
                        Case Else
                            tempNode.LblBottom.Text = tempNode.Operator_Value1 & unit & PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value2 & unit
                    End Select
                Else
                    Select Case tempNode.Instrument
                        Case 2, 3, 4
                            tempNode.LblBottom.Text = PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & Format(tempNode.Operator_Value1 / 10, "0.0") & unit
                        Case Else
                            tempNode.LblBottom.Text = (PLC_Define.Str_Operator_C(tempNode.InstrumentOperator_ID) & tempNode.Operator_Value1) & unit
                    End Select
                End If

            Case 4 '变量
                tempNode.VariableNum = tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)
                tempNode.VariableValue1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.VariableValue2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)
                ' Variables are labelled X1, X2 and so on from their zero-based number.
                tempNode.LblTop.Text = "X" & tempNode.VariableNum + 1
                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = (tempNode.VariableValue1 & PLC_Define.Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue2)
                Else
                    tempNode.LblBottom.Text = (PLC_Define.Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue1)
                End If
            Case 5  '时间
                ' Times pack hours in the high byte and minutes in the low byte: byte 9 = 8 and
                ' byte 8 = 30 give 2078 and the label 08:30.
                tempNode.StartTime = (tempPLCData(i, 9) * 256 + tempPLCData(i, 8))
                tempNode.EndTime = (tempPLCData(i, 11) * 256 + tempPLCData(i, 10))
                tempNode.LblTop.Text = (Format(tempNode.StartTime >> 8, "00") & ":" & Format(tempNode.StartTime And 255, "00") & "->" & Format(tempNode.EndTime >> 8, "00") & ":" & Format(tempNode.EndTime And 255, "00"))
            Case 6  '星期
                ' Weekday, day, week-in-month, month and button conditions are bit masks rendered
                ' by GetDisplayStr, one name per set bit; a zero mask shows as not used.
                tempNode.DayOfWeek = tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.DayOfWeek, PLC_Define.Str_Week_C, PLC_Define.Str_Week_E, PLC_Define.Str_Week_TW)
            Case 7  '日
                tempNode.DayOfMonth = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.DayOfMonth, PLC_Define.Str_Day_C, PLC_Define.Str_Day_E, PLC_Define.Str_Day_TW)
            Case 8 '周
                tempNode.WeekInMonth = tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.WeekInMonth, PLC_Define.Str_WeekInMonth_C, PLC_Define.Str_WeekInMonth_E, PLC_Define.Str_WeekInMonth_TW)
            Case 9  '月
                tempNode.Month = tempPLCData(i, 9) * 256 + tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.Month, PLC_Define.Str_Month_C, PLC_Define.Str_Month_E, PLC_Define.Str_Month_TW)
            Case 10  '年
                tempNode.Year = tempPLCData(i, 8)
                ' Only the two-digit year is stored, so byte 8 = 24 shows as 2024.
                tempNode.LblTop.Text = ("20" & tempNode.Year)
            Case 11  '用户按钮
                tempNode.Buttons = tempPLCData(i, 9) * 256 + tempPLCData(i, 8)
                tempNode.LblTop.Text = GetDisplayStr(tempNode.Buttons, PLC_Define.Str_Button_20_C, PLC_Define.Str_Button_20_E, PLC_Define.Str_Button_20_TW)
            Case 13  '设置参数
                ' Parameter conditions reuse the variable fields. They take a 16-bit parameter
                ' address from bytes 5-6, are labelled P followed by that address, and use the
                ' same operator rendering.
                tempNode.Parameter_Address = tempPLCData(i, 6) * 256 + tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)
                tempNode.VariableValue1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.VariableValue2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)
                tempNode.LblTop.Text = "P" & tempNode.Parameter_Address
                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = (tempNode.VariableValue1 & PLC_Define.Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue2)
                Else
                    tempNode.LblBottom.Text = (PLC_Define.Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue1)
                End If
            Case 12     '定时发送
                ' Type 12 reuses Timer for the cycle timer number, shown from 1.
                tempNode.Timer = tempPLCData(i, 5)
                tempNode.LblTop.Text = (GetLanStr("周期定时器 ", "Timer# ", "周期定時器 ") & tempNode.Timer + 1)
            Case 14     '通讯实时数据
                tempNode.VariableNum = tempPLCData(i, 5)
                tempNode.VariableOperator_ID = tempPLCData(i, 7)
                tempNode.VariableValue1 = tempPLCData(i, 11) * 2 ^ 24 + tempPLCData(i, 10) * 2 ^ 16 + tempPLCData(i, 9) * 2 ^ 8 + tempPLCData(i, 8)
                tempNode.VariableValue2 = tempPLCData(i, 15) * 2 ^ 24 + tempPLCData(i, 14) * 2 ^ 16 + tempPLCData(i, 13) * 2 ^ 8 + tempPLCData(i, 12)
                ' Communication real-time conditions index Str_CommRT with the stored number
                ' directly, without the +1 used for variables.
                tempNode.LblTop.Text = PLC_Define.Str_CommRT(tempNode.VariableNum)
                If tempNode.VariableOperator_ID = 5 Then
                    tempNode.LblBottom.Text = (tempNode.VariableValue1 & PLC_Define.Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue2)
                Else
                    tempNode.LblBottom.Text = (PLC_Define.Str_Operator_C(tempNode.VariableOperator_ID) & tempNode.VariableValue1)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Performs one request/response exchange, or a series of them, and returns True on success.
    ''' For functions 3 and 10, a DataLeng above the packet size is split: function 3 counts
    ''' registers, and the address and InData index advance by registers; function 10 counts bytes
    ''' taken from ByteDatas. Read words land in the shared InData from index 0. Progress bounds
    ''' other than -1 move Common.ProgressBar across the packets.
    ''' </summary>
    Public Function ReadWriteDataPLC(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UInt64, ByVal DataLeng As UInt16, Optional ByVal ByteDatas() As Byte = Nothing, Optional ByVal startProgressBar As Integer = -1, Optional ByVal endProgressBar As Integer = -1) As Boolean

        Dim xx As UInt16
        Dim StartIndex As UInt16 = 0
        Dim i As UInt16
        Dim j As Int16
        ' Offset of the first data byte in a reply: 3 for reads, after address, function and byte
        ' count, and 4 for functions 5 and 6.
        Dim ByteCode As Byte = 3
        Dim MaxBytesPer As UInt16
        Dim Data() As Byte
        Dim ComDataPacketSize As UInt16
        Dim Result As Boolean = False

        Dim ReadLeng As UInt16 = 0
        Dim length As Int16
        ' The retry budget covers the whole call, not each packet: j is set once, so three failed
        ' attempts in total across all packets end the transfer.
        Const tt_Rxd_Time As Byte = 3
        j = tt_Rxd_Time
        ' Any runtime error, such as an index out of range or a port timeout, jumps to DataErr,
        ' which reports whatever Result holds at that moment.
        On Error GoTo DataErr
        Common.Com_Hold = True
        ' Over USB HID, packets hold 54 bytes for writes and 93 units otherwise, and the address
        ' byte is replaced by a rolling sequence number from 1 to 255, ignoring the caller's Addr;
        ' YzCode 255 wraps to 0, then becomes 1. Other links use 120.
        If Common.ComStyle = 0 Then
            If FunNum = 10 Then
                ComDataPacketSize = 54
            Else
                ComDataPacketSize = 93
            End If
            If YzCode = 255 Then YzCode = 0
            YzCode += 1
            Addr = YzCode
        Else
            ComDataPacketSize = 120
        End If

        If startProgressBar <> -1 Then
            ' Packet count for the progress formula: 1480 registers in 93-register packets give
            ' Ceiling(15.9) = 16.
            length = IIf(ComDataPacketSize >= DataLeng, 1, Math.Ceiling(DataLeng / ComDataPacketSize))
        End If

        While True
            ' Only functions 3 and 10 are split; any other function sends the whole DataLeng in
            ' one request.
            If DataLeng > ComDataPacketSize Then
                If FunNum = 3 Or FunNum = 10 Then
                    MaxBytesPer = ComDataPacketSize
                Else
                    MaxBytesPer = DataLeng
                End If
            Else
                MaxBytesPer = DataLeng
            End If

            Result = False
            If Common.Com_Err Then GoTo DataErr
            If Common.ComStyle = 2 Then
                If (Common.TCPClient IsNot Nothing) Then
                    If (Common.TCPClient.Connected = False) Then GoTo DataErr
                End If
            End If

            ' xx is the expected reply length. Function 1 packs eight bits per byte, so 20 bits
            ' need 3 data bytes, and xx = 3 + 5 for address, function, byte count and two CRC
            ' bytes.
            If FunNum = 1 Then
                If MaxBytesPer <= 8 Then
                    xx = 6
                Else
                    xx = (MaxBytesPer \ 8 + IIf(MaxBytesPer Mod 8 <> 0, 1, 0) + 5)
                End If
                ReadLeng = xx - 5
                ByteCode = 3
            ElseIf FunNum = 3 Or FunNum = 4 Then '读多个字节
                ' Register reads return two bytes each: 93 registers give 186 data bytes, so xx =
                ' 191.
                xx = MaxBytesPer * 2 + 5
                ReadLeng = xx - 5
                ByteCode = 3
            ElseIf FunNum = 5 Or FunNum = 6 Then
                ' Functions 5 and 6 expect an 8-byte echo, whose two data bytes start at offset 4.
                xx = 8
                ReadLeng = xx - 6
                ByteCode = 4
            ElseIf FunNum = 9 Then
                xx = 8
            ElseIf FunNum = 10 Then
                xx = 8
            End If

            Dim CmdByte() As Byte = Nothing
            ' The function-9 frame is 10 bytes: address, function, a 32-bit start address and a
            ' 16-bit length, both high byte first, then the CRC low byte first. It omits
            ' StartIndex because function 9 is never split.
            If FunNum = 9 Then
                ReDim CmdByte(9)
                CmdByte(0) = Addr
                CmdByte(1) = FunNum
                CmdByte(2) = StartAddr >> 24
                CmdByte(3) = (StartAddr >> 16) And 255
                CmdByte(4) = (StartAddr >> 8) And 255
                CmdByte(5) = StartAddr And 255
                CmdByte(6) = MaxBytesPer >> 8
                CmdByte(7) = MaxBytesPer And 255
                CRCH = 255
                CRCL = 255
                i = 0
                While i <= 7
                    Calc_CRC(CmdByte(i))
                    i += 1
                End While
                CmdByte(8) = CRCL
                CmdByte(9) = CRCH
            ElseIf FunNum = 10 Then
                ' A zero-length write returns True without sending anything.
                If MaxBytesPer = 0 Then
                    Return True
                End If
                ' The function-10 frame is 9 + n bytes: address, function, the 32-bit address of
                ' this packet, a one-byte count n, the n bytes from ByteDatas at StartIndex, then
                ' the CRC. Since n is at most 120, it fits in one byte.
                ReDim CmdByte(7 + MaxBytesPer + 1)
                CmdByte(0) = Addr
                CmdByte(1) = FunNum
                CmdByte(2) = CByte(StartAddr + StartIndex >> 24)
                CmdByte(3) = (StartAddr + StartIndex >> 16) And 255
                CmdByte(4) = (StartAddr + StartIndex >> 8) And 255
                CmdByte(5) = (StartAddr + StartIndex) And 255
                CmdByte(6) = MaxBytesPer
                For i = 0 To MaxBytesPer - 1
                    CmdByte(7 + i) = ByteDatas(i + StartIndex)
                Next
                CRCH = 255
                CRCL = 255
                For i = 0 To 6 + MaxBytesPer
                    Calc_CRC(CmdByte(i))
                Next
                CmdByte(7 + MaxBytesPer) = CRCL
                CmdByte(8 + MaxBytesPer) = CRCH
            Else
                ' Other functions use an 8-byte Modbus RTU-style request: address, function,
                ' 16-bit start and 16-bit count high byte first, then a CRC seeded with FFFF and
                ' stored low byte first. For functions 5 and 6, DataLeng fills the count field.
                ReDim CmdByte(7)
                CmdByte(0) = Addr
                CmdByte(1) = FunNum
                CmdByte(2) = (StartAddr + StartIndex) >> 8
                CmdByte(3) = (StartAddr + StartIndex) And 255
                CmdByte(4) = MaxBytesPer >> 8
                CmdByte(5) = MaxBytesPer And 255
                CRCH = 255
                CRCL = 255
                Calc_CRC(CmdByte(0))
                Calc_CRC(CmdByte(1))
                Calc_CRC(CmdByte(2))
                Calc_CRC(CmdByte(3))
                Calc_CRC(CmdByte(4))
                Calc_CRC(CmdByte(5))
                CmdByte(6) = CRCL
                CmdByte(7) = CRCH
            End If

            Select Case Common.ComStyle
                Case 0
                    ' A zero return from WriteReport counts as a failed send. The send is tried
                    ' three times in all, with 5 ms and 10 ms pauses, before giving up.
                    Dim W_flag As Int32 = USB_HID_APC715N.WriteReport(CmdByte)
                    If W_flag = 0 Then
                        Threading.Thread.Sleep(5)
                        W_flag = USB_HID_APC715N.WriteReport(CmdByte)
                        If W_flag = 0 Then
                            Threading.Thread.Sleep(10)
                            W_flag = USB_HID_APC715N.WriteReport(CmdByte)
                            If W_flag = 0 Then
                                GoTo DataErr
                            End If
                        End If
                    End If
                Case 1
                    Common.COM.WriteTimeout = 1000
                    Common.COM.ReadTimeout = 2000
                    ' Both buffers are emptied before writing, so stale bytes are not read as part
                    ' of this reply.
                    Common.COM.DiscardOutBuffer()
                    Common.COM.DiscardInBuffer()
                    Common.COM.Write(CmdByte, 0, CmdByte.Length)
            End Select
            ' The TCP link sends nothing above; it passes this frame, together with address,
            ' length and function, to WriteAsyncData below.
            Dim data_code() As Byte = CmdByte
            '数据存放        
            If (FunNum = 9 Or FunNum = 10) And RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then
                ReDim Data(10)
            Else
                ReDim Data(xx - 1)
            End If
            ' Tmr_Rxd_Flag is cleared here and the 2000 ms timer is armed. Each wait below ends on
            ' a reply or once the flag is set, and Application.DoEvents keeps the UI running while
            ' polling.
            Tmr_Rxd_Flag = False
            Tmr_Rxd.Interval = 2000
            Tmr_Rxd.Enabled = True

            Select Case Common.ComStyle
                Case 0

                    While Tmr_Rxd_Flag = False
                        If USB_HID_APC715N.ReadReport(Data) Then Exit While
                        Threading.Thread.Sleep(20)
                        If USB_HID_APC715N.ReadReport(Data) Then Exit While
                        Threading.Thread.Sleep(30)
                        If USB_HID_APC715N.ReadReport(Data) Then Exit While
                        Application.DoEvents()
                    End While
                    Tmr_Rxd.Enabled = False
                Case 1
                    While Tmr_Rxd_Flag = False

                        ' The serial wait ends only when exactly the expected byte count is
                        ' buffered. A reply of any other length is not read, and Data stays as
                        ' allocated for the CRC check.
                        If Common.COM.BytesToRead = Data.Length Then
                            Exit While
                        End If
                        Application.DoEvents()
                    End While
                    Tmr_Rxd.Enabled = False
                    If Common.COM.BytesToRead = Data.Length Then Common.COM.Read(Data, 0, Data.Length)
                    Common.COM.DiscardInBuffer()
                Case 2

                    ' Over TCP the request is sent here and the wait is 5000 ms; a timeout spends
                    ' one attempt from j and repeats the whole pass.
                    If Common.TCPClient IsNot Nothing Then
                        Threading.Thread.Sleep(20)
                        Common.TCPClient.WriteAsyncData(StartAddr + StartIndex, MaxBytesPer, FunNum, data_code)
                        Tmr_Rxd.Interval = 5000
                        While Tmr_Rxd_Flag = False
                            If Common.TCPClient IsNot Nothing Then
                                If Common.TCPClient.ReadSuccess Then
                                    Data = Common.TCPClient.ReadData
                                    Exit While
                                End If
                            End If
                            Application.DoEvents()
                        End While
                        If Tmr_Rxd_Flag Then
                            j -= 1
                            If j > 0 Then
                                Continue While
                            Else
                                GoTo DataErr
                            End If
                        End If
                    Else
                        GoTo DataErr
                    End If
                    Tmr_Rxd.Enabled = False
            End Select

            ' Acknowledgement check: bytes 6 to 8 must be 02 55 AA. Over TCP, function 9
            ' checks bytes 0 and 1 for 02 55 instead. When RealTimeData(JianKong.控制器软件版本) is below
            ' NewFontVer, replies to 9 and 10 are not checked at all.
            If FunNum = 9 Or FunNum = 10 Then
                If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then
                    If Common.ComStyle = 2 Then
                        If FunNum = 9 Then
                            If (Data(0) = &H2 And Data(1) = &H55) And FunNum = 9 Then
                                Result = True
                            Else
                                Result = False
                            End If
                        ElseIf FunNum = 10 Then
                            If Data(6) = &H2 And Data(7) = &H55 And Data(8) = &HAA And FunNum = 10 Then
                                Result = True
                            Else
                                Result = False
                            End If
                        End If
                    Else
                        If Data(6) = &H2 And Data(7) = &H55 And Data(8) = &HAA Then
                            Result = True
                        Else
                            Result = False
                        End If
                    End If
                    If Result = False Then
                        j -= 1
                        If j > 0 Then
                            Continue While
                        Else
                            GoTo DataErr
                        End If
                    End If
                End If
            Else
                ' InData grows to end at this packet while keeping earlier packets: StartIndex 93
                ' plus 93 words gives indices up to 185.
                ReDim Preserve InData(ReadLeng / 2 - 1 + StartIndex)
                If Common.ComStyle <> 2 Then
                    CRCH = 255
                    CRCL = 255
                    ' The CRC covers every reply byte except the last two, which must equal CRCL,
                    ' then CRCH.
                    For i = 0 To xx - 3
                        Calc_CRC(Data(i))
                        Application.DoEvents()
                    Next
                    If Data(xx - 2) = CRCL And Data(xx - 1) = CRCH Then
                        ' Words are rebuilt high byte first from ByteCode onward, so bytes 01 2C
                        ' give 300.
                        For i = 0 To ReadLeng - 1 Step 2
                            InData(i / 2 + StartIndex) = Data(i + ByteCode)
                            InData(i / 2 + StartIndex) = (InData(i / 2 + StartIndex) << 8) + Data(i + ByteCode + 1)
                        Next
                        Result = True
                    End If
                Else
                    ' TCP replies are taken as bare data from index 0, with no CRC check.
                    For i = 0 To ReadLeng - 1 Step 2
                        InData(i \ 2 + StartIndex) = Data(i)
                        InData(i \ 2 + StartIndex) = (InData(i \ 2 + StartIndex) << 8) + Data(i + 1)
                    Next
                    Result = True
                End If
                If Result = False Then
                    j -= 1
                    If j > 0 Then
                        Continue While
                    Else
                        GoTo DataErr
                    End If
                End If
            End If

            ' Progress after each packet is start + Floor((packet number + 1) × range / packets).
            ' With 40 to 100 over 16 packets, the first packet gives 43 and the sixteenth gives
            ' 100.
            If startProgressBar <> -1 Then Common.ProgressBar.Value = startProgressBar + System.Math.Floor((((StartIndex \ ComDataPacketSize) + 1) * (endProgressBar - startProgressBar)) / length)

            ' Advances by a full packet size; the final, possibly shorter, packet ends the loop
            ' through the Else branch.
            If DataLeng > ComDataPacketSize And (FunNum = 3 Or FunNum = 10) Then
                StartIndex = StartIndex + ComDataPacketSize
                DataLeng = DataLeng - ComDataPacketSize
                xx = 0
            Else
                Exit While
            End If
        End While
        ' Functions 9 and 10 report True once the loop ends; this also covers older controllers,
        ' whose replies are not checked.
        If FunNum = 9 Or FunNum = 10 Then Result = True


DataErr:
        If Result = False Then
            Common.ComData_Err = True
        Else
            Common.ComData_Err = False
        End If
        Common.Com_Hold = False
        Return Result
    End Function

    ''' <summary>
    ''' Flattens a two-dimensional byte array row by row; Nums = -1 takes every row, otherwise only
    ''' the first Nums rows are used. With 16 columns, Nums = 3 gives 48 bytes, with element (1, 2)
    ''' at index 18; Nums = 0 yields an empty array.
    ''' </summary>
    Public Function TwoToOneArray(ByVal Source(,) As Byte, Optional ByVal Nums As Int16 = -1) As Byte()
        Dim I, J As Integer
        If Nums = -1 Then
            Dim T_Data(Source.Length - 1) As Byte
            For I = 0 To Source.GetLength(0) - 1
                For J = 0 To Source.GetLength(1) - 1
                    T_Data(I * Source.GetLength(1) + J) = Source(I, J)
                Next
            Next
            Return T_Data
        Else
            Dim T_Data(Nums * Source.GetLength(1) - 1) As Byte
            For I = 0 To Nums - 1
                For J = 0 To Source.GetLength(1) - 1
                    T_Data(I * Source.GetLength(1) + J) = Source(I, J)
                Next
            Next
            Return T_Data
        End If
    End Function

    ''' <summary>
    ''' Unit suffix that RestoreNode appends after instrument values.
    ''' </summary>
    Public Function GetUnit(ByVal InstrumentValue As Byte) As String
        Dim Result As String = ""
        Select Case InstrumentValue

        End Select
        Return Result
    End Function

    ''' <summary>
    ''' Renders a bit mask as a comma-separated list of names in the current language. Bit i selects
    ''' element i, so 5 (bits 0 and 2) gives the first and third names. Zero returns the not-used
    ''' text, and bits beyond the array length are ignored.
    ''' </summary>
    Private Function GetDisplayStr(ByVal value As UInt32, ByVal Str_C() As String, ByVal Str_E() As String, ByVal Str_TW() As String) As String
        Dim tempStr As String = ""

        Dim tempValueStr() As String
        If Common.Language = Common._Language.SimplifiedChinese Then
            If value = 0 Then Return "未使用" Else tempValueStr = Str_C
        ElseIf Common.Language = Common._Language.TraditionalChinese Then
            If value = 0 Then Return "未使用" Else tempValueStr = Str_TW
        Else
            If value = 0 Then Return "No Used" Else tempValueStr = Str_E
        End If

        For i As Integer = 0 To tempValueStr.Length - 1
            If (value >> i And 1) = 1 Then
                tempStr = (IIf(tempStr = "", "", tempStr & ",") & tempValueStr(i))
            End If
        Next

        Return tempStr
    End Function

    ''' <summary>
    ''' Any language other than the two Chinese variants falls back to the English string.
    ''' </summary>
    Private Function GetLanStr(ByVal Str_C As String, ByVal Str_E As String, ByVal Str_TW As String) As String
        If Common.Language = Common._Language.SimplifiedChinese Then
            Return Str_C
        ElseIf Common.Language = Common._Language.TraditionalChinese Then
            Return Str_TW
        Else
            Return Str_E
        End If
    End Function

End Module
