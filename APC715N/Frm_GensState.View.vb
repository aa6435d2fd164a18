' Fills a status form's labels, pictures and remote-control buttons from configuration tables and
' live readings. Frm_GensState_Load copies the designer captions into the ConfigSensorStr,
' InputStr, OutputStr, AlarmLbl and WHStr arrays. InitView later writes some of these captions
' back while it blanks every value label and sets each picture to its off image. GetInputString
' and GetOutputString build numbered captions from text tables chosen by DALDARA.Common.Language.
' ReadConfigSensor turns one RealTimeData reading into text, with units picked by BigConfig_1400
' settings. RemoteOutput shows a pair of buttons whose clicks write RemoteControl codes 21 to 30
' into DALDARA.Common.ComCmd.
Imports APC.Common
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the caption for one input. It indexes the language's Input table with that input's
    ''' ModValue from BigConfig_2000, drops the entry's first three characters and puts ID and two
    ''' spaces in front. Entries must be at least three characters long, because a shorter one gives
    ''' Mid a negative length and Mid throws.
    ''' </summary>
    Private Function GetInputString(ByVal Index As Config_2000, ByVal MonitorStr As String, ByVal ID As Byte) As String '输入(外部输入、开关输入、远程控制
        Dim tempstr As String
        If DALDARA.Common.Language = _Language.SimplifiedChinese Then
            tempstr = Input_C(BigConfig_2000.ConfigList(Index).ModValue)


        ElseIf DALDARA.Common.Language = _Language.TraditionalChinese Then
            tempstr = Input_TW(BigConfig_2000.ConfigList(Index).ModValue)
        Else
            tempstr = Input_E(BigConfig_2000.ConfigList(Index).ModValue)

        End If
        ' Example: ID 3 and a table entry "abcdefg" give "3  defg", since Mid starts at the fourth
        ' character and takes the rest.
        tempstr = ID & "  " & Strings.Mid(tempstr, 4, tempstr.Length - 3)


        ' A non-blank MonitorStr replaces the table text only when the configured value is 1. A
        ' blank or all-space MonitorStr falls back to the table caption, and the ID prefix is kept
        ' either way.
        If BigConfig_2000.ConfigList(Index).ModValue = 1 Then  ' 外部输入自定义 名称
            Return IIf(Trim(MonitorStr) = "", tempstr, ID & "  " & MonitorStr)

        Else
            Return tempstr
        End If


    End Function

    ''' <summary>
    ''' Follows the same pattern as GetInputString for outputs, using BigConfig_2200 and the Output
    ''' tables. It drops four leading characters instead of three, so entries must be at least four
    ''' characters long, and there is no custom-name override.
    ''' </summary>
    Private Function GetOutputString(ByVal Index As Config_2200, ByVal ID As Byte) As String '输出(Y1--Y8，远方输出，告警、通用指示、停机输出

        Dim tempstr As String



        If DALDARA.Common.Language = _Language.SimplifiedChinese Then
            tempstr = Output_C(BigConfig_2200.ConfigList(Index).ModValue)


        ElseIf DALDARA.Common.Language = _Language.TraditionalChinese Then
            tempstr = Output_TW(BigConfig_2200.ConfigList(Index).ModValue)
        Else
            tempstr = Output_E(BigConfig_2200.ConfigList(Index).ModValue)
        End If


        ' Example: ID 2 and entry "abcdefg" give "2  efg".
        tempstr = ID & "  " & Strings.Mid(tempstr, 5, tempstr.Length - 4)
        Return tempstr

    End Function

    ''' <summary>
    ''' Both buttons appear only when the output at Index is configured with value 26, and any other
    ''' value hides them. This gates which outputs can reach the matching pair in Btn_11_Click.
    ''' </summary>
    Private Sub RemoteOutput(ByVal Index As Config_2200, ByVal btn1 As Button, ByVal btn2 As Button)
        '配置为远程输出显示 远程控制1合 和远程控制1分按钮 

        If Define_APC715N.BigConfig_2200.ConfigList(Index).ModValue = 26 Then
            btn1.Visible = True : btn2.Visible = True
        Else
            btn1.Visible = False : btn2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Writes one sensor reading into LblV. SensorType, CurveType and Unit are indexes into
    ''' BigConfig_1400, and the ModValue at SensorType picks the kind of measurement (cases 1 to 7).
    ''' If either the curve setting or the sensor-type setting is 0, both labels are disabled and
    ''' LblV shows "- - -". A ModValue outside 1 to 7 enables the labels but leaves LblV's text as
    ''' it was.
    ''' </summary>
    Private Sub ReadConfigSensor(ByVal SensorType As Integer, ByVal CurveType As Integer, _
                        ByVal SensorValue As Mod_Enum_715N.JianKong, ByVal LblC As System.Windows.Forms.Label, _
                          ByVal LblV As System.Windows.Forms.Label, ByVal Unit As UInt16)  '是否有曲线不显示标签 和传感器无效不显示标签

        Dim i As Integer
        Dim Index As UInt16
        If (BigConfig_1400.ConfigList(CurveType).ModValue = 0) Or (BigConfig_1400.ConfigList(SensorType).ModValue = 0) Then
            LblC.Enabled = False : LblV.Enabled = False : LblV.Text = "- - -"
        Else

            ' i keeps the original table index so that case 6 can test whether this call is for
            ' index 450.
            i = SensorType
            LblC.Enabled = True : LblV.Enabled = True
            ' Unit arrives as a table index and is replaced here by the value stored at that
            ' index. From this line on it holds the configured unit choice, not the index.
            Unit = BigConfig_1400.ConfigList(Unit).ModValue

            Select Case BigConfig_1400.ConfigList(SensorType).ModValue
                Case 1
                    ' In every case a raw 32767 prints "++++" and a raw 32766 prints "####" in
                    ' place of the numbers, keeping the unit text. Only other values are
                    ' converted.
                    If RealTimeData(SensorValue) = 32767 Then

                        LblV.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(SensorValue) = 32766 Then

                        LblV.Text = "####°C,####°F"
                    Else

                        ' Fahrenheit is 32 + °C × 1.8, formatted with "###", so a reading of 25
                        ' gives "25°C,77°F".
                        LblV.Text = Common_APC715N.Cint16(RealTimeData(SensorValue)) & "°C," & Format(32 + (Common_APC715N.Cint16(RealTimeData(SensorValue))) * 1.8, "###") & "°F"


                    End If
                Case 2
                    ' Unit values 3 and 4 read the raw value both as tenths of MPa and as whole
                    ' Bar. Raw 15 gives "1.5MPa,15Bar,217.545Psi", with the Psi part left
                    ' unformatted.
                    If (Unit = 3) Or (Unit = 4) Then
                        If RealTimeData(SensorValue) = 32767 Then

                            LblV.Text = "++++MPa,++++Bar,++++Psi"
                        ElseIf RealTimeData(SensorValue) = 32766 Then

                            LblV.Text = "####MPa,####Bar,####Psi"
                        Else
                            LblV.Text = Format(Common_APC715N.Cint16(RealTimeData(SensorValue)) / 10, "0.0") & "MPa," & Common_APC715N.Cint16(RealTimeData(SensorValue)) & "Bar," & Common_APC715N.Cint16(RealTimeData(SensorValue)) * 14.503 & "Psi"
                        End If
                    Else
                        If RealTimeData(SensorValue) = 32767 Then

                            LblV.Text = "++++kPa,++++Bar,++++Psi"
                        ElseIf RealTimeData(SensorValue) = 32766 Then

                            LblV.Text = "####kPa,####Bar,####Psi"
                        Else
                            ' Any other unit reads the raw value as kPa, so raw 250 gives
                            ' "250kPa,2.50Bar,36.25Psi".
                            LblV.Text = Common_APC715N.Cint16(RealTimeData(SensorValue)) & "kPa," & Format(Common_APC715N.Cint16(RealTimeData(SensorValue)) / 100, "0.00") & "Bar," & Format(Common_APC715N.Cint16(RealTimeData(SensorValue)) * 0.145, "0.00") & "Psi"


                        End If


                    End If


                Case 3
                    ' Unit 0 shows a percentage and any other unit value shows litres. The raw
                    ' value is printed unscaled.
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

                            LblV.Text = "++++L"
                        ElseIf RealTimeData(SensorValue) = 32766 Then

                            LblV.Text = "####L"
                        Else
                            LblV.Text = RealTimeData(SensorValue) & "L"
                        End If
                    End If

                Case 4
                    ' Unit 0 selects m³/h and anything else selects L/s. The raw number is printed
                    ' as is.
                    If Unit = 0 Then
                        If RealTimeData(SensorValue) = 32767 Then

                            LblV.Text = "++++m³/h"
                        ElseIf RealTimeData(SensorValue) = 32766 Then

                            LblV.Text = "####m³/h"
                        Else
                            LblV.Text = RealTimeData(SensorValue) & "m³/h"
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
                    ' Under case 6, only the sensor at index 450 is shown as pressure. It uses the
                    ' same formulas as case 2 but converts with CInt rather than
                    ' Common_APC715N.Cint16. Any other index under case 6 is shown in ppm.
                    If i = 450 Then
                        If (Unit = 3) Or (Unit = 4) Then
                            If RealTimeData(SensorValue) = 32767 Then

                                LblV.Text = "++++MPa,++++Bar,++++Psi"
                            ElseIf RealTimeData(SensorValue) = 32766 Then

                                LblV.Text = "####MPa,####Bar,####Psi"
                            Else
                                LblV.Text = Format(CInt(RealTimeData(SensorValue)) / 10, "0.0") & "MPa," & CInt(RealTimeData(SensorValue)) & "Bar," & (CInt(RealTimeData(SensorValue))) * 14.503 & "Psi"
                            End If
                        Else
                            If RealTimeData(SensorValue) = 32767 Then

                                LblV.Text = "++++kPa,++++Bar,++++Psi"
                            ElseIf RealTimeData(SensorValue) = 32766 Then

                                LblV.Text = "####kPa,####Bar,####Psi"
                            Else
                                LblV.Text = CInt(RealTimeData(SensorValue)) & "kPa," & Format((RealTimeData(SensorValue)) / 100, "0.00") & "Bar," & Format((RealTimeData(SensorValue)) * 0.145, "0.00") & "Psi"
                            End If
                        End If
                    Else
                        If RealTimeData(SensorValue) = 32767 Then

                            LblV.Text = "++++ppm"
                        ElseIf RealTimeData(SensorValue) = 32766 Then

                            LblV.Text = "####ppm"
                        Else
                            LblV.Text = RealTimeData(SensorValue) & "ppm"
                        End If
                    End If

                ' Case 7 always shows ppm, whatever the Unit setting.
                Case 7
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

    ''' <summary>
    ''' Resets the display. Labels whose names start with "LblV" in the listed group boxes read "- -
    ''' -", and the date and time labels read "XX-XX-XX" and "XX:XX:XX". Pictures go to their off
    ''' images, and captions are restored from the arrays filled in Frm_GensState_Load, so this must
    ''' run after Load. The alarm lists and labels are hidden.
    ''' </summary>
    Private Sub InitView()
        '初始化测试仪器状态
        Dim SetLbl As System.Windows.Forms.Label
        ' The loop variable is typed Label, so every control in these group boxes must be a Label.
        ' Any other control type makes the conversion throw InvalidCastException.
        For Each SetLbl In GroupBox1.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next
        For Each SetLbl In GroupBox2.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next
        For Each SetLbl In GroupBox3.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next
        For Each SetLbl In GroupBox5.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next
        For Each SetLbl In GroupBox6.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next
        For Each SetLbl In GroupBox7.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next

        For Each SetLbl In GroupBox11.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next
        For Each SetLbl In GroupBox12.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next
        For Each SetLbl In GroupBox13.Controls
            If SetLbl.Name.StartsWith("LblV") Then
                SetLbl.Text = "- - -"
            End If
        Next
        Label5.Text = "- - -"
        Label10.Text = "- - -"
        Label3.Text = "- - -"
        Label8.Text = "- - -"
        Label21.Text = "- - -"
        Label22.Text = "- - -"
        Label23.Text = "- - -"
        Label24.Text = "- - -"
        Label25.Text = "- - -"
        Label26.Text = "- - -"
        LblV_101.Text = "XX-XX-XX"
        LblV_102.Text = "XX:XX:XX"

        Dim PicBox As System.Windows.Forms.PictureBox
        ' The same rule applies here: every child of Panel_Input, Panel_Output and Panel_State
        ' must be a PictureBox, or the loop throws.
        For Each PicBox In Panel_Input.Controls
            PicBox.Image = My.Resources.开关_断
        Next
        Pic_Stop.Image = My.Resources.急停_断


        For Each PicBox In Panel_Output.Controls
            PicBox.Image = My.Resources.LED暗
        Next
        Pic_Oil.Image = My.Resources.LED暗
        Pic_Start.Image = My.Resources.LED暗
        For Each PicBox In Panel_State.Controls
            PicBox.Image = My.Resources.LED暗
        Next
        ' Indexes 0 to 9 of InputStr and OutputStr map to the labels numbered 1 to 10 in each row.
        ' WHStr 0 to 4 map to LblC_1201 to LblC_1205.
        LblC_41.Text = Me.InputStr(0)

        LblC_42.Text = Me.InputStr(1)
        LblC_43.Text = Me.InputStr(2)
        LblC_44.Text = Me.InputStr(3)
        LblC_45.Text = Me.InputStr(4)
        LblC_46.Text = Me.InputStr(5)
        LblC_47.Text = Me.InputStr(6)
        LblC_48.Text = Me.InputStr(7)
        LblC_49.Text = Me.InputStr(8)
        LblC_410.Text = Me.InputStr(9)

        LblC_81.Text = Me.OutputStr(0)
        LblC_82.Text = Me.OutputStr(1)
        LblC_83.Text = Me.OutputStr(2)
        LblC_84.Text = Me.OutputStr(3)
        LblC_85.Text = Me.OutputStr(4)
        LblC_86.Text = Me.OutputStr(5)
        LblC_87.Text = Me.OutputStr(6)
        LblC_88.Text = Me.OutputStr(7)
        LblC_89.Text = Me.OutputStr(8)
        LblC_810.Text = Me.OutputStr(9)
        LblC_1201.Text = WHStr(0)
        LblC_1202.Text = WHStr(1)
        LblC_1203.Text = WHStr(2)
        LblC_1204.Text = WHStr(3)
        LblC_1205.Text = WHStr(4)

        ' The alarm lists and their headings start hidden. The captions saved in AlarmLbl are not
        ' written back here.
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        Lbl_Alarm1.Visible = False
        Lbl_Alarm2.Visible = False
        Lbl_Alarm3.Visible = False
        Lbl_Alarm4.Visible = False
        Lbl_Alarm5.Visible = False


    End Sub

    ''' <summary>
    ''' Linguister runs first, so the captions copied into the arrays are the label texts as they
    ''' stand after it returns.
    ''' </summary>
    Private Sub Frm_GensState_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Timer1.Enabled = True
        ' Each array takes captions by position, and these positions must match the ones InitView
        ' reads back. For example, InputStr(9) must come from LblC_410.
        ConfigSensorStr(0) = Me.LblC_S1.Text
        ConfigSensorStr(1) = Me.LblC_S2.Text
        ConfigSensorStr(2) = Me.LblC_S3.Text
        ConfigSensorStr(3) = Me.LblC_S4.Text
        ConfigSensorStr(4) = Me.LblC_S5.Text
        ConfigSensorStr(5) = Me.LblC_S6.Text
        ConfigSensorStr(6) = Me.LblC_S7.Text
        ConfigSensorStr(7) = Me.LblC_S8.Text
        ConfigSensorStr(8) = Me.LblC_S9.Text
        ConfigSensorStr(9) = Me.LblC_S10.Text

        InputStr(0) = Me.LblC_41.Text
        InputStr(1) = Me.LblC_42.Text
        InputStr(2) = Me.LblC_43.Text
        InputStr(3) = Me.LblC_44.Text
        InputStr(4) = Me.LblC_45.Text
        InputStr(5) = Me.LblC_46.Text
        InputStr(6) = Me.LblC_47.Text
        InputStr(7) = Me.LblC_48.Text
        InputStr(8) = Me.LblC_49.Text
        InputStr(9) = Me.LblC_410.Text

        OutputStr(0) = Me.LblC_81.Text
        OutputStr(1) = Me.LblC_82.Text
        OutputStr(2) = Me.LblC_83.Text
        OutputStr(3) = Me.LblC_84.Text
        OutputStr(4) = Me.LblC_85.Text
        OutputStr(5) = Me.LblC_86.Text
        OutputStr(6) = Me.LblC_87.Text
        OutputStr(7) = Me.LblC_88.Text
        OutputStr(8) = Me.LblC_89.Text
        OutputStr(9) = Me.LblC_810.Text


        AlarmLbl(0) = Me.Lbl_Alarm1.Text
        AlarmLbl(1) = Me.Lbl_Alarm2.Text
        AlarmLbl(2) = Me.Lbl_Alarm3.Text
        AlarmLbl(3) = Me.Lbl_Alarm4.Text
        AlarmLbl(4) = Me.Lbl_Alarm5.Text


        WHStr(0) = Me.LblC_1201.Text
        WHStr(1) = Me.LblC_1202.Text
        WHStr(2) = Me.LblC_1203.Text
        WHStr(3) = Me.LblC_1204.Text
        WHStr(4) = Me.LblC_1205.Text


    End Sub
    ''' <summary>
    ''' One handler serves twenty buttons in ten pairs. The first button of each pair (Btn_n1)
    ''' leaves RemoteContorlFlag at 1, and the second (Btn_n2) sets it to 0. Both write the same
    ''' code, 20 + n, to DALDARA.Common.ComCmd.RemoteControl; for example, Btn_32 gives flag 0 and
    ''' code 23.
    ''' </summary>
    Private Sub Btn_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_11.Click, Btn_12.Click, Btn_21.Click, Btn_22.Click, Btn_31.Click, Btn_32.Click, Btn_41.Click, Btn_42.Click, Btn_51.Click, Btn_52.Click, Btn_61.Click, Btn_62.Click, Btn_71.Click, Btn_72.Click, Btn_81.Click, Btn_82.Click, Btn_91.Click, Btn_92.Click, Btn_101.Click, Btn_102.Click
        Try
            Dim btn As Button = DirectCast(sender, Button)

            Define_APC715N.RemoteContorlFlag = 1  '手动启动加载

            ' WorkNum becomes 3 on any of these clicks, unless it is already 4, in which case it
            ' stays 4.
            If Not Define_APC715N.WorkNum = 4 Then
                Define_APC715N.WorkNum = 3
            End If


            ' Buttons are matched by Name, so each button in the Handles list needs a distinct
            ' name. A sender that matches none of them still sets the flag to 1 and may change
            ' WorkNum, but leaves RemoteControl untouched.
            If btn.Name = Btn_11.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 21
            ElseIf btn.Name = Btn_12.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 21
            ElseIf btn.Name = Btn_21.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 22
            ElseIf btn.Name = Btn_22.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 22
            ElseIf btn.Name = Btn_31.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 23
            ElseIf btn.Name = Btn_32.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 23
            ElseIf btn.Name = Btn_41.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 24
            ElseIf btn.Name = Btn_42.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 24
            ElseIf btn.Name = Btn_51.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 25
            ElseIf btn.Name = Btn_52.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 25
            ElseIf btn.Name = Btn_61.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 26
            ElseIf btn.Name = Btn_62.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 26
            ElseIf btn.Name = Btn_71.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 27
            ElseIf btn.Name = Btn_72.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 27
            ElseIf btn.Name = Btn_81.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 28
            ElseIf btn.Name = Btn_82.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 28

            ElseIf btn.Name = Btn_91.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 29
            ElseIf btn.Name = Btn_92.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 29

            ElseIf btn.Name = Btn_101.Name Then
                DALDARA.Common.ComCmd.RemoteControl = 30
            ElseIf btn.Name = Btn_102.Name Then
                Define_APC715N.RemoteContorlFlag = 0
                DALDARA.Common.ComCmd.RemoteControl = 30
            End If

        Catch ex As Exception
            ' Any exception, such as a sender that is not a Button, is shown in full in a message
            ' box and is not passed on.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub LblC_41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblC_41.Click

    End Sub

End Class
