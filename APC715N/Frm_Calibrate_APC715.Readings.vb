' Refreshes this calibration form on a timer and starts per-channel calibration writes from its
' buttons. Each tick first checks the communication error flags. On failure it calls InitValue.
' Otherwise it enables the buttons, gets each channel's sensor type from BigConfig_1400 through
' Config1SensorCurrentValue, resets a channel's reference input only when that type changes, picks
' calibration coefficients from JZSJData by type, and formats live readings from RealTimeData
' through ReadSensorValue. RSensorType keeps the last type seen between ticks, and comparing it
' with RCurrentSensorType is what limits input resets to real type changes. ButtonNum_Click passes
' the chosen reference value to ButtonNum_adjust and skips the click while the ComCmd.WriteJZData
' flag is nonzero.
Imports APC.Common
Imports System.IO.Ports   '串口 

Partial Public Class Frm_Calibrate_APC715
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All of the work sits in one Try, so an exception anywhere is traced, the rest of that tick
    ''' is skipped, and the next tick starts again from the top.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Either the port-level error or the data-level error counts as a failure; Or on
            ' Booleans evaluates both flags.
            Dim comErr As Boolean = (ComData_Err Or Com_Err)
            '如果通讯失败   --------------------
            If comErr = True Then
                '初始化数据
                InitValue()   '数据区数据   //显示

            Else
                '通讯正常   可以操作    ---------------
                Btn_11.Enabled = True
                ' Buttons are re-enabled on every healthy tick; this handler itself never disables
                ' them on the failure branch.
                Btn_12.Enabled = True
                Btn_13.Enabled = True
                Btn_14.Enabled = True
                Btn_15.Enabled = True
                Btn_16.Enabled = True
                Btn_17.Enabled = True
                Btn_18.Enabled = True
                Btn_19.Enabled = True
                Btn_110.Enabled = True
                Btn_Init_1.Enabled = True
                Btn_All_1.Enabled = True
                Btn_21.Enabled = True
                Btn_22.Enabled = True
                Btn_23.Enabled = True
                Btn_Init_2.Enabled = True
                Btn_All_2.Enabled = True
                Btn_31.Enabled = True
                Btn_32.Enabled = True
                Btn_41.Enabled = True
                Btn_42.Enabled = True
                Button1.Enabled = True
                Button2.Enabled = True
                Button3.Enabled = True
                Button4.Enabled = True
                Button5.Enabled = True
                Button6.Enabled = True
                Button7.Enabled = True
                Button8.Enabled = True
                Button9.Enabled = True
                Button10.Enabled = True
                '测量传感器变化 第一大项第一行-------------------
                ReDim RValue.Sensor(9)
                ' ReDim without Preserve reallocates the value and coefficient arrays with zeros
                ' every tick: ten sensor slots (0 to 9) and three battery slots (0 to 2). Each
                ' slot is refilled further down, so nothing carries over from the previous tick.
                ReDim RValue.Battery(2)
                ReDim RXishu.Sensor(9)
                ReDim RXishu.Battery(2)
                ' Channels 0 to 7 take their type from configuration; channels 8 and 9 are fixed
                ' at type 1 below, so their inputs always get the 12 / two-decimal setup.
                For Sensor_Index As Integer = 0 To 7
                    Config1SensorCurrentValue(Sensor_Index)
                Next
                ' Because these two are pinned to 1, the change checks for channels 8 and 9 fire
                ' only while RSensorType for them holds some value other than 1.
                RCurrentSensorType.Sensor(8) = 1
                RCurrentSensorType.Sensor(9) = 1
                '判断传感器类型发生改变  ------------------------
                If RSensorType.Sensor(0) <> RCurrentSensorType.Sensor(0) Then
                    RSensorType.Sensor(0) = RCurrentSensorType.Sensor(0)
                    If RSensorType.Sensor(0) = 1 Then     '电压
                        ' Value is assigned before DecimalPlaces and Increment. NumericUpDown
                        ' throws ArgumentOutOfRangeException if the default lies outside the
                        ' control's Minimum/Maximum, and that lands in the Catch below.
                        NumericUpDown11.Value = 12
                        NumericUpDown11.DecimalPlaces = 2
                        NumericUpDown11.Increment = 0.01
                    ElseIf RSensorType.Sensor(0) = 2 Then
                        NumericUpDown11.Value = 5
                        NumericUpDown11.DecimalPlaces = 2
                        NumericUpDown11.Increment = 0.01
                    Else
                        NumericUpDown11.Value = 300
                        NumericUpDown11.DecimalPlaces = 1
                        NumericUpDown11.Increment = 0.1
                    End If
                End If

                ' Same pattern as channel 0, applied to NumericUpDown12. The blocks for channels 1
                ' to 7 differ only in index and control, so a change to the defaults must be
                ' repeated in every block.
                If RSensorType.Sensor(1) <> RCurrentSensorType.Sensor(1) Then
                    RSensorType.Sensor(1) = RCurrentSensorType.Sensor(1)
                    If RSensorType.Sensor(1) = 1 Then     '电压
                        NumericUpDown12.Value = 12
                        NumericUpDown12.DecimalPlaces = 2
                        NumericUpDown12.Increment = 0.01
                    ElseIf RSensorType.Sensor(1) = 2 Then
                        NumericUpDown12.Value = 5
                        NumericUpDown12.DecimalPlaces = 2
                        NumericUpDown12.Increment = 0.01
                    Else
                        NumericUpDown12.Value = 300
                        NumericUpDown12.DecimalPlaces = 1
                        NumericUpDown12.Increment = 0.1
                    End If
                End If

                If RSensorType.Sensor(2) <> RCurrentSensorType.Sensor(2) Then
                    RSensorType.Sensor(2) = RCurrentSensorType.Sensor(2)
                    If RSensorType.Sensor(2) = 1 Then     '电压
                        NumericUpDown13.Value = 12
                        NumericUpDown13.DecimalPlaces = 2
                        NumericUpDown13.Increment = 0.01
                    ElseIf RSensorType.Sensor(2) = 2 Then
                        NumericUpDown13.Value = 5
                        NumericUpDown13.DecimalPlaces = 2
                        NumericUpDown13.Increment = 0.01
                    Else
                        NumericUpDown13.Value = 300
                        NumericUpDown13.DecimalPlaces = 1
                        NumericUpDown13.Increment = 0.1
                    End If
                End If

                If RSensorType.Sensor(3) <> RCurrentSensorType.Sensor(3) Then
                    RSensorType.Sensor(3) = RCurrentSensorType.Sensor(3)
                    If RSensorType.Sensor(3) = 1 Then     '电压
                        NumericUpDown14.Value = 12
                        NumericUpDown14.DecimalPlaces = 2
                        NumericUpDown14.Increment = 0.01
                    ElseIf RSensorType.Sensor(3) = 2 Then
                        NumericUpDown14.Value = 5
                        NumericUpDown14.DecimalPlaces = 2
                        NumericUpDown14.Increment = 0.01
                    Else
                        NumericUpDown14.Value = 300
                        NumericUpDown14.DecimalPlaces = 1
                        NumericUpDown14.Increment = 0.1
                    End If
                End If

                If RSensorType.Sensor(4) <> RCurrentSensorType.Sensor(4) Then
                    RSensorType.Sensor(4) = RCurrentSensorType.Sensor(4)
                    If RSensorType.Sensor(4) = 1 Then     '电压
                        NumericUpDown15.Value = 12
                        NumericUpDown15.DecimalPlaces = 2
                        NumericUpDown15.Increment = 0.01
                    ElseIf RSensorType.Sensor(4) = 2 Then
                        NumericUpDown15.Value = 5
                        NumericUpDown15.DecimalPlaces = 2
                        NumericUpDown15.Increment = 0.01
                    Else
                        NumericUpDown15.Value = 300
                        NumericUpDown15.DecimalPlaces = 1
                        NumericUpDown15.Increment = 0.1
                    End If
                End If

                If RSensorType.Sensor(5) <> RCurrentSensorType.Sensor(5) Then
                    RSensorType.Sensor(5) = RCurrentSensorType.Sensor(5)
                    If RSensorType.Sensor(5) = 1 Then     '电压
                        NumericUpDown16.Value = 12
                        NumericUpDown16.DecimalPlaces = 2
                        NumericUpDown16.Increment = 0.01
                    ElseIf RSensorType.Sensor(5) = 2 Then
                        NumericUpDown16.Value = 5
                        NumericUpDown16.DecimalPlaces = 2
                        NumericUpDown16.Increment = 0.01
                    Else
                        NumericUpDown16.Value = 300
                        NumericUpDown16.DecimalPlaces = 1
                        NumericUpDown16.Increment = 0.1
                    End If
                End If

                If RSensorType.Sensor(6) <> RCurrentSensorType.Sensor(6) Then
                    RSensorType.Sensor(6) = RCurrentSensorType.Sensor(6)
                    If RSensorType.Sensor(6) = 1 Then     '电压
                        NumericUpDown17.Value = 12
                        NumericUpDown17.DecimalPlaces = 2
                        NumericUpDown17.Increment = 0.01
                    ElseIf RSensorType.Sensor(6) = 2 Then
                        NumericUpDown17.Value = 5
                        NumericUpDown17.DecimalPlaces = 2
                        NumericUpDown17.Increment = 0.01
                    Else
                        NumericUpDown17.Value = 300
                        NumericUpDown17.DecimalPlaces = 1
                        NumericUpDown17.Increment = 0.1
                    End If
                End If

                If RSensorType.Sensor(7) <> RCurrentSensorType.Sensor(7) Then
                    RSensorType.Sensor(7) = RCurrentSensorType.Sensor(7)
                    If RSensorType.Sensor(7) = 1 Then     '电压
                        NumericUpDown18.Value = 12
                        NumericUpDown18.DecimalPlaces = 2
                        NumericUpDown18.Increment = 0.01
                    ElseIf RSensorType.Sensor(7) = 2 Then
                        NumericUpDown18.Value = 5
                        NumericUpDown18.DecimalPlaces = 2
                        NumericUpDown18.Increment = 0.01
                    Else
                        NumericUpDown18.Value = 300
                        NumericUpDown18.DecimalPlaces = 1
                        NumericUpDown18.Increment = 0.1
                    End If
                End If
                ' Channels 8 and 9 have no type branch: whenever their cached type differs, they
                ' get the type-1 setup.
                If RSensorType.Sensor(8) <> RCurrentSensorType.Sensor(8) Then
                    RSensorType.Sensor(8) = RCurrentSensorType.Sensor(8)
                    NumericUpDown19.Value = 12
                    NumericUpDown19.DecimalPlaces = 2
                    NumericUpDown19.Increment = 0.01
                End If

                If RSensorType.Sensor(9) <> RCurrentSensorType.Sensor(9) Then
                    RSensorType.Sensor(9) = RCurrentSensorType.Sensor(9)
                    NumericUpDown110.Value = 12
                    NumericUpDown110.DecimalPlaces = 2
                    NumericUpDown110.Increment = 0.01
                End If

                '- 系数  传感器
                If RSensorType.Sensor(0) = 1 Then
                    RXishu.Sensor(0) = JZSJData(1)
                ElseIf RSensorType.Sensor(0) = 2 Then
                    RXishu.Sensor(0) = JZSJData(19)
                Else
                    RXishu.Sensor(0) = JZSJData(35)
                End If

                If RSensorType.Sensor(1) = 1 Then
                    RXishu.Sensor(1) = JZSJData(2)
                ElseIf RSensorType.Sensor(1) = 2 Then
                    RXishu.Sensor(1) = JZSJData(20)
                Else
                    RXishu.Sensor(1) = JZSJData(36)
                End If
                If RSensorType.Sensor(2) = 1 Then
                    RXishu.Sensor(2) = JZSJData(3)
                ElseIf RSensorType.Sensor(2) = 2 Then
                    RXishu.Sensor(2) = JZSJData(21)
                Else
                    RXishu.Sensor(2) = JZSJData(37)
                End If

                If RSensorType.Sensor(3) = 1 Then
                    RXishu.Sensor(3) = JZSJData(4)
                ElseIf RSensorType.Sensor(3) = 2 Then
                    RXishu.Sensor(3) = JZSJData(22)
                Else
                    RXishu.Sensor(3) = JZSJData(38)
                End If
                If RSensorType.Sensor(4) = 1 Then
                    RXishu.Sensor(4) = JZSJData(5)
                ElseIf RSensorType.Sensor(4) = 2 Then
                    RXishu.Sensor(4) = JZSJData(23)
                Else
                    RXishu.Sensor(4) = JZSJData(39)
                End If

                If RSensorType.Sensor(5) = 1 Then
                    RXishu.Sensor(5) = JZSJData(6)
                ElseIf RSensorType.Sensor(5) = 2 Then
                    RXishu.Sensor(5) = JZSJData(24)
                Else
                    RXishu.Sensor(5) = JZSJData(40)
                End If
                If RSensorType.Sensor(6) = 1 Then
                    RXishu.Sensor(6) = JZSJData(7)
                ElseIf RSensorType.Sensor(6) = 2 Then
                    RXishu.Sensor(6) = JZSJData(25)
                Else
                    RXishu.Sensor(6) = JZSJData(41)
                End If

                If RSensorType.Sensor(7) = 1 Then
                    RXishu.Sensor(7) = JZSJData(8)
                ElseIf RSensorType.Sensor(7) = 2 Then
                    RXishu.Sensor(7) = JZSJData(26)
                Else
                    RXishu.Sensor(7) = JZSJData(42)
                End If
                ' Channels 8 and 9 have a single coefficient each, matching their fixed type.
                RXishu.Sensor(8) = JZSJData(9)
                RXishu.Sensor(9) = JZSJData(10)
                '电源

                RXishu.Battery(0) = JZSJData(17)
                ' The three battery coefficients are not contiguous: slot 0 comes from
                ' JZSJData(17), slot 1 from 34 and slot 2 from 18.
                RXishu.Battery(1) = JZSJData(34)
                RXishu.Battery(2) = JZSJData(18)


                ' Raw readings for channels 0 to 6 sit at every second RealTimeData index from 101
                ' to 113. Channels 7 to 9 sit at 126, 128 and 130, and the batteries at 95, 98 and
                ' 96 in slot order.
                RValue.Sensor(0) = RealTimeData(101)
                RValue.Sensor(1) = RealTimeData(103)
                RValue.Sensor(2) = RealTimeData(105)
                RValue.Sensor(3) = RealTimeData(107)
                RValue.Sensor(4) = RealTimeData(109)
                RValue.Sensor(5) = RealTimeData(111)
                RValue.Sensor(6) = RealTimeData(113)
                RValue.Sensor(7) = RealTimeData(126)
                RValue.Sensor(8) = RealTimeData(128)
                RValue.Sensor(9) = RealTimeData(130)
                RValue.Battery(0) = RealTimeData(95)
                RValue.Battery(1) = RealTimeData(98)
                RValue.Battery(2) = RealTimeData(96)

                ' The third argument sets the scaling. Channels 0 to 2 always show one decimal
                ' (raw / 10). Channels 3 to 7 show two decimals (raw / 100) unless their current
                ' type is 0. Channels 8 and 9 always show two.
                ReadSensorValue(RValue.Sensor(0), LblV_11, False)
                ReadSensorValue(RValue.Sensor(1), LblV_12, False)
                ReadSensorValue(RValue.Sensor(2), LblV_13, False)
                ReadSensorValue(RValue.Sensor(3), LblV_14, IIf(RCurrentSensorType.Sensor(3) = 0, False, True))
                ReadSensorValue(RValue.Sensor(4), LblV_15, IIf(RCurrentSensorType.Sensor(4) = 0, False, True))
                ReadSensorValue(RValue.Sensor(5), LblV_16, IIf(RCurrentSensorType.Sensor(5) = 0, False, True))
                ReadSensorValue(RValue.Sensor(6), LblV_17, IIf(RCurrentSensorType.Sensor(6) = 0, False, True))
                ReadSensorValue(RValue.Sensor(7), LblV_18, IIf(RCurrentSensorType.Sensor(7) = 0, False, True))
                ReadSensorValue(RValue.Sensor(8), LblV_19, True)
                ReadSensorValue(RValue.Sensor(9), LblV_110, True)

                ' Battery readings are in tenths of a volt, so raw 125 shows as 12.5V. Only slot 2
                ' is checked for the reserved values, and it uses 32767 and 32766, unlike the
                ' 32767 and 65535 that ReadSensorValue checks.
                LblV_21.Text = RValue.Battery(0) / 10 & "V"
                LblV_22.Text = RValue.Battery(1) / 10 & "V"
                If RValue.Battery(2) = 32767 Then
                    LblV_23.Text = "+ + +V"
                ElseIf RValue.Battery(2) = 32766 Then
                    LblV_23.Text = "x x xV"
                Else
                    LblV_23.Text = RValue.Battery(2) / 10 & "V"
                End If

                ' 测量传感器变化   第二大项第一行   除尘计时----
                If Language = _Language.SimplifiedChinese Then
                    ' The deadline text for JZSJData(56) comes from the formatter for the UI
                    ' language; any language other than the two Chinese variants falls through to
                    ' DeadlineAction_E.
                    LblV_31.Text = DeadlineAction_C(JZSJData(56))
                ElseIf Language = _Language.TraditionalChinese Then
                    LblV_31.Text = DeadlineAction_TW(JZSJData(56))
                Else
                    LblV_31.Text = DeadlineAction_E(JZSJData(56))
                End If

                ' Each of the three register values is padded to two digits, and the year gets the
                ' prefix "20". A year value of 100 or more therefore gives more than four year
                ' digits.
                LblV_32.Text = "20" & Format(JZSJData(57), "00") & "-" & Format(JZSJData(58), "00") & "-" & Format(JZSJData(59), "00")
                ' The total is a 32-bit count split across two registers, with 157 holding the
                ' high 16 bits and 156 the low 16 bits; for example, 1 and 5 give 65536 + 5 =
                ' 65541. CInt makes the shift and sum Integer operations.
                LblV_41.Text = (CInt(RealTimeData(157)) << 16) + CInt(RealTimeData(156)) & " m³"
                ' ConfigList(151), (201), (251), (301) and (351) are the entries
                ' Config1SensorCurrentValue reads for channels 3 to 7 (1 + index * 50), so each
                ' radio group mirrors one channel's configured type. ModValue 2 turns the middle
                ' button red, 3 the lowest-numbered one, and anything else the highest-numbered
                ' one. Only ForeColor changes here; Checked is not touched.
                If BigConfig_1400.ConfigList(151).ModValue = 2 Then    '   声光 声   1402
                    RadioButton12.ForeColor = Color.Black
                    RadioButton11.ForeColor = Color.Red
                    RadioButton10.ForeColor = Color.Black
                ElseIf BigConfig_1400.ConfigList(151).ModValue = 3 Then
                    RadioButton12.ForeColor = Color.Black
                    RadioButton11.ForeColor = Color.Black
                    RadioButton10.ForeColor = Color.Red
                Else
                    RadioButton12.ForeColor = Color.Red
                    RadioButton11.ForeColor = Color.Black
                    RadioButton10.ForeColor = Color.Black
                End If

                ' Channel 4's group, with the same ModValue-to-colour mapping as the group above.
                If BigConfig_1400.ConfigList(201).ModValue = 2 Then    '   声光 声   2402
                    RadioButton15.ForeColor = Color.Black
                    RadioButton14.ForeColor = Color.Red
                    RadioButton13.ForeColor = Color.Black
                ElseIf BigConfig_1400.ConfigList(201).ModValue = 3 Then
                    RadioButton15.ForeColor = Color.Black
                    RadioButton14.ForeColor = Color.Black
                    RadioButton13.ForeColor = Color.Red
                Else
                    RadioButton15.ForeColor = Color.Red
                    RadioButton14.ForeColor = Color.Black
                    RadioButton13.ForeColor = Color.Black
                End If
                If BigConfig_1400.ConfigList(251).ModValue = 2 Then    '   声光 声    3402
                    RadioButton18.ForeColor = Color.Black
                    RadioButton17.ForeColor = Color.Red
                    RadioButton16.ForeColor = Color.Black
                ElseIf BigConfig_1400.ConfigList(251).ModValue = 3 Then
                    RadioButton18.ForeColor = Color.Black
                    RadioButton17.ForeColor = Color.Black
                    RadioButton16.ForeColor = Color.Red
                Else
                    RadioButton18.ForeColor = Color.Red
                    RadioButton17.ForeColor = Color.Black
                    RadioButton16.ForeColor = Color.Black
                End If
                If BigConfig_1400.ConfigList(301).ModValue = 2 Then    '   声光 声   4402
                    RadioButton21.ForeColor = Color.Black
                    RadioButton20.ForeColor = Color.Red
                    RadioButton19.ForeColor = Color.Black

                ElseIf BigConfig_1400.ConfigList(301).ModValue = 3 Then
                    RadioButton21.ForeColor = Color.Black
                    RadioButton20.ForeColor = Color.Black
                    RadioButton19.ForeColor = Color.Red
                Else
                    RadioButton21.ForeColor = Color.Red
                    RadioButton20.ForeColor = Color.Black
                    RadioButton19.ForeColor = Color.Black
                End If
                ' Channel 7's group; ConfigList(351) is the last 50-entry block this form reads.
                If BigConfig_1400.ConfigList(351).ModValue = 2 Then    '   声光 声   5402
                    RadioButton24.ForeColor = Color.Black
                    RadioButton23.ForeColor = Color.Red
                    RadioButton22.ForeColor = Color.Black
                ElseIf BigConfig_1400.ConfigList(351).ModValue = 3 Then
                    RadioButton24.ForeColor = Color.Black
                    RadioButton23.ForeColor = Color.Black
                    RadioButton22.ForeColor = Color.Red
                Else
                    RadioButton24.ForeColor = Color.Red
                    RadioButton23.ForeColor = Color.Black
                    RadioButton22.ForeColor = Color.Black
                End If

            End If
        Catch ex As Exception
            ' Errors are only traced, not shown. After a failing tick, the form keeps whatever was
            ' updated before the exception until a later tick succeeds.
            System.Diagnostics.Trace.TraceError(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Maps a channel index to its configuration entry at ConfigList(1 + index * 50), one 50-entry
    ''' block per channel; for example, index 2 reads ConfigList(101). ModValue 2 gives type 1, 3
    ''' gives type 2, and every other value gives type 0. RCurrentSensorType.Sensor must already
    ''' hold at least index + 1 slots, because it is not resized here.
    ''' </summary>
    Private Sub Config1SensorCurrentValue(ByVal index As UInt16)
        '大配置1  ------------------------------
        If BigConfig_1400.ConfigList(1 + (index * 50)).ModValue = 2 Then   '设置一通道电压
            RCurrentSensorType.Sensor(index) = 1
        ElseIf BigConfig_1400.ConfigList(1 + (index * 50)).ModValue = 3 Then   '设置一通道电流
            RCurrentSensorType.Sensor(index) = 2
        Else
            RCurrentSensorType.Sensor(index) = 0
        End If
    End Sub

    ''' <summary>
    ''' Formats a raw register value for a label. 32767 shows as "+ + +" and 65535 as "x x x". Any
    ''' other value is scaled by 1/100 with two decimals when doublePoint is True, or by 1/10 with
    ''' one decimal otherwise; raw 1234 shows as 12.34 or 123.4.
    ''' </summary>
    Private Sub ReadSensorValue(ByVal SValue As UShort, ByVal Lbl As Label, ByVal doublePoint As Boolean)
        If SValue = 32767 Then
            Lbl.Text = "+ + +"
        ElseIf SValue = 65535 Then
            Lbl.Text = "x x x"
        Else
            If doublePoint Then
                Lbl.Text = Format(SValue / 100, "#0.00")
            Else
                Lbl.Text = Format(SValue / 10, "#0.0")
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the ten channel buttons. The button's Name picks which NumericUpDown
    ''' supplies the reference value and which channel index goes to ButtonNum_adjust, and every
    ''' button passes 0 as the last argument.
    ''' </summary>
    Private Sub ButtonNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_11.Click, Btn_12.Click, Btn_13.Click, Btn_14.Click, Btn_15.Click, Btn_16.Click, Btn_17.Click, Btn_18.Click, Btn_19.Click, Btn_110.Click

        ' A nonzero WriteJZData means another write has not finished, so the click is dropped
        ' silently rather than queued.
        If ComCmd.WriteJZData <> 0 Then    '其他写入命令未完成
            Exit Sub
        End If
        ' JZDataBuf is reallocated to a single zeroed element before each attempt, so nothing from
        ' an earlier write remains in it.
        ReDim JZDataBuf(0)
        ' Only Button controls are wired to this handler, so the implicit conversion of sender
        ' succeeds.
        Dim btnNow As Button = sender
        Dim SourceValue As Double
        Dim ChannelNo As Byte
        Try
            ' Matching is on the Name string. A button renamed in the designer without updating
            ' these cases only clears ErrorProvider1 when clicked.
            Select Case btnNow.Name
                Case "Btn_11"
                    ' NumericUpDown.Value is Decimal and is converted to Double here before being
                    ' passed on.
                    SourceValue = NumericUpDown11.Value
                    ButtonNum_adjust(SourceValue, 0, 0)
                    ChannelNo = 0
                Case "Btn_12"
                    SourceValue = NumericUpDown12.Value
                    ButtonNum_adjust(SourceValue, 1, 0)
                    ChannelNo = 1
                Case "Btn_13"
                    SourceValue = NumericUpDown13.Value
                    ButtonNum_adjust(SourceValue, 2, 0)
                    ChannelNo = 2
                Case "Btn_14"
                    SourceValue = NumericUpDown14.Value
                    ButtonNum_adjust(SourceValue, 3, 0)
                    ChannelNo = 3
                Case "Btn_15"
                    SourceValue = NumericUpDown15.Value
                    ButtonNum_adjust(SourceValue, 4, 0)
                    ChannelNo = 4
                Case "Btn_16"
                    SourceValue = NumericUpDown16.Value
                    ButtonNum_adjust(SourceValue, 5, 0)
                    ChannelNo = 5
                Case "Btn_17"
                    SourceValue = NumericUpDown17.Value
                    ButtonNum_adjust(SourceValue, 6, 0)
                    ChannelNo = 6
                Case "Btn_18"
                    SourceValue = NumericUpDown18.Value
                    ButtonNum_adjust(SourceValue, 7, 0)
                    ChannelNo = 7
                Case "Btn_19"
                    SourceValue = NumericUpDown19.Value
                    ButtonNum_adjust(SourceValue, 8, 0)
                    ChannelNo = 8
                Case "Btn_110"
                    SourceValue = NumericUpDown110.Value
                    ButtonNum_adjust(SourceValue, 9, 0)
                    ChannelNo = 9
            End Select
            ' Reached only when the selected case finishes without throwing; on an exception,
            ' existing error marks stay in place.
            ErrorProvider1.Clear()

        Catch ex As Exception
            ' Clearing the flag stops the guard at the top from blocking later clicks after a
            ' failed attempt. Any exception in the Try, not only one from ButtonNum_adjust, shows
            ' the same Info_615 message.
            ComCmd.WriteJZData = 0
            MsgBox(APC715NFunction.Info_615(info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(info_Text.提示))
        End Try
    End Sub

End Class
