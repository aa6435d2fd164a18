' Puts the captions of the generator status form and the tooltips of its icons into the language
' held in DALDARA.Common.Language, and turns icon clicks into numeric codes. Linguister overwrites
' the Text of group boxes, labels and output buttons in one pass, with a Simplified Chinese
' branch, a Traditional Chinese branch and an English fallback for any other language value. Each
' icon click handler writes a fixed code to the shared DALDARA.Common.ComCmd.RemoteControl field.
' One MouseEnter handler chooses the three tooltip texts for the hovered icon and passes them to
' SetTip, which picks one by the same language setting. Language is read at the moment of each
' call, so captions set by Linguister stay until it runs again, while tooltips are refreshed on
' every hover.
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every caption is a fixed literal with no resource lookup. The three branches must assign the
    ''' same set of controls: a control left out of one branch keeps whatever Text it already had,
    ''' which could be the designer text or a caption from an earlier call in another language. When
    ''' a control is added to the form, give it a caption in all three branches.
    ''' </summary>
    Private Sub Linguister()
        ' Only the two exact Chinese enum values select Chinese text; any other value, including
        ' one added to the enum later, falls to the English Else branch.
        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
            GroupBox1.Text = "发动机信息"
            LblC_11.Text = "发动机转速"
            LblC_12.Text = "充电机电压"
            LblC_13.Text = "电池1电压"
            LblC_14.Text = "电池2电压"
            LblC_15.Text = "GOV输出百分比"

            ' LblC_24 here and LblC_S1 further down are given the same programmable sensor 1
            ' caption in every language.
            GroupBox2.Text = "传感器信息"
            LblC_21.Text = "燃油位"
            LblC_22.Text = "机油压力"
            LblC_24.Text = "可编程传感器1"
            LblC_210.Text = "发动机温度"

            GroupBox3.Text = "增强信息"
            LblC_31.Text = "燃油压力"
            LblC_32.Text = "燃油温度"
            LblC_33.Text = "机油温度"
            LblC_34.Text = "进气口温度"
            LblC_35.Text = "排气口温度"
            LblC_36.Text = "涡轮压力"
            LblC_37.Text = "冷却液位"
            LblC_38.Text = "冷却液压力"
            LblC_39.Text = "燃油消耗"
            LblC_310.Text = "累计燃油消耗"
            ' Label15 and Label17 repeat the captions of LblC_210 and LblC_21, so engine
            ' temperature and fuel level are labelled in two places on the form.
            Label11.Text = "发动机负载率"
            Label13.Text = "尿素液位"
            Label4.Text = "SCR进气温度"
            Label6.Text = "SCR出口温度"
            Label15.Text = "发动机温度"
            Label16.Text = "发动机油压"
            Label17.Text = "燃油位"
            Label18.Text = "进水压力"
            Label19.Text = "出水压力"
            Label20.Text = "管网压力"


            GroupBox4.Text = "输入口"
            LblC_41.Text = "输入口 1"
            LblC_42.Text = "输入口 2"
            LblC_43.Text = "输入口 3"
            LblC_44.Text = "输入口 4"
            LblC_45.Text = "输入口 5"
            LblC_46.Text = "输入口 6"
            LblC_47.Text = "输入口 7"
            LblC_48.Text = "输入口 8"
            LblC_49.Text = "输入口 9"
            LblC_410.Text = "输入口 10"
            LblC_411.Text = "紧急停机"

            GroupBox5.Text = "累计开机"
            LblC_51.Text = "时间"
            LblC_52.Text = "次数"

            ' GroupBox7 and GroupBox11 are the A and B subtotal groups; their time and start count
            ' labels reuse the wording of GroupBox5.
            GroupBox7.Text = "用户小计开机A"
            LblC_71.Text = "时间"
            LblC_72.Text = "次数"

            'PL461
            GroupBox11.Text = "用户小计开机B"
            LblC_1101.Text = "时间"
            LblC_1102.Text = "次数"

            ' GroupBox6 and GroupBox12 receive the identical maintenance countdown caption in each
            ' branch, and only GroupBox12 has its five item labels set here.
            GroupBox6.Text = "维护倒计时"
            'pl460 v107
            GroupBox12.Text = "维护倒计时"
            LblC_1201.Text = "维护 1"
            LblC_1202.Text = "维护 2"
            LblC_1203.Text = "维护 3"
            LblC_1204.Text = "维护 4"
            LblC_1205.Text = "维护 5"

            GroupBox8.Text = "输出口"
            LblC_81.Text = "输出口 1"
            LblC_82.Text = "输出口 2"
            LblC_83.Text = "输出口 3"
            LblC_84.Text = "输出口 4"
            LblC_85.Text = "输出口 5"
            LblC_86.Text = "输出口 6"
            LblC_87.Text = "输出口 7"
            LblC_88.Text = "输出口 8"
            LblC_89.Text = "输出口 9"
            LblC_810.Text = "输出口 10"
            LblC_Oil.Text = "燃油继电器输出"
            LblC_Start.Text = "起动继电器输出"
            ' Each of the ten Btn_n1/Btn_n2 pairs gets the same output and no-output captions. The
            ' English branch shortens these to Y and N, so in Chinese the same buttons carry
            ' longer text.
            Btn_11.Text = "输出"
            Btn_12.Text = "不输出"

            Btn_21.Text = "输出"
            Btn_22.Text = "不输出"

            Btn_31.Text = "输出"
            Btn_32.Text = "不输出"

            Btn_41.Text = "输出"
            Btn_42.Text = "不输出"

            Btn_51.Text = "输出"
            Btn_52.Text = "不输出"

            Btn_61.Text = "输出"
            Btn_62.Text = "不输出"

            Btn_71.Text = "输出"
            Btn_72.Text = "不输出"

            Btn_81.Text = "输出"
            Btn_82.Text = "不输出"

            Btn_91.Text = "输出"
            Btn_92.Text = "不输出"

            Btn_101.Text = "输出"
            Btn_102.Text = "不输出"

            GroupBox9.Text = "状态"
            LblC_91.Text = "系统在停机模式"
            LblC_92.Text = "系统在手动模式"
            LblC_93.Text = "系统在调速模式"
            LblC_94.Text = "系统在自动模式"
            LblC_95.Text = "公共报警灯"
            LblC_96.Text = "系统在测试模式"

            GroupBox10.Text = "模块日期和时间"
            LblC_101.Text = "日期"
            LblC_102.Text = "时间"

            'pl459
            Lbl_Alarm1.Text = "停机报警"
            Lbl_Alarm2.Text = "散热停机"
            Lbl_Alarm3.Text = "故障怠速"
            Lbl_Alarm4.Text = "警  告"
            Lbl_Alarm5.Text = "指  示"

            'PL461
            LblC_S1.Text = "可编程传感器1"
            LblC_S2.Text = "可编程传感器2"
            LblC_S3.Text = "可编程传感器3"
            LblC_S4.Text = "可编程传感器4"
            LblC_S5.Text = "可编程传感器5"
            LblC_S6.Text = "可编程传感器6"
            LblC_S7.Text = "可编程传感器7"
            LblC_S8.Text = "可编程传感器8"
            LblC_S9.Text = "可编程传感器9"
            LblC_S10.Text = "可编程传感器10"

            'PL460
            GroupBox13.Text = "状态"
            ' GroupBox13 and GroupBox9 both read 状态 in Chinese; only the English captions tell
            ' them apart, as State and Status.
            LblC_77.Text = "发动机状态"
            LblC_79.Text = "远程开机状态"
            ' LblC_78 and LblC_80 share one caption in all three languages.
            LblC_78.Text = "延时"
            LblC_80.Text = "延时"

            'PL429
            GroupBox15.Text = "报警"

            '20150527
            GroupBox16.Text = "泵"
            Label2.Text = "流量"
            Label9.Text = "累计"
            Label1.Text = "扬程"
            Label7.Text = "变速箱转速"
            Label27.Text = "应急模式"

            '20150812
            Label28.Text = "电池1充电电流"
            Label29.Text = "电池2充电电流"

        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            ' Sets the same controls as the Simplified branch, in the same order, with traditional
            ' characters. Keep the two branches in step when captions are added or renamed.
            GroupBox1.Text = "發動機信息"
            LblC_11.Text = "發動機轉速"
            LblC_12.Text = "充電機電壓"
            LblC_13.Text = "電池1電壓"
            LblC_14.Text = "電池2電壓"
            LblC_15.Text = "GOV輸出百分比"

            GroupBox2.Text = "傳感器信息"
            LblC_21.Text = "燃油位"
            LblC_22.Text = "機油壓力"
            LblC_24.Text = "可編程傳感器1"
            LblC_210.Text = "發動機溫度"

            GroupBox3.Text = "增强信息"
            LblC_31.Text = "燃油壓力"
            LblC_32.Text = "燃油溫度"
            LblC_33.Text = "機油溫度"
            LblC_34.Text = "進氣口溫度"
            LblC_35.Text = "排氣口溫度"
            LblC_36.Text = "渦輪壓力"
            LblC_37.Text = "冷却液位"
            LblC_38.Text = "冷却液壓力"
            LblC_39.Text = "燃油消耗"
            LblC_310.Text = "累計燃油消耗"
            Label11.Text = "發動機負載率"
            Label13.Text = "尿素液位"
            Label4.Text = "SCR進氣溫度"
            Label6.Text = "SCR出口溫度"
            Label15.Text = "發動機溫度"
            Label16.Text = "發動機油壓"
            Label17.Text = "燃油位"
            Label18.Text = "進水壓力"
            Label19.Text = "出水壓力"
            Label20.Text = "管網壓力"


            GroupBox4.Text = "輸入口"
            LblC_41.Text = "輸入口 1"
            LblC_42.Text = "輸入口 2"
            LblC_43.Text = "輸入口 3"
            LblC_44.Text = "輸入口 4"
            LblC_45.Text = "輸入口 5"
            LblC_46.Text = "輸入口 6"
            LblC_47.Text = "輸入口 7"
            LblC_48.Text = "輸入口 8"
            LblC_49.Text = "輸入口 9"
            LblC_410.Text = "輸入口 10"
            LblC_411.Text = "緊急停機"

            GroupBox5.Text = "累計開機"
            LblC_51.Text = "時間"
            LblC_52.Text = "次數"

            GroupBox7.Text = "用戶小計開機A"
            LblC_71.Text = "時間"
            LblC_72.Text = "次數"

            GroupBox11.Text = "用戶小計開機B"
            LblC_1101.Text = "時間"
            LblC_1102.Text = "次數"

            GroupBox6.Text = "維護倒計時"
            GroupBox12.Text = "維護倒計時"
            LblC_1201.Text = "維護 1"
            LblC_1202.Text = "維護 2"
            LblC_1203.Text = "維護 3"
            LblC_1204.Text = "維護 4"
            LblC_1205.Text = "維護 5"

            GroupBox8.Text = "輸出口"
            LblC_81.Text = "輸出口 1"
            LblC_82.Text = "輸出口 2"
            LblC_83.Text = "輸出口 3"
            LblC_84.Text = "輸出口 4"
            LblC_85.Text = "輸出口 5"
            LblC_86.Text = "輸出口 6"
            LblC_87.Text = "輸出口 7"
            LblC_88.Text = "輸出口 8"
            LblC_89.Text = "輸出口 9"
            LblC_810.Text = "輸出口 10"
            LblC_Oil.Text = "燃油繼電器輸出"
            LblC_Start.Text = "起動繼電器輸出"
            Btn_11.Text = "輸出"
            Btn_12.Text = "不輸出"

            Btn_21.Text = "輸出"
            Btn_22.Text = "不輸出"

            Btn_31.Text = "輸出"
            Btn_32.Text = "不輸出"

            Btn_41.Text = "輸出"
            Btn_42.Text = "不輸出"

            Btn_51.Text = "輸出"
            Btn_52.Text = "不輸出"

            Btn_61.Text = "輸出"
            Btn_62.Text = "不輸出"


            Btn_71.Text = "輸出"
            Btn_72.Text = "不輸出"


            Btn_81.Text = "輸出"
            Btn_82.Text = "不輸出"

            Btn_91.Text = "輸出"
            Btn_92.Text = "不輸出"


            Btn_101.Text = "輸出"
            Btn_102.Text = "不輸出"

            GroupBox9.Text = "狀態"
            LblC_91.Text = "系統在停機模式"
            LblC_92.Text = "系統在手動模式"
            LblC_93.Text = "系統在調速模式"
            LblC_94.Text = "系統在自動模式"
            LblC_95.Text = "公共報警燈"
            LblC_96.Text = "系統在測試模式"

            GroupBox10.Text = "模塊日期和時間"
            LblC_101.Text = "日期"
            LblC_102.Text = "時間"

            Lbl_Alarm1.Text = "停機報警"
            Lbl_Alarm2.Text = "散熱停機"
            Lbl_Alarm3.Text = "故障怠速"
            Lbl_Alarm4.Text = "警  告"
            Lbl_Alarm5.Text = "指  示"

            LblC_S1.Text = "可編程傳感器1"
            LblC_S2.Text = "可編程傳感器2"
            LblC_S3.Text = "可編程傳感器3"
            LblC_S4.Text = "可編程傳感器4"
            LblC_S5.Text = "可編程傳感器5"
            LblC_S6.Text = "可編程傳感器6"
            LblC_S7.Text = "可編程傳感器7"
            LblC_S8.Text = "可編程傳感器8"
            LblC_S9.Text = "可編程傳感器9"
            LblC_S10.Text = "可編程傳感器10"

            'pl460
            GroupBox13.Text = "狀態"
            LblC_77.Text = "發動機狀態"
            LblC_79.Text = "遠程開機狀態"
            LblC_78.Text = "延時"
            LblC_80.Text = "延時"

            'PL429
            GroupBox15.Text = "報警"
            '20150527
            GroupBox16.Text = "泵"
            Label2.Text = "流量"
            Label9.Text = "累計流量"
            Label1.Text = "揚程"
            Label7.Text = "變速箱轉速"
            Label27.Text = "應急模式"

            '20150812
            Label28.Text = "電池1充電電流"
            Label29.Text = "電池2充電電流"
        Else
            ' English fallback, used for every language value other than the two Chinese ones.
            ' Several captions here are shortened forms such as Pres., PCT, and Y and N.
            GroupBox1.Text = "Engine Info"
            LblC_11.Text = "Engine Speed"
            LblC_12.Text = "Charger Volt"
            LblC_13.Text = "Battery 1 Volt"
            LblC_14.Text = "Battery 2 Volt"
            LblC_15.Text = "GOV Output PCT"

            GroupBox2.Text = "Sensor Info"
            LblC_21.Text = "Fuel Level"
            LblC_22.Text = "Oil Pressure"
            LblC_24.Text = "Flexible Sensor 1"
            LblC_210.Text = "Engine Temp"

            GroupBox3.Text = "More Info"
            LblC_31.Text = "Fuel Pres."
            LblC_32.Text = "Fuel Temp"
            LblC_33.Text = "Oil Temp"
            LblC_34.Text = "Inlet Temp"
            LblC_35.Text = "Exhaust Temp"
            LblC_36.Text = "Turbo Pres."
            LblC_37.Text = "Coolant Level"
            LblC_38.Text = "Coolant Pres."
            LblC_39.Text = "Fuel Consume"
            LblC_310.Text = "Total Consume"
            Label11.Text = "Load Ratio"
            Label13.Text = "DEF Level"
            Label4.Text = "SCR Intake Temp"
            Label6.Text = "SCR Outlet Temp"
            Label15.Text = "Engine Temp"
            Label16.Text = "Engine OilPressure"
            Label17.Text = "Fuel Level"
            Label18.Text = "Inlet Pressure"
            Label19.Text = "Outlet Pressure"
            Label20.Text = "Pipe Pressure"

            GroupBox4.Text = "Digital Inputs"
            LblC_41.Text = "Input 1"
            LblC_42.Text = "Input 2"
            LblC_43.Text = "Input 3"
            LblC_44.Text = "Input 4"
            LblC_45.Text = "Input 5"
            LblC_46.Text = "Input 6"
            LblC_47.Text = "Input 7"
            LblC_48.Text = "Input 8"
            LblC_49.Text = "Input 9"
            LblC_410.Text = "Input 10"
            LblC_411.Text = "Emergency Stop"

            GroupBox5.Text = "Accumulation Run"
            LblC_51.Text = "Time"
            LblC_52.Text = "Starts"

            GroupBox7.Text = "Total A"
            LblC_71.Text = "Time"
            LblC_72.Text = "Starts"

            GroupBox11.Text = "Total B"
            LblC_1101.Text = "Time"
            LblC_1102.Text = "Starts"

            GroupBox6.Text = "Next Maintenance Time"
            GroupBox12.Text = "Next Maintenance Time"
            LblC_1201.Text = "Maintenance 1"
            LblC_1202.Text = "Maintenance 2"
            LblC_1203.Text = "Maintenance 3"
            LblC_1204.Text = "Maintenance 4"
            LblC_1205.Text = "Maintenance 5"

            GroupBox8.Text = "Digital Outputs"
            LblC_81.Text = "Output 1"
            LblC_82.Text = "Output 2"
            LblC_83.Text = "Output 3"
            LblC_84.Text = "Output 4"
            LblC_85.Text = "Output 5"
            LblC_86.Text = "Output 6"
            LblC_87.Text = "Output 7"
            LblC_88.Text = "Output 8"
            LblC_89.Text = "Output 9"
            LblC_810.Text = "Output 10"
            LblC_Oil.Text = "Fuel Relay"
            LblC_Start.Text = "Start Relay"
            ' The Chinese branches give these buttons full words; English uses single letters.
            Btn_11.Text = "Y"
            Btn_12.Text = "N"

            Btn_21.Text = "Y"
            Btn_22.Text = "N"

            Btn_31.Text = "Y"
            Btn_32.Text = "N"

            Btn_41.Text = "Y"
            Btn_42.Text = "N"

            Btn_51.Text = "Y"
            Btn_52.Text = "N"

            Btn_61.Text = "Y"
            Btn_62.Text = "N"

            Btn_71.Text = "Y"
            Btn_72.Text = "N"


            Btn_81.Text = "Y"
            Btn_82.Text = "N"

            Btn_91.Text = "Y"
            Btn_92.Text = "N"


            Btn_101.Text = "Y"
            Btn_102.Text = "N"

            GroupBox9.Text = "Status"
            LblC_91.Text = "Stop Mode"
            LblC_92.Text = "Manual Mode"
            LblC_93.Text = "Adjust Speed Mode"
            LblC_94.Text = "Auto Mode"
            LblC_95.Text = "Common Alarm Indicator"
            LblC_96.Text = "Test Mode"

            GroupBox10.Text = "Module Date and Time"
            LblC_101.Text = "Date"
            LblC_102.Text = "Time"

            Lbl_Alarm1.Text = "Shutdown"
            Lbl_Alarm2.Text = "Trip Stop"
            Lbl_Alarm3.Text = "Fault Idle"
            Lbl_Alarm4.Text = "Warn"
            Lbl_Alarm5.Text = "Indication"

            LblC_S1.Text = "Flexible Sensor1"
            LblC_S2.Text = "Flexible Sensor2"
            LblC_S3.Text = "Flexible Sensor3"
            LblC_S4.Text = "Flexible Sensor4"
            LblC_S5.Text = "Flexible Sensor5"
            LblC_S6.Text = "Flexible Sensor6"
            LblC_S7.Text = "Flexible Sensor7"
            LblC_S8.Text = "Flexible Sensor8"
            LblC_S9.Text = "Flexible Sensor9"
            LblC_S10.Text = "Flexible Sensor10"

            'pl460
            GroupBox13.Text = "State"
            LblC_77.Text = "Engine Status"
            LblC_79.Text = "Remote Start"
            LblC_78.Text = "Delay"
            LblC_80.Text = "Delay"

            'PL429
            GroupBox15.Text = "Warn"

            '20150527
            GroupBox16.Text = "Pump"
            Label2.Text = "Pump Flow"
            Label9.Text = "Total Pump Flow"
            Label1.Text = "pump Head"
            Label7.Text = "Gearbox Speed"
            Label27.Text = "Emergence Mode"

            '20150812
            Label28.Text = "Battery Current 1"
            Label29.Text = "Battery Current 2"
        End If
    End Sub

    ''' <summary>
    ''' Each icon click only stores a fixed number in the shared DALDARA.Common.ComCmd.RemoteControl
    ''' field. Nothing in this class reads or resets that field, so a later click simply replaces
    ''' the stored code. This icon's tooltip reads Stop, and it stores 2.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        DALDARA.Common.ComCmd.RemoteControl = 2
    End Sub

    ''' <summary>
    ''' The stored code does not follow the control's number: PictureBox1 stores 4 and PictureBox5
    ''' stores 1. Take each code from its own handler; it cannot be derived from the control name.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        DALDARA.Common.ComCmd.RemoteControl = 4
    End Sub

    ''' <summary>
    ''' Tooltip reads Manual; stores 5.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        DALDARA.Common.ComCmd.RemoteControl = 5
    End Sub

    ''' <summary>
    ''' Tooltip reads Adjust; stores 6.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        DALDARA.Common.ComCmd.RemoteControl = 6
    End Sub

    ''' <summary>
    ''' Tooltip reads Start; stores 1.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        DALDARA.Common.ComCmd.RemoteControl = 1
    End Sub

    ''' <summary>
    ''' Tooltip reads Reset; stores 7.
    ''' </summary>
    Private Sub PictureBox9_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox9.Click
        DALDARA.Common.ComCmd.RemoteControl = 7
    End Sub

    ''' <summary>
    ''' One handler serves MouseEnter for all eight icons, and the hovered control arrives as
    ''' sender. Each control in the Handles list also needs a Case below. An unmatched name passes
    ''' through Select Case without effect, so that icon gets no tooltip from this handler.
    ''' </summary>
    Private Sub PictureBox2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox2.MouseEnter, PictureBox1.MouseEnter, PictureBox4.MouseEnter, PictureBox3.MouseEnter, PictureBox5.MouseEnter, PictureBox9.MouseEnter, PictureBox14.MouseEnter, PictureBox13.MouseEnter
        Dim pic As PictureBox
        ' CType throws InvalidCastException if sender is not a PictureBox. The cast succeeds here
        ' because only PictureBox events are wired to this handler.
        pic = CType(sender, PictureBox)
        ' Matching is by the Name string, so each icon needs a distinct Name. For example,
        ' hovering PictureBox9 matches its Case and passes the three reset texts; with Language
        ' set to TraditionalChinese, SetTip then shows the second one, 報警復位.
        Select Case pic.Name
            Case PictureBox2.Name
                SetTip(pic, "停机", "停機", "Stop")
            Case PictureBox1.Name
                SetTip(pic, "自动", "自動", "Auto")
            Case PictureBox4.Name
                SetTip(pic, "手动", "手動", "Manual")
            Case PictureBox3.Name
                SetTip(pic, "调速", "調速", "Adjust")
            Case PictureBox5.Name
                SetTip(pic, "开机", "開機", "Start")
            Case PictureBox9.Name
                SetTip(pic, "报警复位", "報警復位", "Reset")
            Case PictureBox14.Name
                SetTip(pic, "升速", "升速", "Raise")
            Case PictureBox13.Name
                SetTip(pic, "降速", "降速", "Drop")
        End Select
    End Sub

    ''' <summary>
    ''' Sets the tooltip on every hover, not once at load, so a change to DALDARA.Common.Language
    ''' appears the next time the pointer enters an icon. The three strings are positional:
    ''' Simplified, then Traditional, then English, and English is also used for any other language
    ''' value.
    ''' </summary>
    Private Sub SetTip(ByRef pic As PictureBox, ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String)
        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
            ToolTip1.SetToolTip(pic, str_C)
        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            ToolTip1.SetToolTip(pic, str_TW)
        Else
            ToolTip1.SetToolTip(pic, str_E)
        End If
    End Sub

    ''' <summary>
    ''' Tooltip reads Raise; like the other icons, this only stores a code, here 14.
    ''' </summary>
    Private Sub PictureBox14_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox14.Click
        DALDARA.Common.ComCmd.RemoteControl = 14
    End Sub

    ''' <summary>
    ''' Tooltip reads Drop; stores 15.
    ''' </summary>
    Private Sub PictureBox13_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox13.Click
        DALDARA.Common.ComCmd.RemoteControl = 15
    End Sub
End Class
