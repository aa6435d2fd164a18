''' <summary>
''' Runs the device communication cycle as a step machine: each call of MainWork_APC1700 adds one to
''' the shared counter WorkNum and runs the step it lands on. Most steps act only when some other
''' code has raised a matching ComCmd flag. Step 2 polls the status and real-time register blocks on
''' every loop. The other steps read or write configuration, the event log, calibration data, the
''' font library in ZK and language strings through ReadWriteData, whose reply lands in the shared
''' InData buffer. A failed exchange sets WorkNum to 0, so the next call runs step 1; step 1 drops
''' pending commands and jumps to the Unicode read in step 15. ReadUnicode and ClearZK reload and
''' trim the font state, and RestoreInitPassword resets the password entry of BigConfig_1200.
''' </summary>
Module MainFun_APC1700
    'write config and realtimedata
    Dim APC615InPW As New InPW
    ''' <summary>Enables Button1 of the event log page again, when it is the page on screen.</summary>
    Private Sub EnableReadButton()
        ' TryCast yields Nothing when any other page is on screen, so the button is touched only
        ' on the event log page and the call is otherwise a no-op.
        Dim Page As Frm_Event = TryCast(DALDARA.Common.fr, Frm_Event)
        If Page IsNot Nothing Then Page.Button1.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs one step per call. WorkNum keeps its value between calls, so a step that sets it to N
    ''' makes the next call run step N+1. Case Else sends 16 and above back to 1, which the next
    ''' call turns into 2, so the normal loop is steps 2 to 15. Step 1 runs only after some step has
    ''' set WorkNum to 0.
    ''' </summary>
    Public Sub MainWork_APC1700()
        WorkNum += 1
        ' While a calibration write is pending, every call is forced to step 11 and all other
        ' steps are suspended. The cycle is released when step 11, a declined password prompt or
        ' step 1 sets WriteJZData back to 0.
        If DALDARA.Common.ComCmd.WriteJZData > 0 Then WorkNum = 11 '计量校准只写BIT7

        Select Case WorkNum
            'All Work
            Case 1
                ' This is the reset state after a failure: pending read, write, clear, character,
                ' calibration and remote-control requests are dropped, and the mode-config, LCD
                ' display and Unicode reads are requested again.
                DALDARA.Common.ComCmd.RConfig = False
                DALDARA.Common.ComCmd.WConfig = False
                DALDARA.Common.ComCmd.WriteClearFlash = False
                DALDARA.Common.ComCmd.WriteChars = False
                DALDARA.Common.ComCmd.RLCDDisPlay = True
                DALDARA.Common.ComCmd.RModeConfig = True
                DALDARA.Common.ComCmd.ReadUcode = True
                DALDARA.Common.ComCmd.WriteJZData = 0 '计量校准用的
                DALDARA.Common.ComCmd.RemoteControl = 0
                DALDARA.Common.ComCmd.RData = 0
                DALDARA.Common.AlarmType = DALDARA.Common._AlarmType.AlNone
                ' The refresh flag is raised only when no communication error is recorded.
                If DALDARA.Common.Com_Err = False Then
                    DALDARA.Common.Com_Refresh = True
                End If

                'Code Restore Password
                ZK.Restore_ZK = False
                ZK.Restore_BZZK = False
                ' Setting 14 makes the next call run step 15, so the font version and Unicode
                ' tables are read again before polling resumes at step 2.
                WorkNum = 14

                Exit Select

            Case 2 '先读db0的1-46个数据
                '存放回显数据

                If ZK.Restore_ZK = True Then
                    ' The request flag is cleared before the write starts, so a failed restore is
                    ' not retried automatically; the user only sees the result message.
                    ZK.Restore_ZK = False

                    DALDARA.Common.ProgressBar.Visible = True
                    DALDARA.Common.ProgressBar.Value = 10
                    If Common_APC1700.NewZK_Write() Then
                        DALDARA.Common.ProgressBar.Visible = False
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.恢复成功), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))

                    Else
                        DALDARA.Common.ProgressBar.Visible = False
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.恢复失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))

                    End If
                End If

                ' Standard font restore: writes 0 to register 20001 at address 0 with function 6,
                ' clears the flash font library, then calls ReadUnicode so later steps see the
                ' emptied state. The clear is attempted even when the register write failed.
                If ZK.Restore_BZZK = True Then
                    ZK.Restore_BZZK = False

                    If ReadWriteData(0, 6, 20001, 0, 0) = False Then
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.恢复失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    End If
                    '恢复标准字库
                    If Common_APC1700.ClrFlashZK_New() Then
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.恢复成功), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Else
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.恢复失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    End If
                    ReadUnicode()
                End If

                ' Reads 47 registers from register 0 with function 3 (the fourth argument is a
                ' count for reads and the value for function 6). BitData must be copied before the
                ' next ReadWriteData call, because that call refills InData.
                If ReadWriteData(DALDARA.Common.ModAddr, 3, 0, 47, 0) = False Then
                    ' When a language-string write is pending and the failure came with
                    ' ComData_Err, WorkNum 11 makes the next call run step 12. This skips ahead to
                    ' steps 12 to 14, so the string write still goes ahead. Any other failure
                    ' restarts at step 1.
                    If DALDARA.Common.ComCmd.WriteLangString And DALDARA.Common.ComData_Err Then
                        DALDARA.Common.ComData_Err = False
                        WorkNum = 11
                    Else
                        WorkNum = 0
                    End If
                Else
                    ' Array.CopyTo copies every element of InData, so BitData must be at least as
                    ' long as InData.
                    InData.CopyTo(BitData, 0)

                    ' Reads 168 registers of the real-time block at JianKongAddr. RealTimeData(64)
                    ' from this block is the value that every font-version check compares with
                    ' NewFontVer.
                    If ReadWriteData(DALDARA.Common.ModAddr, 3, JianKongAddr, 168, 0) = False Then
                        If DALDARA.Common.ComCmd.WriteLangString And DALDARA.Common.ComData_Err Then
                            DALDARA.Common.ComData_Err = False
                            WorkNum = 11
                        Else
                            WorkNum = 0
                        End If
                    Else
                        InData.CopyTo(RealTimeData, 0)


                        ' The alarm level comes from BitData(0). Position 1 is tested before
                        ' position 2, so Al1 wins when both report True. When neither reports
                        ' True, the alarm is cleared.
                        If Common_APC1700.BitDataN(BitData(0), 1) = True Then
                            DALDARA.Common.AlarmType = DALDARA.Common._AlarmType.Al1
                        ElseIf Common_APC1700.BitDataN(BitData(0), 2) = True Then
                            DALDARA.Common.AlarmType = DALDARA.Common._AlarmType.Al2
                        Else
                            DALDARA.Common.AlarmType = DALDARA.Common._AlarmType.AlNone
                        End If

                    End If
                End If


                Exit Select
            Case 3  'Read Mode Config 读取表头参数
                ' Runs only while a mode-config read or a calibration read is requested.
                If (DALDARA.Common.ComCmd.RModeConfig = False) And (DALDARA.Common.ComCmd.ReadJZData = False) Then Exit Select
                ' Throttle: passes with ReadModdataCount from 0 to 5 only add one. The seventh
                ' pass (count 6) resets it and reloads the mod values of blocks 1300, 1700 and
                ' 1900, and any failure restarts the cycle. RModeConfig is still cleared at the
                ' end of the counting passes.
                If ReadModdataCount <= 5 Then
                    ReadModdataCount += 1
                Else
                    ReadModdataCount = 0
                    If BigConfig_1300.ReadModValue = False Then
                        WorkNum = 0
                        Exit Select
                    End If
                    If BigConfig_1700.ReadModValue = False Then
                        WorkNum = 0
                        Exit Select
                    End If
                    If BigConfig_1900.ReadModValue = False Then
                        WorkNum = 0
                        Exit Select
                    End If
                End If

                ' Calibration read: the block 1300 mod values are read first. Then 25 registers
                ' from CompanyJZAddr are copied into JZSJData, whose ReDim(24) gives indices 0 to
                ' 24.
                If DALDARA.Common.ComCmd.ReadJZData = True Then
                    If BigConfig_1300.ReadModValue() = False Then
                        WorkNum = 0
                        Exit Select
                    End If
                    If ReadWriteData(DALDARA.Common.ModAddr, 3, CompanyJZAddr, 25, 0) = False Then
                        WorkNum = 0
                        Exit Select
                    Else
                        ReDim JZSJData(24)
                        For i As Integer = 0 To 24
                            JZSJData(i) = InData(i)
                        Next
                    End If

                End If

                ' Clearing this lets step 7, which waits while RModeConfig is True, go ahead on
                ' its next pass.
                DALDARA.Common.ComCmd.RModeConfig = False

                Exit Select

            Case 4  '遥控器控制继电器和数字量输出
                ' RemoteControl holds a 1-based output number, with 0 meaning no request. The coil
                ' address sent is one less, so 3 targets coil 2.
                If DALDARA.Common.ComCmd.RemoteControl = 0 Then Exit Select
                ' Function 5 writes a single coil. Only the first request, while RemoteContorlFlag
                ' is still 0, sends 0. Every later request sends &HFF00, the Modbus value for
                ' switching a coil on, because the flag is set to 1 below and nothing shown here
                ' resets it.
                If RemoteContorlFlag = 0 Then
                    If ReadWriteData(DALDARA.Common.ModAddr, 5, CUShort(DALDARA.Common.ComCmd.RemoteControl - 1), 0, 0) = False Then '将传过来的继电器做相应的动作
                        WorkNum = 0
                        Exit Select
                    End If
                Else
                    If ReadWriteData(DALDARA.Common.ModAddr, 5, CUShort(DALDARA.Common.ComCmd.RemoteControl - 1), &HFF00US, 0) = False Then '将传过来的继电器做相应的动作
                        WorkNum = 0
                        Exit Select
                    End If
                End If
                RemoteContorlFlag = 1
                ' The request is consumed only after a successful write. A failed write sends the
                ' cycle through step 1, which drops the request as well.
                DALDARA.Common.ComCmd.RemoteControl = 0

                Exit Select

            ' No action here; the real-time block is read in step 2.
            Case 5 'realtime Data Nothing

            Case 6  '读配置信息
                ' Configuration is read only when requested and only while no mode-config read,
                ' Unicode read or communication hold is pending, so those run first.
                If DALDARA.Common.ComCmd.RConfig = False Then Exit Select
                If DALDARA.Common.ComCmd.RModeConfig = True Then Exit Select
                If DALDARA.Common.ComCmd.ReadUcode = True Then Exit Select
                If DALDARA.Common.Com_Hold = True Then Exit Select

                DALDARA.Common.ProgressBar.Visible = True
                DALDARA.Common.ProgressBar.Value = 10

                ' Blocks are read in a fixed order: 1000, 1100, 1200, 1300, 1700, 1900, 2300, with
                ' the progress bar stepped between them. The first failure resets the password
                ' entry, drops the request, hides the bar, restarts the cycle and reports the
                ' failure.
                If BigConfig_1000.ReadConfig() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.RConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读取数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                DALDARA.Common.ProgressBar.Value = 10
                If BigConfig_1100.ReadConfig() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.RConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读取数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                DALDARA.Common.ProgressBar.Value = 20
                If BigConfig_1200.ReadConfig() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.RConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读取数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                DALDARA.Common.ProgressBar.Value = 30
                If BigConfig_1300.ReadConfig() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.RConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读取数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                DALDARA.Common.ProgressBar.Value = 50
                If BigConfig_1700.ReadConfig() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.RConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读取数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                DALDARA.Common.ProgressBar.Value = 70
                If BigConfig_1900.ReadConfig() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.RConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读取数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                DALDARA.Common.ProgressBar.Value = 80
                If BigConfig_2300.ReadConfig() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.RConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读取数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                ' After a complete read, the password entry of block 1200 is also reset to its
                ' initial value.
                RestoreInitPassword()


                DALDARA.Common.ProgressBar.Value = 100
                DALDARA.Common.ProgressBar.Visible = False
                DALDARA.Common.ProgressBar.Value = 0
                DALDARA.Common.ComCmd.RConfig = False

                ' Get_Config_string runs only after every block has been read. The current form's
                ' Enabled is set off and back on, after ReadWriteFlag is set True and before the
                ' completion message.
                Get_Config_string()
                DALDARA.Common.ReadWriteFlag = True
                DALDARA.Common.fr.Enabled = False
                DALDARA.Common.fr.Enabled = True
                MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读取配置完成), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))

                Exit Select

            Case 7  'write mod config
                ' Configuration is written only when requested and only while no Unicode read is
                ' pending.
                If DALDARA.Common.ComCmd.WConfig = False Then Exit Select
                If DALDARA.Common.ComCmd.ReadUcode = True Then Exit Select


                ' For ReadModulePassword, a result of 0 reports a write failure and 2 ends
                ' quietly. Both drop the request and leave the sub; any other result continues.
                Select Case ReadModulePassword()
                    Case 0
                        DALDARA.Common.ComCmd.WConfig = False
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                        Exit Sub
                    Case 2
                        DALDARA.Common.ComCmd.WConfig = False
                        DALDARA.Common.ProgressBar.Visible = False
                        Exit Sub
                End Select

                ' Waits while a mode-config read is pending. A successful write ends by raising
                ' RModeConfig, so the next write waits until a readback has cleared it.
                If DALDARA.Common.ComCmd.RModeConfig = True Then Exit Select
                DALDARA.Common.ReadWriteFlag = False
                DALDARA.Common.fr.Enabled = False
                DALDARA.Common.fr.Enabled = True
                CancelFlag = False
                If DALDARA.Common.Com_Hold = True Then
                    Exit Select
                End If

                ' A font write requested through WriteZKFlag is moved into ZK.WriteZiKuFlag, and
                ' the request is consumed.
                If DALDARA.Common.WriteZKFlag = True Then
                    ZK.WriteZiKuFlag = True
                    DALDARA.Common.WriteZKFlag = False
                End If
                '字符串设定顺序问题,只开放清空标准字库的功能
                ZK.WriteChinese = False
                Set_Config_string_Position()


                ' On font versions at or above NewFontVer, the old-style font flag is dropped. If
                ' the new-font string is longer than the device maximum, ClearZK asks the user to
                ' clear the library. This pass then ends without writing, and WConfig stays set,
                ' so the write is tried again, unless ClearZK returned False.
                If RealTimeData(64) >= NewFontVer Then
                    ZK.WriteZiKuFlag = False
                    If Len(ZK.NewZK_Str) > ZK.NewZk_MaxNum Then
                        If ClearZK() = False Then
                            WorkNum = 0
                            DALDARA.Common.ComCmd.WConfig = False
                            Exit Select
                        End If
                        Exit Select
                    End If


                Else
                    If ZK.WriteChinese = True Then
                        DALDARA.Common.ComCmd.WriteClearFlash = True
                        Exit Select
                    End If
                End If


                ' Before writing, each block's mod values are refreshed in the same block order. A
                ' failure is handled the same way as a failed write below.
                DALDARA.Common.ProgressBar.Visible = True
                DALDARA.Common.ProgressBar.Value = 5
                If BigConfig_1000.ReadModValue() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                DALDARA.Common.ProgressBar.Value = 10
                If BigConfig_1100.ReadModValue() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                DALDARA.Common.ProgressBar.Value = 13
                If BigConfig_1200.ReadModValue() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                DALDARA.Common.ProgressBar.Value = 16
                If BigConfig_1300.ReadModValue() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                DALDARA.Common.ProgressBar.Value = 20
                If BigConfig_1700.ReadModValue() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                DALDARA.Common.ProgressBar.Value = 23
                If BigConfig_1900.ReadModValue() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                DALDARA.Common.ProgressBar.Value = 26
                If BigConfig_2300.ReadModValue() = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                DALDARA.Common.ProgressBar.Value = 36
                ' Each WriteConfig pair continues where the previous one stopped: 36+10=46,
                ' 46+10=56, 56+15=71, 71+15=86, 86+5=91, 91+5=96, and 96+4 ends at 100. The first
                ' value, 36, equals the progress bar value set just above.
                If BigConfig_1000.WriteConfig(36, 10) = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                If BigConfig_1100.WriteConfig(46, 10) = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                If BigConfig_1200.WriteConfig(56, 15) = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                If BigConfig_1300.WriteConfig(71, 15) = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                If BigConfig_1700.WriteConfig(86, 5) = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                '1900

                If BigConfig_1900.WriteConfig(91, 5) = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If
                '2300
                If BigConfig_2300.WriteConfig(96, 4) = False Then
                    WorkNum = 0
                    RestoreInitPassword()
                    DALDARA.Common.ComCmd.WConfig = False
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Exit Select
                End If

                ' An optional picture write follows, and its request is consumed before trying. A
                ' failure ends the step without resetting WorkNum and without raising RModeConfig.
                If DALDARA.Common.ComCmd.WritePicture = True Then
                    DALDARA.Common.ComCmd.WritePicture = False

                    If WritePicture() = False Then
                        DALDARA.Common.ComCmd.WConfig = False
                        DALDARA.Common.ProgressBar.Visible = False
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                        Exit Select
                    End If
                End If


                ' On the new font version, the library is written only when ZK.ByteNum is
                ' non-empty or an earlier library write failed (ReWriteZK). A failure sets
                ' ReWriteZK again, so the next configuration write retries it.
                If RealTimeData(64) >= NewFontVer Then
                    If Len(ZK.ByteNum) = 0 And ZK.ReWriteZK = False Then
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.模块配置写入完成), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    Else
                        DALDARA.Common.ProgressBar.Visible = True
                        DALDARA.Common.ProgressBar.Value = 10

                        If Common_APC1700.NewZK_Write() Then

                            DALDARA.Common.ProgressBar.Visible = False
                            MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.模块配置写入完成), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))

                        Else
                            DALDARA.Common.ProgressBar.Visible = False
                            ZK.ReWriteZK = True
                            MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写字库失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                        End If
                    End If

                Else
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.模块配置写入完成), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                End If
                DALDARA.Common.ComCmd.WConfig = False
                DALDARA.Common.ComCmd.RModeConfig = True '先读后写，防止两次写数据校验不一致
                DALDARA.Common.ProgressBar.Visible = False

            Case 8  'read history data
                ' The request is cleared before reading, so a failed read is not retried. The read
                ' button on the event log page is re-enabled either way.
                If DALDARA.Common.ComCmd.ReadEventLog = False Then Exit Select
                DALDARA.Common.ComCmd.ReadEventLog = False
                If ReadEventlogF() = True Then
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读历史记录成功), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))

                    EnableReadButton()
                Else
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.读历史记录失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                    EnableReadButton()
                End If

            Case 9  'clear history data
                ' Clearing the event log is password-gated like the configuration write, and
                ' results 0 and 2 mean the same here.
                If DALDARA.Common.ComCmd.ClrEventLog = False Then Exit Select
                Select Case ReadModulePassword()
                    Case 0
                        DALDARA.Common.ComCmd.ClrEventLog = False
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.清除历史记录失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                        Exit Sub
                    Case 2
                        DALDARA.Common.ComCmd.ClrEventLog = False
                        DALDARA.Common.ProgressBar.Visible = False
                        Exit Sub
                End Select

                If ClearEvent() = False Then
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.清除历史记录失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                Else
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.清除历史记录成功), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                End If
                ' The request is dropped whether the clear succeeded or not.
                DALDARA.Common.ComCmd.ClrEventLog = False

            Case 10  '计量校准读取数据
                ' Reads the same 25 calibration registers as step 3. Step 11 sets WorkNum to 9, so
                ' this step runs right after a calibration write.
                If DALDARA.Common.ComCmd.ReadJZData = False Then Exit Select
                If ReadWriteData(DALDARA.Common.ModAddr, 3, CompanyJZAddr, 25, 0) = False Then
                    WorkNum = 0
                Else
                    ReDim JZSJData(24)
                    For i As Integer = 0 To 24
                        JZSJData(i) = InData(i)
                    Next
                End If


            Case 11  '计量校准写入数据
                If DALDARA.Common.ComCmd.WriteJZData = 0 Then Exit Select
                Select Case ReadModulePassword()
                    Case 0
                        DALDARA.Common.ComCmd.WriteJZData = 0
                        MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                        Exit Sub
                    Case 2
                        DALDARA.Common.ComCmd.WriteJZData = 0

                        DALDARA.Common.ProgressBar.Visible = False
                        Exit Sub
                End Select

                ' Writes JZDataBuf one register at a time with function 6, to the start register
                ' given by the low 16 bits of WriteJZData plus the index. Entries equal to &HFFFF
                ' are skipped unless JZFFFFEnable is set. For example, start 300 with buffer {5,
                ' &HFFFF, 7} writes 5 to 300 and 7 to 302.
                For i As Integer = 0 To JZDataBuf.Length - 1
                    If JZDataBuf(i) = &HFFFF And JZFFFFEnable = False Then
                        Continue For
                    End If

                    ' On a failure, the remaining entries are not written. A message appears only
                    ' when WriteModemFlag is set, and that flag is then cleared.
                    If ReadWriteData(DALDARA.Common.ModAddr, 6, CUShort((DALDARA.Common.ComCmd.WriteJZData And 65535) + i), JZDataBuf(i), 0) = False Then
                        WorkNum = 0
                        DALDARA.Common.ComCmd.WriteJZData = 0
                        If WriteModemFlag = True Then
                            WriteModemFlag = False
                            MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                        End If
                        Exit Select
                    End If
                Next
                ' JZFFFFEnable lasts for one full pass only. WorkNum 9 makes the next call run
                ' step 10, so the written values can be read back.
                JZFFFFEnable = False
                WorkNum = 9
                DALDARA.Common.ComCmd.WriteJZData = 0

            Case 12
                ' Clears the flash font library, then hands over to step 13 by raising WriteChars.
                ' Step 13 waits while WriteClearFlash is set, so the clear comes before the
                ' character write.
                If DALDARA.Common.ComCmd.WriteClearFlash = False Then Exit Select

                DALDARA.Common.ProgressBar.Value = 0
                DALDARA.Common.ProgressBar.Visible = True


                ClrFlashZK()

                DALDARA.Common.ComCmd.WriteClearFlash = False

                DALDARA.Common.ComCmd.WriteChars = True

            Case 13
                If DALDARA.Common.ComCmd.WriteChars = False Then Exit Select
                If DALDARA.Common.ComCmd.WriteClearFlash = True Then Exit Select
                ' When WriteFlashZK reports failure through ZK.WriteChineseFail, the cycle
                ' restarts with WriteChars still set, and step 1 then drops it. On success,
                ' WriteUcode follows before the request is cleared.
                WriteFlashZK()
                If ZK.WriteChineseFail = True Then
                    ZK.WriteChineseFail = False
                    ZK.WriteZiKuFlag = False
                    WorkNum = 0

                Else
                    WriteUcode()
                    DALDARA.Common.ComCmd.WriteChars = False
                    ZK.WriteZiKuFlag = False
                End If

            Case 14
                '字符串设定顺序问题,只开放清空标准字库的功能
                If DALDARA.Common.ComCmd.WriteClearFlash = True Then Exit Select
                If DALDARA.Common.ComCmd.WriteChars = True Then Exit Select

                ' Language strings are written only after steps 12 and 13 have finished and only
                ' while WriteLangString is set.
                If DALDARA.Common.ComCmd.WriteLangString = False Then Exit Select
                ' On the new font version, WriteFlashString may leave characters to add to the
                ' library (LangString_WriteZk). If the library would overflow, ClearZK runs and
                ' the pass ends with WriteLangString still set, so the string write repeats on a
                ' later loop unless ClearZK returned False.
                If RealTimeData(64) >= NewFontVer Then
                    WriteFlashString()
                    If ZK.LangString_WriteZk = True Then
                        If Len(ZK.NewZK_Str) > ZK.NewZk_MaxNum Then
                            If ClearZK() = False Then

                                WorkNum = 0
                                DALDARA.Common.ComCmd.WriteLangString = False
                                DALDARA.Common.ProgressBar.Visible = False

                                Exit Select
                            End If
                            Exit Select
                        Else
                            ' Otherwise the library is written directly. A failure drops the
                            ' request, restarts the cycle and reports the font write failure.
                            If Common_APC1700.NewZK_Write() = False Then
                                WorkNum = 0
                                DALDARA.Common.ComCmd.WriteLangString = False
                                DALDARA.Common.ProgressBar.Visible = False
                                MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写字库失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                                Exit Select
                            End If
                        End If
                    End If
                    DALDARA.Common.ProgressBar.Visible = False
                    MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.模块配置写入完成), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                Else
                    WriteFlashString()
                End If

                ' After either font path, both string requests and the progress bar are reset.
                DALDARA.Common.ComCmd.WritePackage = False
                DALDARA.Common.ComCmd.WriteLangString = False
                DALDARA.Common.ProgressBar.Visible = False
                DALDARA.Common.ProgressBar.Value = 0
            Case 15
                '读取Unicode
                If DALDARA.Common.ComCmd.ReadUcode = False Then Exit Select

                ' The request is consumed before reading, so a failed read is not repeated until
                ' something, such as step 1, sets ReadUcode again.
                DALDARA.Common.ComCmd.ReadUcode = False

                ' Only the single font-version register at JianKongAddr+64 is read. This updates
                ' RealTimeData(64) before step 2's next full poll.
                If ReadWriteData(DALDARA.Common.ModAddr, 3, JianKongAddr + 64, 1, 0) = False Then
                    WorkNum = 0
                    Exit Select
                Else
                    RealTimeData(64) = InData(0)
                    If RealTimeData(64) >= NewFontVer Then


                        If ReadUnicode() = False Then
                            WorkNum = 0
                            Exit Select
                        End If

                        ' A CheckZK result of 1 means no rewrite is needed, and 0 restarts the
                        ' cycle. Any other value asks the user: OK rewrites now, and Cancel sets
                        ' ReWriteZK so that step 7 rewrites later. Exit Select in case 0 leaves
                        ' only the inner Select, so the step still runs to its end.
                        If ZK.NewZK_Num > 0 Then

                            Select Case CheckZK()
                                Case 1
                                    ZK.ReWriteZK = False
                                Case 0
                                    WorkNum = 0
                                    Exit Select
                                Case Else
                                    Dim ztResult As MsgBoxResult = MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.字库不正确是否重写字库), MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                                    If ztResult = MsgBoxResult.Ok Then

                                        DALDARA.Common.ProgressBar.Visible = True
                                        DALDARA.Common.ProgressBar.Value = 10
                                        If Common_APC1700.NewZK_Write() Then
                                            DALDARA.Common.ProgressBar.Visible = False
                                            ZK.ReWriteZK = False
                                            MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.模块配置写入完成), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))

                                        Else
                                            DALDARA.Common.ProgressBar.Visible = False
                                            ZK.ReWriteZK = True
                                            MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.写字库失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))

                                        End If

                                    ElseIf ztResult = MsgBoxResult.Cancel Then
                                        ZK.ReWriteZK = True

                                    End If
                            End Select
                        End If


                    Else

                        ' Older font versions: four registers at 20000 hold the fixed and total
                        ' character counts in InData(0) and InData(1). A fixed count above 1000 is
                        ' taken as invalid; it sets WStrWordUcodeFlag and ends the step.
                        If ReadWriteData(DALDARA.Common.ModAddr, 3, 20000, 4, 0) = False Then
                            WorkNum = 0
                            Exit Select
                        Else
                            If InData(0) > 1000 Then
                                ZK.WStrWordUcodeFlag = True
                                Exit Select
                            Else
                                ZK.ZK_Num_FixedHZ = InData(0)
                                ZK.ZK_Num_CountHZ = InData(1)
                            End If

                            ' The total is raised to at least the fixed count, and then that many
                            ' registers are read from 20004.
                            If ZK.ZK_Num_CountHZ < ZK.ZK_Num_FixedHZ Then ZK.ZK_Num_CountHZ = ZK.ZK_Num_FixedHZ

                            If ReadWriteData(DALDARA.Common.ModAddr, 3, 20004, ZK.ZK_Num_CountHZ, 0) = False Then
                                WorkNum = 0
                                Exit Select
                            Else
                                ZK.StrWord = ""
                                ZK.StrWordUcode = ""
                                ZK.StrDefaultNum = 0
                                For i As Integer = 0 To ZK.ZK_Num_CountHZ - 1
                                    Dim s0 As String
                                    ' For values 0 to &HFFFF, Hex of value+&H10000 has five
                                    ' digits, so Mid(...,2,4) gives a zero-padded four-digit code.
                                    ' For example, &H41 gives "10041" and then "0041".
                                    s0 = Mid(Hex(InData(i) + &H10000), 2, 4)

                                    ZK.StrWordUcode = ZK.StrWordUcode & s0

                                    ' Zero codes still add their hex to StrWordUcode but are left
                                    ' out of StrWord and StrDefaultNum.
                                    If ChrW("&h" & s0) = "" Or ChrW("&h" & s0) = vbNullChar Then
                                        '空格
                                    Else
                                        ZK.StrWord = ZK.StrWord & ChrW("&h" & s0)
                                        ZK.StrDefaultNum += 1
                                    End If

                                Next

                            End If
                        End If
                    End If

                    DALDARA.Common.ComCmd.ReadUcode = False

                End If


            ' Any WorkNum past 15 goes back to 1 without doing anything else, and the next call
            ' turns it into 2.
            Case Else
                WorkNum = 1


        End Select

    End Sub

    ''' <summary>
    ''' Clears IFWriteContrPassword and resets entry 3 of BigConfig_1200 to its initial value. Step
    ''' 6 calls it after every read attempt, but step 7 calls it only when a write fails.
    ''' </summary>
    Public Sub RestoreInitPassword()
        IFWriteContrPassword = False
        BigConfig_1200.ConfigList(3).IndataValue = BigConfig_1200.ConfigList(3).InitValue
    End Sub

    ''' <summary>
    ''' Loads the device font tables into ZK, but only when RealTimeData(64) is at least NewFontVer;
    ''' otherwise it returns True with no exchange. The reads run in order: the fixed count at
    ''' 15000, the fixed characters from 15001, the four header registers at 20000, then the
    ''' new-font characters from 20004. Any failed exchange sets WorkNum to 0 and returns False.
    ''' </summary>
    Public Function ReadUnicode() As Boolean
        If RealTimeData(64) >= NewFontVer Then
            Dim WasShow As Boolean = False, ErrorCode As Boolean = False

            Dim sO As String

            If DALDARA.Common.ProgressBar.Visible Then
                ' Adding 10 Mod 100 wraps the bar, so 95 becomes 5 and the value stays below 100.
                DALDARA.Common.ProgressBar.Value = (DALDARA.Common.ProgressBar.Value + 10) Mod 100
            End If
            If ReadWriteData(DALDARA.Common.ModAddr, 3, 15000, 1, 0) = False Then
                WorkNum = 0
                Return False
            End If
            If DALDARA.Common.ProgressBar.Visible Then
                DALDARA.Common.ProgressBar.Value = (DALDARA.Common.ProgressBar.Value + 10) Mod 100
            End If
            ' With a count of 0, FixZk_Str keeps whatever an earlier read left in it.
            If InData(0) > 0 Then
                ZK.FixZK_Num = InData(0)
                If ReadWriteData(DALDARA.Common.ModAddr, 3, 15001, ZK.FixZK_Num, 0) = False Then
                    WorkNum = 0
                    Return False
                End If
                ZK.FixZk_Str = ""
                For i2 As Integer = 0 To ZK.FixZK_Num - 1
                    ZK.FixZk_Str += ChrW(InData(i2))

                Next

            End If
            If DALDARA.Common.ProgressBar.Visible Then
                DALDARA.Common.ProgressBar.Value = (DALDARA.Common.ProgressBar.Value + 10) Mod 100
            End If
            If ReadWriteData(DALDARA.Common.ModAddr, 3, 20000, 4, 0) = False Then
                WorkNum = 0
                Return False
            End If
            ' InData(1) becomes NewZK_Num and InData(3) becomes NewZk_MaxNum. When the first
            ' exceeds the second, the new-font state is cleared, WStrWordUcodeFlag is set and the
            ' function returns False.
            If InData(1) > InData(3) Then
                ZK.NewZK_Num = 0
                ZK.NewZK_Str = ""
                ZK.NewZK_Unicode = ""
                ZK.WStrWordUcodeFlag = True
                Return False
            Else
                ZK.NewZK_Num = InData(1)
                ZK.NewZk_MaxNum = InData(3)
                ZK.NewZK_Str = ""
                ZK.NewZK_Unicode = ""
            End If

            If DALDARA.Common.ProgressBar.Visible Then
                DALDARA.Common.ProgressBar.Value = (DALDARA.Common.ProgressBar.Value + 10) Mod 100
            End If

            If ZK.NewZK_Num > 0 Then
                If ReadWriteData(DALDARA.Common.ModAddr, 3, 20004, ZK.NewZK_Num, 0) = False Then
                    WorkNum = 0
                    Return False
                End If



                ' Each register adds a four-digit hex code to NewZK_Unicode and its character to
                ' NewZK_Str. WasShow notes any non-zero value, and ErrorCode notes any value other
                ' than 65535.
                For i3 As Integer = 0 To ZK.NewZK_Num - 1
                    If InData(i3) <> 0 Then
                        WasShow = True
                    End If

                    If InData(i3) <> 65535 Then
                        ErrorCode = True
                    End If

                    sO = Mid(Hex(InData(i3) + &H10000), 2, 4)
                    ZK.NewZK_Unicode += sO
                    ZK.NewZK_Str += ChrW(InData(i3))

                Next

                ' A block that is all 0 or all 65535 is treated as empty and cleared. {0,0} fails
                ' WasShow and {&HFFFF,&HFFFF} fails ErrorCode, while {&H4E2D,0} passes both and is
                ' kept.
                If WasShow = False Or ErrorCode = False Then
                    ZK.NewZK_Num = 0
                    ZK.NewZK_Str = ""
                    ZK.NewZK_Unicode = ""
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Asks the user to clear the overflowing font library. On OK, it writes 0 to register 20001 at
    ''' address 0 and tries ClrFlashZK_New up to three times, stopping at the first success. It
    ''' returns False only when that register write fails or the closing ReadUnicode fails. A failed
    ''' clear or a Cancel still returns the ReadUnicode result.
    ''' </summary>
    Public Function ClearZK() As Boolean
        Dim ClrZK_Result As MsgBoxResult = MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.字库超限), MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
        If ClrZK_Result = MsgBoxResult.Ok Then
            If ReadWriteData(0, 6, 20001, 0, 0) = False Then
                MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.清空字库失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
                Return False
            End If
            Dim TempClrZK As Boolean
            TempClrZK = False
            For kk As Integer = 0 To 2
                If Common_APC1700.ClrFlashZK_New() Then
                Else
                    Continue For
                End If
                TempClrZK = True
                Exit For
            Next

            If TempClrZK = False Then
                MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.清空字库失败), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
            Else
                MsgBox(Common_APC1700.Info(ParaSet_APC1700.info_Text.清空字库成功), MsgBoxStyle.Information, Common_APC1700.Info(ParaSet_APC1700.info_Text.提示))
            End If
        End If
        ' ReadUnicode runs after both OK and Cancel, so ZK is reloaded from the device either way.
        If ReadUnicode() = False Then

            Return False
        End If
        Return True
    End Function


End Module
