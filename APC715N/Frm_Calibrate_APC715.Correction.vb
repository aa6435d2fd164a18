' Converts an operator-entered reading for one sensor into a correction value in JZDataBuf and,
' when the value is within range, sets ComCmd.WriteJZData to an address chosen by sensor type.
' Otherwise it shows a message and leaves WriteJZData unchanged.
Imports APC.Common

Partial Public Class Frm_Calibrate_APC715
    Inherits System.Windows.Forms.Form

    Private RValue As ReadValue

    Private RXishu As ReadXishu

#Region "修正页 修正值按钮事件"

    Private Sub ButtonNum_adjust(ByVal NumericUpDownValue As Double, ByVal num As Byte, Optional ByVal JZDataBufnum As Byte = 0)
        If RSensorType.Sensor(num) = 1 Then
            '传感器表压量程不等于4~20mA
            '当操作相斥或误差太大时不能保存校正数据。
            JZDataBuf(JZDataBufnum) = CUShort(NumericUpDownValue * 100 * RXishu.Sensor(num) / RValue.Sensor(num))
            ' The ratio value is accepted only within 700 to 1300; for example, entering 10 with
            ' RXishu 1000 and RValue 1000 gives 10*100*1000/1000 = 1000, which passes.
            If JZDataBuf(JZDataBufnum) < 700 Or JZDataBuf(JZDataBufnum) > 1300 Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 1 + CompanyJZAddr + num
        ElseIf RSensorType.Sensor(num) = 2 Then
            '传感器真空压量程不等于4~20mA
            '当操作相斥或误差太大时不能保存校正数据。
            JZDataBuf(JZDataBufnum) = CUShort(NumericUpDownValue * 100 * RXishu.Sensor(num) / RValue.Sensor(num))
            If JZDataBuf(JZDataBufnum) < 700 Or JZDataBuf(JZDataBufnum) > 1300 Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
            ComCmd.WriteJZData = 19 + CompanyJZAddr + num
        Else
            ' The offset is in tenths: entering 12.3 with RValue 120 and RXishu 5 gives 123-120+5
            ' = 8, stored as its 16-bit pattern.
            JZDataBuf(JZDataBufnum) = Cuint16(Cint16(NumericUpDownValue * 10) - Cint16(RValue.Sensor(num)) + Cint16(RXishu.Sensor(num)))
            ' Reading the stored word back as signed lets negative offsets down to -200 pass.
            If Cint16(JZDataBuf(JZDataBufnum)) > 200 Or Cint16(JZDataBuf(JZDataBufnum)) < -200 Then
                MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.误差太大_不能写入), MsgBoxStyle.Information, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示))
                Exit Sub
            End If
            ' Each sensor type uses its own base address (1, 19 or 35), offset by CompanyJZAddr
            ' and the sensor index.
            ComCmd.WriteJZData = 35 + CompanyJZAddr + num
        End If

    End Sub

#End Region

End Class
