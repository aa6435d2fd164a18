' Shows and edits the auto start inhibit block of Define_APC715N.BigConfig_1300: the enable flag,
' a monthly, weekly or daily cycle, and the day, hour, minute and duration. Load sets the texts
' and fills the lists for the stored cycle. It then copies the table into the controls with
' ReadValue, and only after that sets frmLoad. From then on, each time the page is enabled it
' follows the shared ReadWriteFlag, reloading from the table or storing its controls with
' WriteValue; closing the form stores them too. The day list is rebuilt whenever the cycle
' changes, so the cycle must be set before the day.
Imports DALDARA

Public Class Frm_Stop
    ''' <summary>
    ''' Stays False until Load has filled every list and read the values, so the cycle list's change
    ''' handler does nothing while Load sets the page up.
    ''' </summary>
    Private frmLoad As Boolean  '窗体是否已加载

    '窗体使能事件
    Private Sub Frm_Stop_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Only the switch to enabled acts. RefreshPage disables and then re-enables the page, so
        ' the disabling half is ignored.
        If Enabled Then
            If ReadWriteFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    '窗体关闭事件
    Private Sub Frm_Stop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    '窗体加载事件
    Private Sub Frm_Stop_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '多语言
        Linguister()
        '增加循环选择
        AddComboItem(ComboBox2, _
                    ParaSet_APC715N.CycleMode_C, ParaSet_APC715N.CycleMode_TW, ParaSet_APC715N.CycleMode_E, Nothing, Nothing)
        '根据循环选择，设置窗体
        Select Case Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机循环选择).IndataValue
            Case 0  '每月
                Add_Day()
                Panel5.Top = 66
            Case 1  '每周
                Add_Week()
                Panel5.Top = 66
            Case 2  '每天
                ' For a daily block there is no day, so the hour/minute panel is moved up to
                ' cover the day row.
                Panel5.Top = ComboBox3.Top - 5
        End Select
        '增加时分
        Add_Hour()
        Add_Min()
        '读取到界面
        ReadValue()
        frmLoad = True
    End Sub
    '读值到窗体
    Private Sub ReadValue()
        Try
            CheckBox1.Checked = CType(Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机使能设置).IndataValue, Boolean)
            ' The cycle must be set before the day. Once frmLoad is True, this fires
            ' ComboBox2_SelectedIndexChanged, which rebuilds ComboBox3 for the new cycle and would
            ' reset any day set earlier.
            ComboBox2.SelectedIndex = Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机循环选择).IndataValue
            Select Case ComboBox2.SelectedIndex
                Case 0  '每月
                    ' Month days are stored as 1 to 31 while the list index runs 0 to 30, so a
                    ' stored 15 selects index 14. An out-of-range value makes SelectedIndex throw;
                    ' the catch shows it, and the fields after it stay unloaded.
                    ComboBox3.SelectedIndex = Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机每月日设置).IndataValue - 1
                Case 1  '每周
                    ComboBox3.SelectedIndex = Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机每周设置).IndataValue
                Case 3
                    Panel5.Top = ComboBox3.Top - 5
            End Select
            ' The hour and minute lists start at 0, so each index equals its stored value.
            ComboBox4.SelectedIndex = Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机时间小时).IndataValue
            ComboBox5.SelectedIndex = Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机时间分钟).IndataValue
            EditConfig_1.CValue = Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机持续时间).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message + vbCr + "Error:" + Me.Name + ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    '将窗体控件值写到内存
    Private Sub WriteValue()
        Try
            Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机使能设置).IndataValue = _
                IIf(CheckBox1.Checked, 1, 0)
            Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机循环选择).IndataValue = ComboBox2.SelectedIndex
            ' Only the day field for the current cycle is written. The other one, and both for a
            ' daily block, keep their table values.
            Select Case ComboBox2.SelectedIndex
                Case 0
                    ' This is the inverse of the read, so index 14 is stored as day 15.
                    Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机每月日设置).IndataValue = ComboBox3.SelectedIndex + 1
                Case 1
                    Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机每周设置).IndataValue = ComboBox3.SelectedIndex
            End Select
            Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机时间小时).IndataValue = ComboBox4.SelectedIndex
            Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机时间分钟).IndataValue = ComboBox5.SelectedIndex
            Define_APC715N.BigConfig_1300.ConfigList(Config_1300.不开机持续时间).IndataValue = EditConfig_1.CValue
        Catch ex As Exception
            MsgBox(ex.Message + vbCr + "Error:" + Me.Name + ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    '增加日
    Private Sub Add_Day()
        ComboBox3.Items.Clear()
        ComboBox3.BeginUpdate()
        For nd As Byte = 1 To 31
            ComboBox3.Items.Add(nd)
        Next
        ' After a refill, a new cycle starts at day 1 (or the first weekday) until the user picks
        ' one, and WriteValue stores that default.
        ComboBox3.SelectedIndex = 0
        ComboBox3.EndUpdate()
    End Sub
    '增加小时
    Private Sub Add_Hour()
        ComboBox4.Items.Clear()
        ComboBox4.BeginUpdate()
        For nh As Byte = 0 To 23
            ComboBox4.Items.Add(nh)
        Next
        ComboBox4.SelectedIndex = 0
        ComboBox4.EndUpdate()
    End Sub
    '增加分钟
    Private Sub Add_Min()
        ComboBox5.Items.Clear()
        ComboBox5.BeginUpdate()
        For nh As Byte = 0 To 59
            ComboBox5.Items.Add(nh)
        Next
        ComboBox5.SelectedIndex = 0
        ComboBox5.EndUpdate()
    End Sub
    '增加星期
    Private Sub Add_Week()
        ComboBox3.Items.Clear()
        AddComboItem(ComboBox3, _
            ParaSet_APC715N.WeekList_C, ParaSet_APC715N.WeekList_TW, ParaSet_APC715N.WeekList_E, Nothing, Nothing)
        ComboBox3.SelectedIndex = 0
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Panel2 is usable only while the inhibit is enabled. ReadValue also runs this when
        ' setting Checked changes the value.
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Ignores the changes made during Load, whose own Select Case has already laid out the
        ' page.
        If Not frmLoad Then Return
        Select Case ComboBox2.SelectedIndex
            Case 0
                Add_Day()
                Panel5.Top = 66
            Case 1
                Add_Week()
                Panel5.Top = 66
            Case 2
                Panel5.Top = ComboBox3.Top - 5
        End Select
    End Sub
    '多语言
    Private Sub Linguister()
        ' Any language other than the two Chinese ones gets the English texts.
        If Language = _Language.SimplifiedChinese Then  '中文
            CheckBox1.Text = "自动开机禁止"
            Label2.Text = "循环设置"
            Label3.Text = "不开机时刻(日)"
            Label4.Text = "不开机时刻(时)"
            Label5.Text = "不开机时刻(分)"
            EditConfig_1.CName = "持续运行时间"
        ElseIf Language = _Language.TraditionalChinese Then  '台湾语言
            CheckBox1.Text = "自動開機禁止"
            Label2.Text = "循環設置"
            Label3.Text = "不開機時刻(日)"
            Label4.Text = "不開機時刻(時)"
            Label5.Text = "不開機時刻(分)"
            EditConfig_1.CName = "持續運行時間"
        Else    '英语
            CheckBox1.Text = "Auto Start Inhibit"
            Label2.Text = "Schedule Period"
            Label3.Text = "Time(Day)"
            Label4.Text = "Time(Hour)"
            Label5.Text = "Time(Minute)"
            EditConfig_1.CName = "Duration"
        End If
    End Sub
End Class
