' Maps a fuel-level sensor settings form onto entries 328 to 334 of BigConfig_1300.ConfigList.
' Load fills the combo box, sets the captions and then reads the stored values into the controls.
' When the form is re-enabled, the shared ReadWriteFlag chooses whether to reload or store, and
' closing the form always stores. Each checkbox is saved as 1 or 0 and decides whether its panel
' of inputs can be edited.
Imports APC.Define
Imports APC.Common

Imports APC1700.Common_APC1700
Imports APC1700.Define_APC1700

''' <summary>
''' 3.燃油位传感器
''' </summary>
''' <remarks></remarks>
Public Class Frm_Sensor_3FuelLevel

#Region "事件"
    ''' <summary>
    ''' Only the change to enabled does anything; becoming disabled neither reads nor writes.
    ''' </summary>
    Private Sub Frm_Sensor_Oil_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadWriteFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing always saves, so any edits made since the last read reach the shared list.
    ''' </summary>
    Private Sub Frm_Sensor_Oil_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' The combo box must be filled before ReadValue runs, or the stored index would fall outside
    ''' the item list.
    ''' </summary>
    Private Sub Frm_Sensor_Oil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '----------------初始化
        AddComboItem(ComboBox3, SensorSetN_C, SensorSetN_TW, SensorSetN_E)

        '----------------界面语言
        Linguister()
        '----------------读取数值
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' An index outside the combo box's item range throws here, so the catch shows a
            ' message and none of the later fields or panels are updated.
            ComboBox3.SelectedIndex = _
                BigConfig_1300.ConfigList(328).IndataValue    '燃油位

            ' A stored 1 means checked and any other value means unchecked, which mirrors the 1 or
            ' 0 that WriteValue stores.
            CheckBox3.Checked = IIf(BigConfig_1300.ConfigList(329).IndataValue = 1, True, False)
            EditConfig_6.CValue = BigConfig_1300.ConfigList(330).IndataValue
            EditConfig_7.CValue = BigConfig_1300.ConfigList(331).IndataValue
            EditConfig_8.CValue = BigConfig_1300.ConfigList(332).IndataValue

            CheckBox4.Checked = IIf(BigConfig_1300.ConfigList(333).IndataValue = 1, True, False)
            EditConfig_9.CValue = BigConfig_1300.ConfigList(334).IndataValue

            ' The panels follow the stored flags directly, because the checkbox handlers do not
            ' fire when a checkbox already holds that value.
            Panel4.Enabled = IIf(BigConfig_1300.ConfigList(329).IndataValue = 1, True, False)
            Panel5.Enabled = IIf(BigConfig_1300.ConfigList(333).IndataValue = 1, True, False)

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' No error handling here, so a failure while storing a value reaches the calling event.
    ''' </summary>
    Private Sub WriteValue()
        ' An empty selection gives -1, and that value is stored unchanged.
        BigConfig_1300.ConfigList(328).IndataValue = ComboBox3.SelectedIndex

        BigConfig_1300.ConfigList(329).IndataValue = IIf(CheckBox3.Checked, 1, 0)
        BigConfig_1300.ConfigList(330).IndataValue = EditConfig_6.CValue
        BigConfig_1300.ConfigList(331).IndataValue = EditConfig_7.CValue
        BigConfig_1300.ConfigList(332).IndataValue = EditConfig_8.CValue

        BigConfig_1300.ConfigList(333).IndataValue = IIf(CheckBox4.Checked, 1, 0)
        BigConfig_1300.ConfigList(334).IndataValue = EditConfig_9.CValue
    End Sub

    ''' <summary>
    ''' Enables or disables the pump timing inputs as the user ticks the box.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm_Curve_temp As New Frm_curve
        ' Curve_Caption and Curve_Type are shared values, set before the dialog opens.
        Curve_Caption = Me.Text       '标题

        Curve_Type = 2  '2.燃油位传感器,曲线类型

        frm_Curve_temp.Tag = 0         '0.查看曲线

        frm_Curve_temp.ShowDialog()
        frm_Curve_temp.Close()
    End Sub
#End Region

#Region "自定义函数"
    ''' <summary>
    ''' Any language other than the two Chinese variants falls through to English.
    ''' </summary>
    Private Sub Linguister()
        '界面语言

        If Language = _Language.SimplifiedChinese Then
            '-------------------------------------------Chinese
            GroupBox1.Text = "燃油位传感器设置"
            Label3.Text = "信号来源"

            CheckBox3.Text = "燃油泵控制"
            EditConfig_6.CName = "打开"
            EditConfig_7.CName = "关闭"
            EditConfig_8.CName = "最长打开时间"

            CheckBox4.Text = "油箱容积设置"
            EditConfig_9.CName = "油箱容积"

        ElseIf Language = _Language.TraditionalChinese Then
            '-------------------------------------------Chinese（Taiwan）
            GroupBox1.Text = "燃油位傳感器設置"
            Label3.Text = "信號來源"

            CheckBox3.Text = "燃油泵控制"
            EditConfig_6.CName = "打開"
            EditConfig_7.CName = "關閉"
            EditConfig_8.CName = "最長打開時間"

            CheckBox4.Text = "油箱容積設置"
            EditConfig_9.CName = "油箱容積"
        Else
            '----------------------------------------------English
            GroupBox1.Text = "Oil Level Sensor "
            Label3.Text = "Signal Source"

            CheckBox3.Text = "Fuel Pump Control"
            EditConfig_6.CName = "On"
            EditConfig_7.CName = "Off"
            EditConfig_8.CName = "Max On Time"

            CheckBox4.Text = "FuelTankCapacity Set"
            EditConfig_9.CName = "Capacity"

        End If
    End Sub
#End Region
End Class
