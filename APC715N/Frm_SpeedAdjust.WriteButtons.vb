' Sends single speed- and position-control parameters from the form to the device, one button per
' parameter. Every write handler resets the shared JZDataBuf array to one element. It stores the
' control's value there as a 16-bit unsigned number. It then assigns that parameter's address to
' DALDARA.Common.ComCmd.WriteJZData, looked up in BigConfig_2400.ConfigList by a CV_BigConfig
' member. The other handlers only enable or disable panels to match a combo box or check boxes.
Partial Public Class Frm_SpeedAdjust
    Inherits System.Windows.Forms.Form

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' ReDim without Preserve replaces the buffer with a fresh one-element array (upper bound
        ' 0), so nothing from an earlier buffer survives.
        ReDim JZDataBuf(0)
        ' CUShort accepts only 0 to 65535, and a value outside that range raises an overflow error
        ' before any address is assigned.
        JZDataBuf(0) = CUShort(EditConfig_19.CValue)
        ' Adding &H0 leaves the address unchanged, so an Address of 100 is assigned as 100; the
        ' buffer is filled first and the address assigned last, the order every write handler here
        ' keeps.
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.同步跟踪脉冲).Address
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_22.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.位置控制带宽).Address
    End Sub


    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_21.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.APC控制输出带宽占空比).Address
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ReDim JZDataBuf(0)
        ' The stored value is the item's position in the list, not its text; with nothing
        ' selected, SelectedIndex is -1 and CUShort raises an overflow error.
        JZDataBuf(0) = CUShort(ComboBox4.SelectedIndex)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.速度脉冲输出方向设置).Address
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Panel2 is usable only for the fifth item (index 4); any other index, including -1 for no
        ' selection, disables it.
        If ComboBox1.SelectedIndex <> 4 Then
            Panel2.Enabled = False
        Else
            Panel2.Enabled = True
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox3.CheckedChanged
        ' The panel follows the check box directly, so its controls are usable only while the box
        ' is checked.
        Panel3.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox4.CheckedChanged
        Panel4.Enabled = CheckBox4.Checked
    End Sub

    Private Sub Button23_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button23.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_23.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.位置控制偏差低通滤波系数).Address
    End Sub

    Private Sub Button22_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button22.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_20.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.速度脉冲模式输入脉冲评率调整系数).Address

    End Sub

    Private Sub Button21_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button21.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_24.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.位置控制前馈系数).Address
    End Sub

    Private Sub Button24_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button24.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_25.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.运行及急停加速度).Address
    End Sub

    Private Sub Button25_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button25.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_26.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.电机转向设置).Address
    End Sub

    Private Sub Button26_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button26.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_27.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.电机限流值).Address
    End Sub

    Private Sub Button27_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button27.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_28.CValue)
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.动态力矩控制时差).Address
    End Sub

    Private Sub Button28_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button28.Click
        ReDim JZDataBuf(0)
        JZDataBuf(0) = CUShort(EditConfig_29.CValue)
        ' Nothing here records what was already written, so a second click assigns the same value
        ' and address again.
        DALDARA.Common.ComCmd.WriteJZData = &H0 + BigConfig_2400.ConfigList(CV_BigConfig.动态力矩控制时间).Address

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
