' Button handlers and caption setup for a calibration form. Each write handler fills the shared
' JZDataBuf and then stores a start address relative to CompanyJZAddr into ComCmd.WriteJZData.
' Every write handler first checks whether that value is nonzero and returns if it is. The sensor
' handlers read RSensorType, RXishu and RValue, indexed by channel 0–9. The radio-button handlers
' at the end set RSensorType, which decides the word and formula Btn_All_1 uses for each channel.
' The battery and D+ handlers use index 0–2 of the same structures. Linguister only sets control
' captions and shares no state with the write path.
Imports APC.Common

Partial Public Class Frm_Calibrate_APC715
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores neutral values for the 44-word sensor block that Btn_All_1 writes from
    ''' CompanyJZAddr + 1: both sensor-type ratio ranges get 1000 and the offset range gets 0.
    ''' </summary>
    Private Sub Btn_Init_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_1.Click
        ' A nonzero WriteJZData is treated as a write still pending. Returning before the ReDim
        ' leaves the buffer that write was started with unchanged.
        If ComCmd.WriteJZData Then Exit Sub

        Dim copyIndex As Integer
        Dim fillIndex As Integer
        Dim resistIndex As Integer
        Dim voltIndex As Integer
        Dim zeroIndex As Integer

        ReDim JZDataBuf(43)
        For copyIndex = 0 To 43
            JZDataBuf(copyIndex) = JZSJData(1 + copyIndex)
        Next
        ' Every word starts as 65535. Only the three ranges below receive values, so words 10–17
        ' and 28–33 are sent as 65535.
        For fillIndex = 0 To 43
            JZDataBuf(fillIndex) = 65535
        Next
        ' Indices 0–9 are the type-1 ratio words of channel indices 0–9. 1000 is the midpoint of
        ' the 700..1300 window that the set handlers accept for a ratio.
        For resistIndex = 0 To 9
            JZDataBuf(resistIndex) = 1000
        Next
        ' Indices 18–27 are the type-2 ratio words, sent to addresses CompanyJZAddr + 19 to + 28.
        For voltIndex = 18 To 27
            JZDataBuf(voltIndex) = 1000
        Next
        ' Indices 34–43 are the offset words. 0 leaves a reading unshifted, which is the centre of
        ' the −200..200 window Btn_All_1 accepts.
        For zeroIndex = 34 To 43
            JZDataBuf(zeroIndex) = 0
        Next
        ' The start address is stored only after the buffer is complete. While WriteJZData stays
        ' nonzero, the guard at the top of every write handler in this file returns early.
        ComCmd.WriteJZData = CompanyJZAddr + 1
        ' Removes every error mark at once, including marks Btn_All_1 or Btn_All_2 left on inputs,
        ' since all of them are now reset.
        ErrorProvider1.Clear()
    End Sub

    ''' <summary>
    ''' Battery 1 correction (index 0), written alone to CompanyJZAddr + 17, the same address as
    ''' word 0 of Btn_All_2's block.
    ''' </summary>
    Private Sub Btn_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_21.Click

        Dim ex As Exception
        If ComCmd.WriteJZData Then Exit Sub

        ' ReDim without Preserve leaves the element at 0. The Catch below relies on that.
        ReDim JZDataBuf(0)
        Try
            ' New ratio = entered value × 10 × current ratio ÷ (|reading − 1| + 1). The divisor
            ' equals the reading for readings of 1 or more and is never below 1, so it cannot be
            ' zero. Example: 12.5 entered, ratio 1000, reading 125 gives 125 × 1000 ÷ 125 = 1000;
            ' a reading of 120 gives about 1041.7, which becomes 1042.
            JZDataBuf(0) = Convert.ToUInt16(NumericUpDown21.Value * 10 * RXishu.Battery(0) / (Math.Abs(RValue.Battery(0) - 1) + 1))
            ' Only ratios from 700 to 1300, at most 30% away from 1000, are written. Anything else
            ' shows the message and leaves WriteJZData at zero, so nothing is sent.
            If (JZDataBuf(0) < 700) Or (JZDataBuf(0) > 1300) Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
        Catch ex
            ' If Convert.ToUInt16 overflows (negative or above 65535), the element was never
            ' assigned and still holds 0 from the ReDim. This check then refuses it with the same
            ' message.
            If (JZDataBuf(0) < 700) Or (JZDataBuf(0) > 1300) Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
        End Try
        ComCmd.WriteJZData = CompanyJZAddr + 17
        ' Clears only this input's mark, which Btn_All_2 may have set. Marks on the other inputs
        ' stay.
        ErrorProvider1.SetError(NumericUpDown21, "")
    End Sub

    ''' <summary>
    ''' Same computation and checks as Btn_21, for battery 2 (index 1). It writes to CompanyJZAddr +
    ''' 34, which is word 17 of Btn_All_2's block.
    ''' </summary>
    Private Sub Btn_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_22.Click
        Dim ex As Exception

        If ComCmd.WriteJZData Then Exit Sub

        ReDim JZDataBuf(0)
        Try

            JZDataBuf(0) = Convert.ToUInt16(NumericUpDown22.Value * 10 * RXishu.Battery(1) / (Math.Abs(RValue.Battery(1) - 1) + 1))
            If (JZDataBuf(0) < 700) Or (JZDataBuf(0) > 1300) Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
        Catch ex
            If (JZDataBuf(0) < 700) Or (JZDataBuf(0) > 1300) Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
        End Try
        ' Battery 2 ratio at + 34. A single word written here replaces only that address.
        ComCmd.WriteJZData = CompanyJZAddr + 34
        ErrorProvider1.SetError(NumericUpDown22, "")
    End Sub

    ''' <summary>
    ''' Same computation and checks as Btn_21, for the D+ voltage (index 2). It writes to
    ''' CompanyJZAddr + 18, which is word 1 of Btn_All_2's block.
    ''' </summary>
    Private Sub Btn_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_23.Click
        Dim ex As Exception

        If ComCmd.WriteJZData Then Exit Sub
        ReDim JZDataBuf(0)
        Try
            JZDataBuf(0) = Convert.ToUInt16(NumericUpDown23.Value * 10 * RXishu.Battery(2) / (Math.Abs(RValue.Battery(2) - 1) + 1))
            If (JZDataBuf(0) < 700) Or (JZDataBuf(0) > 1300) Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
        Catch ex
            If (JZDataBuf(0) < 700) Or (JZDataBuf(0) > 1300) Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
        End Try
        ComCmd.WriteJZData = CompanyJZAddr + 18
        ErrorProvider1.SetError(NumericUpDown23, "")
    End Sub

    ''' <summary>
    ''' Writes all three voltage ratios in one 18-word request from CompanyJZAddr + 17. A bad
    ''' channel does not stop the others: its word becomes 65535 and its input gets an error mark
    ''' instead of a message box.
    ''' </summary>
    Private Sub Btn_All_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_2.Click
        Dim ex As Exception
        If ComCmd.WriteJZData Then Exit Sub
        Try
            Dim j As Byte
            Dim ex1 As Exception
            Dim ex2 As Exception
            Dim ex3 As Exception

            ' Word k of this buffer goes to CompanyJZAddr + 17 + k. Battery 1 is word 0, D+ is
            ' word 1 and battery 2 is word 17, matching Btn_21, Btn_23 and Btn_22.
            ReDim JZDataBuf(17)
            Try
                ' Same formula as the single-channel handlers. On overflow the word becomes 65535,
                ' which then fails the range test below and is marked like any out-of-range value.
                JZDataBuf(0) = Convert.ToUInt16(NumericUpDown21.Value * 10 * RXishu.Battery(0) / (Math.Abs(RValue.Battery(0) - 1) + 1))
            Catch ex1
                JZDataBuf(0) = 65535
            End Try
            Try
                JZDataBuf(1) = Convert.ToUInt16(NumericUpDown23.Value * 10 * RXishu.Battery(2) / (Math.Abs(RValue.Battery(2) - 1) + 1))
            Catch ex2
                JZDataBuf(1) = 65535
            End Try
            ' Words 2–16 fall on addresses + 19 to + 33, which include the type-2 ratio addresses
            ' Btn_All_1 uses. Like every word this action does not compute, they are sent as
            ' 65535.
            For j = 2 To 16
                JZDataBuf(j) = 65535
            Next
            Try
                JZDataBuf(17) = Convert.ToUInt16(NumericUpDown22.Value * 10 * RXishu.Battery(1) / (Math.Abs(RValue.Battery(1) - 1) + 1))
            Catch ex3
                JZDataBuf(17) = 65535
            End Try
            ' All marks are cleared first, so afterwards only the channels that failed this time
            ' carry one.
            ErrorProvider1.Clear()
            ' 65535 is above 1300, so a conversion failure from the Try above reaches this branch
            ' too and is marked.
            If (JZDataBuf(0) < 700) Or (JZDataBuf(0) > 1300) Then
                JZDataBuf(0) = 65535
                ErrorProvider1.SetIconAlignment(NumericUpDown21, ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown21, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入))
            End If
            If (JZDataBuf(1) < 700) Or (JZDataBuf(1) > 1300) Then
                JZDataBuf(1) = 65535
                ErrorProvider1.SetIconAlignment(NumericUpDown23, ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown23, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入))
            End If
            If (JZDataBuf(17) < 700) Or (JZDataBuf(17) > 1300) Then
                JZDataBuf(17) = 65535
                ErrorProvider1.SetIconAlignment(NumericUpDown22, ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown22, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入))
            End If
            ' The request is sent even when all three channels failed, in which case the three
            ' computed words are also 65535.
            ComCmd.WriteJZData = CompanyJZAddr + 17
        Catch ex

        End Try
    End Sub

    ''' <summary>
    ''' Writes the ten sensor corrections in one request, over the 44-word block Btn_Init_1 lays
    ''' out from CompanyJZAddr + 1: channel n's ratio at index n (type 1) or 18 + n (type 2), its
    ''' offset at 34 + n (any other type), each computed and checked as ButtonNum_adjust does.
    ''' Every other word is 65535.
    ''' </summary>
    Private Sub Btn_All_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_1.Click
        Dim ex As Exception
        If ComCmd.WriteJZData Then Exit Sub
        Try
            ' Position in this array is the channel index j. The same index selects RSensorType,
            ' RXishu and RValue entries, and the input that receives an error mark.
            Dim Values() As NumericUpDown = {NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, NumericUpDown15,
                                             NumericUpDown16, NumericUpDown17, NumericUpDown18, NumericUpDown19, NumericUpDown110}
            Dim j As Byte
            Dim Slot As Byte
            Dim Passed As Boolean
            Dim ex1 As Exception
            Dim Value As Double

            ' Each channel fills exactly one of its three possible words: ratio at j, ratio at 18
            ' + j, or offset at 34 + j. Its other two stay 65535.
            ReDim JZDataBuf(43)
            For j = 0 To 43
                JZDataBuf(j) = 65535
            Next
            ErrorProvider1.Clear()
            For j = 0 To 9
                ' NumericUpDown.Value is a Decimal and is converted to Double here for both
                ' formulas.
                Value = Values(j).Value
                Try
                    ' The radio handlers below set the type: 0 for the resistance option, and 1 or
                    ' 2 for the two other options. Any value other than 1 or 2 takes the offset
                    ' branch.
                    If RSensorType.Sensor(j) = 1 Or RSensorType.Sensor(j) = 2 Then
                        ' Slot is set before the conversion that can fail, so a failure still
                        ' marks and blanks this channel's own word. Example: channel index 3 of
                        ' type 2 uses slot 21, address CompanyJZAddr + 22.
                        Slot = IIf(RSensorType.Sensor(j) = 1, j, 18 + j)
                        ' Ratio = value × 100 × current ratio ÷ reading, with no guard on the
                        ' divisor. Example: the type-1 default 12.00, ratio 1000 and reading 1200
                        ' give 1200 × 1000 ÷ 1200 = 1000. A reading of 0 makes CUShort throw,
                        ' which ends in the Catch below.
                        JZDataBuf(Slot) = CUShort(Value * 100 * RXishu.Sensor(j) / RValue.Sensor(j))
                        ' Same 700..1300 window as the voltage ratios.
                        Passed = JZDataBuf(Slot) >= 700 And JZDataBuf(Slot) <= 1300
                    Else
                        Slot = 34 + j
                        ' Offset = value × 10 − reading + current offset. Example: the resistance
                        ' default 300.0 gives 3000; with reading 2995 and current offset 0 the
                        ' word is 5.
                        JZDataBuf(Slot) = Cuint16(Cint16(Value * 10) - Cint16(RValue.Sensor(j)) + Cint16(RXishu.Sensor(j)))
                        ' The offset must lie within −200..200. In the example above, 5 passes,
                        ' while a reading of 2700 (giving 300) fails.
                        Passed = Cint16(JZDataBuf(Slot)) <= 200 And Cint16(JZDataBuf(Slot)) >= -200
                    End If
                Catch ex1
                    ' Any exception while reading the type or converting counts as a failed
                    ' channel. Passed is assigned on every path, so no value carries over from the
                    ' previous channel.
                    Passed = False
                End Try
                ' As in Btn_All_2, a failed channel is sent as 65535 and marked, and the others
                ' are still written.
                If Not Passed Then
                    JZDataBuf(Slot) = 65535
                    ErrorProvider1.SetIconAlignment(Values(j), ErrorIconAlignment.MiddleLeft)
                    ErrorProvider1.SetError(Values(j), APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入))
                End If
            Next
            ' The 44 words are written even if every channel failed.
            ComCmd.WriteJZData = CompanyJZAddr + 1
        Catch ex

        End Try
    End Sub

    ''' <summary>
    ''' Writes ratio 1000 for battery 1, D+ and battery 2 in the same 18-word layout Btn_All_2 uses
    ''' at CompanyJZAddr + 17. The 15 words in between are 65535.
    ''' </summary>
    Private Sub Btn_Init_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_2.Click
        If ComCmd.WriteJZData Then Exit Sub
        Dim i As Byte
        ReDim JZDataBuf(17)

        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        For i = 2 To 16
            JZDataBuf(i) = 65535
        Next
        JZDataBuf(17) = 1000
        ErrorProvider1.Clear()
        ComCmd.WriteJZData = CompanyJZAddr + 17
    End Sub

    ''' <summary>
    ''' Sends the combo box's zero-based position as the expiry action at CompanyJZAddr + 56. The
    ''' order of the list items therefore defines the values the device receives.
    ''' </summary>
    Private Sub Btn_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_31.Click
        If ComCmd.WriteJZData Then Exit Sub

        ReDim JZDataBuf(0)
        JZDataBuf(0) = Cbo_31.SelectedIndex
        ComCmd.WriteJZData = CompanyJZAddr + 56
    End Sub

    Private Sub Btn_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_32.Click
        If ComCmd.WriteJZData Then Exit Sub

        ' Three words from CompanyJZAddr + 57: year, month and day taken from the date picker.
        ReDim JZDataBuf(2)
        ' Strings.Right keeps the last two characters of the year's text, and the assignment turns
        ' them back into a number from 0 to 99, so the century is not sent.
        JZDataBuf(0) = Strings.Right(Dtp_31.Value.Year, 2)
        JZDataBuf(1) = Dtp_31.Value.Month
        JZDataBuf(2) = Dtp_31.Value.Day
        ComCmd.WriteJZData = CompanyJZAddr + 57
    End Sub

    ''' <summary>
    ''' Sets captions in simplified Chinese or traditional Chinese, or in English for any other
    ''' Language value. Each branch touches the same controls.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.SimplifiedChinese Then
            GroupBox1.Text = "传感器"
            LblC_11.Text = "可编程传感器1"
            LblC_12.Text = "可编程传感器2"
            LblC_13.Text = "可编程传感器3"
            LblC_14.Text = "可编程传感器4"
            LblC_15.Text = "可编程传感器5"
            LblC_16.Text = "可编程传感器6"
            LblC_17.Text = "可编程传感器7"
            LblC_18.Text = "可编程传感器8"
            LblC_19.Text = "可编程传感器9"
            LblC_110.Text = "可编程传感器10"
            Btn_11.Text = "设置"
            Btn_12.Text = "设置"
            Btn_13.Text = "设置"
            Btn_14.Text = "设置"
            Btn_15.Text = "设置"
            Btn_16.Text = "设置"
            Btn_17.Text = "设置"
            Btn_18.Text = "设置"
            Btn_19.Text = "设置"
            Btn_110.Text = "设置"
            Btn_Init_1.Text = "默认值"
            Btn_All_1.Text = "设置全部"
            GroupBox2.Text = "电池电压"
            LblC_21.Text = "电池1电压"
            LblC_22.Text = "电池2电压"
            LblC_23.Text = "D+电压"
            Btn_21.Text = "设置"
            Btn_22.Text = "设置"
            Btn_23.Text = "设置"
            Btn_Init_2.Text = "默认值"
            Btn_All_2.Text = "设置全部"
            GroupBox3.Text = "授权期限设置"
            LblC_31.Text = "授权到期动作"
            LblC_32.Text = "授权期限"
            Btn_31.Text = "设置"
            Btn_32.Text = "设置"

            GroupBox5.Text = "可编程传感器1"
            GroupBox6.Text = "可编程传感器2"
            GroupBox7.Text = "可编程传感器3"
            GroupBox8.Text = "可编程传感器4"
            GroupBox9.Text = "可编程传感器5"
            GroupBox10.Text = "可编程传感器6"
            GroupBox11.Text = "可编程传感器7"
            GroupBox12.Text = "可编程传感器8"
            GroupBox13.Text = "可编程传感器9"
            GroupBox14.Text = "可编程传感器10"
            Button1.Text = "设置"
            Button2.Text = "设置"
            Button3.Text = "设置"
            Button4.Text = "设置"
            Button5.Text = "设置"
            Button6.Text = "设置"
            Button7.Text = "设置"
            Button8.Text = "设置"
            Button9.Text = "设置"
            Button10.Text = "设置"

            ' Only the resistance option of each channel gets a caption here. These are the radio
            ' buttons whose handlers set sensor type 0.
            RadioButton1.Text = "电阻型"
            RadioButton6.Text = "电阻型"
            RadioButton9.Text = "电阻型"
            RadioButton12.Text = "电阻型"
            RadioButton15.Text = "电阻型"
            RadioButton18.Text = "电阻型"
            RadioButton21.Text = "电阻型"
            RadioButton24.Text = "电阻型"
            RadioButton27.Text = "电阻型"
            RadioButton30.Text = "电阻型"

        ElseIf Language = _Language.TraditionalChinese Then
            GroupBox1.Text = "傳感器"
            LblC_11.Text = "可編程傳感器1"
            LblC_12.Text = "可編程傳感器2"
            LblC_13.Text = "可編程傳感器3"
            LblC_14.Text = "可編程傳感器4"
            LblC_15.Text = "可編程傳感器5"
            LblC_16.Text = "可編程傳感器6"
            LblC_17.Text = "可編程傳感器7"
            LblC_18.Text = "可編程傳感器8"
            LblC_19.Text = "可編程傳感器9"
            LblC_110.Text = "可編程傳感器10"
            Btn_11.Text = "設置"
            Btn_12.Text = "設置"
            Btn_13.Text = "設置"
            Btn_14.Text = "設置"
            Btn_15.Text = "設置"
            Btn_16.Text = "設置"
            Btn_17.Text = "設置"
            Btn_18.Text = "設置"
            Btn_19.Text = "設置"
            Btn_110.Text = "設置"
            Btn_Init_1.Text = "默認值"
            Btn_All_1.Text = "設置全部"
            GroupBox2.Text = "電池電壓"
            LblC_21.Text = "電池1電壓"
            LblC_22.Text = "電池2電壓"
            LblC_23.Text = "D+電壓"
            Btn_21.Text = "設置"
            Btn_22.Text = "設置"
            Btn_23.Text = "設置"
            Btn_Init_2.Text = "默認值"
            Btn_All_2.Text = "設置全部"
            GroupBox3.Text = "授權期限設置"
            LblC_31.Text = "授權到期動作"
            LblC_32.Text = "授權期限"
            Btn_31.Text = "設置"
            Btn_32.Text = "設置"

            GroupBox5.Text = "可編程傳感器1"
            GroupBox6.Text = "可編程傳感器2"
            GroupBox7.Text = "可編程傳感器3"
            GroupBox8.Text = "可編程傳感器4"
            GroupBox9.Text = "可編程傳感器5"
            GroupBox10.Text = "可編程傳感器6"
            GroupBox11.Text = "可編程傳感器7"
            GroupBox12.Text = "可編程傳感器8"
            GroupBox13.Text = "可編程傳感器9"
            GroupBox14.Text = "可編程傳感器10"
            Button1.Text = "設置"
            Button2.Text = "設置"
            Button3.Text = "設置"
            Button4.Text = "設置"
            Button5.Text = "設置"
            Button6.Text = "設置"
            Button7.Text = "設置"
            Button8.Text = "設置"
            Button9.Text = "設置"
            Button10.Text = "設置"

            RadioButton1.Text = "電阻型"
            RadioButton6.Text = "電阻型"
            RadioButton9.Text = "電阻型"
            RadioButton12.Text = "電阻型"
            RadioButton15.Text = "電阻型"
            RadioButton18.Text = "電阻型"
            RadioButton21.Text = "電阻型"
            RadioButton24.Text = "電阻型"
            RadioButton27.Text = "電阻型"
            RadioButton30.Text = "電阻型"
        Else
            ' English is the fallback for every Language value other than the two Chinese ones.
            GroupBox1.Text = "Sensor Value"
            LblC_11.Text = "Flexible 1"
            LblC_12.Text = "Flexible 2"
            LblC_13.Text = "Flexible 3"
            LblC_14.Text = "Flexible 4"
            LblC_15.Text = "Flexible 5"
            LblC_16.Text = "Flexible 6"
            LblC_17.Text = "Flexible 7"
            LblC_18.Text = "Flexible 8"
            LblC_19.Text = "Flexible 9"
            LblC_110.Text = "Flexible 10"
            Btn_11.Text = "Set"
            Btn_12.Text = "Set"
            Btn_13.Text = "Set"
            Btn_14.Text = "Set"
            Btn_15.Text = "Set"
            Btn_16.Text = "Set"
            Btn_17.Text = "Set"
            Btn_18.Text = "Set"
            Btn_19.Text = "Set"
            Btn_110.Text = "Set"
            Btn_Init_1.Text = "Default"
            Btn_All_1.Text = "Set All"
            GroupBox2.Text = "Voltage"
            LblC_21.Text = "Bat 1 Volt"
            LblC_22.Text = "Bat 2 Volt"
            LblC_23.Text = "D+ Volt"
            Btn_21.Text = "Set"
            Btn_22.Text = "Set"
            Btn_23.Text = "Set"
            Btn_Init_2.Text = "Default"
            Btn_All_2.Text = "Set All"
            GroupBox3.Text = "End Of The Mandate"
            LblC_31.Text = "Action"
            LblC_32.Text = "Mandate Date"
            Btn_31.Text = "Set"
            Btn_32.Text = "Set"

            GroupBox5.Text = "Flexible 1"
            GroupBox6.Text = "Flexible 2"
            GroupBox7.Text = "Flexible 3"
            GroupBox8.Text = "Flexible 4"
            GroupBox9.Text = "Flexible 5"
            GroupBox10.Text = "Flexible 6"
            GroupBox11.Text = "Flexible 7"
            GroupBox12.Text = "Flexible 8"
            GroupBox13.Text = "Flexible 9"
            GroupBox14.Text = "Flexible 10"
            Button1.Text = "Set"
            Button2.Text = "Set"
            Button3.Text = "Set"
            Button4.Text = "Set"
            Button5.Text = "Set"
            Button6.Text = "Set"
            Button7.Text = "Set"
            Button8.Text = "Set"
            Button9.Text = "Set"
            Button10.Text = "Set"

            RadioButton1.Text = "Resistance"
            RadioButton6.Text = "Resistance"
            RadioButton9.Text = "Resistance"
            RadioButton12.Text = "Resistance"
            RadioButton15.Text = "Resistance"
            RadioButton18.Text = "Resistance"
            RadioButton21.Text = "Resistance"
            RadioButton24.Text = "Resistance"
            RadioButton27.Text = "Resistance"
            RadioButton30.Text = "Resistance"

        End If
    End Sub

    ''' <summary>
    ''' A resistance option sets its channel to type 0, so Btn_All_1 sends the input as an offset.
    ''' The input restarts at 300.0 with 0.1 steps, and the × 10 in the offset formula makes each
    ''' step one unit: 300.0 becomes 3000.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        NumericUpDown11.Value = 300
        NumericUpDown11.DecimalPlaces = 1
        NumericUpDown11.Increment = 0.1D
        RSensorType.Sensor(0) = 0
    End Sub

    ''' <summary>
    ''' Channel index 1 of the resistance group. The following handlers in this group differ only in
    ''' the input and the index they set.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        NumericUpDown12.Value = 300
        NumericUpDown12.DecimalPlaces = 1
        NumericUpDown12.Increment = 0.1D
        RSensorType.Sensor(1) = 0
    End Sub

    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        NumericUpDown13.Value = 300
        NumericUpDown13.DecimalPlaces = 1
        NumericUpDown13.Increment = 0.1D
        RSensorType.Sensor(2) = 0
    End Sub

    Private Sub RadioButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.Click
        NumericUpDown14.Value = 300
        NumericUpDown14.DecimalPlaces = 1
        NumericUpDown14.Increment = 0.1D
        RSensorType.Sensor(3) = 0
    End Sub

    Private Sub RadioButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.Click
        NumericUpDown15.Value = 300
        NumericUpDown15.DecimalPlaces = 1
        NumericUpDown15.Increment = 0.1D
        RSensorType.Sensor(4) = 0
    End Sub

    Private Sub RadioButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.Click
        NumericUpDown16.Value = 300
        NumericUpDown16.DecimalPlaces = 1
        NumericUpDown16.Increment = 0.1D
        RSensorType.Sensor(5) = 0
    End Sub

    Private Sub RadioButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.Click
        NumericUpDown17.Value = 300
        NumericUpDown17.DecimalPlaces = 1
        NumericUpDown17.Increment = 0.1D
        RSensorType.Sensor(6) = 0
    End Sub

    Private Sub RadioButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.Click
        NumericUpDown18.Value = 300
        NumericUpDown18.DecimalPlaces = 1
        NumericUpDown18.Increment = 0.1D
        RSensorType.Sensor(7) = 0
    End Sub

    Private Sub RadioButton27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.Click
        NumericUpDown19.Value = 300
        NumericUpDown19.DecimalPlaces = 1
        NumericUpDown19.Increment = 0.1D
        RSensorType.Sensor(8) = 0
    End Sub

    Private Sub RadioButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.Click
        NumericUpDown110.Value = 300
        NumericUpDown110.DecimalPlaces = 1
        NumericUpDown110.Increment = 0.1D
        RSensorType.Sensor(9) = 0
    End Sub

    ''' <summary>
    ''' Type 1 puts the channel's ratio in word j. The input restarts at 12.00 with 0.01 steps, and
    ''' the × 100 in Btn_All_1 makes each step one unit: 12.00 becomes 1200.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        NumericUpDown11.Value = 12D
        NumericUpDown11.DecimalPlaces = 2
        NumericUpDown11.Increment = 0.01D
        RSensorType.Sensor(0) = 1
    End Sub

    ''' <summary>
    ''' Channel index 1 of the type-1 group. The rest of the group follows the same pattern with the
    ''' next input and index.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        NumericUpDown12.Value = 12D
        NumericUpDown12.DecimalPlaces = 2
        NumericUpDown12.Increment = 0.01D
        RSensorType.Sensor(1) = 1
    End Sub

    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        NumericUpDown13.Value = 12D
        NumericUpDown13.DecimalPlaces = 2
        NumericUpDown13.Increment = 0.01D
        RSensorType.Sensor(2) = 1
    End Sub

    Private Sub RadioButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.Click
        NumericUpDown14.Value = 12D
        NumericUpDown14.DecimalPlaces = 2
        NumericUpDown14.Increment = 0.01D
        RSensorType.Sensor(3) = 1
    End Sub

    Private Sub RadioButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.Click
        NumericUpDown15.Value = 12D
        NumericUpDown15.DecimalPlaces = 2
        NumericUpDown15.Increment = 0.01D
        RSensorType.Sensor(4) = 1
    End Sub

    Private Sub RadioButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.Click
        NumericUpDown16.Value = 12D
        NumericUpDown16.DecimalPlaces = 2
        NumericUpDown16.Increment = 0.01D
        RSensorType.Sensor(5) = 1
    End Sub

    Private Sub RadioButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.Click
        NumericUpDown17.Value = 12D
        NumericUpDown17.DecimalPlaces = 2
        NumericUpDown17.Increment = 0.01D
        RSensorType.Sensor(6) = 1
    End Sub

    Private Sub RadioButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.Click
        NumericUpDown18.Value = 12D
        NumericUpDown18.DecimalPlaces = 2
        NumericUpDown18.Increment = 0.01D
        RSensorType.Sensor(7) = 1
    End Sub

    Private Sub RadioButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.Click
        NumericUpDown19.Value = 12D
        NumericUpDown19.DecimalPlaces = 2
        NumericUpDown19.Increment = 0.01D
        RSensorType.Sensor(8) = 1
    End Sub

    Private Sub RadioButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.Click
        NumericUpDown110.Value = 12D
        NumericUpDown110.DecimalPlaces = 2
        NumericUpDown110.Increment = 0.01D
        RSensorType.Sensor(9) = 1
    End Sub

    ''' <summary>
    ''' Type 2 puts the channel's ratio in word 18 + j. The input restarts at 5.00 with 0.01 steps;
    ''' after the × 100 in Btn_All_1, 5.00 becomes 500.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        NumericUpDown11.Value = 5
        NumericUpDown11.DecimalPlaces = 2
        NumericUpDown11.Increment = 0.01D
        RSensorType.Sensor(0) = 2
    End Sub

    ''' <summary>
    ''' Channel index 1 of the type-2 group. As in the other groups, only the input and the index
    ''' change between handlers.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        NumericUpDown12.Value = 5
        NumericUpDown12.DecimalPlaces = 2
        NumericUpDown12.Increment = 0.01D
        RSensorType.Sensor(1) = 2
    End Sub

    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        NumericUpDown13.Value = 5
        NumericUpDown13.DecimalPlaces = 2
        NumericUpDown13.Increment = 0.01D
        RSensorType.Sensor(2) = 2
    End Sub

    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        NumericUpDown14.Value = 5
        NumericUpDown14.DecimalPlaces = 2
        NumericUpDown14.Increment = 0.01D
        RSensorType.Sensor(3) = 2
    End Sub

    Private Sub RadioButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.Click
        NumericUpDown15.Value = 5
        NumericUpDown15.DecimalPlaces = 2
        NumericUpDown15.Increment = 0.01D
        RSensorType.Sensor(4) = 2
    End Sub

End Class
