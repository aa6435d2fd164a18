' Edits the outlet pressure sensor settings held in BigConfig_1400.ConfigList entries 533–539 and
' 574–579, moving them into controls with ReadValue and back with WriteValue. Load sets the
' language texts, fills the signal-source list and then reads. Closing the form always writes, and
' re-enabling it reads or writes depending on DALDARA.Common.ReadWriteFlag. Choosing a signal
' source switches six pressure fields between whole kPa and one-decimal MPa, based on that
' sensor's type and display unit, and then refreshes their kPa/psi/bar text.
Imports APC715N.Common_APC715N
Imports System.Windows.Forms
Public Class Frm_Out
    ''' <summary>
    ''' This fires on both enable and disable but acts only when the form becomes enabled. The
    ''' shared flag picks the direction, so the same event either reloads the controls from the list
    ''' or commits the current edits to it.
    ''' </summary>
    Private Sub Frm_Sensor_Oil_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If DALDARA.Common.ReadWriteFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

#Region "窗体关闭后，内容写入"
    Private Sub Frm_Sensor_Oil_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Every close commits the controls to the list, with no prompt, so any edit made on the
        ' form is kept.
        WriteValue()
    End Sub
#End Region

#Region "窗体加载/语言转换"
    Private Sub Frm_Sensor_Oil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Linguister()
        ' The items must exist before ReadValue sets SelectedIndex, because WinForms rejects an
        ' index beyond the item count.
        AddComboItem(ComboBox3, ParaSet_APC715N.SensorSelect_C, ParaSet_APC715N.SensorSelect_TW, ParaSet_APC715N.SensorSelect_E, Nothing, Nothing)
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' The source combo is set first. Its SelectedIndexChanged handler then sets the scale
            ' of the pressure fields before their values are loaded below, though that handler
            ' runs only if the index actually changes.
            ComboBox3.SelectedIndex = BigConfig_1400.ConfigList(533).IndataValue
            EditConfig_1.CValue = BigConfig_1400.ConfigList(534).IndataValue
            ' Entries 535, 537, 538, 577 and 578 pass through Cint16 here and through Cuint16 in
            ' WriteValue, so the two conversions must stay paired.
            EditConfig_2.CValue = Cint16(BigConfig_1400.ConfigList(535).IndataValue)
            ' A nonzero stored value checks the box, and WriteValue stores it back as 1 or 0.
            CheckBox2.Checked = BigConfig_1400.ConfigList(536).IndataValue
            EditConfig_3.CValue = Cint16(BigConfig_1400.ConfigList(537).IndataValue)
            EditConfig_4.CValue = Cint16(BigConfig_1400.ConfigList(538).IndataValue)
            EditConfig_5.CValue = BigConfig_1400.ConfigList(539).IndataValue
            EditConfig_6.CValue = BigConfig_1400.ConfigList(575).IndataValue
            CheckBox1.Checked = BigConfig_1400.ConfigList(574).IndataValue
            CheckBox3.Checked = BigConfig_1400.ConfigList(576).IndataValue
            EditConfig_8.CValue = Cint16(BigConfig_1400.ConfigList(577).IndataValue)
            EditConfig_9.CValue = Cint16(BigConfig_1400.ConfigList(578).IndataValue)
            EditConfig_7.CValue = BigConfig_1400.ConfigList(579).IndataValue
        Catch ex As Exception
            ' Assignments stop at the line that failed, so controls after it keep their previous
            ' values.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' This uses the same index-to-control mapping as ReadValue. Any entry added to one method must
    ''' be added to the other, or its edits are lost or never shown.
    ''' </summary>
    Private Sub WriteValue()
        BigConfig_1400.ConfigList(533).IndataValue = ComboBox3.SelectedIndex
        BigConfig_1400.ConfigList(534).IndataValue = EditConfig_1.CValue
        BigConfig_1400.ConfigList(535).IndataValue = Cuint16(EditConfig_2.CValue)
        BigConfig_1400.ConfigList(536).IndataValue = IIf(CheckBox2.Checked, 1, 0)
        BigConfig_1400.ConfigList(537).IndataValue = Cuint16(EditConfig_3.CValue)
        BigConfig_1400.ConfigList(538).IndataValue = Cuint16(EditConfig_4.CValue)
        BigConfig_1400.ConfigList(539).IndataValue = EditConfig_5.CValue
        BigConfig_1400.ConfigList(575).IndataValue = EditConfig_6.CValue
        BigConfig_1400.ConfigList(574).IndataValue = IIf(CheckBox1.Checked, 1, 0)
        BigConfig_1400.ConfigList(576).IndataValue = IIf(CheckBox3.Checked, 1, 0)
        BigConfig_1400.ConfigList(577).IndataValue = Cuint16(EditConfig_8.CValue)
        BigConfig_1400.ConfigList(578).IndataValue = Cuint16(EditConfig_9.CValue)
        BigConfig_1400.ConfigList(579).IndataValue = EditConfig_7.CValue
    End Sub

#End Region

#Region "压力使能"
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub


    ''' <summary>
    ''' This is a shared handler for the six pressure fields that builds the display text from
    ''' CValue. It is also called directly after a rescale. With CNTScale 1, a CValue of 500 shows
    ''' "500kPa(72.5Psi,5.0Bar)", using 0.145 psi per kPa and 100 kPa per bar.
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_2.CValueChange, EditConfig_3.CValueChange, EditConfig_4.CValueChange, EditConfig_8.CValueChange, EditConfig_9.CValueChange
        Dim eg As UserControl.EditConfig_ = sender
        If eg.CNTScale = 1 Then
            eg.CView = eg.CValue & "kPa(" & Format(eg.CValue * 0.145, "0.0#") & "Psi," & Format(eg.CValue / 100, "0.0#") & "Bar)"
        Else
            ' In the one-decimal mode CValue counts tenths of a MPa, i.e. bar. A CValue of 15
            ' shows "1.5MPa(217.5psi,15.0bar)".
            eg.CView = Format(eg.CValue / 10, "0.0") & "MPa(" & Format(eg.CValue * 14.5, "0.0") & "psi," & Format(eg.CValue, "0.0") & "bar)"
        End If
    End Sub
    ''' <summary>
    ''' Language 0 gives simplified Chinese and 2 gives traditional Chinese. Any other value falls
    ''' through to English.
    ''' </summary>
    Private Sub Linguister()
        If DALDARA.Common.Language = 0 Then
            Me.GroupBox1.Text = "出水压力传感器"
            Me.Label3.Text = "信号来源"

            Me.EditConfig_1.CName = "额定出水压力"
            Me.EditConfig_2.CName = "静态水压"
            Me.CheckBox2.Text = "压力高回怠速"
            Me.EditConfig_3.CName = "阈值"
            Me.EditConfig_4.CName = "返回值"
            Me.EditConfig_5.CName = "延时值"
            Me.EditConfig_6.CName = "传感器模块地址"
            Me.CheckBox1.Text = "通信获取压力使能"
            Me.CheckBox3.Text = "空载压力高警告"
            Me.EditConfig_8.CName = "阈值"
            Me.EditConfig_9.CName = "返回值"
            Me.EditConfig_7.CName = "延时值"
        ElseIf DALDARA.Common.Language = 2 Then
            Me.GroupBox1.Text = "出水壓力傳感器"
            Me.Label3.Text = "信號來源"

            Me.EditConfig_1.CName = "額定出水壓力"
            Me.EditConfig_2.CName = "靜態水壓"
            Me.CheckBox2.Text = "壓力高回怠速"
            Me.EditConfig_3.CName = "閾值"
            Me.EditConfig_4.CName = "返回值"
            Me.EditConfig_5.CName = "延時值"
            Me.EditConfig_6.CName = "傳感器模塊地址"
            Me.CheckBox1.Text = "通信獲取壓力使能"
            Me.CheckBox3.Text = "空載壓力高警告"
            Me.EditConfig_8.CName = "閾值"
            Me.EditConfig_9.CName = "返回值"
            Me.EditConfig_7.CName = "延時值"
        Else
            Me.GroupBox1.Text = "Outlet Pressure"
            Me.Label3.Text = "Signal Source"

            Me.EditConfig_1.CName = "Rated Outlet"
            Me.EditConfig_2.CName = "Static Press"
            Me.CheckBox2.Text = "Idle in High Press"
            Me.EditConfig_3.CName = "Set Value"
            Me.EditConfig_4.CName = "Return"
            Me.EditConfig_5.CName = "Delay"
            Me.EditConfig_6.CName = "Sensor Address"
            Me.CheckBox1.Text = "Comm.Get Press Set"
            Me.CheckBox3.Text = "NoLoad High Press."
            Me.EditConfig_8.CName = "Set Value"
            Me.EditConfig_9.CName = "Return"
            Me.EditConfig_7.CName = "Delay"
        End If
    End Sub
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Index 0 leaves the field scales and texts as they are.
        If ComboBox3.SelectedIndex > 0 Then
            ' The enum member name is built from the selected index, so Enum.Parse throws if
            ' Config_1400 has no member for that sensor number. That exception is not caught here.
            Dim idx As Integer = [Enum].Parse(GetType(Config_1400), "传感器" & CStr(ComboBox3.SelectedIndex) & "类型")
            If BigConfig_1400.ConfigList(idx).IndataValue = 2 Or BigConfig_1400.ConfigList(idx).IndataValue = 6 Then
                Dim idx1 As Integer = [Enum].Parse(GetType(Config_1400), "传感器" & CStr(ComboBox3.SelectedIndex) & "显示单位")
                ' Only sensor type 2 or 6 combined with display unit 3 or 4 selects the
                ' one-decimal MPa format. Every other combination falls back to whole kPa.
                If BigConfig_1400.ConfigList(idx1).IndataValue = 3 Or BigConfig_1400.ConfigList(idx1).IndataValue = 4 Then
                    ' The rated field goes through SetEditConfig, while the other five go through
                    ' SetEditConfigL.
                    SetEditConfig(EditConfig_1, 1)
                    SetEditConfigL(EditConfig_2, 1)
                    SetEditConfigL(EditConfig_3, 1)
                    SetEditConfigL(EditConfig_4, 1)
                    SetEditConfigL(EditConfig_8, 1)
                    SetEditConfigL(EditConfig_9, 1)
                Else
                    SetEditConfig(EditConfig_1, 0)
                    SetEditConfigL(EditConfig_2, 0)
                    SetEditConfigL(EditConfig_3, 0)
                    SetEditConfigL(EditConfig_4, 0)
                    SetEditConfigL(EditConfig_8, 0)
                    SetEditConfigL(EditConfig_9, 0)
                End If
            Else
                SetEditConfig(EditConfig_1, 0)
                SetEditConfigL(EditConfig_2, 0)
                SetEditConfigL(EditConfig_3, 0)
                SetEditConfigL(EditConfig_4, 0)
                SetEditConfigL(EditConfig_8, 0)
                SetEditConfigL(EditConfig_9, 0)
            End If
            ' The handler is called directly with a Nothing event argument, so each view string is
            ' rebuilt for the new CNTScale.
            EditConfig_1_CValueChange(EditConfig_1, Nothing)
            EditConfig_1_CValueChange(EditConfig_2, Nothing)
            EditConfig_1_CValueChange(EditConfig_3, Nothing)
            EditConfig_1_CValueChange(EditConfig_4, Nothing)
            EditConfig_1_CValueChange(EditConfig_8, Nothing)
            EditConfig_1_CValueChange(EditConfig_9, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' This switches an edit field between whole kPa (point 0) and one-decimal MPa (any other
    ''' point). It sets scale, step, decimals, unit and range text, then puts the saved number back.
    ''' </summary>
    Public Sub SetEditConfigL(ByRef eg As UserControl.EditConfig_, ByVal point As Integer)
        Dim lgValue As Long

        If point = 0 Then '显示格式为整数;
            ' The value is saved before the scale properties change and reassigned afterwards, so
            ' the stored number carries over. If CValue holds a fraction, the Long conversion
            ' rounds it.
            lgValue = eg.CValue '显示内容取整;
            eg.CNTScale = 1 '差;
            eg.CNumIncrement = 1 '增量;
            eg.CNumPoint = 0 '小数位数;
            eg.CValue = lgValue '差;
            eg.CUnit = "kPa" '单位;
            eg.CRange = "(-9000-9000)kPa" '量程;

        Else '显示格式为小数点后一位数;
            lgValue = eg.CValue '显示内容取整;
            ' A scale of 10 with one decimal place makes each stored unit a tenth, which matches
            ' the CValue / 10 MPa formula in the view handler.
            eg.CNTScale = 10 '差;
            eg.CNumIncrement = 0.1 '增量;
            eg.CNumPoint = 1 '小数位数;
            eg.CValue = lgValue '差;
            eg.CUnit = "MPa" '单位;
            eg.CRange = "(-900-900.0)MPa" '量程;
        End If
    End Sub

#End Region



    ''' <summary>
    ''' Unchecking disables Panel1, in the same way CheckBox2 controls Panel3.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel1.Enabled = CheckBox3.Checked
    End Sub
End Class
