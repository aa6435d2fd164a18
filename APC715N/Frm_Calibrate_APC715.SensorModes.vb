' Handles mode selection for each channel on the calibration form. Clicking a radio button resets
' that channel's numeric input to 5 with two-decimal steps and sets that channel's entry in
' RSensorType to code 2. Clicking a button fills the one-element shared buffer
' Define_APC715N.JZDataBuf with the chosen mode (1, 2 or 3). It then stores a target address in
' ComCmd.WriteJZData, which every button also checks as a busy flag, so only one mode write can be
' pending at a time.
Imports System.Data.OleDb
Imports System.IO.Ports
Imports APC.Common
Imports APC715N.Mod_Enum_715N
Partial Public Class Frm_Calibrate_APC715
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each array starts unallocated and must be sized before any element is read or written.
    ''' </summary>
    Public Structure ReadValue
        Dim Sensor() As UShort          '传感器主机
        Dim Battery() As UShort         '电池主机
    End Structure
    Public Structure ReadXishu
        Dim Sensor() As UShort          '传感器主机
        Dim Battery() As UShort         '电池主机
    End Structure
    Public Structure ReadSensorType
        Dim Sensor() As UShort          '传感器类型0无，1温度，2压力
    End Structure
    Public Structure ReadCurrentSensorType
        Dim Sensor() As UShort          '传感器类型0无，1温度，2压力
    End Structure

    ''' <summary>
    ''' Channel index 5 pairs with NumericUpDown16, and the handlers below repeat the pattern for
    ''' indices 6 to 9, so RSensorType.Sensor must already hold at least ten elements.
    ''' </summary>
    Private Sub RadioButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.Click
        NumericUpDown16.Value = 5
        NumericUpDown16.DecimalPlaces = 2
        NumericUpDown16.Increment = 0.01D
        RSensorType.Sensor(5) = 2
    End Sub

    Private Sub RadioButton19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.Click
        NumericUpDown17.Value = 5
        NumericUpDown17.DecimalPlaces = 2
        NumericUpDown17.Increment = 0.01D
        RSensorType.Sensor(6) = 2
    End Sub

    Private Sub RadioButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.Click
        NumericUpDown18.Value = 5
        NumericUpDown18.DecimalPlaces = 2
        NumericUpDown18.Increment = 0.01D
        RSensorType.Sensor(7) = 2
    End Sub

    Private Sub RadioButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.Click
        NumericUpDown19.Value = 5
        NumericUpDown19.DecimalPlaces = 2
        NumericUpDown19.Increment = 0.01D
        RSensorType.Sensor(8) = 2
    End Sub

    Private Sub RadioButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.Click
        NumericUpDown110.Value = 5
        NumericUpDown110.DecimalPlaces = 2
        NumericUpDown110.Increment = 0.01D
        RSensorType.Sensor(9) = 2
    End Sub

    ''' <summary>
    ''' Example: with RadioButton11 checked the buffer holds 2 and the address is Addr_Config_1400 +
    ''' 151, and with neither RadioButton11 nor RadioButton10 checked the value falls back to 1.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' While the address is nonzero, clicks are ignored without queuing, so the user's choice
        ' is dropped.
        If (ComCmd.WriteJZData <> 0) Then Exit Sub  '正在写数据
        ' ReDim without Preserve discards the earlier buffer, leaving one element set to zero
        ' before the mode is stored.
        ReDim Define_APC715N.JZDataBuf(0)
        If RadioButton11.Checked Then
            Define_APC715N.JZDataBuf(0) = 2
        ElseIf RadioButton10.Checked Then
            Define_APC715N.JZDataBuf(0) = 3
        Else
            Define_APC715N.JZDataBuf(0) = 1
        End If
        ' The address is assigned last so that the buffer is complete before WriteJZData becomes
        ' nonzero. Across Button4 to Button8 the offsets rise by 50: 151, 201, 251, 301, 351.
        ComCmd.WriteJZData = CUInt(151 + Addr_Config_1400)   '要写的数据
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If (ComCmd.WriteJZData <> 0) Then Exit Sub  '正在写数据
        ReDim Define_APC715N.JZDataBuf(0)
        If RadioButton14.Checked Then
            Define_APC715N.JZDataBuf(0) = 2
        ElseIf RadioButton13.Checked Then
            Define_APC715N.JZDataBuf(0) = 3
        Else
            Define_APC715N.JZDataBuf(0) = 1
        End If
        ComCmd.WriteJZData = CUInt(201 + Addr_Config_1400)   '要写的数据
    End Sub

    ''' <summary>
    ''' RadioButton16 picks mode 3 here, while its own click handler above sets
    ''' RSensorType.Sensor(5) to 2.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If (ComCmd.WriteJZData <> 0) Then Exit Sub  '正在写数据
        ReDim Define_APC715N.JZDataBuf(0)
        If RadioButton17.Checked Then
            Define_APC715N.JZDataBuf(0) = 2
        ElseIf RadioButton16.Checked Then
            Define_APC715N.JZDataBuf(0) = 3
        Else
            Define_APC715N.JZDataBuf(0) = 1
        End If
        ComCmd.WriteJZData = CUInt(251 + Addr_Config_1400)   '要写的数据
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If (ComCmd.WriteJZData <> 0) Then Exit Sub  '正在写数据
        ReDim Define_APC715N.JZDataBuf(0)
        If RadioButton20.Checked Then
            Define_APC715N.JZDataBuf(0) = 2
        ElseIf RadioButton19.Checked Then
            Define_APC715N.JZDataBuf(0) = 3
        Else
            Define_APC715N.JZDataBuf(0) = 1
        End If
        ComCmd.WriteJZData = CUInt(301 + Addr_Config_1400)   '要写的数据
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If (ComCmd.WriteJZData <> 0) Then Exit Sub  '正在写数据
        ReDim Define_APC715N.JZDataBuf(0)
        If RadioButton23.Checked Then
            Define_APC715N.JZDataBuf(0) = 2
        ElseIf RadioButton22.Checked Then
            Define_APC715N.JZDataBuf(0) = 3
        Else
            Define_APC715N.JZDataBuf(0) = 1
        End If
        ' Offset 351 is the fifth and last step of the 50-wide series, matching channel index 9 in
        ' the radio handlers.
        ComCmd.WriteJZData = CUInt(351 + Addr_Config_1400)   '要写的数据
    End Sub
End Class
