' Keeps a speed-adjustment settings form in step with the controller's configuration table,
' BigConfig_2400.ConfigList. WriteValue copies each edit box, combo box and check box into an
' entry's IndataValue. Timer1_Tick reads the entries' ModValue and the shared RealTimeData array
' back into labels, and it checks the ComData_Err and Com_Err flags and
' RealTimeData(JianKong.控制器软件版本) first. Each Set button stages one value in the shared JZDataBuf,
' then writes that entry's address to ComCmd.WriteJZData. Linguister and
' ComboBox2_SelectedIndexChanged change only captions and enabled state, never configuration
' values.
Imports APC.Common

Partial Public Class Frm_SpeedAdjust
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills IndataValue for ConfigList entries 0 through 39 except entry 9, in control order
    ''' rather than index order. The Set buttons use the same control-to-entry pairs (EditConfig_3
    ''' to entry 18, EditConfig_4 to entry 16, and so on), so a remapping must be changed in both
    ''' places. Combo boxes contribute their SelectedIndex, so an item's position in the list is the
    ''' stored code, and reordering a combo's items changes what is written.
    ''' </summary>
    Private Sub WriteValue()
        ' Entries are assigned one at a time. If an assignment throws, the entries before it keep
        ' their new values and those after it keep their old ones. The message box names the form
        ' and method but not the failing entry.
        Try
            ' A combo box with no selection reports SelectedIndex -1, and that value is stored
            ' unchanged.
            BigConfig_2400.ConfigList(0).IndataValue = ComboBox1.SelectedIndex '调速器类型

            BigConfig_2400.ConfigList(1).IndataValue = ComboBox2.SelectedIndex '调速接口类型
            BigConfig_2400.ConfigList(25).IndataValue = ComboBox3.SelectedIndex '上电调速模式

            BigConfig_2400.ConfigList(18).IndataValue = EditConfig_3.CValue '响应
            BigConfig_2400.ConfigList(16).IndataValue = EditConfig_4.CValue '增益
            BigConfig_2400.ConfigList(17).IndataValue = EditConfig_5.CValue '稳定度
            BigConfig_2400.ConfigList(15).IndataValue = EditConfig_6.CValue '不工作区


            BigConfig_2400.ConfigList(10).IndataValue = EditConfig_1.CValue '中心(SW1)
            BigConfig_2400.ConfigList(11).IndataValue = EditConfig_2.CValue '范围(SW2)

            BigConfig_2400.ConfigList(13).IndataValue = EditConfig_7.CValue '增益
            BigConfig_2400.ConfigList(14).IndataValue = EditConfig_8.CValue '稳定度
            
            BigConfig_2400.ConfigList(2).IndataValue = EditConfig_9.CValue

            BigConfig_2400.ConfigList(3).IndataValue = EditConfig_10.CValue

            ' IIf stores 1 for a ticked check box and 0 otherwise. CheckBox1, CheckBox2, CheckBox3
            ' and CheckBox4 all follow this pattern, into entries 12, 4, 29 and 33.
            BigConfig_2400.ConfigList(12).IndataValue = IIf(CheckBox1.Checked = True, 1, 0)
            BigConfig_2400.ConfigList(19).IndataValue = EditConfig_11.CValue
            BigConfig_2400.ConfigList(20).IndataValue = EditConfig_12.CValue
            BigConfig_2400.ConfigList(21).IndataValue = EditConfig_13.CValue
            BigConfig_2400.ConfigList(22).IndataValue = EditConfig_14.CValue
            BigConfig_2400.ConfigList(23).IndataValue = EditConfig_15.CValue
            BigConfig_2400.ConfigList(24).IndataValue = EditConfig_16.CValue

            BigConfig_2400.ConfigList(4).IndataValue = IIf(CheckBox2.Checked = True, 1, 0) '怠速调速使能

            BigConfig_2400.ConfigList(8).IndataValue = ComboBox5.SelectedIndex '按键持续有效使能
            BigConfig_2400.ConfigList(26).IndataValue = EditConfig_17.CValue
            BigConfig_2400.ConfigList(27).IndataValue = EditConfig_18.CValue
            BigConfig_2400.ConfigList(28).IndataValue = EditConfig_19.CValue
            BigConfig_2400.ConfigList(29).IndataValue = IIf(CheckBox3.Checked = True, 1, 0) '电位器调速使能
            ' Control and entry numbers do not line up here: EditConfig_22 feeds entry 30 and
            ' EditConfig_21 feeds entry 31. Likewise, EditConfig_20 feeds entry 35 below.
            BigConfig_2400.ConfigList(30).IndataValue = EditConfig_22.CValue
            BigConfig_2400.ConfigList(31).IndataValue = EditConfig_21.CValue

            BigConfig_2400.ConfigList(32).IndataValue = ComboBox4.SelectedIndex '传感器通道选择
            BigConfig_2400.ConfigList(33).IndataValue = IIf(CheckBox4.Checked = True, 1, 0) '抢开关控制器使能
            BigConfig_2400.ConfigList(34).IndataValue = EditConfig_23.CValue
            BigConfig_2400.ConfigList(35).IndataValue = EditConfig_20.CValue
            BigConfig_2400.ConfigList(36).IndataValue = EditConfig_24.CValue
            BigConfig_2400.ConfigList(37).IndataValue = EditConfig_25.CValue
            BigConfig_2400.ConfigList(38).IndataValue = EditConfig_26.CValue
            BigConfig_2400.ConfigList(39).IndataValue = EditConfig_27.CValue
            ' Entries 5, 6 and 7 are filled last even though their indexes are low. The order has
            ' no effect on the result unless an earlier line throws.
            BigConfig_2400.ConfigList(5).IndataValue = EditConfig_28.CValue
            BigConfig_2400.ConfigList(6).IndataValue = EditConfig_29.CValue

            BigConfig_2400.ConfigList(7).IndataValue = EditConfig_30.CValue '转速修正系数
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the display labels from current data on every tick. Nothing here writes to the
    ''' controller or to ConfigList.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' When ComData_Err Or Com_Err is true, every label this handler manages shows the
        ' placeholder "- - -". That includes the version-gated labels, which the other branch may
        ' leave untouched.
        If (ComData_Err Or Com_Err) Then

            LblV_1.Text = "- - -"
            LblV_2.Text = "- - -"
            LblV_3.Text = "- - -"
            Lbl_3.Text = "- - -"
            Lbl_4.Text = "- - -"
            Lbl_5.Text = "- - -"
            Lbl_6.Text = "- - -"
            Lbl_1.Text = "- - -"
            Lbl_2.Text = "- - -"
            Lbl_7.Text = "- - -"
            Lbl_8.Text = "- - -"
            Lbl_9.Text = "- - -"
            Lbl_10.Text = "- - -"
            Lbl_11.Text = "- - -"
            Lbl_12.Text = "- - -"
            Lbl_13.Text = "- - -"
            Lbl_14.Text = "- - -"
            Label4.Text = "- - -"
            Label5.Text = "- - -"
            Label6.Text = "- - -"
            Label9.Text = "- - -"
            Label8.Text = "- - -"
            Label7.Text = "- - -"
            Label14.Text = "- - -"
            Label13.Text = "- - -"

            Label11.Text = "- - -"
            Label12.Text = "- - -"
            Label15.Text = "- - -"
            Label16.Text = "- - -"
            Label17.Text = "- - -"
            Label18.Text = "- - -"

        Else
            ' ModValue is scaled by dividing and formatting. Entry 18 with ModValue 125 gives 125
            ' / 100 = 1.25, shown as "1.25". The / operator yields a Double, so the "0.00" format
            ' always prints two decimals.
            Lbl_3.Text = Format(BigConfig_2400.ConfigList(18).ModValue / 100, "0.00")

            ' Entries 16, 13 and 14 are shown unscaled with a percent sign, so ModValue 40 reads
            ' "40%". Entry 15 is in tenths: ModValue 35 becomes "3.5%".
            Lbl_4.Text = (BigConfig_2400.ConfigList(16).ModValue) & "%"
            ' Entry 17 is in hundredths of a second, so ModValue 250 gives "2.50s".
            Lbl_5.Text = Format(BigConfig_2400.ConfigList(17).ModValue / 100, "0.00") & "s"
            Lbl_6.Text = Format(BigConfig_2400.ConfigList(15).ModValue / 10, "0.0") & "%"
            ' Entries 10 and 11 are in tenths with no unit, so ModValue 512 shows "51.2".
            Lbl_1.Text = Format(BigConfig_2400.ConfigList(10).ModValue / 10, "0.0")
            Lbl_2.Text = Format(BigConfig_2400.ConfigList(11).ModValue / 10, "0.0")

            Lbl_7.Text = (BigConfig_2400.ConfigList(13).ModValue) & "%"
            Lbl_8.Text = (BigConfig_2400.ConfigList(14).ModValue) & "%"

             
            ' RealTimeData(108) is checked against two reserved codes before it is shown as a
            ' number. &H7FFF (32767) displays "++++kPa" and &H7FFE (32766) displays "####kPa"; any
            ' other value is joined to the unit as is.
            If RealTimeData(108) = &H7FFF Then
                LblV_1.Text = "++++kPa"
            ElseIf RealTimeData(108) = &H7FFE Then
                LblV_1.Text = "####kPa"
            Else
                LblV_1.Text = RealTimeData(108) & "kPa"
            End If


            ' RealTimeData(94) uses the same two reserved codes, with the unit " r/min " padded by
            ' spaces.
            If RealTimeData(94) = &H7FFF Then
                LblV_2.Text = "++++ r/min "
            ElseIf RealTimeData(94) = &H7FFE Then
                LblV_2.Text = "#### r/min "
            Else
                LblV_2.Text = RealTimeData(94) & " r/min "
            End If

            ' With ComboBox2 at index 0, the reading in RealTimeData(110) is ignored and LblV_3
            ' shows the placeholder, matching ComboBox2_SelectedIndexChanged, which disables the
            ' same label at that index. The test uses the combo's current selection, not entry 1,
            ' so it follows the user's choice even before WriteValue runs.
            If ComboBox2.SelectedIndex = 0 Then
                LblV_3.Text = "- - -"
            Else
                If RealTimeData(110) = &H7FFF Then
                    LblV_3.Text = "++++kPa"
                ElseIf RealTimeData(110) = &H7FFE Then
                    LblV_3.Text = "####kPa"
                Else
                    LblV_3.Text = RealTimeData(110) & "kPa"
                End If
            End If


            ' Entries 19 to 24 are the ones Button9 to Button14 write. Entries 20 and 21 are shown
            ' as bare numbers, and entry 22 is in tenths, so 155 shows "15.5%".
            Lbl_9.Text = (BigConfig_2400.ConfigList(19).ModValue) & "r"
            Lbl_10.Text = (BigConfig_2400.ConfigList(20).ModValue)
            Lbl_11.Text = (BigConfig_2400.ConfigList(21).ModValue)
            Lbl_12.Text = Format(BigConfig_2400.ConfigList(22).ModValue / 10, "0.0") & "%"
            Lbl_13.Text = (BigConfig_2400.ConfigList(23).ModValue) & "r/s"
            Lbl_14.Text = (BigConfig_2400.ConfigList(24).ModValue) & "r/s"

            ' Any exception inside this block is caught and discarded. A failure on one line, for
            ' example in the sensor-name lookup, leaves the labels after it unchanged, and the
            ' tick continues to the next block.
            Try
                ' Entries 26 to 32 are displayed only when RealTimeData(JianKong.控制器软件版本) is at least 12. Below
                ' that, these labels are not touched and keep whatever text they last had, such as
                ' "- - -" from a tick with a communication error.
                If RealTimeData(JianKong.控制器软件版本) >= 12 Then
                    ' Entries 26 to 28 are in hundredths of a volt, so ModValue 450 gives "4.50V".
                    ' Entry 29, filled from CheckBox3 by WriteValue, has no label here.
                    Label4.Text = Format(BigConfig_2400.ConfigList(26).ModValue / 100, "0.00") & "V"
                    Label5.Text = Format(BigConfig_2400.ConfigList(27).ModValue / 100, "0.00") & "V"
                    Label6.Text = Format(BigConfig_2400.ConfigList(28).ModValue / 100, "0.00") & "V"

                    ' Entries 30 and 31 are shown in whole ohms with no scaling.
                    Label9.Text = (BigConfig_2400.ConfigList(30).ModValue) & "Ω"
                    Label8.Text = (BigConfig_2400.ConfigList(31).ModValue) & "Ω"
                    ' Entry 32's ModValue is passed to one of three per-language lookups. The
                    ' lookup is chosen with the same language test as Linguister, so any language
                    ' other than the two Chinese ones gets the English one.
                    If Language = _Language.SimplifiedChinese Then
                        Label7.Text = AdjustSensorSelect_C(BigConfig_2400.ConfigList(32).ModValue)
                    ElseIf Language = _Language.TraditionalChinese Then
                        Label7.Text = AdjustSensorSelect_TW(BigConfig_2400.ConfigList(32).ModValue)
                    Else
                        Label7.Text = AdjustSensorSelect_E(BigConfig_2400.ConfigList(32).ModValue)
                    End If

                End If
            Catch ex As Exception

            End Try

            ' This is a second, higher threshold. A RealTimeData(JianKong.控制器软件版本) value from 12 to 15 shows
            ' the throttle and potentiometer block above but leaves these multi-gun labels
            ' unchanged.
            If RealTimeData(JianKong.控制器软件版本) >= 16 Then
                ' The pressure and speed pairs come from entries 34/35, 36/37 and 38/39, followed
                ' by entries 5 and 6 in seconds, and all are shown unscaled. These entries are
                ' filled in WriteValue from EditConfig_23, 20, 24, 25, 26, 27, 28 and 29.
                Label14.Text = (BigConfig_2400.ConfigList(34).ModValue) & "kPa"
                Label13.Text = (BigConfig_2400.ConfigList(35).ModValue) & "r/min"

                Label11.Text = (BigConfig_2400.ConfigList(36).ModValue) & "kPa"
                Label12.Text = (BigConfig_2400.ConfigList(37).ModValue) & "r/min"

                Label15.Text = (BigConfig_2400.ConfigList(38).ModValue) & "kPa"
                Label16.Text = (BigConfig_2400.ConfigList(39).ModValue) & "r/min"
                Label17.Text = (BigConfig_2400.ConfigList(5).ModValue) & "s"
                Label18.Text = (BigConfig_2400.ConfigList(6).ModValue) & "s"
            End If

        End If


    End Sub

    ''' <summary>
    ''' Sends only this one value to the controller. JZDataBuf receives the value in slot 0, and
    ''' ComCmd.WriteJZData receives the address of entry 18. Adding &amp;H0 leaves the address
    ''' unchanged, so an address A is written as A. Assigning into a UInt16 slot converts CValue, so
    ''' only values from 0 to 65535 can be staged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        ' Each click builds a new array instead of reusing the old one, so JZDataBuf holds exactly
        ' one element after any Set click in this form.
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_3.CValue '响应
        ' The buffer is filled before the address is assigned, so JZDataBuf already holds the new
        ' value when WriteJZData changes.
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(18).Address

    End Sub


    ''' <summary>
    ''' Same single-value write as Button3, sending EditConfig_4 to entry 16's address. Button5 to
    ''' Button8 repeat it for entries 17, 15, 10, 11, 13 and 14, each with the control WriteValue
    ''' pairs with that entry.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_4.CValue '增益
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(16).Address

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_5.CValue '稳定度
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(17).Address

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_6.CValue '不工作区
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(15).Address

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_1.CValue '中心(SW1)
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(10).Address

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_2.CValue '范围(SW2)
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(11).Address

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_7.CValue '增益
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(13).Address

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_8.CValue '稳定度
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(14).Address

    End Sub

   
    ''' <summary>
    ''' Index 0 disables the inlet-pressure caption, its value label and GroupBox5 together. Any
    ''' other index, including -1 when nothing is selected, enables them. Disabling GroupBox5 also
    ''' disables every control inside it.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex = 0 Then
            LblC_3.Enabled = False
            LblV_3.Enabled = False
            GroupBox5.Enabled = False
        Else
            LblC_3.Enabled = True
            LblV_3.Enabled = True
            GroupBox5.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets every caption from literal strings in one of three branches. The branches assign the
    ''' same controls, so calling this again after a language change leaves no caption from the
    ''' previous language. Only Text and CName change, never CValue, so running it does not alter
    ''' values waiting to be written.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.SimplifiedChinese Then
            GroupBox1.Text = "调速器类型"
            GroupBox3.Text = "调速控制(继电器)"
            CheckBox1.Text = "GOV反向输出"
            CheckBox2.Text = "怠速调速使能"
            Label19.Text = "按键调速持续有效" 
            Label1.Text = "调速接口类型"
            Label3.Text = "上电调速模式"
            EditConfig_3.CName = "响应"
            EditConfig_4.CName = "增益"
            EditConfig_5.CName = "稳定度"
            EditConfig_6.CName = "不工作区"
            GroupBox2.Text = "调速控制(GOV)"
            EditConfig_1.CName = "中心(SW1)"
            EditConfig_2.CName = "范围(SW2)"
            EditConfig_7.CName = "增益"
            EditConfig_8.CName = "稳定度"

            Button3.Text = "设置"
            Button4.Text = "设置"
            Button5.Text = "设置"
            Button6.Text = "设置"
            Button1.Text = "设置"
            Button2.Text = "设置"
            Button7.Text = "设置"
            Button8.Text = "设置"

            Button9.Text = "设置"
            Button10.Text = "设置"
            Button11.Text = "设置"
            Button12.Text = "设置"
            Button13.Text = "设置"
            Button14.Text = "设置"

            LblC_1.Text = "出水压力"
            LblC_2.Text = "发动机转速"
            Label2.Text = "调速稳定对象"

            LblC_3.Text = "进水压力"
            GroupBox5.Text = "进水压力调速"
            EditConfig_9.CName = "稳定值"

            GroupBox6.Text = "通信调速系数"
            EditConfig_10.CName = "系数"

            GroupBox7.Text = "调速控制(CAN)"
            EditConfig_11.CName = "手动调速步长"
            EditConfig_12.CName = "增益"
            EditConfig_13.CName = "稳定度"
            EditConfig_14.CName = "不工作区"
            EditConfig_15.CName = "升速速率"
            EditConfig_16.CName = "降速速率"

            GroupBox8.Text = "油门调速"
            EditConfig_17.CName = "起始电压"
            EditConfig_18.CName = "结束电压"
            EditConfig_19.CName = "调速步长"
            CheckBox3.Text = "电位器调速"
            EditConfig_22.CName = "起始电阻值"
            EditConfig_21.CName = "最大电阻值"
            Label10.Text = "传感器通道选择"

            Button15.Text = "设置"
            Button16.Text = "设置"
            Button17.Text = "设置"
            Button18.Text = "设置"
            Button19.Text = "设置"
            Button20.Text = "设置"

            CheckBox4.Text = "多水枪开关控制使能"
            EditConfig_23.CName = "单个水枪目标压力"
            EditConfig_20.CName = "单个水枪保持转速"
            EditConfig_24.CName = "二个水枪目标压力"
            EditConfig_25.CName = "二个水枪保持转速"
            EditConfig_26.CName = "三个水枪目标压力"
            EditConfig_27.CName = "三个水枪保持转速"

            EditConfig_28.CName = "水枪增加转速保持时间"
            EditConfig_29.CName = "水枪减少转速保持时间"

            Button23.Text = "设置"
            Button22.Text = "设置"
            Button21.Text = "设置"
            Button24.Text = "设置"
            Button25.Text = "设置"
            Button26.Text = "设置"
            Button27.Text = "设置"
            Button28.Text = "设置"

            GroupBox11.Text = "EDC16转速系数"
            EditConfig_30.CName = "系数"

        ElseIf Language = _Language.TraditionalChinese Then
            GroupBox1.Text = "調速器類型"
            GroupBox3.Text = "調速控制(繼電器)"
            CheckBox1.Text = "GOV反向輸出"
            CheckBox2.Text = "怠速調速使能"
            Label19.Text = "按鍵調速持續有效"
            Label1.Text = "調速接口類型"
            Label3.Text = "上電調速模式"
            EditConfig_3.CName = "響應"
            EditConfig_4.CName = "增益"
            EditConfig_5.CName = "穩定度"
            EditConfig_6.CName = "不工作區"
            GroupBox2.Text = "調速控制(GOV)"
            EditConfig_1.CName = "中心(SW1)"
            EditConfig_2.CName = "範圍(SW2)"
            EditConfig_7.CName = "增益"
            EditConfig_8.CName = "穩定度"

            Button3.Text = "設置"
            Button4.Text = "設置"
            Button5.Text = "設置"
            Button6.Text = "設置"
            Button1.Text = "設置"
            Button2.Text = "設置"
            Button7.Text = "設置"
            Button8.Text = "設置"

            Button9.Text = "設置"
            Button10.Text = "設置"
            Button11.Text = "設置"
            Button12.Text = "設置"
            Button13.Text = "設置"
            Button14.Text = "設置"

            LblC_1.Text = "出水壓力"
            LblC_2.Text = "發動機轉速"
            Label2.Text = "調速穩定對象"

            LblC_3.Text = "進水壓力"
            GroupBox5.Text = "進水壓力調速"
            EditConfig_9.CName = "穩定值"

            GroupBox6.Text = "通信調速係數"
            EditConfig_10.CName = "係數"

            GroupBox7.Text = "調速控制(CAN)"
            EditConfig_11.CName = "手動調速步長"
            EditConfig_12.CName = "增益"
            EditConfig_13.CName = "穩定度"
            EditConfig_14.CName = "不工作區"
            EditConfig_15.CName = "升速速率"
            EditConfig_16.CName = "降速速率"

            GroupBox8.Text = "油門調速"
            EditConfig_17.CName = "起始電壓"
            EditConfig_18.CName = "結束電壓"
            EditConfig_19.CName = "調速步長"
            CheckBox3.Text = "電位器調速"
            EditConfig_22.CName = "起始電阻值"
            EditConfig_21.CName = "最大電阻值"
            Label10.Text = "感測器通道選擇"

            Button15.Text = "設置"
            Button16.Text = "設置"
            Button17.Text = "設置"
            Button18.Text = "設置"
            Button19.Text = "設置"
            Button20.Text = "設置"

            CheckBox4.Text = "多水槍開關控制使能"
            EditConfig_23.CName = "單個水槍目標壓力"
            EditConfig_20.CName = "單個水槍保持轉速"
            EditConfig_24.CName = "二個水槍目標壓力"
            EditConfig_25.CName = "二個水槍保持轉速"
            EditConfig_26.CName = "三個水槍目標壓力"
            EditConfig_27.CName = "三個水槍保持轉速"
            EditConfig_28.CName = "水槍增加轉速保持時間"
            EditConfig_29.CName = "水槍減少轉速保持時間"

            Button23.Text = "設置"
            Button22.Text = "設置"
            Button21.Text = "設置"
            Button24.Text = "設置"
            Button25.Text = "設置"
            Button26.Text = "設置"
            Button27.Text = "設置"
            Button28.Text = "設置"

            GroupBox11.Text = "EDC16轉速係數"
            EditConfig_30.CName = "係數"

        Else
            GroupBox1.Text = "Adjust Speed Type"
            GroupBox3.Text = "Relay Control"
            CheckBox1.Text = "GOV Reverse"
            CheckBox2.Text = "Idle Speed AdjSpeed"
            Label19.Text = "KeyStaysEffect"
            Label1.Text = "Adjust Speed Type"
            Label3.Text = "PowerOnAdjSpeedMode"
            EditConfig_3.CName = "Response"
            EditConfig_4.CName = "Gain"
            EditConfig_5.CName = "Stability"
            EditConfig_6.CName = "Dead Band"
            GroupBox2.Text = "GOV Control"
            EditConfig_1.CName = "SW1"
            EditConfig_2.CName = "SW2"
            EditConfig_7.CName = "Gain"
            EditConfig_8.CName = "Stability"

            Button3.Text = "Set"
            Button4.Text = "Set"
            Button5.Text = "Set"
            Button6.Text = "Set"
            Button1.Text = "Set"
            Button2.Text = "Set"
            Button7.Text = "Set"
            Button8.Text = "Set"

            Button9.Text = "Set"
            Button10.Text = "Set"
            Button11.Text = "Set"
            Button12.Text = "Set"
            Button13.Text = "Set"
            Button14.Text = "Set"

            LblC_1.Text = "Outlet Pressure"
            LblC_2.Text = "Engine Speed"
            Label2.Text = "Adjust Speed Object"
            LblC_3.Text = "Inlet Pressure"
            GroupBox5.Text = "Inlet Pressure"
            EditConfig_9.CName = "Stability"

            GroupBox6.Text = "Manual Adjust Speed Step"
            EditConfig_10.CName = "Coefficient"

            GroupBox7.Text = "CAN Control"
            EditConfig_11.CName = "Manual Adj. Step"
            EditConfig_12.CName = "Gain"
            EditConfig_13.CName = "Stability"
            EditConfig_14.CName = "Dead Band"
            EditConfig_15.CName = "Raise Speed Rate"
            EditConfig_16.CName = "Drop Speed Rate"

            GroupBox8.Text = "Throttle AdjSpeed"
            EditConfig_17.CName = "Start Voltage"
            EditConfig_18.CName = "End Voltage"
            EditConfig_19.CName = "Adjust Step"
            CheckBox3.Text = "RP AdjSpeed"
            EditConfig_22.CName = "Start Res. Value"
            EditConfig_21.CName = "Max. Res. Value"
            Label10.Text = "RP Sensor Select"

            Button15.Text = "Set"
            Button16.Text = "Set"
            Button17.Text = "Set"
            Button18.Text = "Set"
            Button19.Text = "Set"
            Button20.Text = "Set"

            CheckBox4.Text = "Multi-gun on/off set"
            EditConfig_23.CName = "Single gun pressure"
            EditConfig_20.CName = "Single gun speed"
            EditConfig_24.CName = "Two guns pressure"
            EditConfig_25.CName = "Two guns speed"
            EditConfig_26.CName = "Three guns pressure"
            EditConfig_27.CName = "Three guns speed"
            EditConfig_28.CName = "Gun Speed+Holding"
            EditConfig_29.CName = "Gun Speed-Holding"

            Button23.Text = "Set"
            Button22.Text = "Set"
            Button21.Text = "Set"
            Button24.Text = "Set"
            Button25.Text = "Set"
            Button26.Text = "Set"
            Button27.Text = "Set"
            Button28.Text = "Set"

            GroupBox11.Text = "EDC16 Speed"
            EditConfig_30.CName = "Coefficient"

        End If
    End Sub

    ''' <summary>
    ''' Button9 through Button14 send EditConfig_11 to EditConfig_16 to entries 19 to 24 one at a
    ''' time, using the same staging order as Button3: buffer first, address last.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_11.CValue
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(19).Address
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_12.CValue
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(20).Address
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_13.CValue
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(21).Address
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_14.CValue
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(22).Address
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_15.CValue
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(23).Address
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_16.CValue
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(24).Address
    End Sub

    ''' <summary>
    ''' Button15 and Button16 send EditConfig_17 and EditConfig_18 to entries 26 and 27. Timer1_Tick
    ''' refreshes their labels only inside the version check, so below that threshold the labels do
    ''' not reflect a write.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_17.CValue
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(26).Address
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        JZDataBuf = New UInt16() {0}
        JZDataBuf(0) = EditConfig_18.CValue
        ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(27).Address
    End Sub

End Class
