' Drives a live monitor form from the data held in Define_APC1700. Load records the designer
' captions and starts Timer1. Each tick then formats RealTimeData registers and BitData status
' words into value labels, lamp images and two alarm lists. A tick turns the timer off on entry
' and back on in Finally, so an early exit or a caught exception does not stop later refreshes.
' While Common reports a communication error, the tick shows placeholders through InitView and
' disables Panel2 instead. Captions take the text in Define_APC1700.Monitor_string when it is not
' blank, else the captions caught at Load; values in the BigConfig tables decide which rows show
' readings, buttons or dashes.
Imports DALDARA

Partial Public Class Frm_Monitor
    Inherits System.Windows.Forms.Form

#Region "定时刷新监控"

    ''' <summary>
    ''' One refresh of the whole form. The Finally block turns Timer1 back on after every path,
    ''' including the Exit Sub on a link error and the silent Catch.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Byte counters index Alarms1 and Warn1; at most 96 shutdown bits and 91 warning bits can
        ' be set, so they stay in range.
        Dim AlarmCount As Byte = 0, WarnCount As Byte = 0
        ' Stops the timer for the length of the tick so a slow refresh is not entered again;
        ' Finally restores it.
        Timer1.Enabled = False
        ' RModeConfig is always left as the opposite of WConfig.
        If Common.ComCmd.WConfig = True Then
            Common.ComCmd.RModeConfig = False
        Else
            Common.ComCmd.RModeConfig = True
        End If
        ' The tank capacity is read before the Try, on every tick, so the litres shown below
        ' follow any change to Config_1300 place 334.
        Capacity = Define_APC1700.BigConfig_1300.ConfigList(334).ModValue
        Try
            ' When either error flag is set, no register is read: the form returns to its
            ' placeholders and Panel2 stays disabled until a tick finds both flags clear.
            If Common.ComData_Err Or Common.Com_Err Then
                Call InitView()
                Panel2.Enabled = False
                Exit Sub
            Else
                Panel2.Enabled = True
            End If
            ' Runs before any Monitor_string field is read below, so the captions of this tick
            ' come from this call.
            Call RWWords_APC1700.Get_Monitor_string()
            ' In this block and those that follow, 32767 shows as "++++" and 32766 as "####" in
            ' place of every unit of the row; any other value is converted.
            If Define_APC1700.RealTimeData(0) = 32767 Then

                LblV_11.Text = "++++" & " r/min "

            ElseIf Define_APC1700.RealTimeData(0) = 32767 - 1 Then
                LblV_11.Text = "####" & " r/min "

            Else
                ' The raw register is shown as a whole unsigned number with no scaling.
                LblV_11.Text = CStr(CType(Define_APC1700.RealTimeData(0), UInt32)) & " r/min "    '数值0位小数
            End If

            If Define_APC1700.RealTimeData(2) = 32767 Then

                LblV_12.Text = "++++" & " V"

            ElseIf Define_APC1700.RealTimeData(2) = 32767 - 1 Then
                LblV_12.Text = "####" & " V"

            Else
                ' The register holds tenths: a raw 2305 divides to 230.5 and shows "230.5 V".
                LblV_12.Text = Format(Define_APC1700.RealTimeData(2) / 10, "###0.0") & " V "           '数值1位小数
            End If
            If Define_APC1700.RealTimeData(1) = 32767 Then

                LblV_13.Text = "++++" & " V"

            ElseIf Define_APC1700.RealTimeData(1) = 32767 - 1 Then
                LblV_13.Text = "####" & " V"
            Else
                LblV_13.Text = Format(Define_APC1700.RealTimeData(1) / 10.0, "###0.0") & " V"           '数值1位小数
            End If
            ' Both the temperature and the pressure rows are made visible on every tick, whatever
            ' state an earlier tick left them in.
            PanelLblC_20.Visible = True : PanelLblC_21.Visible = True

            If Define_APC1700.RealTimeData(140) = 32767 Then
                LblV_20.Text = "++++" & "°C," & "++++" & "°F"
            ElseIf Define_APC1700.RealTimeData(140) = 32767 - 1 Then
                LblV_20.Text = "####" & "°C," & "####" & "°F"
            Else
                ' Celsius comes through Cint16, so its value can be negative. Fahrenheit is 32 + C
                ' × 1.8, so 25 shows "25°C,77°F". With the "###" format, a Fahrenheit value that
                ' rounds to zero prints no digits.
                LblV_20.Text = CInt(Cint16(Define_APC1700.RealTimeData(140))) & _
                     "°C," & Format(32 + (Cint16(Define_APC1700.RealTimeData(140)) * 1.8), "###") & "°F"  '数值0位小数
            End If
            If Define_APC1700.RealTimeData(141) = 32767 Then
                LblV_21.Text = "++++" & "kPa," & "++++" & "bar," & "++++" & "psi"
            ElseIf Define_APC1700.RealTimeData(141) = 32767 - 1 Then
                LblV_21.Text = "####" & "kPa," & "####" & "bar," & "####" & "psi"
            Else
                ' One kPa register gives three units: bar is kPa / 100 and psi is kPa × 0.145, so
                ' 350 shows "350kPa,3.50bar,50.75psi".
                LblV_21.Text = CStr(CType(Define_APC1700.RealTimeData(141), UInt32)) & "kPa," & _
                    Format(Define_APC1700.RealTimeData(141) / 100.0, "0.00") & "bar," & _
                    Format(Define_APC1700.RealTimeData(141) * 0.145, "0.00") & "psi"
            End If
            If Define_APC1700.RealTimeData(142) = 32767 Then
                ' Config_1300 place 333 equal to 1 adds a litres figure after the percentage; any
                ' other value shows the percentage alone.
                If Define_APC1700.BigConfig_1300.ConfigList(333).ModValue = 1 Then '判断是否启用了油箱液位
                    LblV_22.Text = "++++" & "%," & "++++" & "L"
                Else
                    LblV_22.Text = "++++" & "%"
                End If

            ElseIf Define_APC1700.RealTimeData(142) = 32767 - 1 Then
                If Define_APC1700.BigConfig_1300.ConfigList(333).ModValue = 1 Then
                    LblV_22.Text = "####" & "%," & "####" & "L"
                Else
                    LblV_22.Text = "####" & "%"
                End If
            Else
                If Define_APC1700.BigConfig_1300.ConfigList(333).ModValue = 1 Then
                    ' Litres = percent × Capacity / 100, rounded to a whole number: 60 % of a
                    ' capacity of 500 shows "60%,300L".
                    LblV_22.Text = CStr(CType(Define_APC1700.RealTimeData(142), UInt32)) & _
                         "%," & _
                          Format((Define_APC1700.RealTimeData(142) * Capacity) / 100, "0") & "L"  '数值0位小数
                Else
                    LblV_22.Text = CStr(CType(Define_APC1700.RealTimeData(142), UInt32)) & _
                         "%"
                End If

            End If

            ' Same kPa, bar and psi conversion as the row above, for register 143.
            If Define_APC1700.RealTimeData(143) = 32767 Then
                LblV_23.Text = "++++" & "kPa," & "++++" & "bar," & "++++" & "psi"
            ElseIf Define_APC1700.RealTimeData(143) = 32767 - 1 Then
                LblV_23.Text = "####" & "kPa," & "####" & "bar," & "####" & "psi"
            Else
                LblV_23.Text = CStr(CType(Define_APC1700.RealTimeData(143), UInt32)) & "kPa," & _
                    Format(Define_APC1700.RealTimeData(143) / 100.0, "0.00") & "bar," & _
                    Format(Define_APC1700.RealTimeData(143) * 0.145, "0.00") & "psi"
            End If

            ' Same conversion again, for register 146.
            If Define_APC1700.RealTimeData(146) = 32767 Then
                LblV_24.Text = "++++" & "kPa," & "++++" & "bar," & "++++" & "psi"
            ElseIf Define_APC1700.RealTimeData(146) = 32767 - 1 Then
                LblV_24.Text = "####" & "kPa," & "####" & "bar," & "####" & "psi"
            Else
                LblV_24.Text = CStr(CType(Define_APC1700.RealTimeData(146), UInt32)) & "kPa," & _
                    Format(Define_APC1700.RealTimeData(146) / 100.0, "0.00") & "bar," & _
                    Format(Define_APC1700.RealTimeData(146) * 0.145, "0.00") & "psi"
            End If

            If Define_APC1700.RealTimeData(144) = 32767 Then
                LblV_25.Text = "++++" & "m³/h , " & "++++" & "L/s"
            ElseIf Define_APC1700.RealTimeData(144) = 32767 - 1 Then
                LblV_25.Text = "####" & "m³/h , " & "####" & "L/s"
            Else
                ' m³/h divided by 3.6 gives L/s, so 36 shows "36m³/h , 10.00L/s".
                LblV_25.Text = CStr(CType(Define_APC1700.RealTimeData(144), UInt32)) & "m³/h , " & _
                    Format(Define_APC1700.RealTimeData(144) / 3.6, "0.00") & "L/s"
            End If
            If Define_APC1700.RealTimeData(145) = 32767 Then
                LblV_26.Text = "++++" & "m"
            ElseIf Define_APC1700.RealTimeData(145) = 32767 - 1 Then
                LblV_26.Text = "####" & "m"
            Else
                ' Unlike most rows, this value goes through Cint16 before it is shown, so its
                ' value can be negative.
                LblV_26.Text = CStr(CInt(Cint16(Define_APC1700.RealTimeData(145)))) & "m"
            End If
            ' The five flexible sensors share one routine. Each call passes its own config places
            ' and register and gets whole-number display (DoublePoint False).
            Call ReadConfigSensor(Mod_Enum_APC1700.Config_Sensor.传感器1类型, Mod_Enum_APC1700.Config_Sensor.传感器1曲线类型,
                                                Mod_Enum_APC1700.Config_Sensor.传感器1显示单位,
                                              Mod_Enum_APC1700.JianKong.传感器1数值, LblC_60, LblV_60, False)
            Call ReadConfigSensor(Mod_Enum_APC1700.Config_Sensor.传感器2类型, Mod_Enum_APC1700.Config_Sensor.传感器2曲线类型,
                                                Mod_Enum_APC1700.Config_Sensor.传感器2显示单位,
                                            Mod_Enum_APC1700.JianKong.传感器2数值, LblC_61, LblV_61, False)
            Call ReadConfigSensor(Mod_Enum_APC1700.Config_Sensor.传感器3类型, Mod_Enum_APC1700.Config_Sensor.传感器3曲线类型,
                                                Mod_Enum_APC1700.Config_Sensor.传感器3显示单位,
                                             Mod_Enum_APC1700.JianKong.传感器3数值, LblC_62, LblV_62, False)
            Call ReadConfigSensor(Mod_Enum_APC1700.Config_Sensor.传感器4类型, Mod_Enum_APC1700.Config_Sensor.传感器4曲线类型,
                                                Mod_Enum_APC1700.Config_Sensor.传感器4显示单位,
                                           Mod_Enum_APC1700.JianKong.传感器4数值, LblC_63, LblV_63, False)
            Call ReadConfigSensor(Mod_Enum_APC1700.Config_Sensor.传感器5类型, Mod_Enum_APC1700.Config_Sensor.传感器5曲线类型,
                                                Mod_Enum_APC1700.Config_Sensor.传感器5显示单位,
                                               Mod_Enum_APC1700.JianKong.传感器5数值, LblC_64, LblV_64, False)

            '改变字符串为实时通道得到的字符串,优化从APC主站读入,存放数据到APC1700传感器字符串 20190210
            If Trim(Define_APC1700.Monitor_string.传感器1字符串) <> "" Then
                LblC_60.Text = Define_APC1700.Monitor_string.传感器1字符串
            Else
                '20201028 监控自定义曲线第一个字符串取消默认
                LblC_60.Text = ConfigSensorStr(0)
            End If

            If Trim(Define_APC1700.Monitor_string.传感器2字符串) <> "" Then
                LblC_61.Text = Define_APC1700.Monitor_string.传感器2字符串
            Else
                '20201028 监控自定义曲线第二个字符串取消默认
                LblC_61.Text = ConfigSensorStr(1)
            End If
            If Trim(Define_APC1700.Monitor_string.传感器3字符串) <> "" Then
                LblC_62.Text = Define_APC1700.Monitor_string.传感器3字符串
            Else
                '20201028 监控自定义曲线第三个字符串取消默认
                LblC_62.Text = ConfigSensorStr(2)
            End If
            If Trim(Define_APC1700.Monitor_string.传感器4字符串) <> "" Then
                LblC_63.Text = Define_APC1700.Monitor_string.传感器4字符串
            Else
                LblC_63.Text = ConfigSensorStr(3)
                '20201028 监控自定义曲线第四个字符串取消默认
            End If
            If Trim(Define_APC1700.Monitor_string.传感器5字符串) <> "" Then
                LblC_64.Text = Define_APC1700.Monitor_string.传感器5字符串
            Else
                '20201028 监控自定义曲线第五个字符串取消默认
                LblC_64.Text = ConfigSensorStr(4)
            End If

            ' Each input caption gets its number, 1 to 5, in front; GetInputString decides between
            ' the table text and the controller's label.
            LblC_41.Text = GetInputString(Mod_Enum_APC1700.Config_Input.开关量输入口1设置, Define_APC1700.Monitor_string.开关量输入口1显示字符串, 1)
            LblC_42.Text = GetInputString(Mod_Enum_APC1700.Config_Input.开关量输入口2设置, Define_APC1700.Monitor_string.开关量输入口2显示字符串, 2)
            LblC_43.Text = GetInputString(Mod_Enum_APC1700.Config_Input.开关量输入口3设置, Define_APC1700.Monitor_string.开关量输入口3显示字符串, 3)
            LblC_44.Text = GetInputString(Mod_Enum_APC1700.Config_Input.开关量输入口4设置, Define_APC1700.Monitor_string.开关量输入口4显示字符串, 4)
            LblC_45.Text = GetInputString(Mod_Enum_APC1700.Config_Input.开关量输入口5设置, Define_APC1700.Monitor_string.开关量输入口5显示字符串, 5)
            ' The picture boxes are matched to bits by their position in Panel_Input.Controls.
            ' Position i needs a JianKong35 member named for input i + 1; a missing name makes
            ' Enum.Parse throw, and the Catch ends the rest of the tick.
            For i As Byte = 0 To CByte(Panel_Input.Controls.Count - 1)
                Call DigitalDisplayN(CType(Panel_Input.Controls.Item(i), PictureBox), Define_APC1700.BitData(35),
                                    CUShort(CInt([Enum].Parse(GetType(Mod_Enum_APC1700.JianKong35), "输入口" & (i + 1) & "状态"))))
            Next
            ' Bit 0 of BitData(35) picks the closed emergency-stop image; when it is clear, the
            ' open image shows.
            If Common_APC1700.BitDataN(Define_APC1700.BitData(35), 0) Then
                Pic_Stop.Image = My.Resources.急停_合      '故障
            Else
                Pic_Stop.Image = My.Resources.急停_断   '正常
            End If

            ' Output captions are rebuilt on every tick, so a change to the output functions in
            ' Config_1900 shows on the next refresh.
            LblC_81.Text = GetOutputString(Mod_Enum_APC1700.Config_Output.开关量输出口1设置, 1)
            LblC_82.Text = GetOutputString(Mod_Enum_APC1700.Config_Output.开关量输出口2设置, 2)
            LblC_83.Text = GetOutputString(Mod_Enum_APC1700.Config_Output.开关量输出口3设置, 3)
            LblC_84.Text = GetOutputString(Mod_Enum_APC1700.Config_Output.开关量输出口4设置, 4)
            ' As with the inputs, the position of each lamp in Panel_Output.Controls picks its
            ' JianKong37 member, so that order must follow the output numbers.
            For i As Byte = 0 To CByte(Panel_Output.Controls.Count - 1)
                Call LedDisplayN1(CType(Panel_Output.Controls.Item(i), PictureBox), Define_APC1700.BitData(37), CUShort(CInt([Enum].Parse(GetType(Mod_Enum_APC1700.JianKong37), "可编程输出口" & (i + 1) & "状态"))))
            Next
            ' The start lamp reads bit 1 of the same BitData(37) word as the output lamps.
            Call LedDisplayN1(Pic_Start, Define_APC1700.BitData(37), 1)
            ' The remote buttons of each output are shown or hidden on every tick, following that
            ' output's function setting.
            Call RemoteOutput(Mod_Enum_APC1700.Config_Output.开关量输出口1设置, Btn_11, Btn_12)
            Call RemoteOutput(Mod_Enum_APC1700.Config_Output.开关量输出口2设置, Btn_21, Btn_22)
            Call RemoteOutput(Mod_Enum_APC1700.Config_Output.开关量输出口3设置, Btn_31, Btn_32)
            Call RemoteOutput(Mod_Enum_APC1700.Config_Output.开关量输出口4设置, Btn_41, Btn_42)

            ' Each of these three lamps follows one status bit: BitData(43) bit 4, BitData(0) bit
            ' 11 and BitData(0) bit 9.
            If Common_APC1700.BitDataN(Define_APC1700.BitData(43), 4) Then       '自动停机状态==1
                PictureBox6.Image = My.Resources.Led_Q_red
            Else
                PictureBox6.Image = My.Resources.Led_Q_gray
            End If
            If Common_APC1700.BitDataN(Define_APC1700.BitData(0), 11) Then '手动暖机状态==1
                PictureBox8.Image = My.Resources.Led_Q_red     '指示灯亮
            Else
                PictureBox8.Image = My.Resources.Led_Q_gray     '指示灯灭
            End If
            If Common_APC1700.BitDataN(Define_APC1700.BitData(0), 9) Then '自动暖机状态==1
                PictureBox4.Image = My.Resources.Led_Q_red     '指示灯亮
            Else
                PictureBox4.Image = My.Resources.Led_Q_gray     '指示灯灭
            End If

            ' While BitData(43) bit 8 is set, the fixed idle text replaces the state table, and
            ' the countdown row is hidden, whatever register 44 holds.
            If Common_APC1700.BitDataN(Define_APC1700.BitData(43), 8) Then
                If Common.Language = Common._Language.SimplifiedChinese Then   '判断当前语言为中文
                    LblV_111.Text = "怠速运行"
                ElseIf Common.Language = Common._Language.TraditionalChinese Then   '判断当前语言为中文
                    LblV_111.Text = "怠速運行"
                Else
                    LblV_111.Text = "Idle Runing"
                End If
                LblC_112.Visible = False
                LblV_112.Visible = False
            Else
                ' State 0 hides the countdown row; the state text itself is looked up the same way
                ' in both branches.
                If Define_APC1700.RealTimeData(44) = 0 Then
                    If Common.Language = Common._Language.SimplifiedChinese Then   '判断当前语言为中文
                        ' Register 44 indexes the state table of the current language, so it must
                        ' stay within the bounds of that table.
                        LblV_111.Text = ParaSet_APC1700.GensState_C(Define_APC1700.RealTimeData(44))
                    ElseIf Common.Language = Common._Language.TraditionalChinese Then   '判断当前语言为中文
                        LblV_111.Text = ParaSet_APC1700.GensState_TW(Define_APC1700.RealTimeData(44))
                    Else
                        LblV_111.Text = ParaSet_APC1700.GensState_E(Define_APC1700.RealTimeData(44))
                    End If
                    LblC_112.Visible = False
                    LblV_112.Visible = False
                Else
                    If Common.Language = Common._Language.SimplifiedChinese Then   '判断当前语言为中文
                        LblV_111.Text = ParaSet_APC1700.GensState_C(Define_APC1700.RealTimeData(44))
                    ElseIf Common.Language = Common._Language.TraditionalChinese Then   '判断当前语言为中文
                        LblV_111.Text = ParaSet_APC1700.GensState_TW(Define_APC1700.RealTimeData(44))
                    Else
                        LblV_111.Text = ParaSet_APC1700.GensState_E(Define_APC1700.RealTimeData(44))
                    End If
                    ' States 0, 8, 9 and 14 never show the countdown. Any other state shows it
                    ' only while register 45 is non-zero, though its text is updated either way.
                    Select Case Define_APC1700.RealTimeData(44)
                        Case 0, 8, 9, 14
                            LblC_112.Visible = False
                            LblV_112.Visible = False
                        Case Else
                            If Define_APC1700.RealTimeData(45) = 0 Then
                                LblC_112.Visible = False
                                LblV_112.Visible = False

                            Else
                                LblC_112.Visible = True
                                LblV_112.Visible = True
                            End If
                            LblV_112.Text = CStr(CType(Define_APC1700.RealTimeData(45), UInt32)) & " s"
                    End Select
                End If
            End If
            Dim StartTime As String = ""
            ' Register 47 holds tenths and is rounded to a whole number: 125 gives 12.5, which
            ' shows as "13". Zero or less leaves the field empty.
            If Define_APC1700.RealTimeData(47) > 0 Then StartTime = Format(Val(Define_APC1700.RealTimeData(47)) / 10, "0")
            If Common.Language = Common._Language.SimplifiedChinese Then '判断当前语言为中文
                ' Register 46 indexes the remote-start table of the current language, and the
                ' start time follows it after two spaces.
                LblV_113.Text = ParaSet_APC1700.RemoteStartState_C(Define_APC1700.RealTimeData(46)) & "  " & StartTime
            ElseIf Common.Language = Common._Language.TraditionalChinese Then '判断当前语言为中文
                LblV_113.Text = ParaSet_APC1700.RemoteStartState_TW(Define_APC1700.RealTimeData(46)) & "  " & StartTime
            Else
                LblV_113.Text = ParaSet_APC1700.RemoteStartState_E(Define_APC1700.RealTimeData(46)) & "  " & StartTime
            End If

            ' Three registers give hours, minutes and seconds; only the minutes and seconds are
            ' padded, so 1234, 5 and 9 show "1234:05:09".
            LblV_51.Text = Format(Define_APC1700.RealTimeData(78), "######0:") &
            Format(Define_APC1700.RealTimeData(79), "00:") & _
            Format(Define_APC1700.RealTimeData(80), "00")
            LblV_52.Text = Format(Define_APC1700.RealTimeData(51), "######0:") & _
            Format(Define_APC1700.RealTimeData(52), "00:") & _
            Format(Define_APC1700.RealTimeData(53), "00")
            ' Registers 54, 81 to 82 and 83 to 84 are shown as plain whole numbers with no
            ' scaling.
            LblV_53.Text = CStr(CType(Define_APC1700.RealTimeData(54), UInt32))

            ' Registers 82 and 81, in that order, go to SharedFun.CU16toUInt32, and its UInt32
            ' result is shown as a whole number.
            LblV_54.Text = CStr(SharedFun.CU16toUInt32(Define_APC1700.RealTimeData(82), Define_APC1700.RealTimeData(81)))

            LblV_55.Text = CStr(SharedFun.CU16toUInt32(Define_APC1700.RealTimeData(84), Define_APC1700.RealTimeData(83)))


            '下面几个显示修改为时分秒 20201022 
            If Define_APC1700.BigConfig_2300.ConfigList(0).ModValue = 0 Then
                LblV_1201.Text = "-" & " - " & "-"
            Else
                LblV_1201.Text = Format(Define_APC1700.RealTimeData(110), "######0:") &
                Format(Define_APC1700.RealTimeData(111), "00:") & _
                Format(Define_APC1700.RealTimeData(112), "00")

            End If
            If Define_APC1700.BigConfig_2300.ConfigList(20).ModValue = 0 Then
                LblV_1202.Text = "-" & " - " & "-"
            Else
                LblV_1202.Text = Format(Define_APC1700.RealTimeData(113), "######0:") &
                Format(Define_APC1700.RealTimeData(114), "00:") & _
                Format(Define_APC1700.RealTimeData(115), "00")
            End If
            If Define_APC1700.BigConfig_2300.ConfigList(40).ModValue = 0 Then
                LblV_1203.Text = "-" & " - " & "-"
            Else
                LblV_1203.Text = Format(Define_APC1700.RealTimeData(116), "######0:") &
                Format(Define_APC1700.RealTimeData(117), "00:") & _
                Format(Define_APC1700.RealTimeData(118), "00")
            End If

            If Define_APC1700.BigConfig_2300.ConfigList(60).ModValue = 0 Then
                LblV_1204.Text = "-" & " - " & "-"
            Else
                LblV_1204.Text = Format(Define_APC1700.RealTimeData(119), "######0:") &
                Format(Define_APC1700.RealTimeData(120), "00:") & _
                Format(Define_APC1700.RealTimeData(121), "00")
            End If
            If Define_APC1700.BigConfig_2300.ConfigList(80).ModValue = 0 Then
                LblV_1205.Text = "-" & " - " & "-"
            Else
                LblV_1205.Text = Format(Define_APC1700.RealTimeData(122), "######0:") &
                Format(Define_APC1700.RealTimeData(123), "00:") & _
                Format(Define_APC1700.RealTimeData(124), "00")
            End If
            If Define_APC1700.BigConfig_2300.ConfigList(100).ModValue = 0 Then
                LblV_1206.Text = "-" & " - " & "-"
            Else
                LblV_1206.Text = Format(Define_APC1700.RealTimeData(125), "######0:") &
                Format(Define_APC1700.RealTimeData(126), "00:") & _
                Format(Define_APC1700.RealTimeData(127), "00")
            End If
            If Define_APC1700.BigConfig_2300.ConfigList(120).ModValue = 0 Then
                LblV_1207.Text = "-" & " - " & "-"
            Else
                LblV_1207.Text = Format(Define_APC1700.RealTimeData(128), "######0:") &
                Format(Define_APC1700.RealTimeData(129), "00:") & _
                Format(Define_APC1700.RealTimeData(130), "00")
            End If
            If Define_APC1700.BigConfig_2300.ConfigList(140).ModValue = 0 Then
                LblV_1208.Text = "-" & " - " & "-"
            Else
                LblV_1208.Text = Format(Define_APC1700.RealTimeData(131), "######0:") &
                Format(Define_APC1700.RealTimeData(132), "00:") & _
                Format(Define_APC1700.RealTimeData(133), "00")
            End If
            If Define_APC1700.BigConfig_2300.ConfigList(160).ModValue = 0 Then
                LblV_1209.Text = "-" & " - " & "-"
            Else
                LblV_1209.Text = Format(Define_APC1700.RealTimeData(134), "######0:") &
                Format(Define_APC1700.RealTimeData(135), "00:") & _
                Format(Define_APC1700.RealTimeData(136), "00")
            End If
            If Define_APC1700.BigConfig_2300.ConfigList(180).ModValue = 0 Then
                LblV_1210.Text = "-" & " - " & "-"
            Else
                LblV_1210.Text = Format(Define_APC1700.RealTimeData(137), "######0:") &
                Format(Define_APC1700.RealTimeData(138), "00:") & _
                Format(Define_APC1700.RealTimeData(139), "00")
            End If
            '这是维护时间自定义字符串
            If Trim(Define_APC1700.Monitor_string.维护5标签) = "" Or Define_APC1700.BigConfig_2300.ConfigList(80).ModValue = 0 Then
                LblC_1205.Text = WHStr(4)
            Else
                LblC_1205.Text = Define_APC1700.Monitor_string.维护5标签
            End If
            If Trim(Define_APC1700.Monitor_string.维护6标签) = "" Or Define_APC1700.BigConfig_2300.ConfigList(100).ModValue = 0 Then
                LblC_1206.Text = WHStr(5)
            Else
                LblC_1206.Text = Define_APC1700.Monitor_string.维护6标签
            End If
            If Trim(Define_APC1700.Monitor_string.维护7标签) = "" Or Define_APC1700.BigConfig_2300.ConfigList(120).ModValue = 0 Then
                LblC_1207.Text = WHStr(6)
            Else
                LblC_1207.Text = Define_APC1700.Monitor_string.维护7标签
            End If
            If Trim(Define_APC1700.Monitor_string.维护8标签) = "" Or Define_APC1700.BigConfig_2300.ConfigList(140).ModValue = 0 Then
                LblC_1208.Text = WHStr(7)
            Else
                LblC_1208.Text = Define_APC1700.Monitor_string.维护8标签
            End If
            If Trim(Define_APC1700.Monitor_string.维护9标签) = "" Or Define_APC1700.BigConfig_2300.ConfigList(160).ModValue = 0 Then
                LblC_1209.Text = WHStr(8)
            Else
                LblC_1209.Text = Define_APC1700.Monitor_string.维护9标签
            End If
            If Trim(Define_APC1700.Monitor_string.维护10标签) = "" Or Define_APC1700.BigConfig_2300.ConfigList(180).ModValue = 0 Then
                LblC_1210.Text = WHStr(9)
            Else
                LblC_1210.Text = Define_APC1700.Monitor_string.维护10标签
            End If
            ' Each date field keeps its last two digits through Mod 100, so a year register of
            ' 2025 and of 25 both show "2025". The fourth register is printed in parentheses.
            LblV_101.Text = "20" & Format(Define_APC1700.RealTimeData(71) Mod 100, "00") _
            & "-" & Format(Define_APC1700.RealTimeData(72) Mod 100, "00") _
             & "-" & Format(Define_APC1700.RealTimeData(73) Mod 100, "00") & _
               "(" & CStr(CType(Define_APC1700.RealTimeData(74), UInt32)) & ")"

            ' Hours, minutes and seconds are each cut to two digits the same way.
            LblV_102.Text = Format(Define_APC1700.RealTimeData(75) Mod 100, "00") & ":" & _
            Format(Define_APC1700.RealTimeData(76) Mod 100, "00") & ":" & _
             Format(Define_APC1700.RealTimeData(77) Mod 100, "00")

            ' Alarms1 and Warn1 have 96 slots (indices 0–95), one per status bit; the others have
            ' 21 slots (indices 0–20).
            Dim Alarms1() As String = New String(95) {}
            Dim Alarms2() As String = New String(20) {}
            Dim Alarms3() As String = New String(20) {}
            Dim Warn1() As String = New String(95) {}
            Dim Warn2() As String = New String(20) {}
            ' Called before the language tables are copied, so this tick's alarm text comes from
            ' the tables as they stand after the call.
            Call InitUserCustomStringInArray() '20200120 20200205
            Dim AlarmString(95) As String
            ' Copies the 96 shutdown texts of the current language into AlarmString, one for each
            ' status bit.
            Select Case Common.Language
                Case Common._Language.SimplifiedChinese '中文
                    For j As UInt16 = 0 To UBound(AlarmString, 1)
                        AlarmString(j) = ParaSet_APC1700.ShutDown_C_real(j)
                    Next
                Case Common._Language.TraditionalChinese
                    For j As UInt16 = 0 To UBound(AlarmString, 1)
                        AlarmString(j) = ParaSet_APC1700.ShutDown_TW_real(j)
                    Next
                Case Else
                    For j As UInt16 = 0 To UBound(AlarmString, 1)
                        AlarmString(j) = ParaSet_APC1700.ShutDown_E_real(j)
                    Next
            End Select


            '报警
            For p As UInt16 = 0 To 5
                For q As UInt16 = 0 To 15
                    If Common_APC1700.BitDataN(Define_APC1700.BitData(1 + p), q) Then
                        Alarms1(AlarmCount) = AlarmString(p * 16 + q)
                        AlarmCount += 1
                    End If
                Next
            Next
            ' While any shutdown bit is set, the caption swaps between red-on-white and
            ' white-on-red on each tick, so it flashes at the timer's rate.
            If AlarmCount > 0 Then
                ListBox1.Visible = True
                Lbl_Alarm1.Visible = True
                Lbl_Alarm1.Text = AlarmLbl(0) & "(" & AlarmCount & ")"
                If Lbl_Alarm1.BackColor = Color.Red Then
                    Lbl_Alarm1.BackColor = Color.White
                    Lbl_Alarm1.ForeColor = Color.Red
                Else
                    Lbl_Alarm1.BackColor = Color.Red
                    Lbl_Alarm1.ForeColor = Color.White
                End If
                ' The list is rebuilt only when a slot differs from the last tick's set. An
                ' unchanged alarm set leaves the ListBox alone.
                For j As UInt16 = 0 To UBound(Alarms1)
                    ' The first slot that differs from the last list shown clears the ListBox,
                    ' keeps this tick's array and adds AlarmCount entries. While Alarms1Str is
                    ' still the 21-slot array from its declaration, any j past 20 also forces this
                    ' rebuild.
                    If j > UBound(Alarms1Str) OrElse Alarms1Str(j) <> Alarms1(j) Then
                        ListBox1.Items.Clear()
                        Alarms1Str = Alarms1
                        For k As UInt16 = 1 To AlarmCount
                            ListBox1.Items.Add(Alarms1(k - 1))
                        Next
                        Exit For
                    End If
                Next
            Else
                ' With no shutdown bit set, the list is only hidden; its items and Alarms1Str stay
                ' as they were until the next rebuild.
                ListBox1.Visible = False
                Lbl_Alarm1.Visible = False
            End If
            ' AlarmString is made empty again and filled with the warning texts of the current
            ' language before the warning bits are read.
            ReDim AlarmString(95)
            Select Case Common.Language
                Case Common._Language.SimplifiedChinese '中文
                    For j As UInt16 = 0 To UBound(AlarmString, 1)
                        AlarmString(j) = ParaSet_APC1700.Warn_C_real(j)
                    Next
                Case Common._Language.TraditionalChinese '中文
                    For j As UInt16 = 0 To UBound(AlarmString, 1)
                        AlarmString(j) = ParaSet_APC1700.Warn_TW_real(j)
                    Next
                Case Else
                    For j As UInt16 = 0 To UBound(AlarmString, 1)
                        AlarmString(j) = ParaSet_APC1700.Warn_E_real(j)
                    Next
            End Select


            ' Warning bits in BitData(20) to BitData(24) map to texts 0 to 79 by the same p × 16 +
            ' q rule: bit 3 of BitData(21) is text 19.
            For p As UInt16 = 0 To 4
                For q As UInt16 = 0 To 15
                    If Common_APC1700.BitDataN(Define_APC1700.BitData(20 + p), q) Then
                        Warn1(WarnCount) = AlarmString(p * 16 + q)
                        WarnCount += 1

                    End If
                Next
            Next

            ' Only bits 0 to 10 of BitData(25) are read, and they map to texts 80 to 90.
            For q As UInt16 = 0 To 10 '这里报警数是从MODBUS寄存器读到int，实际应该是每个bit是1,
                If Common_APC1700.BitDataN(Define_APC1700.BitData(25), q) Then
                    Warn1(WarnCount) = AlarmString(5 * 16 + q)
                    WarnCount += 1
                End If
            Next
            ' The warning caption flashes by swapping between a yellow and a white background; its
            ' text colour is not changed.
            If WarnCount > 0 Then
                ListBox4.Visible = True
                Lbl_Alarm4.Visible = True
                Lbl_Alarm4.Text = AlarmLbl(3) & "(" & WarnCount & ")"
                If Lbl_Alarm4.BackColor = Color.Yellow Then
                    Lbl_Alarm4.BackColor = Color.White
                Else
                    Lbl_Alarm4.BackColor = Color.Yellow
                End If
                ' Same change test as the alarm list.
                For j As UInt16 = 0 To UBound(Warn1)
                    If j > UBound(Alarms4Str) OrElse Alarms4Str(j) <> Warn1(j) Then
                        ListBox4.Items.Clear()
                        Alarms4Str = Warn1

                        For k As UInt16 = 1 To WarnCount
                            ListBox4.Items.Add(Warn1(k - 1))
                        Next
                        Exit For
                    End If
                Next
            Else
                ListBox4.Visible = False
                Lbl_Alarm4.Visible = False
            End If

        Catch ex As Exception
            Exit Sub
        Finally
            Timer1.Enabled = True
        End Try
    End Sub

#End Region

#Region "界面初始化"
    ''' <summary>Tank capacity (Config_1300 place 334), for the fuel level in litres.</summary>
    Private Capacity As UShort
    ''' <summary>
    ''' Captions as the designer sets them, caught at Load: the text a sensor, input, output or
    ''' maintenance row falls back to when the controller gives it none, and the alarm captions.
    ''' </summary>
    Private ConfigSensorStr(4) As String
    ''' <summary>
    ''' Designer captions of the five inputs and four outputs; InitView puts them back while the
    ''' link is down.
    ''' </summary>
    Private InputStr(4) As String
    Private OutputStr(3) As String
    ''' <summary>
    ''' Designer captions of the ten maintenance rows, used when a slot is off or has no controller
    ''' label.
    ''' </summary>
    Private WHStr(9) As String
    ''' <summary>
    ''' Only slots 0, 3 and 4 are filled at Load, and the tick uses slots 0 and 3 as the base text
    ''' of the alarm captions.
    ''' </summary>
    Private AlarmLbl(4) As String
    ''' <summary>The shutdown and warning lists last shown; a tick rebuilds a list only when it differs.</summary>
    Private Alarms1Str(20) As String
    Private Alarms4Str(20) As String

    ''' <summary>
    ''' The captions must be saved before the first tick changes any of them, which is why the timer
    ''' is turned on only at the end.
    ''' </summary>
    Private Sub Frm_Monitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order of each array sets the order of its saved captions: index 0 is sensor 1, input
        ' 1, output 1 and maintenance slot 1.
        Dim Sensors() As Label = {LblC_60, LblC_61, LblC_62, LblC_63, LblC_64}
        Dim Inputs() As Label = {LblC_41, LblC_42, LblC_43, LblC_44, LblC_45}
        Dim Outputs() As Label = {LblC_81, LblC_82, LblC_83, LblC_84}
        Dim Maintains() As Label = {LblC_1201, LblC_1202, LblC_1203, LblC_1204, LblC_1205, LblC_1206, LblC_1207, LblC_1208, LblC_1209, LblC_1210}
        For i As Integer = 0 To 4
            ConfigSensorStr(i) = Sensors(i).Text
            InputStr(i) = Inputs(i).Text
        Next
        For i As Integer = 0 To 3
            OutputStr(i) = Outputs(i).Text
        Next
        For i As Integer = 0 To 9
            WHStr(i) = Maintains(i).Text
        Next
        AlarmLbl(0) = Lbl_Alarm1.Text
        AlarmLbl(3) = Lbl_Alarm4.Text
        AlarmLbl(4) = Lbl_Alarm5.Text
        ' From this point Timer1_Tick keeps itself running by turning the timer back on in its
        ' Finally block.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts every value back to its placeholder while the link is down: "- - -" for each value
    ''' label, XX for date and time, open contacts and dark lamps, the captions caught at Load, and
    ''' the alarm lists hidden.
    ''' </summary>
    Private Sub InitView()
        ' Resets every value label first; the lines after it then overwrite the date and time
        ' labels with their own placeholders.
        ClearValues(Me)
        LblV_101.Text = "XX-XX-XX"
        LblV_102.Text = "XX:XX:XX"
        ' Every control in these panels is cast to PictureBox, so the panels must hold only
        ' picture boxes.
        For Each PicBox As PictureBox In Panel_Input.Controls
            PicBox.Image = My.Resources.开关_断
        Next
        Pic_Stop.Image = My.Resources.急停_断
        For Each PicBox As PictureBox In Panel_Output.Controls
            PicBox.Image = My.Resources.Green_Ulight
        Next
        Pic_Start.Image = My.Resources.Green_Ulight
        LblC_41.Text = InputStr(0)
        LblC_42.Text = InputStr(1)
        LblC_43.Text = InputStr(2)
        LblC_44.Text = InputStr(3)
        LblC_45.Text = InputStr(4)
        LblC_81.Text = OutputStr(0)
        LblC_82.Text = OutputStr(1)
        LblC_83.Text = OutputStr(2)
        LblC_84.Text = OutputStr(3)
        ListBox1.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        Lbl_Alarm1.Visible = False
        Lbl_Alarm4.Visible = False
        Lbl_Alarm5.Visible = False
    End Sub

    ''' <summary>
    ''' Walks the whole control tree recursively, so value labels inside nested panels are reset
    ''' too; captions (LblC) are left alone.
    ''' </summary>
    Private Sub ClearValues(ByVal Parent As Control)
        For Each c As Control In Parent.Controls
            If TypeOf c Is Label AndAlso c.Name.StartsWith("LblV") Then c.Text = "- - -"
            ClearValues(c)
        Next
    End Sub

    ''' <summary>
    ''' Input text for the function set at place Index of Config_1700: the table text without its
    ''' "NN:" number, after the input number. Function 0 is user configured and shows the
    ''' controller's label when it has one.
    ''' </summary>
    Private Function GetInputString(ByVal Index As Mod_Enum_APC1700.Config_Input, ByVal MonitorStr As String, ByVal ID As Byte) As String
        ' GetLanString chooses among the three input tables by the function code stored at place
        ' Index of Config_1700.
        Dim tempstr As String = Common_APC1700.GetLanString(Define_APC1700.BigConfig_1700.ConfigList(Index).ModValue, ParaSet_APC1700.Input_C, ParaSet_APC1700.Input_TW, ParaSet_APC1700.Input_E)
        ' Drops the first three characters of the table text and puts the input number and two
        ' spaces in front: "12:ABC" for input 2 becomes "2  ABC". Text shorter than three
        ' characters makes Mid throw.
        tempstr = ID & "  " & Strings.Mid(tempstr, 4, tempstr.Length - 3)
        ' Only function 0 uses the controller's label, and only when it is not blank; otherwise
        ' the table text is shown.
        If Define_APC1700.BigConfig_1700.ConfigList(Index).ModValue = 0 Then
            Return IIf(Trim(MonitorStr) = "", tempstr, ID & "  " & MonitorStr)
        Else
            Return tempstr
        End If
    End Function

    ''' <summary>Output text for the function set at place Index of Config_1900, without its "NNN " number.</summary>
    Private Function GetOutputString(ByVal Index As Mod_Enum_APC1700.Config_Output, ByVal ID As Byte) As String
        ' The function code at place Index of Config_1900 chooses the entry in the output tables
        ' of the current language.
        Dim tempstr As String = Common_APC1700.GetLanString(Define_APC1700.BigConfig_1900.ConfigList(Index).ModValue, ParaSet_APC1700.Output_C, ParaSet_APC1700.Output_TW, ParaSet_APC1700.Output_E)
        ' Four characters are dropped here, not three as for inputs: "024 XYZ" for output 4
        ' becomes "4  XYZ".
        Return ID & "  " & Strings.Mid(tempstr, 5, tempstr.Length - 4)
    End Function

    ''' <summary>Shows an output's close and open buttons only while it is set to 024 remote control.</summary>
    Private Sub RemoteOutput(ByVal Index As Mod_Enum_APC1700.Config_Output, ByVal btn1 As Button, ByVal btn2 As Button)
        ' Function code 24 alone makes the pair visible; any other function hides both buttons.
        Dim Remote As Boolean = (Define_APC1700.BigConfig_1900.ConfigList(Index).ModValue = 24)
        btn1.Visible = Remote : btn2.Visible = Remote
    End Sub

    ''' <summary>
    ''' The remote buttons of outputs 1 to 4 send codes 21 to 24; the second button of a pair clears
    ''' RemoteContorlFlag, so the two differ only by that flag.
    ''' </summary>
    Private Sub Btn_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_11.Click, Btn_12.Click, Btn_21.Click, Btn_22.Click, Btn_31.Click, Btn_32.Click, Btn_41.Click, Btn_42.Click
        ' n is the position of the clicked button in the pair order: 0 for Btn_11 through 7 for
        ' Btn_42.
        Dim n As Integer = Array.IndexOf({Btn_11, Btn_12, Btn_21, Btn_22, Btn_31, Btn_32, Btn_41, Btn_42}, sender)
        ' Even positions, the first button of a pair, set the flag to 1; odd positions set it to
        ' 0.
        Define_APC1700.RemoteContorlFlag = IIf(n Mod 2 = 0, 1, 0)
        ' WorkNum becomes 3 unless it already holds 4, which is left as it is.
        If Not Define_APC1700.WorkNum = 4 Then Define_APC1700.WorkNum = 3
        ' Integer division pairs the buttons: Btn_31 (n = 4) sends 23 with the flag at 1, and
        ' Btn_32 (n = 5) sends 23 with the flag at 0.
        Common.ComCmd.RemoteControl = 21 + n \ 2
    End Sub

    ''' <summary>
    ''' Shows a flexible sensor's reading by its type (Config_1300 place SensorType: 1 temperature,
    ''' 2 pressure, 3 level, where display unit 0 is percent and any other litres). With the sensor
    ''' or its curve off both labels are disabled and the value shows "- - -". 32767 and 32766 are
    ''' markers, shown as "++++" and "####". DoublePoint shows the reading in hundredths.
    ''' </summary>
    Private Sub ReadConfigSensor(ByVal SensorType As Mod_Enum_APC1700.Config_Sensor, ByVal CurveType As Mod_Enum_APC1700.Config_Sensor,
                                 ByVal Unit As Mod_Enum_APC1700.Config_Sensor, ByVal SensorValue As Mod_Enum_APC1700.JianKong,
                                 ByVal LblC As Label, ByVal LblV As Label, ByVal DoublePoint As Boolean)
        ' Either config value being 0 turns the row off; Or evaluates both sides, so both places
        ' must exist in ConfigList.
        If (Define_APC1700.BigConfig_1300.ConfigList(CurveType).ModValue = 0) Or (Define_APC1700.BigConfig_1300.ConfigList(SensorType).ModValue = 0) Then
            LblC.Enabled = False : LblV.Enabled = False : LblV.Text = "- - -"
            Exit Sub
        End If
        LblC.Enabled = True : LblV.Enabled = True
        Dim Raw As UShort = Define_APC1700.RealTimeData(SensorValue)
        ' The reading is taken through Cint16 before any unit conversion, so it can be negative,
        ' and DoublePoint then divides it by 100.
        Dim v As Double = Common_APC1700.Cint16(Raw)
        If DoublePoint Then v /= 100
        Dim Units() As String
        ' The type value picks the list of units to show; each unit in the list adds one
        ' comma-separated field to the label.
        Select Case Define_APC1700.BigConfig_1300.ConfigList(SensorType).ModValue
            Case 1
                Units = {"°C", "°F"}
            Case 2
                Units = {"kPa", "Bar", "Psi"}
            Case 3
                ' For a level sensor, one unit is shown: display unit 0 means percent, any other
                ' value litres, with no conversion between them.
                Units = {IIf(Define_APC1700.BigConfig_1300.ConfigList(Unit).ModValue = 0, "%", "L")}
            Case Else
                Units = {""}
        End Select
        Dim Shown As String = ""
        For Each u As String In Units
            ' A marker value replaces every field of the row, so a pressure sensor reading 32767
            ' shows "++++kPa,++++Bar,++++Psi".
            If Raw = 32767 Then
                Shown &= "++++" & u & ","
            ElseIf Raw = 32766 Then
                Shown &= "####" & u & ","
            ElseIf u = "°F" Then
                ' 25 °C gives 32 + 25 × 1.8 = 77, shown as "77°F"; with "###", a result that
                ' rounds to zero prints no digits.
                Shown &= Format(32 + v * 1.8, "###") & u & ","
            ElseIf u = "Bar" Then
                ' As with the fixed pressure rows, bar is the reading / 100 and psi is the reading
                ' × 0.145.
                Shown &= Format(v / 100, "0.00") & u & ","
            ElseIf u = "Psi" Then
                Shown &= Format(v * 0.145, "0.00") & u & ","
            Else
                ' Celsius, kPa, percent, litres and unknown types show the value in its default
                ' text form, without fixed decimals.
                Shown &= v & u & ","
            End If
        Next
        ' Fields are joined by commas and the last comma is cut, so a temperature shows
        ' "25°C,77°F".
        LblV.Text = Shown.TrimEnd(","c)
    End Sub
#End Region

End Class
