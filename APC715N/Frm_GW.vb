''' <summary>
''' Binds the pipe-pressure settings in Define_APC715N.BigConfig_1400.ConfigList to this form: the
''' signal source combo, and two enable/threshold/delay groups for start return and under start. On
''' load, captions are set for the current language, the combo is filled and ReadValue copies stored
''' values into the controls. Re-enabling the form either reads or writes depending on
''' DALDARA.Common.ReadWriteFlag, and closing it always writes back. The chosen source sensor's type
''' and display unit decide, through SetEditConfigL, whether both threshold editors work in whole
''' kPa or in tenths of MPa; EditConfig_1_CValueChange then rebuilds their readout.
''' </summary>
Public Class Frm_GW
#Region "窗体"

    ' 激活该窗体时获取数据，窗体非激活状态不处理周期命令
    Private Sub Frm_Sensor_Oil_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Only the transition to enabled does any work; being disabled neither reads nor saves.
        If Me.Enabled Then
            If (DALDARA.Common.ReadWriteFlag) Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ' 关闭该窗体时保存数据
    Private Sub Frm_Sensor_Oil_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_Oil_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Linguister()
        ' Items must be added before ReadValue. A stored source outside the list leaves the combo
        ' empty, and WriteValue then keeps the stored source.
        Common_APC715N.AddComboItem(ComboBox3, ParaSet_APC715N.SensorSelect_C, ParaSet_APC715N.SensorSelect_TW, ParaSet_APC715N.SensorSelect_E, Nothing, Nothing)
        ReadValue()
    End Sub

#End Region

#Region "方法"

    Private Sub ReadValue()
        Try
            ' IIf evaluates both branches, and an index past the end of the item list becomes -1.
            ' For example, a stored 5 with fewer items clears the selection instead of throwing.
            ComboBox3.SelectedIndex = IIf(Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.管网压力信号来源).IndataValue < ComboBox3.Items.Count, Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.管网压力信号来源).IndataValue, -1)
            Me.CheckBox1.Checked = Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.开机返回使能).IndataValue
            ' Thresholds pass through Cint16 here and through Cuint16 in WriteValue, so the two
            ' conversions must be changed together.
            Me.EditConfig_1.CValue = Common_APC715N.Cint16(Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.开机返回阈值或百分比).IndataValue)
            Me.EditConfig_2.CValue = Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.开机返回延时值).IndataValue
            Me.CheckBox2.Checked = Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.过低开机使能).IndataValue
            Me.EditConfig_3.CValue = Common_APC715N.Cint16(Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.过低开机阈值或百分比).IndataValue)
            Me.EditConfig_5.CValue = Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.过低开机延时值).IndataValue
            ' The index was set before the thresholds were loaded, and setting an unchanged index
            ' raises no event, so the handler is run again to apply the source's scale and readout
            ' to the loaded values.
            ComboBox3_SelectedIndexChanged(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        If ComboBox3.SelectedIndex >= 0 Then Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.管网压力信号来源).IndataValue = ComboBox3.SelectedIndex
        ' The enable flags are stored as 1 or 0, not as Boolean.
        Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.开机返回使能).IndataValue = IIf(Me.CheckBox1.Checked, 1, 0)
        Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.开机返回阈值或百分比).IndataValue = Common_APC715N.Cuint16(Me.EditConfig_1.CValue)
        Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.开机返回延时值).IndataValue = Me.EditConfig_2.CValue
        Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.过低开机使能).IndataValue = IIf(Me.CheckBox2.Checked, 1, 0)
        Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.过低开机阈值或百分比).IndataValue = Common_APC715N.Cuint16(Me.EditConfig_3.CValue)
        Define_APC715N.BigConfig_1400.ConfigList(Mod_Enum_715N.Config_1400.过低开机延时值).IndataValue = Me.EditConfig_5.CValue
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The panel is usable only while its box is ticked. Setting Checked in ReadValue drives
        ' this as well.
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    ''' <summary>
    ''' One handler serves both threshold editors. ComboBox3_SelectedIndexChanged also calls it
    ''' directly, passing the editor as sender.
    ''' </summary>
    Private Sub EditConfig_1_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_3.CValueChange, EditConfig_1.CValueChange
        Dim ec As UserControl.EditConfig_ = sender
        ' CNTScale 1 is the kPa mode set by SetEditConfigL. For example, CValue 500 shows
        ' "500kPa(72.5Psi,5.0Bar)".
        If (ec.CNTScale = 1) Then
            ec.CView = ec.CValue & "kPa" & "(" & Format(ec.CValue * 0.145, "0.0#") & "Psi," & Format(ec.CValue / 100, "0.0#") & "Bar" & ")"
        Else
            ' In MPa mode CValue counts tenths of MPa, which equals bar. For example, 25 shows
            ' "2.5MPa(362.5psi,25.0bar)".
            ec.CView = Format(ec.CValue / 10, "0.0") & "MPa" & "(" & Format(ec.CValue * 14.5, "0.0") & "psi," & Format(ec.CValue, "0.0") & "bar" & ")"
        End If
    End Sub

    Private Sub Linguister()
        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
            Me.GroupBox1.Text = "管网压力"
            Label3.Text = "信号来源"
            CheckBox1.Text = "开机返回"
            EditConfig_1.CName = "阈值"
            EditConfig_2.CName = "延时值"
            CheckBox2.Text = "过低开机"
            EditConfig_3.CName = "阈值"
            EditConfig_5.CName = "延时值"
        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            Me.GroupBox1.Text = "管網壓力"
            Label3.Text = "信號來源"
            CheckBox1.Text = "開機返回"
            EditConfig_1.CName = "閾值"
            EditConfig_2.CName = "延時值"
            CheckBox2.Text = "過低警告"
            EditConfig_3.CName = "閾值"
            EditConfig_5.CName = "延時值"
        Else
            Me.GroupBox1.Text = "Pipe Pressure"
            Label3.Text = "Signal Source"
            CheckBox1.Text = "Start Return"
            EditConfig_1.CName = "Set Value"
            EditConfig_2.CName = "Delay"
            CheckBox2.Text = "Under Start"
            EditConfig_3.CName = "Set Value"
            EditConfig_5.CName = "Delay"
        End If
    End Sub

#End Region

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Dim cfg_type As Integer
        Dim cfg_point As Integer
        ' Index 0 looks up no sensor, so the editors keep their current scale.
        If ComboBox3.SelectedIndex > 0 Then
            ' Index k selects the enum member named "传感器" & k & "类型". Enum.Parse throws if no such
            ' member exists.
            cfg_type = System.Enum.Parse(GetType(Mod_Enum_715N.Config_1400), "传感器" & ComboBox3.SelectedIndex & "类型")
            ' Only sensor types 2 or 6 are checked for a display unit. Any other type falls back
            ' to kPa.
            If Define_APC715N.BigConfig_1400.ConfigList(cfg_type).IndataValue = 2 Or Define_APC715N.BigConfig_1400.ConfigList(cfg_type).IndataValue = 6 Then
                cfg_point = System.Enum.Parse(GetType(Mod_Enum_715N.Config_1400), "传感器" & ComboBox3.SelectedIndex & "显示单位")
                ' Display unit 3 or 4 switches both editors to MPa with one decimal. Any other
                ' unit uses whole kPa.
                If Define_APC715N.BigConfig_1400.ConfigList(cfg_point).IndataValue = 3 Or Define_APC715N.BigConfig_1400.ConfigList(cfg_point).IndataValue = 4 Then
                    SetEditConfigL(EditConfig_1, 1)
                    SetEditConfigL(EditConfig_3, 1)
                Else
                    SetEditConfigL(EditConfig_1, 0)
                    SetEditConfigL(EditConfig_3, 0)
                End If
            Else
                SetEditConfigL(EditConfig_1, 0)
                SetEditConfigL(EditConfig_3, 0)
            End If
            EditConfig_1_CValueChange(EditConfig_1, Nothing)
            EditConfig_1_CValueChange(EditConfig_3, Nothing)
        End If
    End Sub

    Public Sub SetEditConfigL(ByRef eg As UserControl.EditConfig_, ByVal point As Integer)
        Dim _cValue As Long
        ' Point 0 selects kPa mode with scale 1 and step 1. Any other value selects MPa mode with
        ' scale 10 and step 0.1.
        If point = 0 Then
            _cValue = eg.CValue
            eg.CNTScale = 1
            eg.CNumIncrement = 1
            eg.CNumPoint = 0
            ' The saved number is put back after the scale settings change, so only its
            ' presentation changes. For example, 25 reads as 25kPa or as 2.5MPa.
            eg.CValue = _cValue
            eg.CUnit = "kPa"
            eg.CRange = "(-9000-9000)kPa"
        Else
            _cValue = eg.CValue
            eg.CNTScale = 10
            eg.CNumIncrement = 0.1
            eg.CNumPoint = 1
            eg.CValue = _cValue
            eg.CUnit = "MPa"
            eg.CRange = "(-900-900.0)MPa"
        End If
    End Sub
End Class
