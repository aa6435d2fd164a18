' Refreshes the live status screen of the controller on every tick of Timer1, reading the shared
' RealTimeData word array, the BitData status words and the configuration tables that other code
' fills. When the link or data flags report an error, the view is reset and the extra panels are
' hidden. Otherwise each section is redrawn in turn: measured values, sensors, pressures and
' temperatures, working state, remote start, digital inputs and outputs, counters, maintenance
' timers, clock, and the five alarm lists. Other parts of the form supply the helpers and the
' stored Alarms1Str to Alarms5Str arrays that this handler reads and replaces.
Imports System.IO.Ports
Imports APC.Common
Imports APC.PublicFunction
Imports APC715N.Common_APC715N

Partial Public Class Frm_GensState
    Inherits Form


    ''' <summary>
    ''' Runs on the UI thread for each timer interval. The whole refresh is wrapped in one Try, so
    ''' any exception part way through leaves the controls drawn so far as they are and skips the
    ''' rest until the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The timer is stopped first so ticks cannot pile up behind a slow refresh. The Finally
        ' block turns it back on however this method exits.
        Timer1.Enabled = False
        ' Set on every tick before the error check, so it is raised even when the link is down.
        ComCmd.RModeConfig = True
        Try
            ' Either error flag is enough to take this branch; the screen is then reset rather
            ' than filled with stale numbers.
            If ComData_Err Or Com_Err Then
                '初始化

                InitView()
                ' Besides the reset done by InitView, the optional group and the five labels gated
                ' by the firmware version are hidden here, so they do not stay visible from an
                ' earlier good tick.
                GroupBox3.Enabled = False
                Label27.Visible = False
                Label28.Visible = False
                Label30.Visible = False
                Label29.Visible = False
                Label31.Visible = False
            Else
                ' These five labels exist only for controller software version 15 and above. Older
                ' versions hide them on every tick through the Else branch below.
                If RealTimeData(JianKong.控制器软件版本) >= 15 Then
                    ' Label27 follows bit 7 of status word 0, the same bit that forces the relay
                    ' LEDs on further down.
                    Label27.Visible = BitDataN(BitData(0), 7)
                    Label28.Visible = True
                    Label30.Visible = True
                    Label29.Visible = True
                    Label31.Visible = True
                    ' The raw word uses 32767 and 32766 as markers rather than readings, shown as
                    ' "++++" and "####". The same two markers are tested before almost every value
                    ' on this screen.
                    If RealTimeData(207) = 32767 Then
                        Label30.Text = "++++ A "
                    ElseIf RealTimeData(207) = 32766 Then
                        Label30.Text = "#### A "
                    Else
                        ' The reading is stored in hundredths of an ampere, so a raw 1234 is shown
                        ' as "12.34 A".
                        Label30.Text = Format(RealTimeData(207) / 100, "###0.00") & " A"
                    End If
                    If RealTimeData(208) = 32767 Then
                        Label31.Text = "++++ A"
                    ElseIf RealTimeData(208) = 32766 Then
                        Label31.Text = "#### A"
                    Else
                        Label31.Text = Format(RealTimeData(208) / 100, "###0.00") & " A"
                    End If

                Else
                    Label27.Visible = False
                    Label28.Visible = False
                    Label30.Visible = False
                    Label29.Visible = False
                    Label31.Visible = False
                End If
                '基本状态监控 V列            
                If RealTimeData(94) = 32767 Then
                    ' Speed is shown as the raw word with no scaling, for example 1500 becomes
                    ' "1500 r/min ".
                    LblV_11.Text = "++++ r/min "
                ElseIf RealTimeData(94) = 32766 Then
                    LblV_11.Text = "#### r/min "
                Else
                    LblV_11.Text = RealTimeData(94) & " r/min "
                End If
                If RealTimeData(96) = 32767 Then
                    LblV_12.Text = "++++ V"
                ElseIf RealTimeData(96) = 32766 Then
                    LblV_12.Text = "#### V"
                Else
                    ' Voltages are stored in tenths of a volt: a raw 2305 becomes "230.5 V ".
                    LblV_12.Text = Format(RealTimeData(96) / 10, "###0.0") & " V "
                End If
                If RealTimeData(95) = 32767 Then
                    LblV_13.Text = "++++ V"
                ElseIf RealTimeData(95) = 32766 Then
                    LblV_13.Text = "#### V"
                Else
                    LblV_13.Text = Format(RealTimeData(95) / 10, "###0.0") & " V"
                End If
                If RealTimeData(98) = 32767 Then
                    LblV_14.Text = "++++ V"
                ElseIf RealTimeData(98) = 32766 Then
                    LblV_14.Text = "#### V"
                Else
                    LblV_14.Text = Format(RealTimeData(98) / 10, "###0.0") & " V"
                End If
                If RealTimeData(100) = 32767 Then
                    LblV_15.Text = "++++ %"
                ElseIf RealTimeData(100) = 32766 Then
                    LblV_15.Text = "#### %"
                Else
                    ' This value goes through Cint16 before the divide by ten, unlike the voltages
                    ' above, so a raw 875 is shown as "87.5 %".
                    LblV_15.Text = Format(Cint16(RealTimeData(100)) / 10, "###0.0") & " %"
                End If
                '传感器设置
                Call Get_Monitor_string()
                ' The monitor strings were fetched just above, so a caption typed by the user wins
                ' over the built-in ConfigSensorStr entry; a blank or space-only string falls back
                ' to the default.
                If Trim(Monitor_string.传感器1字符串) = "" Then
                    LblC_S1.Text = ConfigSensorStr(0)
                Else
                    LblC_S1.Text = Monitor_string.传感器1字符串
                End If
                ' Each sensor passes the same pattern of arguments shifted by 50 per sensor:
                ' sensor k uses 50(k-1), 50(k-1)+1, its own value index and 43+50(k-1), together
                ' with its caption and value labels.
                Call ReadConfigSensor(0, 1, JianKong.传感器1数值, LblC_S1, LblV_S1, 43)
                If Trim(Monitor_string.传感器2字符串) = "" Then
                    LblC_S2.Text = ConfigSensorStr(1)
                Else
                    LblC_S2.Text = Monitor_string.传感器2字符串
                End If
                ' Sensor 2 follows the pattern from sensor 1 with every offset moved by 50;
                ' sensors 3 to 10 continue the same step.
                Call ReadConfigSensor(50, 51, JianKong.传感器2数值, LblC_S2, LblV_S2, 93)
                If Trim(Monitor_string.传感器3字符串) = "" Then
                    LblC_S3.Text = ConfigSensorStr(2)
                Else
                    LblC_S3.Text = Monitor_string.传感器3字符串
                End If
                Call ReadConfigSensor(100, 101, JianKong.传感器3数值, LblC_S3, LblV_S3, 143)
                If Trim(Monitor_string.传感器4字符串) = "" Then
                    LblC_S4.Text = ConfigSensorStr(3)
                Else
                    LblC_S4.Text = Monitor_string.传感器4字符串
                End If
                Call ReadConfigSensor(150, 151, JianKong.传感器4数值, LblC_S4, LblV_S4, 193)
                If Trim(Monitor_string.传感器5字符串) = "" Then
                    LblC_S5.Text = ConfigSensorStr(4)
                Else
                    LblC_S5.Text = Monitor_string.传感器5字符串
                End If
                Call ReadConfigSensor(200, 201, JianKong.传感器5数值, LblC_S5, LblV_S5, 243)
                If Trim(Monitor_string.传感器6字符串) = "" Then
                    LblC_S6.Text = ConfigSensorStr(5)
                Else
                    LblC_S6.Text = Monitor_string.传感器6字符串
                End If
                Call ReadConfigSensor(250, 251, JianKong.传感器6数值, LblC_S6, LblV_S6, 293)
                If Trim(Monitor_string.传感器7字符串) = "" Then
                    LblC_S7.Text = ConfigSensorStr(6)
                Else
                    LblC_S7.Text = Monitor_string.传感器7字符串
                End If
                Call ReadConfigSensor(300, 301, JianKong.传感器7数值, LblC_S7, LblV_S7, 343)
                If Trim(Monitor_string.传感器8字符串) = "" Then
                    LblC_S8.Text = ConfigSensorStr(7)
                Else
                    LblC_S8.Text = Monitor_string.传感器8字符串
                End If
                Call ReadConfigSensor(350, 351, JianKong.传感器8数值, LblC_S8, LblV_S8, 393)
                If Trim(Monitor_string.传感器9字符串) = "" Then
                    LblC_S9.Text = ConfigSensorStr(8)
                Else
                    LblC_S9.Text = Monitor_string.传感器9字符串
                End If
                Call ReadConfigSensor(400, 401, JianKong.传感器9数值, LblC_S9, LblV_S9, 443)
                If Trim(Monitor_string.传感器10字符串) = "" Then
                    LblC_S10.Text = ConfigSensorStr(9)
                Else
                    LblC_S10.Text = Monitor_string.传感器10字符串
                End If
                Call ReadConfigSensor(450, 451, JianKong.传感器10数值, LblC_S10, LblV_S10, 493)
                ' Unlike most values here, both marker values of this temperature are shown the
                ' same way, as "- - -".
                If RealTimeData(84) = 32767 Then
                    Label21.Text = "- - -"
                ElseIf RealTimeData(84) = 32766 Then
                    Label21.Text = "- - -"
                Else
                    ' Fahrenheit is derived from the Celsius reading as C times 1.8 plus 32, so 20
                    ' gives "20°C,68°F".
                    Label21.Text = CStr(Cint16(RealTimeData(84))) & "°C," & Format(Cint16(RealTimeData(84)) * 1.8 + 32, "###") & "°F"    '环温
                End If
                If RealTimeData(85) = 32767 Then
                    Label22.Text = "- - -"
                ElseIf RealTimeData(85) = 32766 Then
                    Label22.Text = "- - -"
                Else
                    ' The unit code taken from configuration entry 520 picks the format: 0 shows
                    ' kPa as read, 2 shows the raw value divided by ten as MPa next to the raw
                    ' value as Bar, and any other code shows MPa only.
                    If GetUnitType(BigConfig_1400.ConfigList(520).ModValue) = 0 Then
                        Label22.Text = CStr(Cint16(RealTimeData(85))) & "kPa" '入口压力
                    ElseIf GetUnitType(BigConfig_1400.ConfigList(520).ModValue) = 2 Then
                        ' From one raw value 85 this branch produces "8.5MPa,85Bar"; both parts
                        ' come from the same word.
                        Label22.Text = Format(Cint16(RealTimeData(85)) / 10, "0.0") & "MPa," & CStr(Cint16(RealTimeData(85))) & "Bar"
                    Else
                        Label22.Text = Format(Cint16(RealTimeData(85)) / 10, "0.0") & "MPa" '入口压力
                    End If
                End If
                ' The ventilation percentage is shown as an integer after Cint16, with "- - -" for
                ' both markers.
                If RealTimeData(86) = 32767 Then
                    Label23.Text = "- - -"
                ElseIf RealTimeData(86) = 32766 Then
                    Label23.Text = "- - -"
                Else
                    Label23.Text = CStr(Cint16(RealTimeData(86))) & "%" '内部通风
                End If
                If RealTimeData(88) = 32767 Then
                    Label24.Text = "++++"
                ElseIf RealTimeData(88) = 32766 Then
                    Label24.Text = "####"
                Else

                    ' Same three-way unit choice as above, but driven by configuration entry 540
                    ' and with "++++" and "####" for the markers.
                    If GetUnitType(BigConfig_1400.ConfigList(540).ModValue) = 0 Then
                        Label24.Text = CStr(Cint16(RealTimeData(88))) & "kPa" '入口压力
                    ElseIf GetUnitType(BigConfig_1400.ConfigList(540).ModValue) = 2 Then
                        Label24.Text = Format(Cint16(RealTimeData(88)) / 10, "0.0") & "MPa," & CStr(Cint16(RealTimeData(88))) & "Bar" '入口压力
                    Else
                        Label24.Text = Format(Cint16(RealTimeData(88)) / 10, "0.0") & "MPa" '入口压力
                    End If
                End If
                If RealTimeData(87) = 32767 Then
                    Label25.Text = "++++"
                ElseIf RealTimeData(87) = 32766 Then
                    Label25.Text = "####"
                Else

                    ' The outlet pressure uses configuration entry 533 for its unit code.
                    If GetUnitType(BigConfig_1400.ConfigList(533).ModValue) = 0 Then
                        Label25.Text = CStr(Cint16(RealTimeData(87))) & "kPa" '出口压力
                    ElseIf GetUnitType(BigConfig_1400.ConfigList(533).ModValue) = 2 Then
                        Label25.Text = Format(Cint16(RealTimeData(87)) / 10, "0.0") & "MPa," & CStr(Cint16(RealTimeData(87))) & "Bar" '出口压力
                    Else
                        Label25.Text = Format(Cint16(RealTimeData(87)) / 10, "0.0") & "MPa" '出口压力
                    End If
                End If
                If RealTimeData(89) = 32767 Then
                    Label26.Text = "++++"
                ElseIf RealTimeData(89) = 32766 Then
                    Label26.Text = "####"
                Else

                    ' The dew point only has two formats: code 0 gives kPa, any other code gives
                    ' MPa from the value divided by ten. It has no Bar form.
                    If GetUnitType(BigConfig_1400.ConfigList(541).ModValue) = 0 Then
                        Label26.Text = CStr(Cint16(RealTimeData(89))) & "kPa" '露点压力
                    Else
                        Label26.Text = Format(Cint16(RealTimeData(89)) / 10, "0.0") & "MPa" '露点压力
                    End If

                End If
                ' A zero in the first entry of configuration block 1100 turns the whole third
                ' group off; its values are then blanked instead of read.
                If BigConfig_1100.ConfigList(0).ModValue = 0 Then
                    GroupBox3.Enabled = False
                    ' Only labels whose name starts with "LblV" are blanked, so the caption labels
                    ' in the group keep their text.
                    For Each ctl As Label In Me.GroupBox3.Controls
                        If ctl.Name.StartsWith("LblV") Then
                            ctl.Text = "- - -"
                        End If
                    Next
                Else
                    ' When the group is on, its fields are filled from words 115 to 125 and 74 to
                    ' 77 of the live data.
                    GroupBox3.Enabled = True
                    If RealTimeData(117) = 32767 Then
                        LblV_31.Text = "++++kPa"
                    ElseIf RealTimeData(117) = 32766 Then
                        LblV_31.Text = "####kPa"
                    Else
                        ' This pressure is shown raw, with no Cint16 and no scaling.
                        LblV_31.Text = RealTimeData(117) & "kPa"
                    End If
                    If RealTimeData(118) = 32767 Then
                        LblV_32.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(118) = 32766 Then
                        LblV_32.Text = "####°C,####°F"
                    Else
                        ' Same Celsius to Fahrenheit conversion as the ambient temperature; the
                        ' markers are shown for both units.
                        LblV_32.Text = CStr(Cint16(RealTimeData(118))) & "°C," & Format(Cint16(RealTimeData(118)) * 1.8 + 32, "###") & "°F"
                    End If
                    If RealTimeData(119) = 32767 Then
                        LblV_33.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(119) = 32766 Then
                        LblV_33.Text = "####°C,####°F"
                    Else
                        LblV_33.Text = CStr(Cint16(RealTimeData(119))) & "°C," & Format(Cint16(RealTimeData(119)) * 1.8 + 32, "###") & "°F"
                    End If
                    If RealTimeData(120) = 32767 Then
                        LblV_34.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(120) = 32766 Then
                        LblV_34.Text = "####°C,####°F"
                    Else
                        LblV_34.Text = CStr(Cint16(RealTimeData(120))) & "°C," & Format(Cint16(RealTimeData(120)) * 1.8 + 32, "###") & "°F"
                    End If
                    If RealTimeData(122) = 32767 Then
                        LblV_35.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(122) = 32766 Then
                        LblV_35.Text = "####°C,####°F"
                    Else
                        LblV_35.Text = CStr(Cint16(RealTimeData(122))) & "°C," & Format(Cint16(RealTimeData(122)) * 1.8 + 32, "###") & "°F"
                    End If
                    If RealTimeData(121) = 32767 Then
                        LblV_36.Text = "++++kPa"
                    ElseIf RealTimeData(121) = 32766 Then
                        LblV_36.Text = "####kPa"
                    Else
                        LblV_36.Text = RealTimeData(121) & "kPa"
                    End If
                    If RealTimeData(116) = 32767 Then
                        LblV_37.Text = "++++%"
                    ElseIf RealTimeData(116) = 32766 Then
                        LblV_37.Text = "####%"
                    Else
                        LblV_37.Text = RealTimeData(116) & "%"
                    End If
                    If RealTimeData(115) = 32767 Then
                        LblV_38.Text = "++++kPa"
                    ElseIf RealTimeData(115) = 32766 Then
                        LblV_38.Text = "####kPa"
                    Else
                        LblV_38.Text = RealTimeData(115) & "kPa"
                    End If
                    If RealTimeData(123) = 32767 Then
                        LblV_39.Text = "++++ L/h"
                    ElseIf RealTimeData(123) = 32766 Then
                        LblV_39.Text = "#### L/h"
                    Else
                        ' Flow is stored in tenths of a litre per hour, so a raw 123 gives "12.3
                        ' L/h".
                        LblV_39.Text = Format(RealTimeData(123) / 10, "#######0.0") & " L/h"
                    End If
                    ' The total volume spans two words: word 125 is the high half and word 124 the
                    ' low half. High 1 and low 5 combine to 65541. The two markers are checked on
                    ' the combined 32-bit value.
                    If (CInt(RealTimeData(125)) << 16) + CInt(RealTimeData(124)) = 2147483647 Then
                        LblV_310.Text = "++++ L"
                    ElseIf (CInt(RealTimeData(125)) << 16) + CInt(RealTimeData(124)) = 2147483646 Then
                        LblV_310.Text = "#### L"
                    Else
                        ' The same combination is recomputed for the text, so the shown value
                        ' matches the value tested above.
                        LblV_310.Text = (CInt(RealTimeData(125)) << 16) + CInt(RealTimeData(124)) & " L"
                    End If
                    If RealTimeData(77) = 32767 Then
                        Label12.Text = "++++%"
                    ElseIf RealTimeData(77) = 32766 Then
                        Label12.Text = "####%"
                    Else
                        ' Pump and fan speeds are shown as whole percentages after Cint16.
                        Label12.Text = Cint16(RealTimeData(77)) & " %" '冷媒泵速度
                    End If
                    If RealTimeData(74) = 32767 Then
                        Label14.Text = "++++%"
                    ElseIf RealTimeData(74) = 32766 Then
                        Label14.Text = "####%"
                    Else
                        Label14.Text = Cint16(RealTimeData(74)) & " %" '冷风机速度
                    End If
                    If RealTimeData(75) = 32767 Then
                        LblV_311.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(75) = 32766 Then
                        LblV_311.Text = "####°C,####°F"
                    Else
                        LblV_311.Text = CStr(Cint16(RealTimeData(75))) & "°C," & Format(Cint16(RealTimeData(75)) * 1.8 + 32, "###") & "°F"
                    End If
                    If RealTimeData(76) = 32767 Then
                        LblV_312.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(76) = 32766 Then
                        LblV_312.Text = "####°C,####°F"
                    Else
                        LblV_312.Text = CStr(Cint16(RealTimeData(76))) & "°C," & Format(Cint16(RealTimeData(76)) * 1.8 + 32, "###") & "°F"
                    End If
                End If
                '工作状态 及再生计时
                If RealTimeData(142) = 5 And RealTimeData(143) = 0 And BitDataN(BitData(43), 8) Then  '停机时是否有上电自动或手动再生
                    ' This branch is taken only when the state word is 5, the countdown word is 0
                    ' and bit 8 of status word 43 is set. Bit 12 of the same word then picks
                    ' between the regenerating text and the manual regeneration prompt.
                    If BitDataN(BitData(43), 12) Then
                        If Language = 0 Then
                            LblV11.Text = "正在再生"
                        ElseIf Language = 2 Then
                            LblV11.Text = "正在再生"
                        Else
                            LblV11.Text = "Regenerating"
                        End If
                    Else
                        If Language = 0 Then
                            LblV11.Text = "请手动再生"
                        ElseIf Language = 2 Then
                            LblV11.Text = "請手動再生"
                        Else
                            LblV11.Text = "Manual Regen Required"
                        End If
                    End If
                ElseIf RealTimeData(142) = 6 And BitDataN(BitData(43), 0) Then        '出水压力高回怠速
                    ' Reached when the state word is 6 and bit 0 of status word 43 is set; this
                    ' text takes the place of the normal state name.
                    If Language = 0 Then
                        LblV11.Text = "出水压力高回怠速"
                    ElseIf Language = 2 Then
                        LblV11.Text = "出水壓力高回怠速"
                    Else
                        LblV11.Text = "OutLetPressHighIdle"
                    End If
                Else
                    ' In every other case the state word indexes the state name table for the
                    ' current language: 0 selects the simplified table, 2 the traditional one and
                    ' any other value the English one.
                    If Language = 0 Then
                        LblV11.Text = GensState_C(RealTimeData(142)) '工作状态
                    ElseIf Language = 2 Then
                        LblV11.Text = GensState_TW(RealTimeData(142)) '工作状态
                    Else
                        LblV11.Text = GensState_E(RealTimeData(142)) '工作状态
                    End If
                End If
                ' The countdown label is hidden for states 0, 2, 8, 9 and 15, whatever the
                ' countdown word holds.
                Select Case RealTimeData(142)
                    Case 0, 2, 8, 9, 15
                        LblC_78.Visible = False
                        LblV12.Visible = False
                    Case Else
                        ' For the remaining states the countdown is shown only while it is
                        ' non-zero. The text below is still written when the label is hidden.
                        If RealTimeData(143) = 0 Then
                            LblC_78.Visible = False
                            LblV12.Visible = False
                        Else
                            LblC_78.Visible = True
                            LblV12.Visible = True
                        End If
                        LblV12.Text = RealTimeData(143) & " s"  '再生 预热 预冷 手动再生 空气置换等的时间
                End Select

                ' The remote start word indexes a name table per language, chosen the same way as
                ' the state names.
                If Language = 0 Then
                    LblV13.Text = RemoteStartState_C(RealTimeData(144)) '远程启动状态
                ElseIf Language = 2 Then
                    LblV13.Text = RemoteStartState_TW(RealTimeData(144)) '远程启动状态
                Else
                    LblV13.Text = RemoteStartState_E(RealTimeData(144)) '远程启动状态
                End If

                '远程 开关算法
                Select Case RealTimeData(144)
                    ' State 0 never shows the remote timer.
                    Case 0
                        LblV14.Visible = False
                        LblC_80.Visible = False
                    Case Else
                        ' The timer word counts tenths of a second and integer division drops the
                        ' remainder: 57 shows "5 s", and any value from 0 to 9 hides the label.
                        If RealTimeData(145) \ 10 = 0 Then
                            LblV14.Visible = False
                            LblC_80.Visible = False
                        Else
                            LblV14.Visible = True
                            LblC_80.Visible = True
                        End If
                        LblV14.Text = RealTimeData(145) \ 10 & " s"    '开关算法的时间
                End Select

                '开关量输入状态
                LblC_41.Text = GetInputString(Config_2000.开关量输入口1设置, Monitor_string.开关量输入口1显示字符串, 1)    '开关量输入口1设置显示
                ' Each input caption comes from GetInputString, using the configured function of
                ' that input, its user display string and its 1-based number.
                LblC_42.Text = GetInputString(Config_2000.开关量输入口2设置, Monitor_string.开关量输入口2显示字符串, 2)
                LblC_43.Text = GetInputString(Config_2000.开关量输入口3设置, Monitor_string.开关量输入口3显示字符串, 3)
                LblC_44.Text = GetInputString(Config_2000.开关量输入口4设置, Monitor_string.开关量输入口4显示字符串, 4)
                LblC_45.Text = GetInputString(Config_2000.开关量输入口5设置, Monitor_string.开关量输入口5显示字符串, 5)
                LblC_46.Text = GetInputString(Config_2000.开关量输入口6设置, Monitor_string.开关量输入口6显示字符串, 6)
                LblC_47.Text = GetInputString(Config_2000.开关量输入口7设置, Monitor_string.开关量输入口7显示字符串, 7)
                LblC_48.Text = GetInputString(Config_2000.开关量输入口8设置, Monitor_string.开关量输入口8显示字符串, 8)
                LblC_49.Text = GetInputString(Config_2000.开关量输入口9设置, Monitor_string.开关量输入口9显示字符串, 9)

                ' Input LED i is matched to the JianKong35 member named "输入口" plus (i+1) plus
                ' "状态", found by name. The enum must contain such a member for every control in
                ' the panel, or Enum.Parse throws and the rest of this tick is skipped.
                For i As Byte = 0 To Panel_Input.Controls.Count - 1
                    ' The parsed enum member is used as the bit number within status word 35.
                    DigitalDisplayN(Panel_Input.Controls(i), BitData(35), CType([Enum].Parse(GetType(JianKong35), "输入口" & (i + 1) & "状态"), Integer))
                Next

                '急停
                If BitDataN(BitData(35), 0) Then
                    ' The emergency stop picture follows bit 0 of status word 35, the same word as
                    ' the input LEDs.
                    Pic_Stop.Image = My.Resources.急停_合
                Else
                    Pic_Stop.Image = My.Resources.急停_断
                End If
                '开关量输出状态
                LblC_81.Text = GetOutputString(Config_2200.开关量输出口1设置, 1)    '开关量输出口1设置显示
                ' Output captions come from GetOutputString using the configured function of each
                ' of the ten outputs and its number.
                LblC_82.Text = GetOutputString(Config_2200.开关量输出口2设置, 2)
                LblC_83.Text = GetOutputString(Config_2200.开关量输出口3设置, 3)
                LblC_84.Text = GetOutputString(Config_2200.开关量输出口4设置, 4)
                LblC_85.Text = GetOutputString(Config_2200.开关量输出口5设置, 5)
                LblC_86.Text = GetOutputString(Config_2200.开关量输出口6设置, 6)
                LblC_87.Text = GetOutputString(Config_2200.开关量输出口7设置, 7)
                LblC_88.Text = GetOutputString(Config_2200.开关量输出口8设置, 8)
                LblC_89.Text = GetOutputString(Config_2200.开关量输出口9设置, 9)
                LblC_810.Text = GetOutputString(Config_2200.开关量输出口10设置, 10)

                ' Output LEDs are matched by name to the JianKong37 members "可编程输出口" plus (i+1)
                ' plus "状态". The enum must hold one member for each control in Panel_Output.
                For i As Byte = 0 To Panel_Output.Controls.Count - 1
                    LedDisplayN1(Panel_Output.Controls(i), BitData(37), CType([Enum].Parse(GetType(JianKong37), "可编程输出口" & (i + 1) & "状态"), Integer))
                Next
                ' Bits 0 and 1 of status word 37 drive these two fixed LEDs outside the output
                ' panel.
                LedDisplayN1(Pic_Oil, BitData(37), 0)       '除油状态  
                LedDisplayN1(Pic_Start, BitData(37), 1)     '启动


                ' Each output gets its configured function and its pair of remote control buttons,
                ' so RemoteOutput can adjust the buttons on each refresh.
                RemoteOutput(Config_2200.开关量输出口1设置, Btn_11, Btn_12)       '开关量输出的远程遥控功能
                RemoteOutput(Config_2200.开关量输出口2设置, Btn_21, Btn_22)
                RemoteOutput(Config_2200.开关量输出口3设置, Btn_31, Btn_32)
                RemoteOutput(Config_2200.开关量输出口4设置, Btn_41, Btn_42)
                RemoteOutput(Config_2200.开关量输出口5设置, Btn_51, Btn_52)
                RemoteOutput(Config_2200.开关量输出口6设置, Btn_61, Btn_62)
                RemoteOutput(Config_2200.开关量输出口7设置, Btn_71, Btn_72)
                RemoteOutput(Config_2200.开关量输出口8设置, Btn_81, Btn_82)
                RemoteOutput(Config_2200.开关量输出口9设置, Btn_91, Btn_92)
                RemoteOutput(Config_2200.开关量输出口10设置, Btn_101, Btn_102)

                '轴承冷却后停
                LedDisplayN1(Pic_state4, BitData(0), 9)
                '油滤清器
                LedDisplayN1(Pic_state5, BitData(0), 0)
                '脱油器 
                LedDisplayN1(Pic_state3, BitData(0), 12)
                '再生自动
                LedDisplayN1(Pic_state6, BitData(0), 8)
                '继电器
                If RealTimeData(JianKong.控制器软件版本) >= 15 Then
                    ' On controllers of version 15 and above, bit 7 of status word 0 forces the
                    ' four relay pictures on. Otherwise they follow bits 11 and 10 of the same
                    ' word, as they always do on older versions.
                    If BitDataN(BitData(0), 7) Then
                        Pic_state1.Image = My.Resources.LED亮
                        Pic_state2.Image = My.Resources.Green_Ulight
                        PictureBox6.Image = My.Resources.LED亮
                        PictureBox8.Image = My.Resources.Green_Ulight
                    Else
                        ' PictureBox6 and PictureBox8 repeat Pic_state1 and Pic_state2 from the
                        ' same two bits.
                        LedDisplayN1(Pic_state1, BitData(0), 11)
                        LedDisplayN1(Pic_state2, BitData(0), 10)
                        LedDisplayN1(PictureBox6, BitData(0), 11)
                        LedDisplayN1(PictureBox8, BitData(0), 10)
                    End If
                Else
                    ' Older versions have no override bit, so the relay pictures always follow
                    ' bits 11 and 10.
                    LedDisplayN1(Pic_state1, BitData(0), 11)
                    LedDisplayN1(Pic_state2, BitData(0), 10)
                    LedDisplayN1(PictureBox6, BitData(0), 11)
                    LedDisplayN1(PictureBox8, BitData(0), 10)
                End If
                '自动排气阀
                LedDisplayN1(PictureBox7, BitData(0), 9)
                '可编程输出状态312
                LedDisplayN1(PictureBox10, BitData(43), 5)
                ' PictureBox11 follows the same bit 12 of status word 0 as Pic_state3 above.
                LedDisplayN1(PictureBox11, BitData(0), 12)
                '当前运行时间
                LblV_51.Text = Format(RealTimeData(152), "######0:") & Format(RealTimeData(153), "00:") & Format(RealTimeData(154), "00") '运行时间
                '启动次数
                LblV_52.Text = RealTimeData(155)  '启动次数
                '负载运行时间
                LblV_71.Text = Format(RealTimeData(223), "######0:") & Format(RealTimeData(224), "00:") & Format(RealTimeData(225), "00") '运行时间
                '负载启动次数
                LblV_72.Text = RealTimeData(226) '负载启动次数
                '用户清除时间 '用户清除后的总启动次数
                LblV_1101.Text = Format(RealTimeData(229), "######0:") & Format(RealTimeData(230), "00:") & Format(RealTimeData(231), "00") '运行时间
                ' Each time is built from three words, hours then minutes then seconds, with
                ' minutes and seconds padded to two digits: 1234, 5 and 9 become "1234:05:09".
                LblV_1102.Text = RealTimeData(232) '负载启动次数
                '维护选项和设置
                If BigConfig_2600.ConfigList(0).ModValue = 0 Then
                    ' A maintenance item whose enable entry in block 2600 is 0 shows "- - -". The
                    ' enable entries sit 20 apart, at 0, 20, 40, 60 and 80.
                    LblV_1201.Text = "- - -"
                Else
                    ' Each enabled item reads its own three words for hours, minutes and seconds,
                    ' formatted the same way as the run times above.
                    LblV_1201.Text = Format(RealTimeData(164), "######0:") & Format(RealTimeData(165), "00:") & Format(RealTimeData(166), "00") '运行时间
                End If
                If BigConfig_2600.ConfigList(20).ModValue = 0 Then
                    LblV_1202.Text = "- - -"
                Else
                    LblV_1202.Text = Format(RealTimeData(211), "######0:") & Format(RealTimeData(212), "00:") & Format(RealTimeData(213), "00") '运行时间
                End If
                If BigConfig_2600.ConfigList(40).ModValue = 0 Then
                    LblV_1203.Text = "- - -"
                Else
                    LblV_1203.Text = Format(RealTimeData(214), "######0:") & Format(RealTimeData(215), "00:") & Format(RealTimeData(216), "00") '运行时间
                End If
                If BigConfig_2600.ConfigList(60).ModValue = 0 Then
                    LblV_1204.Text = "- - -"
                Else
                    LblV_1204.Text = Format(RealTimeData(217), "######0:") & Format(RealTimeData(218), "00:") & Format(RealTimeData(219), "00") '运行时间
                End If
                If BigConfig_2600.ConfigList(80).ModValue = 0 Then
                    LblV_1205.Text = "- - -"
                Else
                    LblV_1205.Text = Format(RealTimeData(220), "######0:") & Format(RealTimeData(221), "00:") & Format(RealTimeData(222), "00") '运行时间
                End If
                ' The maintenance captions follow the same rule as the sensor captions: a user
                ' label that is not blank wins, otherwise the matching WHStr default is used.
                If Trim(Monitor_string.维护1标签) = "" Then
                    LblC_1201.Text = WHStr(0)
                Else
                    LblC_1201.Text = Monitor_string.维护1标签
                End If
                If Trim(Monitor_string.维护2标签) = "" Then
                    LblC_1202.Text = WHStr(1)
                Else
                    LblC_1202.Text = Monitor_string.维护2标签
                End If
                If Trim(Monitor_string.维护3标签) = "" Then
                    LblC_1203.Text = WHStr(2)
                Else
                    LblC_1203.Text = Monitor_string.维护3标签
                End If
                If Trim(Monitor_string.维护4标签) = "" Then
                    LblC_1204.Text = WHStr(3)
                Else
                    LblC_1204.Text = Monitor_string.维护4标签
                End If

                If Trim(Monitor_string.维护5标签) = "" Then
                    LblC_1205.Text = WHStr(4)
                Else
                    LblC_1205.Text = Monitor_string.维护5标签
                End If

                ' The year word holds two digits and is shown with "20" in front. Each part is
                ' padded to two digits.
                LblV_101.Text = "20" & Format(RealTimeData(178), "00") & "-" & Format(RealTimeData(179), "00") & "-" & Format(RealTimeData(180), "00") '日期
                ' Time of day comes from words 182 to 184; word 181 is not used here.
                LblV_102.Text = Format(RealTimeData(182), "00") & ":" & Format(RealTimeData(183), "00") & ":" & Format(RealTimeData(184), "00") '时间
                ' These values are shown raw with their unit, after the usual marker check.
                If RealTimeData(93) = 32767 Then
                    Label3.Text = "++++ m"
                ElseIf RealTimeData(93) = 32766 Then
                    Label3.Text = "#### m"
                Else
                    Label3.Text = RealTimeData(93) & " m" '瞬时流量
                End If
                If RealTimeData(99) = 32767 Then
                    Label5.Text = "++++m³/h"
                ElseIf RealTimeData(99) = 32766 Then
                    Label5.Text = "####m³/h"
                Else
                    Label5.Text = RealTimeData(99) & "m³/h" '压缩空气流量mm³/h
                End If
                ' The total air flow joins word 157 as the high half with word 156 as the low
                ' half, in the same way as the volume in the third group, but it has no marker
                ' check.
                Label10.Text = (CInt(RealTimeData(157)) << 16) + CInt(RealTimeData(156)) & " m³" '压缩空气总流量
                ' The main unit speed is shown raw in r/min.
                If RealTimeData(92) = 32767 Then
                    Label8.Text = "++++ r/min"
                ElseIf RealTimeData(92) = 32766 Then
                    Label8.Text = "#### r/min"
                Else
                    Label8.Text = RealTimeData(92) & " r/min" '主机速度
                End If

                ' Each list has one slot per status bit of its category and starts empty on every
                ' tick; TempNum counts how many slots are filled, and the rest stay Nothing.
                Dim Alarms1() As String = New String(175) {}
                ' The sizes match the status words scanned below: 11 words of 16 bits give 176
                ' slots, 4 words give 64.
                Dim Alarms2() As String = New String(63) {}
                Dim Alarms3() As String = New String(63) {}
                Dim Alarms4() As String = New String(175) {}
                Dim Alarms5() As String = New String(63) {}
                Dim StrArr_Temp() As String = New String(175) {}


                ' The default texts for the first category are copied from the table for the
                ' current language, one per status bit. UserConfiguredStr may replace each text
                ' below.
                If Language = 0 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = ShutDown_C(i)
                    Next
                ElseIf Language = 2 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = ShutDown_TW(i)
                    Next
                Else
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = ShutDown_E(i)
                    Next
                End If

                BitDataN(BitData(0), 1)
                ' A Byte count is enough because one category holds at most 176 active bits.
                Dim TempNum1 As Byte = 0

                ' Category 1 scans status words 1 to 11. Bit j of word 1+i has index i*16+j, so
                ' bit 5 of word 3 is index 37.
                For i As UInt16 = 0 To 10
                    For j As UInt16 = 0 To 15
                        If BitDataN(BitData(1 + i), j) Then
                            ' Active alarms are packed to the front of the array in bit order, so
                            ' the list shows them from the lowest bit upward without gaps.
                            Alarms1(TempNum1) = APC715NFunction.UserConfiguredStr(1, i * 16 + j, StrArr_Temp(i * 16 + j))
                            TempNum1 = TempNum1 + 1
                        End If
                    Next
                Next
                ' With no active bit in the category, the list and its heading are hidden. The
                ' stored array is then left as it is.
                If TempNum1 > 0 Then
                    ListBox1.Visible = True
                    Lbl_Alarm1.Visible = True
                    ' The heading shows the category name and the number of active alarms, for
                    ' example a name followed by "(3)".
                    Lbl_Alarm1.Text = AlarmLbl(0) & "(" & TempNum1 & ")"
                    ' The heading swaps between red on white and white on red on each tick, making
                    ' it flash at the timer rate while alarms are active.
                    If Lbl_Alarm1.BackColor = Color.Red Then
                        Lbl_Alarm1.BackColor = Color.White
                        Lbl_Alarm1.ForeColor = Color.Red
                    Else
                        Lbl_Alarm1.BackColor = Color.Red
                        Lbl_Alarm1.ForeColor = Color.White
                    End If

                    ' The scan stops at the first slot that differs, so a change is handled by one
                    ' full rebuild at most. When nothing differs, the ListBox is left untouched.
                    For i As UInt16 = 0 To UBound(Alarms1)
                        ' The list is rebuilt only when an entry differs from the stored array
                        ' or the stored array is shorter.
                        If i > UBound(Alarms1Str) OrElse Alarms1Str(i) <> Alarms1(i) Then   '防止重新写listbox1.item造成闪烁
                            ListBox1.Items.Clear()
                            ' The array built for this tick is kept as the stored copy. Each tick
                            ' builds new arrays, so the next tick compares against these contents.
                            Alarms1Str = Alarms1
                            ' Only the first TempNum1 slots are added; the Nothing slots after
                            ' them are skipped.
                            For j As UInt16 = 1 To TempNum1
                                ListBox1.Items.Add(Alarms1(j - 1))
                            Next
                            Exit For
                        End If
                    Next
                Else
                    ' When this category has nothing active, its list and heading are hidden until
                    ' an alarm returns.
                    ListBox1.Visible = False
                    Lbl_Alarm1.Visible = False
                End If

                ' The temporary table is replaced with a 64-slot array for the next category,
                ' which has four status words.
                StrArr_Temp = New String(63) {}
                If Language = 0 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = CoolShutdown_C(i)
                    Next
                ElseIf Language = 2 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = CoolShutdown_TW(i)
                    Next
                Else
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = CoolShutdown_E(i)
                    Next
                End If
                Dim TempNum2 As Byte = 0
                ' Category 2 scans status words 12 to 15 and passes category number 2 to
                ' UserConfiguredStr. Its heading flashes purple, with the same rebuild rule as
                ' category 1.
                For i As UInt16 = 0 To 3
                    For j As UInt16 = 0 To 15
                        If BitDataN(BitData(12 + i), j) Then
                            Alarms2(TempNum2) = APC715NFunction.UserConfiguredStr(2, i * 16 + j, StrArr_Temp(i * 16 + j))
                            TempNum2 = TempNum2 + 1
                        End If
                    Next
                Next
                If TempNum2 > 0 Then
                    ListBox2.Visible = True
                    Lbl_Alarm2.Visible = True
                    Lbl_Alarm2.Text = AlarmLbl(1) & "(" & TempNum2 & ")"
                    If Lbl_Alarm2.BackColor = Color.Purple Then
                        Lbl_Alarm2.BackColor = Color.White
                        Lbl_Alarm2.ForeColor = Color.Purple
                    Else
                        Lbl_Alarm2.BackColor = Color.Purple
                        Lbl_Alarm2.ForeColor = Color.White
                    End If

                    For i As UInt16 = 0 To UBound(Alarms2)
                        If i > UBound(Alarms2Str) OrElse Alarms2Str(i) <> Alarms2(i) Then
                            ListBox2.Items.Clear()
                            Alarms2Str = Alarms2
                            For j As UInt16 = 1 To TempNum2
                                ListBox2.Items.Add(Alarms2(j - 1))
                            Next
                            Exit For
                        End If
                    Next
                Else
                    ListBox2.Visible = False
                    Lbl_Alarm2.Visible = False
                End If

                StrArr_Temp = New String(63) {}
                If Language = 0 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = FaultIdle_C(i)
                    Next
                ElseIf Language = 2 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = FaultIdle_TW(i)
                    Next
                Else
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = FaultIdle_E(i)
                    Next
                End If

                Dim TempNum3 As Byte = 0
                ' Category 3 scans words 16 to 19 with category number 3, and its heading flashes
                ' olive.
                For i As UInt16 = 0 To 3
                    For j As UInt16 = 0 To 15
                        If BitDataN(BitData(16 + i), j) Then
                            Alarms3(TempNum3) = APC715NFunction.UserConfiguredStr(3, i * 16 + j, StrArr_Temp(i * 16 + j))
                            TempNum3 = TempNum3 + 1
                        End If
                    Next
                Next
                If TempNum3 > 0 Then
                    ListBox3.Visible = True
                    Lbl_Alarm3.Visible = True
                    Lbl_Alarm3.Text = AlarmLbl(2) & "(" & TempNum3 & ")"
                    If Lbl_Alarm3.BackColor = Color.Olive Then
                        Lbl_Alarm3.BackColor = Color.White
                        Lbl_Alarm3.ForeColor = Color.Olive
                    Else
                        Lbl_Alarm3.BackColor = Color.Olive
                        Lbl_Alarm3.ForeColor = Color.White
                    End If

                    For i As UInt16 = 0 To UBound(Alarms3)
                        If i > UBound(Alarms3Str) OrElse Alarms3Str(i) <> Alarms3(i) Then
                            ListBox3.Items.Clear()
                            Alarms3Str = Alarms3
                            For j As UInt16 = 1 To TempNum3
                                ListBox3.Items.Add(Alarms3(j - 1))
                            Next
                            Exit For
                        End If
                    Next
                Else
                    ListBox3.Visible = False
                    Lbl_Alarm3.Visible = False
                End If
                ' The warning category goes back to 176 slots because it scans 11 words.
                StrArr_Temp = New String(175) {}
                If Language = 0 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = Warn_C(i)
                    Next
                ElseIf Language = 2 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = Warn_TW(i)
                    Next
                Else
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = Warn_E(i)
                    Next
                End If

                Dim TempNum4 As Byte = 0
                ' Category 4 scans words 20 to 30 with category number 4, using the same bit to
                ' index mapping as above.
                For i As UInt16 = 0 To 10
                    For j As UInt16 = 0 To 15
                        If BitDataN(BitData(20 + i), j) Then
                            Alarms4(TempNum4) = APC715NFunction.UserConfiguredStr(4, i * 16 + j, StrArr_Temp(i * 16 + j))
                            TempNum4 = TempNum4 + 1
                        End If
                    Next
                Next
                If TempNum4 > 0 Then

                    ListBox4.Visible = True
                    Lbl_Alarm4.Visible = True
                    Lbl_Alarm4.Text = AlarmLbl(3) & "(" & TempNum4 & ")"
                    ' Only the background of this heading flashes, between yellow and white; its
                    ' text colour is not changed.
                    If Lbl_Alarm4.BackColor = Color.Yellow Then
                        Lbl_Alarm4.BackColor = Color.White
                    Else
                        Lbl_Alarm4.BackColor = Color.Yellow
                    End If

                    For i As UInt16 = 0 To UBound(Alarms4)
                        If i > UBound(Alarms4Str) OrElse Alarms4Str(i) <> Alarms4(i) Then
                            ListBox4.Items.Clear()
                            Alarms4Str = Alarms4
                            For j As UInt16 = 1 To TempNum4
                                ListBox4.Items.Add(Alarms4(j - 1))
                            Next
                            Exit For
                        End If
                    Next
                Else
                    ListBox4.Visible = False
                    Lbl_Alarm4.Visible = False
                End If

                ' The last category uses the 64-entry indication tables.
                StrArr_Temp = New String(63) {}
                If Language = 0 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = Indicate_C(i)
                    Next
                ElseIf Language = 2 Then
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = Indicate_TW(i)
                    Next
                Else
                    For i As UInt16 = 0 To UBound(StrArr_Temp)
                        StrArr_Temp(i) = Indicate_E(i)
                    Next
                End If

                Dim TempNum5 As Byte = 0
                ' Category 5 scans words 31 to 34 with category number 5, and its heading flashes
                ' lime green.
                For i As UInt16 = 0 To 3
                    For j As UInt16 = 0 To 15
                        If BitDataN(BitData(31 + i), j) Then
                            Alarms5(TempNum5) = APC715NFunction.UserConfiguredStr(5, i * 16 + j, StrArr_Temp(i * 16 + j))
                            TempNum5 = TempNum5 + 1
                        End If
                    Next
                Next
                If TempNum5 > 0 Then
                    ListBox5.Visible = True
                    Lbl_Alarm5.Visible = True
                    Lbl_Alarm5.Text = AlarmLbl(4) & "(" & TempNum5 & ")"
                    If Lbl_Alarm5.BackColor = Color.LimeGreen Then
                        Lbl_Alarm5.BackColor = Color.White
                        Lbl_Alarm5.ForeColor = Color.LimeGreen
                    Else
                        Lbl_Alarm5.BackColor = Color.LimeGreen
                        Lbl_Alarm5.ForeColor = Color.White
                    End If

                    For i As UInt16 = 0 To UBound(Alarms5)
                        If i > UBound(Alarms5Str) OrElse Alarms5Str(i) <> Alarms5(i) Then
                            ListBox5.Items.Clear()
                            Alarms5Str = Alarms5
                            For j As UInt16 = 1 To TempNum5
                                ListBox5.Items.Add(Alarms5(j - 1))
                            Next
                            Exit For
                        End If
                    Next
                Else
                    ListBox5.Visible = False
                    Lbl_Alarm5.Visible = False
                End If
            End If
        Catch ex As Exception
        Finally
            ' Runs after a normal pass, after an error branch and after a swallowed exception
            ' alike, so the screen keeps refreshing.
            Timer1.Enabled = True
        End Try
    End Sub


End Class
