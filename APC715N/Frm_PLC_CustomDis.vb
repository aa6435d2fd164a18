' Edits forty PLC custom-display records kept in the shared buffer PLC_CustomDis_Data, one fixed
' 42-element record per slot. On load the form gathers its forty UC_PLC_CustomDis controls into
' UC_Funs. It localizes their captions and data-type lists for Simplified Chinese, Traditional
' Chinese, or English for any other language, and only then calls ReadValue to copy each record
' into its control. OK runs WriteValue, which packs every control back into the same offsets and
' then closes the form; Cancel closes without touching the buffer. An empty text field in a record
' shows as a grey placeholder, and WriteValue turns that placeholder back into an empty string.
Imports DALDARA

''' <summary>
''' Each slot i owns PLC_CustomDis_Data(i*42) through (i*42+41). Offset 0 is the enabled flag, 1 is
''' the ComboBox1 index, 2 is the ComboBox3 index, 3 to 9 hold the 7-element unit text, 10 is the
''' ComboBox2 index, and 11 to 41 hold the 31-element display text, which ends exactly at 41.
''' ReadValue and WriteValue must keep these offsets in step, and the last slot, 39, reaches element
''' 1679.
''' </summary>
Public Class Frm_PLC_CustomDis

    ''' <summary>
    ''' Cancel closes without calling WriteValue, so anything edited in the controls is dropped and
    ''' PLC_CustomDis_Data keeps what it held when the form opened.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The order matters: UC_Funs must exist before the caption loop, and ReadValue comes last so
    ''' that the ComboBox1 item lists are already filled when stored indices are applied.
    ''' </summary>
    Private Sub Frm_PLC_Function_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Positions 0 to 9 hold controls 1 to 10 in order, but positions 10 to 19 hold controls 20
        ' down to 11, 20 to 29 hold 30 down to 21, and 30 to 39 hold 40 down to 31. The array
        ' position, not the control's name, fixes both the caption number and the data offset. For
        ' example, UC_PLC_CustomDis20 sits at position 10, so it is captioned "Custom Display 11"
        ' and reads the record at offset 420. Reordering this list would move records between
        ' controls.
        UC_Funs = New UC_PLC_CustomDis() {Me.UC_PLC_CustomDis1 _
                                       , Me.UC_PLC_CustomDis2 _
                                       , Me.UC_PLC_CustomDis3 _
                                       , Me.UC_PLC_CustomDis4 _
                                       , Me.UC_PLC_CustomDis5 _
                                       , Me.UC_PLC_CustomDis6 _
                                       , Me.UC_PLC_CustomDis7 _
                                       , Me.UC_PLC_CustomDis8 _
                                       , Me.UC_PLC_CustomDis9 _
                                       , Me.UC_PLC_CustomDis10 _
                                       , Me.UC_PLC_CustomDis20 _
                                       , Me.UC_PLC_CustomDis19 _
                                       , Me.UC_PLC_CustomDis18 _
                                       , Me.UC_PLC_CustomDis17 _
                                       , Me.UC_PLC_CustomDis16 _
                                       , Me.UC_PLC_CustomDis15 _
                                       , Me.UC_PLC_CustomDis14 _
                                       , Me.UC_PLC_CustomDis13 _
                                       , Me.UC_PLC_CustomDis12 _
                                       , Me.UC_PLC_CustomDis11 _
                                       , Me.UC_PLC_CustomDis30 _
                                       , Me.UC_PLC_CustomDis29 _
                                       , Me.UC_PLC_CustomDis28 _
                                       , Me.UC_PLC_CustomDis27 _
                                       , Me.UC_PLC_CustomDis26 _
                                       , Me.UC_PLC_CustomDis25 _
                                       , Me.UC_PLC_CustomDis24 _
                                       , Me.UC_PLC_CustomDis23 _
                                       , Me.UC_PLC_CustomDis22 _
                                       , Me.UC_PLC_CustomDis21 _
                                       , Me.UC_PLC_CustomDis40 _
                                       , Me.UC_PLC_CustomDis39 _
                                       , Me.UC_PLC_CustomDis38 _
                                       , Me.UC_PLC_CustomDis37 _
                                       , Me.UC_PLC_CustomDis36 _
                                       , Me.UC_PLC_CustomDis35 _
                                       , Me.UC_PLC_CustomDis34 _
                                       , Me.UC_PLC_CustomDis33 _
                                       , Me.UC_PLC_CustomDis32 _
                                       , Me.UC_PLC_CustomDis31}
        ' ComboBox1 is cleared before AddRange so that its data-type list holds exactly one copy
        ' of the chosen language's entries. The caption number is the array position plus one, so
        ' it runs from 1 to 40.
        For i As Integer = 0 To UC_Funs.Length - 1
            ' Only the two Chinese values are tested, so every other Common.Language value falls
            ' through to the English texts.
            If Common.Language = _Language.SimplifiedChinese Then
                UC_Funs(i).ComboBox1.Items.Clear()
                UC_Funs(i).ComboBox1.Items.AddRange(PLC_Define.CustomDis_C)
                UC_Funs(i).CheckBox1.Text = "自定义显示 " & (i + 1)
                UC_Funs(i).Label1.Text = "数据类型"
            ElseIf Common.Language = _Language.TraditionalChinese Then
                UC_Funs(i).ComboBox1.Items.Clear()
                UC_Funs(i).ComboBox1.Items.AddRange(PLC_Define.CustomDis_TW)
                UC_Funs(i).CheckBox1.Text = "自定義顯示 " & (i + 1)
                UC_Funs(i).Label1.Text = "數據類型"
            Else
                UC_Funs(i).ComboBox1.Items.Clear()
                UC_Funs(i).ComboBox1.Items.AddRange(PLC_Define.CustomDis_E)
                UC_Funs(i).CheckBox1.Text = "Custom Display " & (i + 1)
                UC_Funs(i).Label1.Text = "Data Type"
            End If
        Next
        ' Each tab caption names a block of ten by array position, matching the i + 1 numbers
        ' given to the checkboxes above.
        If Common.Language = _Language.SimplifiedChinese Then
            Me.Text = "自定义显示"
            Me.TabPage1.Text = "自定义显示1-10"
            Me.TabPage2.Text = "自定义显示11-20"
            Me.TabPage3.Text = "自定义显示21-30"
            Me.TabPage4.Text = "自定义显示31-40"
            Me.Button1.Text = "确定"
            Me.Button2.Text = "取消"
        ElseIf Common.Language = _Language.TraditionalChinese Then
            Me.Text = "自定義顯示"
            Me.TabPage1.Text = "自定義顯示1-10"
            Me.TabPage2.Text = "自定義顯示11-20"
            Me.TabPage3.Text = "自定義顯示21-30"
            Me.TabPage4.Text = "自定義顯示31-40"
            Me.Button1.Text = "確定"
            Me.Button2.Text = "取消"
        Else
            Me.Text = "Custom Display"
            Me.TabPage1.Text = "Custom Display 1-10"
            Me.TabPage2.Text = "Custom Display 11-20"
            Me.TabPage3.Text = "Custom Display 21-30"
            Me.TabPage4.Text = "Custom Display 31-40"
            Me.Button1.Text = "OK"
            Me.Button2.Text = "Cancel"
        End If
        ' Setting SelectedIndex to a value at or past Items.Count throws
        ' ArgumentOutOfRangeException, so ReadValue must follow the AddRange calls that fill
        ' ComboBox1.
        ReadValue()
    End Sub
    ''' <summary>
    ''' The forty controls in slot order, filled once in the Load handler and shared by ReadValue
    ''' and WriteValue. Element i edits the record at offset i*42.
    ''' </summary>
    Dim UC_Funs As UC_PLC_CustomDis()
    ''' <summary>
    ''' Copies each 42-element record into its control: three single-element selections, the enabled
    ''' flag, and two strings read through stringFromConfig_PLC at fixed starts and lengths. An
    ''' empty string is replaced by the grey hint.
    ''' </summary>
    Private Sub ReadValue()
        Dim index As Integer = 0
        Dim config_step As Integer = 0
        Dim StrLength As Int16                                                                  ''返回config字符串类型的值的字节长度
        Dim theString As String = ""
        For index = 0 To UC_Funs.Length - 1
            ' Only a stored 1 checks the box; 0 or any other value leaves it unchecked. IIf
            ' evaluates both arms and returns an Object, which is converted to Boolean here.
            UC_Funs(index).CheckBox1.Checked = IIf(PLC_CustomDis_Data(index * 42) = 1, True, False)
            ' The stored values are used directly as list positions. A value of -1 clears the
            ' selection, and a value outside the list throws.
            UC_Funs(index).ComboBox1.SelectedIndex = PLC_CustomDis_Data(index * 42 + 1)
            UC_Funs(index).ComboBox3.SelectedIndex = PLC_CustomDis_Data(index * 42 + 2)
            ' ComboBox2 is stored at offset 10, after the seven unit elements, not next to the
            ' other two selections.
            UC_Funs(index).ComboBox2.SelectedIndex = PLC_CustomDis_Data(index * 42 + 10)
            ' The unit is read as 7 elements starting at offset 3. For example, slot 2 reads
            ' elements 87 through 93.
            theString = stringFromConfig_PLC(index * 42 + 3, PLC_CustomDis_Data, 7)
            ' A blank or whitespace-only unit shows the grey placeholder APC715NFunction.Info_615(info_Text.单位)
            ' instead. WriteValue recognises that placeholder text and stores an empty string for
            ' it. A unit the operator actually types that equals the placeholder is therefore
            ' saved as empty too.
            If Len(Trim(theString)) = 0 Then
                UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.单位)
                UC_Funs(index).TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
            Else
                ' The text is trimmed before it is shown, so blanks around it in the record do not
                ' appear, and a later WriteValue stores the trimmed text.
                UC_Funs(index).TextBox1.Text = Trim(theString)
                UC_Funs(index).TextBox1.ForeColor = Color.Black
            End If

            ' The display text is read as 31 elements starting at offset 11. For example, slot 2
            ' reads elements 95 through 125, the last element of its record.
            theString = stringFromConfig_PLC(index * 42 + 11, PLC_CustomDis_Data, 31)
            ' The same placeholder rule as the unit, using APC715NFunction.Info_615(info_Text.输入显示内容) as the grey
            ' hint.
            If Len(Trim(theString)) = 0 Then
                UC_Funs(index).TextBox2.Text = APC715NFunction.Info_615(info_Text.输入显示内容)
                UC_Funs(index).TextBox2.ForeColor = Color.FromArgb(124, 124, 124)
            Else
                UC_Funs(index).TextBox2.Text = Trim(theString)
                UC_Funs(index).TextBox2.ForeColor = Color.Black
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps a zero-based slot number to the matching Config_string field: 0 gives PLC_Custom1 and
    ''' 39 gives PLC_Custom40.
    ''' </summary>
    Private Function GetStr(ByVal index As Byte) As String
        Select Case index
            Case 0
                Return Config_string.PLC_Custom1
            Case 1
                Return Config_string.PLC_Custom2
            Case 2
                Return Config_string.PLC_Custom3
            Case 3
                Return Config_string.PLC_Custom4
            Case 4
                Return Config_string.PLC_Custom5
            Case 5
                Return Config_string.PLC_Custom6
            Case 6
                Return Config_string.PLC_Custom7
            Case 7
                Return Config_string.PLC_Custom8
            Case 8
                Return Config_string.PLC_Custom9
            Case 9
                Return Config_string.PLC_Custom10
            Case 10
                Return Config_string.PLC_Custom11
            Case 11
                Return Config_string.PLC_Custom12
            Case 12
                Return Config_string.PLC_Custom13
            Case 13
                Return Config_string.PLC_Custom14
            Case 14
                Return Config_string.PLC_Custom15
            Case 15
                Return Config_string.PLC_Custom16
            Case 16
                Return Config_string.PLC_Custom17
            Case 17
                Return Config_string.PLC_Custom18
            Case 18
                Return Config_string.PLC_Custom19
            Case 19
                Return Config_string.PLC_Custom20
            Case 20
                Return Config_string.PLC_Custom21
            Case 21
                Return Config_string.PLC_Custom22
            Case 22
                Return Config_string.PLC_Custom23
            Case 23
                Return Config_string.PLC_Custom24
            Case 24
                Return Config_string.PLC_Custom25
            Case 25
                Return Config_string.PLC_Custom26
            Case 26
                Return Config_string.PLC_Custom27
            Case 27
                Return Config_string.PLC_Custom28
            Case 28
                Return Config_string.PLC_Custom29
            Case 29
                Return Config_string.PLC_Custom30
            Case 30
                Return Config_string.PLC_Custom31
            Case 31
                Return Config_string.PLC_Custom32
            Case 32
                Return Config_string.PLC_Custom33
            Case 33
                Return Config_string.PLC_Custom34
            Case 34
                Return Config_string.PLC_Custom35
            Case 35
                Return Config_string.PLC_Custom36
            Case 36
                Return Config_string.PLC_Custom37
            Case 37
                Return Config_string.PLC_Custom38
            Case 38
                Return Config_string.PLC_Custom39
            Case 39
                Return Config_string.PLC_Custom40
            ' Any slot number above 39 yields an empty string instead of a field.
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Reverses ReadValue for every slot, writing each control's state into the same offsets and
    ''' lengths, so a load followed by OK with no edits keeps the record layout.
    ''' </summary>
    Private Sub WriteValue()
        Dim index As Integer = 0
        Dim config_step As Integer = 0
        For index = 0 To UC_Funs.Length - 1
            ' Only 1 or 0 is written for the flag, whatever value was there before.
            PLC_CustomDis_Data(index * 42) = IIf(UC_Funs(index).CheckBox1.Checked = True, 1, 0)

            ' SelectedIndex is written unchanged, including -1 when no item is selected.
            PLC_CustomDis_Data(index * 42 + 1) = UC_Funs(index).ComboBox1.SelectedIndex
            PLC_CustomDis_Data(index * 42 + 2) = UC_Funs(index).ComboBox3.SelectedIndex

            PLC_CustomDis_Data(index * 42 + 10) = UC_Funs(index).ComboBox2.SelectedIndex
            ' VB's Or evaluates both comparisons. The hint is matched by exact text, so a unit
            ' that is only spaces is not caught here and is passed on as typed.
            If UC_Funs(index).TextBox1.Text = "" Or UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.单位) Then
                ' Writing an empty string still goes through string2Config_PLC with the full
                ' 7-element length, so the unit area of the record is rewritten rather than left
                ' as it was.
                string2Config_PLC("", index * 42 + 3, PLC_CustomDis_Data, 7)
            Else
                ' The text is not trimmed here. It uses the same start, 3, and length, 7, that
                ' ReadValue reads from.
                string2Config_PLC(UC_Funs(index).TextBox1.Text, index * 42 + 3, PLC_CustomDis_Data, 7)
            End If

            ' The same rule as the unit, matched against the 输入显示内容 hint that ReadValue puts into
            ' TextBox2.
            If UC_Funs(index).TextBox2.Text = "" Or UC_Funs(index).TextBox2.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                string2Config_PLC("", index * 42 + 11, PLC_CustomDis_Data, 31)
            Else
                ' The display text goes to offset 11 with length 31, mirroring the read in
                ' ReadValue.
                string2Config_PLC(UC_Funs(index).TextBox2.Text, index * 42 + 11, PLC_CustomDis_Data, 31)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies slot index's TextBox1 into the matching Config_string.PLC_CustomN field, 0 into
    ''' PLC_Custom1 up to 39 into PLC_Custom40. An empty box, or one holding the
    ''' Info_615(info_Text.输入显示内容) text, stores an empty string instead.
    ''' </summary>
    Private Sub SetStr(ByVal index As Integer)
        ' An index outside 0 to 39 matches no Case, so no field changes.
        Select Case index
            Case 0
                ' TextBox1 is compared here with the 输入显示内容 hint, the same text ReadValue shows in
                ' TextBox2, not with the 单位 hint that ReadValue places in TextBox1.
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom1 = ""
                Else
                    Config_string.PLC_Custom1 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 1
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom2 = ""
                Else
                    Config_string.PLC_Custom2 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 2
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom3 = ""
                Else
                    Config_string.PLC_Custom3 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 3
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom4 = ""
                Else
                    Config_string.PLC_Custom4 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 4
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom5 = ""
                Else
                    Config_string.PLC_Custom5 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 5
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom6 = ""
                Else
                    Config_string.PLC_Custom6 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 6
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom7 = ""
                Else
                    Config_string.PLC_Custom7 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 7
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom8 = ""
                Else
                    Config_string.PLC_Custom8 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 8
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom9 = ""
                Else
                    Config_string.PLC_Custom9 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 9
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom10 = ""
                Else
                    Config_string.PLC_Custom10 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 10
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom11 = ""
                Else
                    Config_string.PLC_Custom11 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 11
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom12 = ""
                Else
                    Config_string.PLC_Custom12 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 12
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom13 = ""
                Else
                    Config_string.PLC_Custom13 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 13
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom14 = ""
                Else
                    Config_string.PLC_Custom14 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 14
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom15 = ""
                Else
                    Config_string.PLC_Custom15 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 15
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom16 = ""
                Else
                    Config_string.PLC_Custom16 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 16
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom17 = ""
                Else
                    Config_string.PLC_Custom17 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 17
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom18 = ""
                Else
                    Config_string.PLC_Custom18 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 18
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom19 = ""
                Else
                    Config_string.PLC_Custom19 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 19
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom20 = ""
                Else
                    Config_string.PLC_Custom20 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 20
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom21 = ""
                Else
                    Config_string.PLC_Custom21 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 21
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom22 = ""
                Else
                    Config_string.PLC_Custom22 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 22
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom23 = ""
                Else
                    Config_string.PLC_Custom23 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 23
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom24 = ""
                Else
                    Config_string.PLC_Custom24 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 24
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom25 = ""
                Else
                    Config_string.PLC_Custom25 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 25
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom26 = ""
                Else
                    Config_string.PLC_Custom26 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 26
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom27 = ""
                Else
                    Config_string.PLC_Custom27 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 27
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom28 = ""
                Else
                    Config_string.PLC_Custom28 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 28
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom29 = ""
                Else
                    Config_string.PLC_Custom29 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 29
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom30 = ""
                Else
                    Config_string.PLC_Custom30 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 30
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom31 = ""
                Else
                    Config_string.PLC_Custom31 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 31
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom32 = ""
                Else
                    Config_string.PLC_Custom32 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 32
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom33 = ""
                Else
                    Config_string.PLC_Custom33 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 33
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom34 = ""
                Else
                    Config_string.PLC_Custom34 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 34
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom35 = ""
                Else
                    Config_string.PLC_Custom35 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 35
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom36 = ""
                Else
                    Config_string.PLC_Custom36 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 36
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom37 = ""
                Else
                    Config_string.PLC_Custom37 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 37
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom38 = ""
                Else
                    Config_string.PLC_Custom38 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 38
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom39 = ""
                Else
                    Config_string.PLC_Custom39 = Me.UC_Funs(index).TextBox1.Text
                End If
            Case 39
                If Me.UC_Funs(index).TextBox1.Text = "" Or Me.UC_Funs(index).TextBox1.Text = APC715NFunction.Info_615(info_Text.输入显示内容) Then
                    Config_string.PLC_Custom40 = ""
                Else
                    Config_string.PLC_Custom40 = Me.UC_Funs(index).TextBox1.Text
                End If
        End Select
    End Sub

    ''' <summary>
    ''' OK first packs all forty controls into PLC_CustomDis_Data and only then closes the form. The
    ''' buffer is the only place the edits survive once the form is gone.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WriteValue()
        Me.Close()
    End Sub
End Class
