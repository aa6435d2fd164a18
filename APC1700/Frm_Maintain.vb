''' <summary>
''' Edits one maintenance slot of a shared configuration table, choosing the slot from the number
''' stored in the form's Tag. Each slot uses 20 consecutive entries of BigConfig_2300.ConfigList,
''' starting at (index-1)*20. On Load the form fills the combo boxes, applies the language, and then
''' ReadValue copies the table into the controls. WriteValue copies the controls back on close, and
''' each time the form becomes enabled the global ReadWriteFlag picks which direction to copy. Slots
''' 5 to 10 also keep a custom label string in Config_string, edited in TextBox1, which shows a grey
''' placeholder while it is empty.
''' </summary>
Public Class Frm_Maintain
    '该窗体的编号
    Private index As UShort = 0

    ''' <summary>
    ''' Stays False until the end of Load, so text-box events raised while ReadValue fills TextBox1
    ''' are ignored.
    ''' </summary>
    Private frmLoad As Boolean = False
    ''' <summary>
    ''' Reacts only when the form becomes enabled: if ReadWriteFlag is set, the controls are
    ''' refreshed from the table, otherwise the controls are written into it.
    ''' </summary>
    Private Sub Frm_Alt_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If DALDARA.Common.ReadWriteFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Alt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        WriteValue()

    End Sub

    Private Sub Frm_Alt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The slot number must be 1 or more for the (index-1)*20 offsets to land inside the table.
        index = Me.Tag

        ''下拉列表,增加"选择项"
        Common_APC1700.AddComboItem(ComboBox1, ParaSet_APC1700.MaintainActionType_C, ParaSet_APC1700.MaintainActionType_TW, ParaSet_APC1700.MaintainActionType_E)
        Common_APC1700.AddComboItem(ComboBox2, ParaSet_APC1700.MaintainActionType_C, ParaSet_APC1700.MaintainActionType_TW, ParaSet_APC1700.MaintainActionType_E)
        Common_APC1700.AddComboItem(ComboBox3, ParaSet_APC1700.ClockType_C, ParaSet_APC1700.ClockType_TW, ParaSet_APC1700.ClockType_E)

        '初始化语言
        Linguister()

        ReadValue()
        ' The custom label panel is shown only for slots 5 and up, the same range that
        ' ReadStrValue and WriteStrValue handle.
        If index < 5 Then
            Panel2.Visible = False
        Else
            Panel2.Visible = True
        End If
        ' Timer mode is fixed: ReadValue always selects item 0 and WriteValue always stores 0 at
        ' offset 7.
        ComboBox3.Enabled = False
        frmLoad = True

    End Sub
    '读结构体到界面上
    Private Sub ReadValue()
        ' Offsets inside a slot are 0 enable, 1 and 2 the first time and action, 3 and 4 the
        ' second time and action, 7 timer mode and 8 reset. For example, slot 3 has base 40, so
        ' its enable flag is entry 40 and its reset flag is entry 48.
        FlowLayoutPanel1.Enabled = IIf(BigConfig_2300.ConfigList(0 + (index - 1) * 20).IndataValue = 1, True, False)
        CheckBox1.Checked = IIf(BigConfig_2300.ConfigList(0 + (index - 1) * 20).IndataValue = 1, True, False)
        CheckBox2.Checked = IIf(BigConfig_2300.ConfigList(8 + (index - 1) * 20).IndataValue = 1, True, False)
        ' The stored number is used directly as a list position, so it must be a valid item index
        ' for the list filled at Load.
        ComboBox1.SelectedIndex = BigConfig_2300.ConfigList(2 + (index - 1) * 20).IndataValue
        ComboBox3.SelectedIndex = 0
        EditConfig_1.CValue = BigConfig_2300.ConfigList(1 + (index - 1) * 20).IndataValue
        EditConfig_2.CValue = BigConfig_2300.ConfigList(3 + (index - 1) * 20).IndataValue
        ComboBox2.SelectedIndex = BigConfig_2300.ConfigList(4 + (index - 1) * 20).IndataValue

        ' For slots below 5 this leaves TextBox1 unchanged.
        ReadStrValue(index)
    End Sub
    '界面数据写入结构体
    Private Sub WriteValue()
        ' Uses the same offsets as ReadValue, so any change to the layout must be made in both
        ' methods.
        BigConfig_2300.ConfigList(0 + (index - 1) * 20).IndataValue = IIf(CheckBox1.Checked, 1, 0)
        BigConfig_2300.ConfigList(8 + (index - 1) * 20).IndataValue = IIf(CheckBox2.Checked, 1, 0)
        BigConfig_2300.ConfigList(2 + (index - 1) * 20).IndataValue = ComboBox1.SelectedIndex
        BigConfig_2300.ConfigList(7 + (index - 1) * 20).IndataValue = 0   '计时方式
        BigConfig_2300.ConfigList(1 + (index - 1) * 20).IndataValue = EditConfig_1.CValue
        BigConfig_2300.ConfigList(3 + (index - 1) * 20).IndataValue = EditConfig_2.CValue
        BigConfig_2300.ConfigList(4 + (index - 1) * 20).IndataValue = ComboBox2.SelectedIndex
        ' The label text is saved together with the numeric fields on every write.
        WriteStrValue(TextBox1, index)
    End Sub


    Private Sub selectCheck()
    End Sub


    Private Sub TextBox1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        If Not frmLoad Then
            Exit Sub
        End If

        Dim tmp As TextBox = CType(sender, TextBox)
        ' If the box is left blank or still holds the placeholder, the placeholder is put back in
        ' grey (124,124,124).
        If Trim(tmp.Text) = "" Or tmp.Text = Info(ParaSet_APC1700.info_Text.输入维护标签) Then
            tmp.Text = Info(ParaSet_APC1700.info_Text.输入维护标签)
            tmp.ForeColor = Color.FromArgb(CType(124, Byte), CType(124, Byte), CType(124, Byte))
        End If

    End Sub
    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        If Not frmLoad Then
            Exit Sub
        End If
        Dim tmp As TextBox = CType(sender, TextBox)
        ' Clicking on the placeholder clears it and switches to black text, so the user types into
        ' an empty box.
        If tmp.Text = Info(ParaSet_APC1700.info_Text.输入维护标签) Then
            tmp.Text = ""
            tmp.ForeColor = Color.Black
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Not frmLoad Then
            Exit Sub
        End If
        Dim tmp As TextBox = CType(sender, TextBox)
        ' The placeholder itself skips the length check, which is called with a limit of 18.
        If Not tmp.Text = Info(ParaSet_APC1700.info_Text.输入维护标签) Then
            Common_APC1700.ChkTxtMaxByte(tmp, 18)
        End If

    End Sub

    Private Sub WriteStrValue(ByRef UserText As TextBox, ByVal inputindex As Integer)
        Dim tmp As String
        ' Entry 72 is checked in all three language tables, so a placeholder left over from any
        ' language is stored as an empty string.
        If UserText.Text = ParaSet_APC1700.info_Text_C(72) Or UserText.Text = ParaSet_APC1700.info_Text_TW(72) Or UserText.Text = ParaSet_APC1700.info_Text_E(72) Then
            tmp = ""
        Else
            ' Only leading spaces are removed; trailing spaces are kept and written back to the
            ' box.
            tmp = LTrim(UserText.Text)
            UserText.Text = tmp
        End If

        ' The slot number minus 5 picks the field, so slot 7 gives case 2 and writes 维护7标签. Slots
        ' outside 5 to 10 match no case and store nothing.
        Select Case inputindex - 5
            Case 0
                Config_string.维护5标签 = tmp
            Case 1
                Config_string.维护6标签 = tmp
            Case 2
                Config_string.维护7标签 = tmp
            Case 3
                Config_string.维护8标签 = tmp
            Case 4
                Config_string.维护9标签 = tmp
            Case 5
                Config_string.维护10标签 = tmp
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same slot-to-field mapping as WriteStrValue.
    ''' </summary>
    Private Sub ReadStrValue(ByVal inputindex As Integer)
        Select Case inputindex - 5
            Case 0
                TextBox1.Text = Config_string.维护5标签
            Case 1
                TextBox1.Text = Config_string.维护6标签
            Case 2
                TextBox1.Text = Config_string.维护7标签
            Case 3
                TextBox1.Text = Config_string.维护8标签
            Case 4
                TextBox1.Text = Config_string.维护9标签
            Case 5
                TextBox1.Text = Config_string.维护10标签
        End Select

    End Sub

    Private Sub Linguister()
        ' The window title and the enable checkbox both take the slot's name from the
        ' Maintain_name tables.
        Me.Text = GetDisplayStr(ParaSet_APC1700.Maintain_name_C, ParaSet_APC1700.Maintain_name_TW, ParaSet_APC1700.Maintain_name_E, index)
        CheckBox1.Text = GetDisplayStr(ParaSet_APC1700.Maintain_name_C, ParaSet_APC1700.Maintain_name_TW, ParaSet_APC1700.Maintain_name_E, index)

        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
            CheckBox2.Text = "重置维护时间"
            Label1.Text = "维护时间到动作"
            Label3.Text = "计时方式"
            EditConfig_1.CName = "维护时间"
            Label4.Text = "自定义字串"
            GroupBox2.Text = "预维护设置"
            EditConfig_2.CName = "时间"
            Label2.Text = "动作"

        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            CheckBox2.Text = "重置維護時間"
            Label1.Text = "維護時間到動作"
            Label3.Text = "計時方式"
            EditConfig_1.CName = "維護時間"
            Label4.Text = "自定義字串"
            GroupBox2.Text = "預維護設置"
            EditConfig_2.CName = "時間"
            Label2.Text = "動作"
        Else
            CheckBox2.Text = "Reset Maintenance"
            Label1.Text = "Time Over Action"
            Label3.Text = "Timer Mode"
            EditConfig_1.CName = "Time"
            Label4.Text = "Custom Name "
            GroupBox2.Text = "Pre-Maintenance"
            EditConfig_2.CName = "Time"
            Label2.Text = "Action"
        End If
        ' Sets the checkbox caption again to the title chosen above.
        CheckBox1.Text = Me.Text


    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Keeps the settings panel enabled only while the slot is switched on, matching what
        ' ReadValue sets from offset 0.
        FlowLayoutPanel1.Enabled = CheckBox1.Checked
    End Sub

    ''' <summary>
    ''' Has no As clause, so it returns Object. The index is checked only against Str_C, so the
    ''' other two arrays must be at least as long. An index past the end returns "******".
    ''' </summary>
    Public Function GetDisplayStr(ByVal Str_C As String(), ByVal Str_TW As String(), ByVal Str_E As String(), ByVal Index As Integer)
        If Index > Str_C.Length - 1 Then
            Return "******"
        End If
        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
            Return Str_C(Index)
        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            Return Str_TW(Index)
        Else
            Return Str_E(Index)
        End If
    End Function
End Class
