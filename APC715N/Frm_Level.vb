''' <summary>
''' Fuel level sensor settings form that mirrors five entries of the shared BigConfig_1400
''' configuration list into its controls and back. On load it applies captions for the current
''' language, fills the signal-source combo, then reads the stored values. When the form becomes
''' enabled, the shared ReadWriteFlag decides whether to refresh the controls from the list or push
''' the control values into it. Closing the form writes the values back.
''' </summary>
Public Class Frm_Level

    ''' <summary>
    ''' Nothing happens when the form is disabled. Only the change to enabled reads or writes, so
    ''' the same event can either reload the controls or commit them to the list.
    ''' </summary>
    Private Sub Frm_Sensor_Level_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If DALDARA.Common.ReadWriteFlag = True Then
                '读参数
                Me.ReadValue()
            Else
                '写参数
                Me.WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_Level_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.WriteValue()
    End Sub

    Private Sub Frm_Sensor_Level_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Linguister()
        Common_APC715N.AddComboItem(ComboBox3, ParaSet_APC715N.SensorSelect_C, ParaSet_APC715N.SensorSelect_TW, ParaSet_APC715N.SensorSelect_E, Nothing, Nothing)
        Me.ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' Indices 528 to 532 must match those in WriteValue. The combo items are added in Load
            ' before this runs. A stored index outside the list leaves the combo empty, and
            ' WriteValue then keeps the stored index.
            ComboBox3.SelectedIndex = IIf(Define_APC715N.BigConfig_1400.ConfigList(528).IndataValue < ComboBox3.Items.Count, Define_APC715N.BigConfig_1400.ConfigList(528).IndataValue, -1)

            CheckBox2.Checked = Define_APC715N.BigConfig_1400.ConfigList(529).IndataValue
            EditConfig_4.CValue = Define_APC715N.BigConfig_1400.ConfigList(530).IndataValue
            EditConfig_5.CValue = Define_APC715N.BigConfig_1400.ConfigList(531).IndataValue
            EditConfig_6.CValue = Define_APC715N.BigConfig_1400.ConfigList(532).IndataValue

        Catch ex As Exception
            ' Any failed assignment skips the ones after it, so the controls further down keep
            ' their earlier values. The message names this form and method.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        If ComboBox3.SelectedIndex >= 0 Then Define_APC715N.BigConfig_1400.ConfigList(528).IndataValue = ComboBox3.SelectedIndex()

        ' The box is stored as 1 or 0. ReadValue converts the stored number back to Boolean, so
        ' any nonzero value shows as checked.
        Define_APC715N.BigConfig_1400.ConfigList(529).IndataValue = IIf(CheckBox2.Checked, 1, 0)
        Define_APC715N.BigConfig_1400.ConfigList(530).IndataValue = EditConfig_4.CValue
        Define_APC715N.BigConfig_1400.ConfigList(531).IndataValue = EditConfig_5.CValue
        Define_APC715N.BigConfig_1400.ConfigList(532).IndataValue = EditConfig_6.CValue

    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' Setting Checked in ReadValue updates the panel only when the value actually changes,
        ' because this event fires only on a change.
        Me.Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub Linguister()
        ' Simplified and Traditional Chinese are checked explicitly. Every other language falls
        ' back to the English captions.
        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then  '语言切换
            GroupBox1.Text = "燃油位传感器"
            CheckBox2.Text = "燃油泵输出"
            EditConfig_4.CName = "打开"
            EditConfig_5.CName = "关闭"
            EditConfig_6.CName = "最大打开时间"
            Label3.Text = "信号来源"
        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            GroupBox1.Text = "燃油位傳感器"
            CheckBox2.Text = "燃油泵輸出"
            EditConfig_4.CName = "打開"
            EditConfig_5.CName = "關閉"
            EditConfig_6.CName = "最長打開時間"
            Label3.Text = "信號來源"
        Else
            GroupBox1.Text = "Fuel Level Sensor"
            CheckBox2.Text = "Fuel Pump Control"
            EditConfig_4.CName = "On"
            EditConfig_5.CName = "Off"
            EditConfig_6.CName = "Max Time"
            Label3.Text = "Signal Source"
        End If
    End Sub

End Class
