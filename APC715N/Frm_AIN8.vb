' Shows live readings from eight expansion analog sensors and refreshes them on a timer. Load
' applies the language's default sensor names and saves them in ConfigSensorStr. Each tick shows a
' sensor's monitor string as its name when one is present, and otherwise falls back to the saved
' name. ReadConfigSensor turns each raw value into text using three configuration entries per
' sensor: type, curve and unit. ComCmd.RModeConfig is kept True while the form is open and is
' cleared on close.
Imports APC.Common

Public Class Frm_AIN8
    ''' <summary>
    ''' Slots 1 to 8 match the eight sensors, and slot 0 is never used. The slots are filled once in
    ''' Load from the labels' default texts.
    ''' </summary>
    Dim ConfigSensorStr(8) As String '放组态的传感器类型
    Dim FlowUnit As String
    Private Sub Frm_AIN8_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the flag that Load and every timer tick set to True.
        ComCmd.RModeConfig = False
    End Sub
    Private Sub Frm_AIN8_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ComCmd.RModeConfig = True
        ' Linguister must run before the captures below, so the saved fallbacks are the localized
        ' default names rather than the designer text.
        Linguister()
        Timer1.Enabled = True
        ConfigSensorStr(1) = LblC_24.Text
        ConfigSensorStr(2) = LblC_25.Text
        ConfigSensorStr(3) = LblC_26.Text
        ConfigSensorStr(4) = LblC_27.Text
        ConfigSensorStr(5) = LblC_28.Text
        ConfigSensorStr(6) = LblC_29.Text
        ConfigSensorStr(7) = LblC_30.Text
        ConfigSensorStr(8) = LblC_31.Text
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping the timer during the tick keeps ticks from overlapping. The Finally block
        ' restarts it even after an exception has been shown.
        Timer1.Enabled = False
        ' Set again on every tick, so the flag stays True for as long as the form is open.
        ComCmd.RModeConfig = True
        FlowUnit = " m³/h"
        Try
            ' On a data or link error every value shows dashes, and the name labels keep whatever
            ' text they had last.
            If ComData_Err = True Or Com_Err = True Then
                LblV_24.Text = "- - -"
                LblV_25.Text = "- - -"
                LblV_26.Text = "- - -"
                LblV_27.Text = "- - -"
                LblV_28.Text = "- - -"
                LblV_29.Text = "- - -"
                LblV_30.Text = "- - -"
                LblV_31.Text = "- - -"
            Else
                Get_Monitor_string()
                ' A monitor string that is blank or only spaces restores the saved default name.
                If Trim(Monitor_string.AIN8传感器1字符串) = "" Then '没数据 时 显示组态
                    LblC_24.Text = ConfigSensorStr(1)
                Else
                    LblC_24.Text = Monitor_string.AIN8传感器1字符串
                End If
                If Trim(Monitor_string.AIN8传感器2字符串) = "" Then '没数据 时 显示组态
                    LblC_25.Text = ConfigSensorStr(2)
                Else
                    LblC_25.Text = Monitor_string.AIN8传感器2字符串
                End If
                If Trim(Monitor_string.AIN8传感器3字符串) = "" Then '没数据 时 显示组态
                    LblC_26.Text = ConfigSensorStr(3)
                Else
                    LblC_26.Text = Monitor_string.AIN8传感器3字符串
                End If
                If Trim(Monitor_string.AIN8传感器4字符串) = "" Then '没数据 时 显示组态
                    LblC_27.Text = ConfigSensorStr(4)
                Else
                    LblC_27.Text = Monitor_string.AIN8传感器4字符串
                End If
                If Trim(Monitor_string.AIN8传感器5字符串) = "" Then '没数据 时 显示组态
                    LblC_28.Text = ConfigSensorStr(5)
                Else
                    LblC_28.Text = Monitor_string.AIN8传感器5字符串
                End If
                If Trim(Monitor_string.AIN8传感器6字符串) = "" Then '没数据 时 显示组态
                    LblC_29.Text = ConfigSensorStr(6)
                Else
                    LblC_29.Text = Monitor_string.AIN8传感器6字符串
                End If
                If Trim(Monitor_string.AIN8传感器7字符串) = "" Then '没数据 时 显示组态
                    LblC_30.Text = ConfigSensorStr(7)
                Else
                    LblC_30.Text = Monitor_string.AIN8传感器7字符串
                End If
                If Trim(Monitor_string.AIN8传感器8字符串) = "" Then '没数据 时 显示组态
                    LblC_31.Text = ConfigSensorStr(8)
                Else
                    LblC_31.Text = Monitor_string.AIN8传感器8字符串
                End If
                ' Config indices step by 50 per sensor. Sensor n uses type entry 2+50(n-1), curve
                ' entry 3+50(n-1) and unit entry 45+50(n-1), so sensor 2 uses 52, 53 and 95.
                ReadConfigSensor(2, 3, JianKong.AIN8传感器1数值, LblC_24, LblV_24, 45)
                ReadConfigSensor(52, 53, JianKong.AIN8传感器2数值, LblC_25, LblV_25, 95)
                ReadConfigSensor(102, 103, JianKong.AIN8传感器3数值, LblC_26, LblV_26, 145)
                ReadConfigSensor(152, 153, JianKong.AIN8传感器4数值, LblC_27, LblV_27, 195)
                ReadConfigSensor(202, 203, JianKong.AIN8传感器5数值, LblC_28, LblV_28, 245)
                ReadConfigSensor(252, 253, JianKong.AIN8传感器6数值, LblC_29, LblV_29, 295)
                ReadConfigSensor(302, 303, JianKong.AIN8传感器7数值, LblC_30, LblV_30, 345)
                ReadConfigSensor(352, 353, JianKong.AIN8传感器8数值, LblC_31, LblV_31, 395)
            End If
        Catch ex As Exception
            ' Any exception during the refresh is shown in a message box with its full text. The
            ' form stays open and the timer restarts in Finally.
            MsgBox(ex.ToString)
        Finally
            Timer1.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Unit arrives as a ConfigList index and is overwritten with the value stored at that index.
    ''' Later tests therefore compare the configured unit code, not the index.
    ''' </summary>
    Private Sub ReadConfigSensor(ByVal SensorType As Integer, ByVal CurveType As Integer, ByVal SensorValue As JianKong, ByVal LblC As Label, ByVal LblV As Label, ByVal Unit As UInt16)
        ' A zero type or zero curve setting greys out both labels, and the value shows dashes.
        If BigConfig_7000.ConfigList(CurveType).ModValue = 0 Or BigConfig_7000.ConfigList(SensorType).ModValue = 0 Then
            LblC.Enabled = False
            LblV.Enabled = False
            LblV.Text = "- - -"
        Else
            LblC.Enabled = True
            LblV.Enabled = True
            Unit = BigConfig_7000.ConfigList(Unit).ModValue
            ' Type codes 1 to 6 select the display units: °C and °F, pressure, %, % or L/s, mm/s
            ' and ppm. Any other code leaves the value label's text as it was. For every type, a
            ' raw 32767 shows plus signs and a raw 32766 shows hashes in place of a number.
            Select Case BigConfig_7000.ConfigList(SensorType).ModValue
                Case 1
                    If RealTimeData(SensorValue) = 32767 Then
                        LblV.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(SensorValue) = 32766 Then
                        LblV.Text = "####°C,####°F"
                    Else
                        ' The Fahrenheit figure is 32 + °C × 1.8, so a raw 25 shows 25°C,77°F.
                        LblV.Text = Cint16(RealTimeData(SensorValue)) & "°C" & "," & Format(32 + Cint16(RealTimeData(SensorValue)) * 1.8, "###") & "°F"
                    End If
                Case 2
                    ' Unit code 3 reads the raw value as tenths of MPa, that is bar, as the monitor
                    ' page does; other codes read it as kPa.
                    If Unit = 3 Then
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++MPa,++++Bar,++++Psi"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####MPa,####Bar,####Psi"
                        Else
                            ' For example, 25 gives 2.5MPa, 25.00Bar and 362.50Psi.
                            LblV.Text = Format(Cint16(RealTimeData(SensorValue)) / 10, "0.0") & "MPa," & Format(Cint16(RealTimeData(SensorValue)), "0.00") & "Bar," & Format(Cint16(RealTimeData(SensorValue)) * 14.5, "0.00") & "Psi"
                        End If
                    Else
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++kPa,++++Bar,++++Psi"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####kPa,####Bar,####Psi"
                        Else
                            ' A raw 250 shows 250kPa, 2.50Bar and 36.25Psi, since 250 / 100 = 2.5
                            ' and 250 × 0.145 = 36.25.
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "kPa," & Format(Cint16(RealTimeData(SensorValue)) / 100, "0.00") & "Bar," & Format(Cint16(RealTimeData(SensorValue)) * 0.145, "0.00") & "Psi"
                        End If
                    End If
                Case 3
                    If RealTimeData(SensorValue) = 32767 Then
                        LblV.Text = "++++%"
                    ElseIf RealTimeData(SensorValue) = 32766 Then
                        LblV.Text = "####%"
                    Else
                        ' Unlike types 1 and 2, types 3 to 6 print RealTimeData as it is, without
                        ' passing it through Cint16.
                        LblV.Text = RealTimeData(SensorValue) & "%"
                    End If
                Case 4
                    ' Unit code 0 shows the reading as a percentage, and any other unit code shows
                    ' it as L/s.
                    If Unit = 0 Then
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++%"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####%"
                        Else
                            LblV.Text = RealTimeData(SensorValue) & "%"
                        End If
                    Else
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++L/s"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####L/s"
                        Else
                            LblV.Text = RealTimeData(SensorValue) & "L/s"
                        End If
                    End If
                Case 5
                    If RealTimeData(SensorValue) = 32767 Then
                        LblV.Text = "++++mm/s"
                    ElseIf RealTimeData(SensorValue) = 32766 Then
                        LblV.Text = "####mm/s"
                    Else
                        LblV.Text = RealTimeData(SensorValue) & "mm/s"
                    End If
                Case 6
                    If RealTimeData(SensorValue) = 32767 Then
                        LblV.Text = "++++ppm"
                    ElseIf RealTimeData(SensorValue) = 32766 Then
                        LblV.Text = "####ppm"
                    Else
                        LblV.Text = RealTimeData(SensorValue) & "ppm"
                    End If
            End Select
        End If
    End Sub
    Private Sub Linguister()

        ' Any language other than the two Chinese ones gets the English texts. Load saves
        ' whichever label texts are set here as the fallback names.
        If Language = _Language.SimplifiedChinese Then
            GroupBox2.Text = "扩展AIN8模块"
            LblC_24.Text = "可编程传感器1"
            LblC_25.Text = "可编程传感器2"
            LblC_26.Text = "可编程传感器3"
            LblC_27.Text = "可编程传感器4"
            LblC_28.Text = "可编程传感器5"
            LblC_29.Text = "可编程传感器6"
            LblC_30.Text = "可编程传感器7"
            LblC_31.Text = "可编程传感器8"

        ElseIf Language = _Language.TraditionalChinese Then
            GroupBox2.Text = "擴展AIN8模塊"
            LblC_24.Text = "可編程感測器1"
            LblC_25.Text = "可編程感測器2"
            LblC_26.Text = "可編程感測器3"
            LblC_27.Text = "可編程感測器4"
            LblC_28.Text = "可編程感測器5"
            LblC_29.Text = "可編程感測器6"
            LblC_30.Text = "可編程感測器7"
            LblC_31.Text = "可編程感測器8"
        Else
            GroupBox2.Text = "Expand Sensor"
            LblC_24.Text = "Expand Sensor 1"
            LblC_25.Text = "Expand Sensor 2"
            LblC_26.Text = "Expand Sensor 3"
            LblC_27.Text = "Expand Sensor 4"
            LblC_28.Text = "Expand Sensor 5"
            LblC_29.Text = "Expand Sensor 6"
            LblC_30.Text = "Expand Sensor 7"
            LblC_31.Text = "Expand Sensor 8"
        End If
    End Sub


End Class
