''' <summary>
''' The main work loop: one step per tick of the main window's timer. WorkNum walks the cases 2 to
''' 15 (monitor poll, then the pending commands of Common.ComCmd); any failure sets it to 0, so
''' the next pass runs Case 1, which resets the commands.
''' </summary>
Module MainFun_APC715N
    ''' <summary>The fourteen settings blocks in register order.</summary>
    Private Function Blocks() As APC715NRWConfig()
        ' Case 6 and Case 7 walk the blocks in this order. Case 6 sets progress to 5 + i * 5,
        ' which runs from 5 to 70 over the fourteen blocks. Case 7 reads them back in the same
        ' order before writing any.
        Return {BigConfig_1000, BigConfig_1100, BigConfig_1200, BigConfig_1300, BigConfig_1400, BigConfig_2000, BigConfig_2200,
                BigConfig_2400, BigConfig_2500, BigConfig_2600, BigConfig_2800, BigConfig_5000, BigConfig_6000, BigConfig_7000}
    End Function

    Private Sub Tell(ByVal Text As ParaSet_APC715N.info_Text)
        ' Both the message and the caption are looked up through Info_615. The caption is always
        ' the 提示 entry.
        MsgBox(APC715NFunction.Info_615(Text), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
    End Sub

    ''' <summary>Ends a failed settings read or write: resets the loop and the password entry.</summary>
    Private Sub ConfigFailed(ByVal Text As ParaSet_APC715N.info_Text)
        ' The next pass adds 1 to WorkNum, so it runs Case 1, which clears every pending command.
        ' The password entry is restored so that the next attempt does not carry a changed
        ' password.
        WorkNum = 0
        RestoreInitPassword()
        ComCmd.RConfig = False
        ComCmd.WConfig = False
        Common.ProgressBar.Visible = False
        Tell(Text)
    End Sub

    Private Function ReadJZ() As Boolean
        ' Function code 3 reads CompanyJZ.总数 registers starting at CompanyJZAddr into InData. A
        ' failed read returns False and leaves JZSJData as it was.
        If Not ReadWriteData(Common.ModAddr, 3, CompanyJZAddr, CompanyJZ.总数, 0) Then Return False
        ' Clone gives JZSJData an array of its own rather than a reference to InData.
        JZSJData = InData.Clone()
        Return True
    End Function

    Public Sub MainWork_APC715N()
        ' WorkNum is incremented before dispatch, so a case that sets WorkNum to N makes Case N +
        ' 1 run next. For example, Case 1 sets 14, so Case 15 follows. No case handles 5, so a
        ' pass with WorkNum 5 does nothing.
        WorkNum += 1
        ' While calibration data waits, every pass runs Case 11.
        If ComCmd.WriteJZData > 0 Then WorkNum = 11

        Select Case WorkNum
            Case 1
                ComCmd.RConfig = False
                ComCmd.WConfig = False
                ComCmd.WriteClearFlash = False
                ComCmd.WriteChars = False
                ' These three flags queue the monitor-settings read (Case 3) and the font check
                ' (Case 15) for the new cycle.
                ComCmd.RLCDDisPlay = True
                ComCmd.RModeConfig = True
                ComCmd.ReadUcode = True
                ComCmd.WriteJZData = 0
                ComCmd.RemoteControl = 0
                ComCmd.RData = 0
                Common.AlarmType = Common._AlarmType.AlNone
                ' A refresh is requested only when there is no communication error.
                If Not Common.Com_Err Then Common.Com_Refresh = True
                ZK.Restore_ZK = False
                ZK.Restore_BZZK = False
                ' Case 15 (the font check) runs next, before the first poll.
                WorkNum = 14

            Case 2 ' monitor poll
                ' Glyph restore requests are served before the poll on the same pass.
                If ZK.Restore_ZK Then
                    ZK.Restore_ZK = False
                    Common.ProgressBar.Visible = True
                    Common.ProgressBar.Value = 10
                    Dim ok As Boolean = NewZK_Write()
                    Common.ProgressBar.Visible = False
                    Tell(If(ok, ParaSet_APC715N.info_Text.恢复成功, ParaSet_APC715N.info_Text.恢复失败))
                End If
                If ZK.Restore_BZZK Then
                    ZK.Restore_BZZK = False
                    ' Function code 6 writes 0 into register 20001, the added-glyph count that
                    ' ReadUnicode reads. It is addressed to unit 0 rather than Common.ModAddr.
                    If Not ReadWriteData(0, 6, 20001, 0, 0) Then Tell(ParaSet_APC715N.info_Text.恢复失败)
                    Tell(If(ClrFlashZK_New(), ParaSet_APC715N.info_Text.恢复成功, ParaSet_APC715N.info_Text.恢复失败))
                    ' Reloads ZK from the device after the erase.
                    ReadUnicode()
                End If

                ' AndAlso chains the two reads. CopyTo returns True, so each copy happens only
                ' after its read succeeds and before the next read fills InData. The status bits
                ' go into BitData and the monitor registers into RealTimeData.
                If ReadWriteData(Common.ModAddr, 3, 0, JianKongBitData.总数, 0) AndAlso CopyTo(BitData) AndAlso
                   ReadWriteData(Common.ModAddr, 3, JianKongAddr, JianKong.总数, 0) AndAlso CopyTo(RealTimeData) Then
                    ' Bit 1 is tested first, so when both bits are set the alarm is Al1.
                    If BitDataN(BitData(0), 1) Then
                        Common.AlarmType = Common._AlarmType.Al1
                    ElseIf BitDataN(BitData(0), 2) Then
                        Common.AlarmType = Common._AlarmType.Al2
                    Else
                        Common.AlarmType = Common._AlarmType.AlNone
                    End If
                ElseIf ComCmd.WriteLangString And Common.ComData_Err Then
                    ' A pending language pack still reaches Case 14 after a bad poll.
                    Common.ComData_Err = False
                    ' The next pass runs Case 12. Cases 12 and 13 pass through unless their flags
                    ' are set, and Case 14 then writes the pack.
                    WorkNum = 11
                Else
                    ' Any other failed poll restarts the loop through Case 1.
                    WorkNum = 0
                End If

            Case 3 ' settings the monitor pages show, and calibration data
                ' The case does nothing unless monitor settings or calibration data are wanted.
                ' ReadModdataCount advances only on such passes.
                If Not ComCmd.RModeConfig And Not ComCmd.ReadJZData Then Exit Select
                ' The blocks are re-read on every seventh pass.
                If ReadModdataCount <= 5 Then
                    ReadModdataCount += 1
                Else
                    ReadModdataCount = 0
                    ' Exit Select leaves the For Each and the whole case. RModeConfig stays set,
                    ' and Case 1 sets it again anyway.
                    For Each b In {BigConfig_1100, BigConfig_1400, BigConfig_2000, BigConfig_2200, BigConfig_2600, BigConfig_7000}
                        If Not b.ReadModValue() Then
                            WorkNum = 0
                            Exit Select
                        End If
                    Next
                End If
                ' While ReadJZData is set, block 1400 and the calibration registers are read on
                ' every pass through Case 3, not only on the counted one.
                If ComCmd.ReadJZData AndAlso Not (BigConfig_1400.ReadModValue() AndAlso ReadJZ()) Then
                    WorkNum = 0
                    Exit Select
                End If
                ' The flag is cleared only after every read has succeeded.
                ComCmd.RModeConfig = False

            Case 4 ' remote control: coil RemoteControl - 1
                If ComCmd.RemoteControl = 0 Then Exit Select
                ' Function code 5 writes a single coil, where &HFF00 means on and 0 means off.
                ' RemoteControl is 1-based with 0 meaning nothing is pending, so RemoteControl 3
                ' writes coil 2. The first write sends 0 while RemoteContorlFlag is 0; later
                ' writes send &HFF00.
                If Not ReadWriteData(Common.ModAddr, 5, CUShort(ComCmd.RemoteControl - 1), If(RemoteContorlFlag = 0, 0US, &HFF00US), 0) Then
                    WorkNum = 0
                    Exit Select
                End If
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 0

            Case 6 ' read settings
                ' VB's Or evaluates every operand. The read waits while the monitor settings or
                ' the font check are still pending, or while Com_Hold is set.
                If Not ComCmd.RConfig Or ComCmd.RModeConfig Or ComCmd.ReadUcode Or Common.Com_Hold Then Exit Select
                Common.ProgressBar.Visible = True
                Dim all = Blocks()
                For i As Integer = 0 To all.Length - 1
                    Common.ProgressBar.Value = 5 + i * 5
                    If Not all(i).ReadConfig() Then
                        ConfigFailed(ParaSet_APC715N.info_Text.读取数据失败)
                        Exit Select
                    End If
                Next
                ' The function labels are decoded from the PLC image, so it is read before them.
                If Not ReadPLCData() Then
                    ConfigFailed(ParaSet_APC715N.info_Text.读取数据失败)
                    Exit Select
                End If
                ' This overwrites whatever ReadConfig loaded for 密码设置 with its InitValue.
                RestoreInitPassword()
                Common.ProgressBar.Visible = False
                Common.ProgressBar.Value = 0
                ComCmd.RConfig = False
                Get_Config_string()
                ' Pages are refreshed only after Get_Config_string has rebuilt the texts.
                Common.RefreshPage(True)
                Tell(ParaSet_APC715N.info_Text.读取配置完成)

            Case 7 ' write settings
                If Not ComCmd.WConfig Or ComCmd.ReadUcode Then Exit Select
                ' Only communication failure or a wrong password stop the write. Any other result
                ' continues.
                Select Case ReadModulePassword()
                    Case ReadPWResult.通讯失败
                        ComCmd.WConfig = False
                        Tell(ParaSet_APC715N.info_Text.写入数据失败)
                        ' WorkNum stays 7, so the next pass runs Case 8.
                        Exit Sub
                    Case ReadPWResult.密码错误
                        ComCmd.WConfig = False
                        Common.ProgressBar.Visible = False
                        Exit Sub
                End Select
                ' WConfig stays set, so the write waits for Case 3 to clear RModeConfig and is
                ' retried on a later cycle.
                If ComCmd.RModeConfig Then Exit Select
                Common.RefreshPage(False)
                CancelFlag = False
                If Common.Com_Hold Then Exit Select
                ' WriteZKFlag is turned into ZK.WriteZiKuFlag once and then cleared.
                If Common.WriteZKFlag Then
                    ZK.WriteZiKuFlag = True
                    Common.WriteZKFlag = False
                End If
                ' WriteChinese is cleared first. The ElseIf below tests whatever
                ' Set_Config_string_Position leaves in it.
                ZK.WriteChinese = False
                Set_Config_string_Position()
                If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then
                    ZK.WriteZiKuFlag = False
                    ' Too many new glyphs: offer to clear the device's glyphs; the write runs again later.
                    If Len(ZK.NewZK_Str) > ZK.NewZk_MaxNum Then
                        ' ClearZK returns the result of ReadUnicode. On True, WConfig stays set
                        ' and the write runs again on a later cycle.
                        If Not ClearZK() Then
                            WorkNum = 0
                            ComCmd.WConfig = False
                        End If
                        Exit Select
                    End If
                ElseIf ZK.WriteChinese Then
                    ' Older firmware with new Chinese text hands over to Case 12 (erase) and Case
                    ' 13 (write). WConfig stays set.
                    ComCmd.WriteClearFlash = True
                    Exit Select
                End If

                Common.ProgressBar.Visible = True
                Dim all = Blocks()
                ' Every block is read back before any is written.
                For i As Integer = 0 To all.Length - 1
                    ' Read-back progress runs from 5 to 31.
                    Common.ProgressBar.Value = 5 + i * 2
                    If Not all(i).ReadModValue() Then
                        ConfigFailed(ParaSet_APC715N.info_Text.写入数据失败)
                        Exit Select
                    End If
                Next
                Dim total As Integer = all.Sum(Function(b) b.ConfigList.Count)
                Dim bar As Integer = 36
                For Each b In all
                    ' Each block gets a share of 64 percent in proportion to its entry count,
                    ' using integer division. With 800 entries in all, a block of 100 gets 8.
                    ' Rounding down keeps bar at or below 100.
                    Dim share As Integer = 64 * b.ConfigList.Count \ total
                    ' WriteConfig is given the bar position where its progress starts and its
                    ' share.
                    If Not b.WriteConfig(bar, share) Then
                        ConfigFailed(ParaSet_APC715N.info_Text.写入数据失败)
                        Exit Select
                    End If
                    bar += share
                Next
                If ComCmd.WritePicture Then
                    ComCmd.WritePicture = False
                    ' Picture and PLC images are written only on request, after the settings. A
                    ' failure here does not reset WorkNum.
                    If Not WritePicture() Then
                        ComCmd.WConfig = False
                        Common.ProgressBar.Visible = False
                        Tell(ParaSet_APC715N.info_Text.写入数据失败)
                        Exit Select
                    End If
                End If
                If ComCmd.WritePLC Then
                    ComCmd.WritePLC = False
                    If Not WritePLCData() Then
                        ComCmd.WConfig = False
                        Common.ProgressBar.Visible = False
                        Tell(ParaSet_APC715N.info_Text.写入数据失败)
                        Exit Select
                    End If
                End If
                ' Glyphs are written when glyph data is pending or when a previous write failed.
                ' Or evaluates both operands.
                If RealTimeData(JianKong.控制器软件版本) >= NewFontVer AndAlso (Len(ZK.ByteNum) > 0 Or ZK.ReWriteZK) Then
                    Common.ProgressBar.Value = 10
                    ' A failed glyph write is retried by the next settings write.
                    ZK.ReWriteZK = Not NewZK_Write()
                    Common.ProgressBar.Visible = False
                    Tell(If(ZK.ReWriteZK, ParaSet_APC715N.info_Text.写字库失败, ParaSet_APC715N.info_Text.模块配置写入完成))
                Else
                    Tell(ParaSet_APC715N.info_Text.模块配置写入完成)
                End If
                ComCmd.WConfig = False
                ' Read before the next write, so that both sides agree.
                ComCmd.RModeConfig = True
                Common.ProgressBar.Visible = False

            Case 8 ' event log; Common_APC715N.ReadOverEvent tells the page
                If Not ComCmd.ReadEventLog Then Exit Select
                ' The flag is cleared before reading, so a failed read is not repeated
                ' automatically.
                ComCmd.ReadEventLog = False
                Tell(If(ReadEventlogF(), ParaSet_APC715N.info_Text.读历史记录成功, ParaSet_APC715N.info_Text.读历史记录失败))

            Case 9 ' clear the event log
                If Not ComCmd.ClrEventLog Then Exit Select
                Select Case ReadModulePassword()
                    Case ReadPWResult.通讯失败
                        ComCmd.ClrEventLog = False
                        Tell(ParaSet_APC715N.info_Text.清除历史记录失败)
                        Exit Sub
                    Case ReadPWResult.密码错误
                        ComCmd.ClrEventLog = False
                        Common.ProgressBar.Visible = False
                        Exit Sub
                End Select
                ' The log is cleared only after the password check passes.
                Tell(If(ClearEvent(), ParaSet_APC715N.info_Text.清除历史记录成功, ParaSet_APC715N.info_Text.清除历史记录失败))
                ComCmd.ClrEventLog = False

            Case 10 ' read calibration data
                ' Normally Case 10 follows Case 11's write. It reads only when ReadJZData is set,
                ' and a failure restarts the loop.
                If ComCmd.ReadJZData AndAlso Not ReadJZ() Then WorkNum = 0

            Case 11 ' write calibration data from register WriteJZData (low 16 bits) on
                If ComCmd.WriteJZData = 0 Then Exit Select
                Select Case ReadModulePassword()
                    Case ReadPWResult.通讯失败
                        ComCmd.WriteJZData = 0
                        Tell(ParaSet_APC715N.info_Text.写入数据失败)
                        Exit Sub
                    Case ReadPWResult.密码错误
                        ComCmd.WriteJZData = 0
                        Common.ProgressBar.Visible = False
                        Exit Sub
                End Select
                For i As Integer = 0 To JZDataBuf.Length - 1
                    ' &HFFFF marks an entry left as it is.
                    If JZDataBuf(i) = &HFFFF Then Continue For
                    ' The low 16 bits of WriteJZData are the first register, and entry i goes to
                    ' that register + i. For example, with a start of 300 and three entries,
                    ' registers 300, 301 and 302 are written one at a time with function code 6.
                    If Not ReadWriteData(Common.ModAddr, 6, CUShort((ComCmd.WriteJZData And 65535) + i), JZDataBuf(i), 0) Then
                        WorkNum = 0
                        ComCmd.WriteJZData = 0
                        Exit Select
                    End If
                Next
                ' Case 10 reads the data back next.
                WorkNum = 9
                ' Clearing it last stops the forcing to Case 11 on the next pass, so Case 10 runs.
                ComCmd.WriteJZData = 0

            Case 12 ' older firmware: erase the glyphs, then Case 13 writes them
                If Not ComCmd.WriteClearFlash Then Exit Select
                Common.ProgressBar.Value = 0
                Common.ProgressBar.Visible = True
                ClrFlashZK()
                ComCmd.WriteClearFlash = False
                ' Case 13 writes only after the erase flag has been cleared here.
                ComCmd.WriteChars = True

            Case 13
                If Not ComCmd.WriteChars Or ComCmd.WriteClearFlash Then Exit Select
                WriteFlashZK()
                ' On failure WriteChars stays set, but the restart through Case 1 clears it.
                If ZK.WriteChineseFail Then
                    ZK.WriteChineseFail = False
                    ZK.WriteZiKuFlag = False
                    WorkNum = 0
                Else
                    WriteUcode()
                    ComCmd.WriteChars = False
                    ZK.WriteZiKuFlag = False
                End If

            Case 14 ' language pack
                ' The language pack waits until the older-firmware erase and write have finished.
                If ComCmd.WriteClearFlash Or ComCmd.WriteChars Or Not ComCmd.WriteLangString Then Exit Select
                ' WriteFlashString runs for every firmware. The glyph handling below is only for
                ' newer firmware.
                WriteFlashString()
                If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then
                    If ZK.LangString_WriteZk Then
                        If Len(ZK.NewZK_Str) > ZK.NewZk_MaxNum Then
                            If Not ClearZK() Then
                                WorkNum = 0
                                ComCmd.WriteLangString = False
                                Common.ProgressBar.Visible = False
                            End If
                            ' After a successful ClearZK, WriteLangString stays set, so Case 14
                            ' tries again on a later cycle.
                            Exit Select
                        ElseIf Not NewZK_Write() Then
                            WorkNum = 0
                            ComCmd.WriteLangString = False
                            Common.ProgressBar.Visible = False
                            Tell(ParaSet_APC715N.info_Text.写字库失败)
                            Exit Select
                        End If
                    End If
                    Common.ProgressBar.Visible = False
                    Tell(ParaSet_APC715N.info_Text.模块配置写入完成)
                End If
                ' Both pack flags are cleared on every path that reaches here.
                ComCmd.WritePackage = False
                ComCmd.WriteLangString = False
                Common.ProgressBar.Visible = False
                Common.ProgressBar.Value = 0

            Case 15 ' font check: the firmware version decides the glyph layout
                If Not ComCmd.ReadUcode Then Exit Select
                ComCmd.ReadUcode = False
                ' Reads the single version register at JianKongAddr + its offset, so the layout is
                ' known before the first full poll fills RealTimeData.
                If Not ReadWriteData(Common.ModAddr, 3, JianKongAddr + JianKong.控制器软件版本, 1, 0) Then
                    WorkNum = 0
                    Exit Select
                End If
                RealTimeData(JianKong.控制器软件版本) = InData(0)
                If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then
                    If Not ReadUnicode() Then
                        WorkNum = 0
                        Exit Select
                    End If
                    ' CheckZK returning 1 means the glyphs match and 0 restarts the loop. Any
                    ' other value offers to rewrite them.
                    If ZK.NewZK_Num > 0 Then
                        Select Case CheckZK()
                            Case 1
                                ZK.ReWriteZK = False
                            Case 0
                                WorkNum = 0
                            Case Else
                                If MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.字库不正确是否重写字库), MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示)) = MsgBoxResult.Ok Then
                                    Common.ProgressBar.Visible = True
                                    Common.ProgressBar.Value = 10
                                    ZK.ReWriteZK = Not NewZK_Write()
                                    Common.ProgressBar.Visible = False
                                    Tell(If(ZK.ReWriteZK, ParaSet_APC715N.info_Text.写字库失败, ParaSet_APC715N.info_Text.模块配置写入完成))
                                Else
                                    ' The next settings write rewrites the glyphs.
                                    ZK.ReWriteZK = True
                                End If
                        End Select
                    End If
                Else
                    ' Older firmware: fixed count and total at 20000, the codes from 20004.
                    If Not ReadWriteData(Common.ModAddr, 3, 20000, 4, 0) Then
                        WorkNum = 0
                        Exit Select
                    End If
                    ' A fixed count above 1000 is taken as invalid. The flag is set and nothing
                    ' more is read.
                    If InData(0) > 1000 Then
                        ZK.WStrWordUcodeFlag = True
                        Exit Select
                    End If
                    ZK.ZK_Num_FixedHZ = InData(0)
                    ' The larger count decides how many codes are read. With 120 fixed and a total
                    ' of 100, 120 codes are read.
                    ZK.ZK_Num_CountHZ = Math.Max(InData(1), InData(0))
                    If Not ReadWriteData(Common.ModAddr, 3, 20004, ZK.ZK_Num_CountHZ, 0) Then
                        WorkNum = 0
                        Exit Select
                    End If
                    ZK.StrWord = ""
                    ZK.StrWordUcode = ""
                    ZK.StrDefaultNum = 0
                    For i As Integer = 0 To ZK.ZK_Num_CountHZ - 1
                        ' Adding &H10000 makes Hex give five digits, and Mid keeps the last four.
                        ' For example, &HA5 gives "100A5", which becomes "00A5", and a zero code
                        ' gives "0000".
                        ZK.StrWordUcode &= Mid(Hex(InData(i) + &H10000), 2, 4)
                        ' A zero code stays in StrWordUcode only.
                        If InData(i) <> 0 Then
                            ZK.StrWord &= ChrW(InData(i))
                            ZK.StrDefaultNum += 1
                        End If
                    Next
                End If

            Case Is > 15
                ' Case 1 is skipped here, and the following pass starts again at Case 2, the poll.
                WorkNum = 1
        End Select
    End Sub

    ''' <summary>Copies the last read into Target; True, so that it can stand in a condition.</summary>
    Private Function CopyTo(ByVal Target() As UInt16) As Boolean
        ' Array.CopyTo copies all of InData from index 0. It throws if Target is shorter than
        ' InData.
        InData.CopyTo(Target, 0)
        Return True
    End Function

    ''' <summary>The password entry goes back to its default and is not written unless asked.</summary>
    Public Sub RestoreInitPassword()
        IFWriteContrPassword = False
        ' This clears any password change so that it is not written unless asked for again.
        BigConfig_1200.ConfigList(Config_1200.密码设置).IndataValue = BigConfig_1200.ConfigList(Config_1200.密码设置).InitValue
    End Sub

    ''' <summary>
    ''' Reads the fixed glyph list (15000 on) and the added glyphs (count and maximum at 20001 and
    ''' 20003, codes from 20004) into ZK. An all-0 or all-&amp;HFFFF list counts as empty.
    ''' </summary>
    Public Function ReadUnicode() As Boolean
        ' Older firmware has none of these lists, so it returns True without reading.
        If RealTimeData(JianKong.控制器软件版本) < NewFontVer Then Return True
        If Not ReadWriteData(Common.ModAddr, 3, 15000, 1, 0) Then Return ReadFailed()
        ' A count of 0 leaves FixZK_Num and FixZk_Str as they were.
        If InData(0) > 0 Then
            ZK.FixZK_Num = InData(0)
            If Not ReadWriteData(Common.ModAddr, 3, 15001, ZK.FixZK_Num, 0) Then Return ReadFailed()
            ZK.FixZk_Str = ""
            For i As Integer = 0 To ZK.FixZK_Num - 1
                ZK.FixZk_Str &= ChrW(InData(i))
            Next
        End If
        If Not ReadWriteData(Common.ModAddr, 3, 20000, 4, 0) Then Return ReadFailed()
        ZK.NewZK_Str = ""
        ZK.NewZK_Unicode = ""
        ' A count greater than the maximum is treated as invalid. It sets WStrWordUcodeFlag and
        ' returns False without resetting WorkNum.
        If InData(1) > InData(3) Then
            ZK.NewZK_Num = 0
            WStrWordUcodeFlag = True
            Return False
        End If
        ZK.NewZK_Num = InData(1)
        ZK.NewZk_MaxNum = InData(3)
        If ZK.NewZK_Num > 0 Then
            If Not ReadWriteData(Common.ModAddr, 3, 20004, ZK.NewZK_Num, 0) Then Return ReadFailed()
            ' Take keeps only the first NewZK_Num values of InData.
            Dim codes = InData.Take(ZK.NewZK_Num).ToArray()
            ' If every code is 0, or every code is &HFFFF, the count is set to 0 and both strings
            ' stay empty.
            If codes.All(Function(c) c = 0) Or codes.All(Function(c) c = &HFFFF) Then
                ZK.NewZK_Num = 0
            Else
                For Each c In codes
                    ZK.NewZK_Unicode &= Mid(Hex(c + &H10000), 2, 4)
                    ZK.NewZK_Str &= ChrW(c)
                Next
            End If
        End If
        Return True
    End Function

    Private Function ReadFailed() As Boolean
        ' Restarts the loop through Case 1 and lets a failed read return False in one statement.
        WorkNum = 0
        Return False
    End Function

    ''' <summary>
    ''' The added glyphs overflow the device: on OK, clears their count (20001) and erases them
    ''' (three tries); then reads the list again.
    ''' </summary>
    Public Function ClearZK() As Boolean
        If MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.字库超限), MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示)) = MsgBoxResult.Ok Then
            ' Zeroing the count at register 20001 comes before the erase. If that write fails, the
            ' function returns False without erasing.
            If Not ReadWriteData(0, 6, 20001, 0, 0) Then
                Tell(ParaSet_APC715N.info_Text.清空字库失败)
                Return False
            End If
            ' OrElse stops at the first success, so ClrFlashZK_New runs one to three times.
            Dim cleared As Boolean = ClrFlashZK_New() OrElse ClrFlashZK_New() OrElse ClrFlashZK_New()
            Tell(If(cleared, ParaSet_APC715N.info_Text.清空字库成功, ParaSet_APC715N.info_Text.清空字库失败))
        End If
        ' The list is read again even after Cancel, and its result is what the caller sees.
        Return ReadUnicode()
    End Function
End Module
