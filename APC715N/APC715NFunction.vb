Imports APC715N.Define_APC715N
''' <summary>
''' Shared helpers that read APC.Common.Language on every call. A language change therefore applies
''' from the next call, without any reset.
''' </summary>
Public Class APC715NFunction

    ''' <summary>
    ''' 查询故障的信息文本
    ''' </summary>
    ''' <param name="inftxt">故障的位置（枚举类型）</param>
    ''' <returns>故障的信息文本</returns>
    Public Shared Function Info_615(ByVal inftxt As Integer) As String
        ' Only the Chinese and Taiwan settings pick their own table. Every other language value
        ' reads the English table, so inftxt must be valid for whichever table is chosen.
        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
            ' Only the shown branches decide which table is read; the language is read fresh on
            ' each call. There is no Try block here, so whatever ParaSet_APC715N.info_Text_C does
            ' with an inftxt it cannot serve reaches the caller directly. GetLanString below
            ' catches such failures instead.
            Return ParaSet_APC715N.info_Text_C(inftxt)
        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            ' Reached only when the language is not SimplifiedChinese but equals
            ' TraditionalChinese. The Taiwan table is then the only one inftxt has to fit, so a
            ' code valid for the other two tables may still fail here if this table is shorter.
            Return ParaSet_APC715N.info_Text_TW(inftxt)
        Else
            ' Every language value other than the two Chinese ones lands here, so the English
            ' table must be able to serve any inftxt a caller may pass. GetLanString and
            ' UserConfiguredStr test the language the same way, so a new language needs a branch
            ' in all three methods to get its own text.
            Return ParaSet_APC715N.info_Text_E(inftxt)
        End If
    End Function
    ''' <summary>
    ''' Takes no input and does nothing but assign 5 to WorkNum, which is not declared in this
    ''' class. Calling it twice leaves the same state as calling it once. It checks neither the
    ''' language nor the previous value of WorkNum.
    ''' </summary>
    Public Shared Sub FirstRConfig()
        WorkNum = 5
    End Sub

#Region "多语言"
    ''' <summary>
    ''' Returns the entry at Index from whichever of the three arrays matches the current language,
    ''' so each position must hold the same text in all three arrays. Index is UShort, so it can
    ''' never be negative.
    ''' </summary>
    Public Shared Function GetLanString(ByVal Index As UShort, ByVal Str_C() As String, _
                                        ByVal Str_TW() As String, ByVal Str_E() As String) As String
        ' The Try covers only the single array read in whichever branch runs. If Index is past the
        ' upper bound of the selected array, VB throws IndexOutOfRangeException. If the selected
        ' array is Nothing, the read throws NullReferenceException. Both are caught below.
        Try
            ' Only one of the three arrays is touched on each call. A short or missing array for a
            ' language that is not selected therefore causes no error until the language is
            ' switched to it. Keep the three arrays the same length.
            If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
                ' Example: Str_C holds 4 entries (indexes 0 to 3) and Index is 3 under Simplified
                ' Chinese, so Str_C(3) is returned. The same call in English mode with a 3-entry
                ' Str_E goes to the Catch and returns the placeholder.
                Return Str_C(Index)
            ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
                Return Str_TW(Index)
            Else
                ' English is the fallback for every language value that is not one of the two
                ' Chinese settings. Str_E must therefore be at least as long as the highest Index
                ' any caller uses.
                Return Str_E(Index)
            End If
        Catch ex As Exception
            ' Every exception, not only an index error, gives this fixed six-asterisk text, so a
            ' caller cannot tell a missing entry from a missing array. An entry that exists but
            ' holds Nothing is returned as Nothing, not as this placeholder, because reading it
            ' throws nothing.
            Return "******"
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Maps an alarm type and code to the operator's label for the input that raised it. Whenever
    ''' the code has no case or the label is blank, it returns Str, the default text, unchanged. The
    ''' same code means a different input under each alarm type: code 40 is sensor 5 open under type
    ''' 1, expansion input 3 under type 2 and switch input 9 under type 5. A type and its codes must
    ''' therefore always be changed together. Alarm types other than 1 to 5 also return Str
    ''' unchanged.
    ''' </summary>
    Public Shared Function UserConfiguredStr(ByVal AlarmType As Integer, ByVal Num As Integer, ByVal Str As String) As String
        ' The four suffixes are set once from the current language before the alarm type is looked
        ' at. Every branch below therefore appends text in the same language, and a language
        ' change takes effect from the next call.
        Dim str_Open As String
        Dim str_High As String
        Dim str_Low As String
        ' Only the type 4 sensor error codes read str_Error. Types 1 and 4 are the only types that
        ' append any suffix at all. Types 2, 3 and 5 return labels as stored.
        Dim str_Error As String

        ' The suffixes follow the current display language, not the language the operator wrote
        ' the label in. A label typed in Chinese and shown in English mode gets an English suffix.
        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
            ' Simplified Chinese suffixes are joined straight to the label. For example, a label 泵
            ' with code 24 under type 1 becomes 泵开路, and code 25 gives 泵高.
            str_Open = "开路"
            str_High = "高"
            str_Low = "低"
            str_Error = "错误"
        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            ' Traditional Chinese uses the same characters as Simplified Chinese for high and low,
            ' so those two codes give identical text under either setting. Only the open and error
            ' suffixes differ between the two Chinese branches.
            str_Open = "開路"
            str_High = "高"
            str_Low = "低"
            str_Error = "錯誤"
        Else
            ' The English open, high and low suffixes begin with a space, so a label "Pump" reads
            ' "Pump Open". The Chinese suffixes join the label with no space.
            str_Open = " Open"
            str_High = " High"
            str_Low = " Low"
            ' Unlike the three suffixes above it, this one has no leading space. A type 4 error
            ' code for a label "Pump" therefore yields "PumpError" in English mode.
            str_Error = "Error"
        End If

        ' AlarmType selects one code table. Each branch below is a complete Select Case in which
        ' every case returns, so control never passes from one type's table into another's. Under
        ' type 3, code 40 has no case and returns Str. Under type 4, code 40 is sensor 5 open, the
        ' same as under type 1.
        If AlarmType = 1 Then
            ' Num is matched against exact values with no ranges, so each code in this table is
            ' its own Case. A code that is left out is not an error: it simply reaches Case Else
            ' and returns Str.
            Select Case Num
                ' Sensor inputs 1 to 10 take four codes each, starting at 24. The code is 24 +
                ' 4*(n-1), plus 0 for open, 1 for high or 2 for low, so sensor 3 high is 24 + 8 +
                ' 1 = 33. The fourth code of each group (27, 31 ... 63) has no case under this
                ' type, so it shows the default text. Only type 4 maps that fourth code to the
                ' error suffix.
                Case 24 '传感器输入1，开路
                    ' VB's Trim turns Nothing into an empty string, so a label that is unset or
                    ' holds only spaces counts as blank and the default text is kept. A label that
                    ' passes this check is returned as stored, with its spaces untrimmed.
                    If Trim(Monitor_string.传感器1字符串) = "" Then
                        ' Returning Str rather than an empty string keeps the caller's default
                        ' wording. An input the operator never named still shows the text the
                        ' caller supplied, with no suffix added.
                        Return Str
                    Else
                        ' Only the blank test trims the label. The returned text keeps the label
                        ' as stored, so "Pump " with a trailing space becomes "Pump  Open" in
                        ' English mode, with two spaces before the suffix.
                        Return Monitor_string.传感器1字符串 & str_Open
                    End If
                ' Sensor 1 high is 24 + 4*(1-1) + 1 = 25. It reads the same label field as the
                ' open and low codes, so all three messages for this sensor change together when
                ' the label is edited.
                Case 25 '传感器输入1，高报警
                    If Trim(Monitor_string.传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器1字符串 & str_High
                    End If
                ' Sensor 1 low is 24 + 0 + 2 = 26. The next value, 27, would be this sensor's
                ' fourth code, but it has no case under type 1.
                Case 26 '传感器输入1，低报警
                    If Trim(Monitor_string.传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器1字符串 & str_Low
                    End If
                ' Sensor 2 begins the next group of four: 24 + 4*(2-1) = 28. Code 27, just before
                ' it, falls to Case Else under this type and returns Str untouched.
                Case 28 '传感器输入2，开路
                    If Trim(Monitor_string.传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器2字符串 & str_Open
                    End If
                Case 29 '传感器输入2，高报警
                    If Trim(Monitor_string.传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器2字符串 & str_High
                    End If
                Case 30 '传感器输入2，低报警
                    If Trim(Monitor_string.传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器2字符串 & str_Low
                    End If
                ' Sensor 3 open is 24 + 4*2 = 32. Under type 5 the same code 32 is switch input 1,
                ' so the type must be checked before a code is read.
                Case 32 '传感器输入3，开路
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器3字符串 & str_Open
                    End If
                Case 33 '传感器输入3，高报警
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器3字符串 & str_High
                    End If
                Case 34 '传感器输入3，低报警
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器3字符串 & str_Low
                    End If
                ' Sensor 4 open is 24 + 4*3 = 36. Under type 5, code 36 is switch input 5, and
                ' under type 2 it has no case.
                Case 36 '传感器输入4，开路
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器4字符串 & str_Open
                    End If
                Case 37 '传感器输入4，高报警
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器4字符串 & str_High
                    End If
                Case 38 '传感器输入4，低报警
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器4字符串 & str_Low
                    End If
                ' Sensor 5 open is 24 + 4*4 = 40. This is the code used in the method summary to
                ' show how one number means a different input under each alarm type.
                Case 40 '传感器输入5，开路
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器5字符串 & str_Open
                    End If
                Case 41 '传感器输入5，高报警
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器5字符串 & str_High
                    End If
                Case 42 '传感器输入5，低报警
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器5字符串 & str_Low
                    End If
                ' Sensor 6 open is 24 + 4*5 = 44. Under type 2, code 44 is expansion input 7
                ' instead.
                Case 44 '传感器输入6，开路
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器6字符串 & str_Open
                    End If
                Case 45 '传感器输入6，高报警
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器6字符串 & str_High
                    End If
                Case 46 '传感器输入6，低报警
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器6字符串 & str_Low
                    End If
                ' Sensor 7 open is 24 + 4*6 = 48. Under type 5, code 48 is maintenance item 1, and
                ' under type 2 it is expansion input 11.
                Case 48 '传感器输入7，开路
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器7字符串 & str_Open
                    End If
                Case 49 '传感器输入7，高报警
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器7字符串 & str_High
                    End If
                Case 50 '传感器输入7，低报警
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器7字符串 & str_Low
                    End If
                ' Sensor 8 open is 24 + 4*7 = 52. Under type 5, code 52 is maintenance item 5, and
                ' under type 2 it is expansion input 15.
                Case 52 '传感器输入8，开路
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器8字符串 & str_Open
                    End If
                Case 53 '传感器输入8，高报警
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器8字符串 & str_High
                    End If
                Case 54 '传感器输入8，低报警
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器8字符串 & str_Low
                    End If
                ' Sensor 9 open is 24 + 4*8 = 56. Codes 56 to 58 have no case under types 2, 3 and
                ' 5, so only types 1 and 4 label them.
                Case 56 '传感器输入9，开路
                    If Trim(Monitor_string.传感器9字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器9字符串 & str_Open
                    End If
                Case 57 '传感器输入9，高报警
                    If Trim(Monitor_string.传感器9字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器9字符串 & str_High
                    End If
                Case 58 '传感器输入9，低报警
                    If Trim(Monitor_string.传感器9字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器9字符串 & str_Low
                    End If
                ' Sensor 10 open is 24 + 4*9 = 60, the start of the last group. Its high and low
                ' codes are 61 and 62, and its fourth code, 63, is unlabelled under this type.
                Case 60 '传感器输入10，开路
                    If Trim(Monitor_string.传感器10字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器10字符串 & str_Open
                    End If
                Case 61 '传感器输入10，高报警
                    If Trim(Monitor_string.传感器10字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器10字符串 & str_High
                    End If
                Case 62 '传感器输入10，低报警
                    If Trim(Monitor_string.传感器10字符串) = "" Then
                        Return Str
                    Else
                        ' This is the last of the thirty sensor codes for inputs 1 to 10. The next
                        ' case is 64, the value right after sensor 10's unlabelled fourth code,
                        ' where the AIN8 group begins.
                        Return Monitor_string.传感器10字符串 & str_Low
                    End If

                ' Sensor inputs 11 to 18 read the AIN8 labels 1 to 8 and keep the same four-code
                ' step, starting at 64. AIN8 label k low is 64 + 4*(k-1) + 2, so label 2 low is 64
                ' + 4 + 2 = 70. Codes 67, 71 ... 95 have no case under any alarm type, so they
                ' always show the default text.
                Case 64 '传感器输入11，开路
                    ' AIN8 label 1 open is 64 + 4*(1-1) = 64. The AIN8 group reads its own label
                    ' fields, separate from the sensor 1 to 10 fields, so sensor 1 and AIN8 label
                    ' 1 can carry different names.
                    If Trim(Monitor_string.AIN8传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器1字符串 & str_Open
                    End If
                Case 65 '传感器输入11，高报警
                    If Trim(Monitor_string.AIN8传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器1字符串 & str_High
                    End If
                Case 66 '传感器输入11，低报警
                    If Trim(Monitor_string.AIN8传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器1字符串 & str_Low
                    End If

                ' AIN8 label 2 open is 64 + 4*1 = 68. The value before it, 67, is AIN8 label 1's
                ' fourth code and has no case under any type.
                Case 68 '传感器输入12，开路
                    If Trim(Monitor_string.AIN8传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器2字符串 & str_Open
                    End If
                Case 69 '传感器输入12，高报警
                    If Trim(Monitor_string.AIN8传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器2字符串 & str_High
                    End If
                Case 70 '传感器输入12，低报警
                    If Trim(Monitor_string.AIN8传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器2字符串 & str_Low
                    End If
                ' AIN8 label 3 open is 64 + 4*2 = 72. High is 73 and low is 74, keeping the same
                ' +1 and +2 offsets as the sensor group.
                Case 72 '传感器输入13，开路
                    If Trim(Monitor_string.AIN8传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器3字符串 & str_Open
                    End If
                Case 73 '传感器输入13，高报警
                    If Trim(Monitor_string.AIN8传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器3字符串 & str_High
                    End If
                Case 74 '传感器输入13，低报警
                    If Trim(Monitor_string.AIN8传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器3字符串 & str_Low
                    End If
                ' AIN8 label 4 open is 64 + 4*3 = 76.
                Case 76 '传感器输入14，开路
                    If Trim(Monitor_string.AIN8传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器4字符串 & str_Open
                    End If
                Case 77 '传感器输入14，高报警
                    If Trim(Monitor_string.AIN8传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器4字符串 & str_High
                    End If
                Case 78 '传感器输入14，低报警
                    If Trim(Monitor_string.AIN8传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器4字符串 & str_Low
                    End If
                ' AIN8 label 5 open is 64 + 4*4 = 80.
                Case 80 '传感器输入15，开路
                    If Trim(Monitor_string.AIN8传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器5字符串 & str_Open
                    End If
                Case 81 '传感器输入15，高报警
                    If Trim(Monitor_string.AIN8传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器5字符串 & str_High
                    End If
                Case 82 '传感器输入15，低报警
                    If Trim(Monitor_string.AIN8传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器5字符串 & str_Low
                    End If
                ' AIN8 label 6 open is 64 + 4*5 = 84.
                Case 84 '传感器输入16，开路
                    If Trim(Monitor_string.AIN8传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器6字符串 & str_Open
                    End If
                Case 85 '传感器输入16，高报警
                    If Trim(Monitor_string.AIN8传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器6字符串 & str_High
                    End If
                Case 86 '传感器输入16，低报警
                    If Trim(Monitor_string.AIN8传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器6字符串 & str_Low
                    End If
                ' AIN8 label 7 open is 64 + 4*6 = 88.
                Case 88 '传感器输入17，开路
                    If Trim(Monitor_string.AIN8传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器7字符串 & str_Open
                    End If
                Case 89 '传感器输入17，高报警
                    If Trim(Monitor_string.AIN8传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器7字符串 & str_High
                    End If
                Case 90    '传感器输入17，低报警
                    If Trim(Monitor_string.AIN8传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器7字符串 & str_Low
                    End If
                ' AIN8 label 8 open is 64 + 4*7 = 92. It is the last AIN8 group, so high is 93 and
                ' low is 94.
                Case 92 '传感器输入18，开路
                    If Trim(Monitor_string.AIN8传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器8字符串 & str_Open
                    End If
                Case 93 '传感器输入18，高报警
                    If Trim(Monitor_string.AIN8传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器8字符串 & str_High
                    End If
                Case 94 '传感器输入18，低报警
                    If Trim(Monitor_string.AIN8传感器8字符串) = "" Then
                        Return Str
                    Else
                        ' After 94 there is no case until 112. Codes 95 to 111 return Str under
                        ' this type, even though type 4 gives codes 96 to 111 to the expansion
                        ' inputs.
                        Return Monitor_string.AIN8传感器8字符串 & str_Low
                    End If
                ' Switch inputs 1 to 9 use codes 112 to 120, one code each (switch n is 111 + n).
                ' From here on a set label replaces Str outright and no suffix is added, so any
                ' state wording carried in Str is not shown.
                Case 112 '开关量1闭合
                    ' Switch input 1 is 111 + 1 = 112. The same label field is read for switch
                    ' input 1 under all five types, at codes 112, 0, 4, 144 and 32 respectively.
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        ' No suffix is added here, so the returned text is the same under every
                        ' language setting. Only its presence, not its wording, depends on the
                        ' blank test.
                        Return Monitor_string.开关量输入口1显示字符串
                    End If
                Case 113
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口2显示字符串
                    End If
                ' Switch input 3 is 111 + 3 = 114.
                Case 114
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口3显示字符串
                    End If
                Case 115
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口4显示字符串
                    End If
                Case 116
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口5显示字符串
                    End If
                ' Switch input 6 is 111 + 6 = 117.
                Case 117
                    If Trim(Monitor_string.开关量输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口6显示字符串
                    End If
                Case 118
                    If Trim(Monitor_string.开关量输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口7显示字符串
                    End If
                Case 119
                    If Trim(Monitor_string.开关量输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口8显示字符串
                    End If
                ' Switch input 9 is 111 + 9 = 120, the last switch code. Codes 121 to 127 that
                ' follow have no case.
                Case 120
                    If Trim(Monitor_string.开关量输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口9显示字符串
                    End If

                ' Maintenance items 1 to 5 use codes 128 to 132 under this type. Type 4 places
                ' them at 160 to 164 and type 5 at 48 to 52.
                Case 128
                    ' Maintenance item 1 is 127 + 1 = 128 under this type. The maintenance labels
                    ' are read from their own fields, not from any switch or expansion field.
                    If Trim(Monitor_string.维护1标签) = "" Then
                        Return Str
                    Else
                        ' Like the switch labels, a maintenance label is returned without a
                        ' suffix. Any state wording the caller put in Str is therefore not shown.
                        Return Monitor_string.维护1标签
                    End If
                Case 129  '维护2
                    If Trim(Monitor_string.维护2标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护2标签
                    End If
                Case 130   '维护3
                    If Trim(Monitor_string.维护3标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护3标签
                    End If
                Case 131   '维护4
                    If Trim(Monitor_string.维护4标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护4标签
                    End If
                ' Maintenance item 5 is 127 + 5 = 132, the last one. From 133 up to 147 every code
                ' returns Str.
                Case 132   '维护5
                    If Trim(Monitor_string.维护5标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护5标签
                    End If

                ' Expansion inputs 1 to 16 use codes 148 to 163 (input n is 147 + n). Codes 121 to
                ' 127 and 133 to 147 have no case and show the default text.
                Case 148
                    ' Expansion input 1 is 147 + 1 = 148. Under type 4 the same code is switch
                    ' input 5, so the label text for code 148 depends entirely on AlarmType.
                    If Trim(Monitor_string.扩展输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口1显示字符串
                    End If
                Case 149
                    If Trim(Monitor_string.扩展输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口2显示字符串
                    End If
                Case 150
                    If Trim(Monitor_string.扩展输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口3显示字符串
                    End If
                Case 151
                    If Trim(Monitor_string.扩展输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口4显示字符串
                    End If
                Case 152
                    If Trim(Monitor_string.扩展输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口5显示字符串
                    End If
                Case 153
                    If Trim(Monitor_string.扩展输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口6显示字符串
                    End If
                Case 154
                    If Trim(Monitor_string.扩展输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口7显示字符串
                    End If
                Case 155
                    If Trim(Monitor_string.扩展输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口8显示字符串
                    End If
                ' Expansion input 9 is 147 + 9 = 156.
                Case 156
                    If Trim(Monitor_string.扩展输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口9显示字符串
                    End If
                Case 157
                    If Trim(Monitor_string.扩展输入口10显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口10显示字符串
                    End If
                Case 158
                    If Trim(Monitor_string.扩展输入口11显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口11显示字符串
                    End If
                Case 159
                    If Trim(Monitor_string.扩展输入口12显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口12显示字符串
                    End If
                Case 160
                    If Trim(Monitor_string.扩展输入口13显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口13显示字符串
                    End If
                Case 161
                    If Trim(Monitor_string.扩展输入口14显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口14显示字符串
                    End If
                Case 162
                    If Trim(Monitor_string.扩展输入口15显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口15显示字符串
                    End If
                ' Expansion input 16 is 147 + 16 = 163, the highest labelled code under type 1.
                ' Any larger Num returns Str.
                Case 163
                    If Trim(Monitor_string.扩展输入口16显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口16显示字符串
                    End If
                ' Any code without a case, including the gaps between groups, returns the default
                ' text unchanged.
                Case Else
                    ' Negative Num values land here too, since no table has a case below zero. So
                    ' do codes 0 to 23 under this type, which are used only by types 2, 3 and 5.
                    Return Str
            End Select
        ElseIf AlarmType = 2 Then
            ' Under type 2, switch inputs 1 to 9 are codes 0 to 8 and expansion inputs 1 to 16 are
            ' codes 38 to 53. Sensor and maintenance codes have no case here.
            Select Case Num
                ' Switch input n is n - 1 under this type, so code 0 is switch 1 and code 8 is
                ' switch 9. These are the same label fields as under type 1, so renaming a switch
                ' input changes its text under every type that maps it.
                Case 0 '开关量1断开
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口1显示字符串
                    End If
                ' Code 1 is switch input 2 here. Under types 1, 3, 4 and 5, code 1 has no case and
                ' returns Str.
                Case 1 '开关量2断开
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口2显示字符串
                    End If
                Case 2
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口3显示字符串
                    End If
                Case 3
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口4显示字符串
                    End If
                Case 4
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口5显示字符串
                    End If
                ' Code 5 is switch input 6 here, worked as 5 + 1. Under type 3 the same code is
                ' switch input 2.
                Case 5
                    If Trim(Monitor_string.开关量输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口6显示字符串
                    End If
                Case 6
                    If Trim(Monitor_string.开关量输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口7显示字符串
                    End If
                Case 7
                    If Trim(Monitor_string.开关量输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口8显示字符串
                    End If
                Case 8
                    If Trim(Monitor_string.开关量输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口9显示字符串
                    End If

                ' Expansion input n is 37 + n under this type. Codes 9 to 37 have no case.
                Case 38 '扩展输入1断开
                    ' Expansion input 1 is 37 + 1 = 38. This branch appends no suffix anywhere, so
                    ' the language setting never changes its output.
                    If Trim(Monitor_string.扩展输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口1显示字符串
                    End If
                Case 39
                    If Trim(Monitor_string.扩展输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口2显示字符串
                    End If
                Case 40
                    If Trim(Monitor_string.扩展输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口3显示字符串
                    End If
                Case 41
                    If Trim(Monitor_string.扩展输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口4显示字符串
                    End If
                ' Expansion input 5 is 37 + 5 = 42. Under types 1 and 4, code 42 is sensor 5 low
                ' instead.
                Case 42
                    If Trim(Monitor_string.扩展输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口5显示字符串
                    End If
                Case 43
                    If Trim(Monitor_string.扩展输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口6显示字符串
                    End If
                Case 44
                    If Trim(Monitor_string.扩展输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口7显示字符串
                    End If
                Case 45
                    If Trim(Monitor_string.扩展输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口8显示字符串
                    End If
                Case 46
                    If Trim(Monitor_string.扩展输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口9显示字符串
                    End If
                Case 47
                    If Trim(Monitor_string.扩展输入口10显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口10显示字符串
                    End If
                Case 48
                    If Trim(Monitor_string.扩展输入口11显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口11显示字符串
                    End If
                Case 49
                    If Trim(Monitor_string.扩展输入口12显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口12显示字符串
                    End If
                Case 50
                    If Trim(Monitor_string.扩展输入口13显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口13显示字符串
                    End If
                Case 51
                    If Trim(Monitor_string.扩展输入口14显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口14显示字符串
                    End If
                Case 52
                    If Trim(Monitor_string.扩展输入口15显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口15显示字符串
                    End If
                ' Expansion input 16 is 37 + 16 = 53, the highest labelled code under type 2.
                Case 53
                    If Trim(Monitor_string.扩展输入口16显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口16显示字符串
                    End If
                ' Codes 9 to 37, values above 53 and negative values return Str here. Sensor codes
                ' such as 24 are not labelled under this type.
                Case Else
                    Return Str
            End Select
        ElseIf AlarmType = 3 Then
            ' Under type 3, switch inputs 1 to 9 are codes 4 to 12 and expansion inputs 1 to 16
            ' are codes 16 to 31. Codes 0 to 3 and 13 to 15 show the default text.
            Select Case Num
                ' Switch input n is 3 + n here, so code 4 is switch 1 and code 12 is switch 9.
                ' Each switch code is 4 higher than under type 2.
                Case 4 '开关量1输入有效
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口1显示字符串
                    End If
                Case 5     '开关量2输入有效
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口2显示字符串
                    End If
                Case 6        '开关量3输入有效
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口3显示字符串
                    End If
                Case 7
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口4显示字符串
                    End If
                Case 8
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口5显示字符串
                    End If
                ' Code 9 is switch input 6 (3 + 6). Under type 2, code 9 has no case.
                Case 9
                    If Trim(Monitor_string.开关量输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口6显示字符串
                    End If
                Case 10
                    If Trim(Monitor_string.开关量输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口7显示字符串
                    End If
                Case 11
                    If Trim(Monitor_string.开关量输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口8显示字符串
                    End If
                Case 12
                    If Trim(Monitor_string.开关量输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口9显示字符串
                    End If
                ' Expansion input n is 15 + n under this type and under type 5.
                Case 16 '扩展输入1输入有效
                    ' Expansion input 1 is 15 + 1 = 16, the same code as under type 5. The two
                    ' types share this expansion block exactly, from 16 to 31.
                    If Trim(Monitor_string.扩展输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口1显示字符串
                    End If
                Case 17
                    If Trim(Monitor_string.扩展输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口2显示字符串
                    End If
                Case 18
                    If Trim(Monitor_string.扩展输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口3显示字符串
                    End If
                Case 19
                    If Trim(Monitor_string.扩展输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口4显示字符串
                    End If
                Case 20
                    If Trim(Monitor_string.扩展输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口5显示字符串
                    End If
                Case 21
                    If Trim(Monitor_string.扩展输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口6显示字符串
                    End If
                Case 22
                    If Trim(Monitor_string.扩展输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口7显示字符串
                    End If
                Case 23
                    If Trim(Monitor_string.扩展输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口8显示字符串
                    End If
                ' Expansion input 9 is 15 + 9 = 24. Under types 1 and 4, code 24 is sensor 1 open,
                ' which gets an open suffix.
                Case 24
                    If Trim(Monitor_string.扩展输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口9显示字符串
                    End If
                Case 25
                    If Trim(Monitor_string.扩展输入口10显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口10显示字符串
                    End If
                Case 26
                    If Trim(Monitor_string.扩展输入口11显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口11显示字符串
                    End If
                Case 27
                    If Trim(Monitor_string.扩展输入口12显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口12显示字符串
                    End If
                Case 28
                    If Trim(Monitor_string.扩展输入口13显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口13显示字符串
                    End If
                Case 29
                    If Trim(Monitor_string.扩展输入口14显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口14显示字符串
                    End If
                Case 30
                    If Trim(Monitor_string.扩展输入口15显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口15显示字符串
                    End If
                ' Expansion input 16 is 15 + 16 = 31, the highest labelled code under type 3.
                Case 31
                    If Trim(Monitor_string.扩展输入口16显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口16显示字符串
                    End If
                ' Only codes 4 to 12 and 16 to 31 are labelled under type 3. Every other code,
                ' including 13 to 15 between the two groups, returns Str.
                Case Else
                    Return Str
            End Select
        ElseIf AlarmType = 4 Then
            ' Type 4 repeats the sensor layout of type 1, but it also maps the fourth code of
            ' sensors 1 to 10 to the error suffix. The AIN8 labels still have only three codes
            ' each here.
            Select Case Num
                ' The open, high and low cases for sensors 1 to 10 read the same fields and append
                ' the same suffixes as under type 1. A change to the sensor handling in one table
                ' needs the matching change in the other.
                Case 24 '传感器输入1，开路
                    If Trim(Monitor_string.传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器1字符串 & str_Open
                    End If
                Case 25 '传感器输入1，高报警
                    If Trim(Monitor_string.传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器1字符串 & str_High
                    End If
                Case 26 '传感器输入1，低报警
                    If Trim(Monitor_string.传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器1字符串 & str_Low
                    End If
                ' The error code of sensor n is 24 + 4*(n-1) + 3, so sensor 1 is 27 and sensor 10
                ' is 24 + 36 + 3 = 63.
                Case 27 '传感器输入1，错误
                    If Trim(Monitor_string.传感器1字符串) = "" Then
                        Return Str
                    Else
                        ' In Simplified Chinese mode a label 泵 becomes 泵错误, and in Traditional
                        ' Chinese it becomes 泵錯誤. Blank labels still return Str with no suffix.
                        Return Monitor_string.传感器1字符串 & str_Error
                    End If

                Case 28 '传感器输入2，开路
                    If Trim(Monitor_string.传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器2字符串 & str_Open
                    End If
                Case 29 '传感器输入2，高报警
                    If Trim(Monitor_string.传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器2字符串 & str_High
                    End If
                Case 30 '传感器输入2，低报警
                    If Trim(Monitor_string.传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器2字符串 & str_Low
                    End If
                ' Sensor 2 error is 24 + 4*1 + 3 = 31. Under type 3 and type 5, code 31 is
                ' expansion input 16 instead.
                Case 31 '传感器输入2，错误
                    If Trim(Monitor_string.传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器2字符串 & str_Error
                    End If

                Case 32 '传感器输入3，开路
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器3字符串 & str_Open
                    End If
                Case 33 '传感器输入3，高报警
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器3字符串 & str_High
                    End If
                Case 34 '传感器输入3，低报警
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器3字符串 & str_Low
                    End If
                ' Sensor 3 error is 24 + 4*2 + 3 = 35. Under type 5, code 35 is switch input 4.
                Case 35 '传感器输入3，错误
                    If Trim(Monitor_string.传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器3字符串 & str_Error
                    End If

                Case 36 '传感器输入4，开路
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器4字符串 & str_Open
                    End If
                Case 37 '传感器输入4，高报警
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器4字符串 & str_High
                    End If
                Case 38 '传感器输入4，低报警
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器4字符串 & str_Low
                    End If
                ' Sensor 4 error is 24 + 4*3 + 3 = 39.
                Case 39 '传感器输入4，错误
                    If Trim(Monitor_string.传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器4字符串 & str_Error
                    End If

                Case 40 '传感器输入5，开路
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器5字符串 & str_Open
                    End If
                Case 41 '传感器输入5，高报警
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器5字符串 & str_High
                    End If
                Case 42 '传感器输入5，低报警
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器5字符串 & str_Low
                    End If
                ' Sensor 5 error is 24 + 4*4 + 3 = 43.
                Case 43 '传感器输入5，错误
                    If Trim(Monitor_string.传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器5字符串 & str_Error
                    End If

                Case 44 '传感器输入6，开路
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器6字符串 & str_Open
                    End If
                Case 45 '传感器输入6，高报警
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器6字符串 & str_High
                    End If
                Case 46 '传感器输入6，低报警
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器6字符串 & str_Low
                    End If
                ' Sensor 6 error is 24 + 4*5 + 3 = 47.
                Case 47 '传感器输入6，错误
                    If Trim(Monitor_string.传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器6字符串 & str_Error
                    End If

                Case 48 '传感器输入7，开路
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器7字符串 & str_Open
                    End If
                Case 49 '传感器输入7，高报警
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器7字符串 & str_High
                    End If
                Case 50 '传感器输入7，低报警
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器7字符串 & str_Low
                    End If
                ' Sensor 7 error is 24 + 4*6 + 3 = 51. Under type 5, code 51 is maintenance item
                ' 4.
                Case 51 '传感器输入7，错误
                    If Trim(Monitor_string.传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器7字符串 & str_Error
                    End If

                Case 52 '传感器输入8，开路
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器8字符串 & str_Open
                    End If
                Case 53 '传感器输入8，高报警
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器8字符串 & str_High
                    End If
                Case 54 '传感器输入8，低报警
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器8字符串 & str_Low
                    End If
                ' Sensor 8 error is 24 + 4*7 + 3 = 55.
                Case 55 '传感器输入8，错误
                    If Trim(Monitor_string.传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器8字符串 & str_Error
                    End If

                Case 56 '传感器输入9，开路
                    If Trim(Monitor_string.传感器9字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器9字符串 & str_Open
                    End If
                Case 57 '传感器输入9，高报警
                    If Trim(Monitor_string.传感器9字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器9字符串 & str_High
                    End If
                Case 58 '传感器输入9，低报警
                    If Trim(Monitor_string.传感器9字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器9字符串 & str_Low
                    End If
                ' Sensor 9 error is 24 + 4*8 + 3 = 59.
                Case 59 '传感器输入9，错误
                    If Trim(Monitor_string.传感器9字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器9字符串 & str_Error
                    End If

                Case 60 '传感器输入10，开路
                    If Trim(Monitor_string.传感器10字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器10字符串 & str_Open
                    End If
                Case 61 '传感器输入10，高报警
                    If Trim(Monitor_string.传感器10字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器10字符串 & str_High
                    End If
                Case 62 '传感器输入10，低报警
                    If Trim(Monitor_string.传感器10字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器10字符串 & str_Low
                    End If
                ' Sensor 10 error is 63, the last sensor code. The next case is 64, so under type
                ' 4 the sensor and AIN8 groups meet with no gap.
                Case 63 '传感器输入10，错误
                    If Trim(Monitor_string.传感器10字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.传感器10字符串 & str_Error
                    End If

                ' The AIN8 cases match type 1 case for case: codes 64 to 94 in steps of four,
                ' three codes per label. The fourth codes 67, 71 and so on up to 95 return Str
                ' here too.
                Case 64 '传感器输入11，开路
                    If Trim(Monitor_string.AIN8传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器1字符串 & str_Open
                    End If
                Case 65 '传感器输入11，高报警
                    If Trim(Monitor_string.AIN8传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器1字符串 & str_High
                    End If
                Case 66 '传感器输入11，低报警
                    If Trim(Monitor_string.AIN8传感器1字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器1字符串 & str_Low
                    End If

                ' AIN8 label 2 open is 64 + 4*1 = 68, the same as under type 1.
                Case 68 '传感器输入12，开路
                    If Trim(Monitor_string.AIN8传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器2字符串 & str_Open
                    End If
                Case 69 '传感器输入12，高报警
                    If Trim(Monitor_string.AIN8传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器2字符串 & str_High
                    End If
                Case 70 '传感器输入12，低报警
                    If Trim(Monitor_string.AIN8传感器2字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器2字符串 & str_Low
                    End If
                Case 72 '传感器输入13，开路
                    If Trim(Monitor_string.AIN8传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器3字符串 & str_Open
                    End If
                Case 73 '传感器输入13，高报警
                    If Trim(Monitor_string.AIN8传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器3字符串 & str_High
                    End If
                Case 74 '传感器输入13，低报警
                    If Trim(Monitor_string.AIN8传感器3字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器3字符串 & str_Low
                    End If
                Case 76 '传感器输入14，开路
                    If Trim(Monitor_string.AIN8传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器4字符串 & str_Open
                    End If
                Case 77 '传感器输入14，高报警
                    If Trim(Monitor_string.AIN8传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器4字符串 & str_High
                    End If
                Case 78 '传感器输入14，低报警
                    If Trim(Monitor_string.AIN8传感器4字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器4字符串 & str_Low
                    End If
                Case 80 '传感器输入15，开路
                    If Trim(Monitor_string.AIN8传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器5字符串 & str_Open
                    End If
                Case 81 '传感器输入15，高报警
                    If Trim(Monitor_string.AIN8传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器5字符串 & str_High
                    End If
                Case 82 '传感器输入15，低报警
                    If Trim(Monitor_string.AIN8传感器5字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器5字符串 & str_Low
                    End If
                Case 84 '传感器输入16，开路
                    If Trim(Monitor_string.AIN8传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器6字符串 & str_Open
                    End If
                Case 85 '传感器输入16，高报警
                    If Trim(Monitor_string.AIN8传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器6字符串 & str_High
                    End If
                Case 86 '传感器输入16，低报警
                    If Trim(Monitor_string.AIN8传感器6字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器6字符串 & str_Low
                    End If
                Case 88 '传感器输入17，开路
                    If Trim(Monitor_string.AIN8传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器7字符串 & str_Open
                    End If
                Case 89 '传感器输入17，高报警
                    If Trim(Monitor_string.AIN8传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器7字符串 & str_High
                    End If
                Case 90    '传感器输入17，低报警
                    If Trim(Monitor_string.AIN8传感器7字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器7字符串 & str_Low
                    End If
                ' AIN8 label 8 open is 64 + 4*7 = 92. Its high and low codes, 93 and 94, end the
                ' AIN8 group.
                Case 92 '传感器输入18，开路
                    If Trim(Monitor_string.AIN8传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器8字符串 & str_Open
                    End If
                Case 93 '传感器输入18，高报警
                    If Trim(Monitor_string.AIN8传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器8字符串 & str_High
                    End If
                Case 94 '传感器输入18，低报警
                    If Trim(Monitor_string.AIN8传感器8字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.AIN8传感器8字符串 & str_Low
                    End If
                ' Under type 4, expansion inputs 1 to 16 move to codes 96 to 111, switch inputs to
                ' 144 to 152 and maintenance items to 160 to 164. Codes 148 to 152 here are
                ' therefore switch inputs 5 to 9, not the expansion inputs they are under type 1.
                Case 96 '扩展输入1
                    ' Expansion input n is 95 + n under this type, so code 96 is expansion 1.
                    ' Under type 1, codes 96 to 111 have no case.
                    If Trim(Monitor_string.扩展输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口1显示字符串
                    End If
                Case 97
                    If Trim(Monitor_string.扩展输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口2显示字符串
                    End If
                Case 98
                    If Trim(Monitor_string.扩展输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口3显示字符串
                    End If
                Case 99
                    If Trim(Monitor_string.扩展输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口4显示字符串
                    End If
                Case 100
                    If Trim(Monitor_string.扩展输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口5显示字符串
                    End If
                Case 101
                    If Trim(Monitor_string.扩展输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口6显示字符串
                    End If
                Case 102
                    If Trim(Monitor_string.扩展输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口7显示字符串
                    End If
                Case 103
                    If Trim(Monitor_string.扩展输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口8显示字符串
                    End If
                ' Expansion input 9 is 95 + 9 = 104.
                Case 104
                    If Trim(Monitor_string.扩展输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口9显示字符串
                    End If
                Case 105
                    If Trim(Monitor_string.扩展输入口10显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口10显示字符串
                    End If
                Case 106
                    If Trim(Monitor_string.扩展输入口11显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口11显示字符串
                    End If
                Case 107
                    If Trim(Monitor_string.扩展输入口12显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口12显示字符串
                    End If
                Case 108
                    If Trim(Monitor_string.扩展输入口13显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口13显示字符串
                    End If
                Case 109
                    If Trim(Monitor_string.扩展输入口14显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口14显示字符串
                    End If
                Case 110
                    If Trim(Monitor_string.扩展输入口15显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口15显示字符串
                    End If
                Case 111
                    ' Expansion input 16 is 95 + 16 = 111. Codes 112 to 143 that follow have no
                    ' case under type 4, although type 1 uses 112 to 120 for switch inputs.
                    If Trim(Monitor_string.扩展输入口16显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口16显示字符串
                    End If

                ' Switch input n is 143 + n under this type. Codes 153 to 159 have no case.
                Case 144 '开关量1
                    ' Switch input 1 is 143 + 1 = 144. Under type 1, the same code has no case.
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口1显示字符串
                    End If
                Case 145
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口2显示字符串
                    End If
                Case 146
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口3显示字符串
                    End If
                Case 147
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口4显示字符串
                    End If
                Case 148
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口5显示字符串
                    End If
                Case 149
                    If Trim(Monitor_string.开关量输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口6显示字符串
                    End If
                Case 150
                    If Trim(Monitor_string.开关量输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口7显示字符串
                    End If
                ' Switch input 8 is 143 + 8 = 151. Under type 1, code 151 is expansion input 4.
                Case 151
                    If Trim(Monitor_string.开关量输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口8显示字符串
                    End If
                Case 152
                    If Trim(Monitor_string.开关量输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口9显示字符串
                    End If

                ' Maintenance item n is 159 + n under this type.
                Case 160
                    ' Maintenance item 1 is 159 + 1 = 160. Under type 1, code 160 is expansion
                    ' input 13, so the same number gives an unrelated label depending on type.
                    If Trim(Monitor_string.维护1标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护1标签
                    End If
                Case 161  '维护2
                    If Trim(Monitor_string.维护2标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护2标签
                    End If
                Case 162   '维护3
                    If Trim(Monitor_string.维护3标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护3标签
                    End If
                Case 163   '维护4
                    If Trim(Monitor_string.维护4标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护4标签
                    End If
                ' Maintenance item 5 is 159 + 5 = 164, the highest labelled code under type 4.
                Case 164   '维护5
                    If Trim(Monitor_string.维护5标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护5标签
                    End If

                ' Under type 4, codes below 24, the AIN8 fourth codes, 112 to 143, 153 to 159 and
                ' anything above 164 return Str.
                Case Else
                    Return Str
            End Select

        ElseIf AlarmType = 5 Then
            ' Type 5 puts expansion inputs 1 to 16 at codes 16 to 31, switch inputs 1 to 9 at 32
            ' to 40 and maintenance items 1 to 5 at 48 to 52. It has no sensor codes, so no suffix
            ' is ever added under this type.
            Select Case Num
                Case 16 '扩展输入1输入有效
                    ' Expansion input 1 is 15 + 1 = 16, the same code as under type 3. A change to
                    ' one of these two expansion blocks needs the same change in the other.
                    If Trim(Monitor_string.扩展输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口1显示字符串
                    End If
                Case 17
                    If Trim(Monitor_string.扩展输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口2显示字符串
                    End If
                Case 18
                    If Trim(Monitor_string.扩展输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口3显示字符串
                    End If
                Case 19
                    If Trim(Monitor_string.扩展输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口4显示字符串
                    End If
                Case 20
                    If Trim(Monitor_string.扩展输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口5显示字符串
                    End If
                Case 21
                    If Trim(Monitor_string.扩展输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口6显示字符串
                    End If
                Case 22
                    If Trim(Monitor_string.扩展输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口7显示字符串
                    End If
                Case 23
                    If Trim(Monitor_string.扩展输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口8显示字符串
                    End If
                ' Expansion input 9 is 15 + 9 = 24. Under types 1 and 4, code 24 is sensor 1 open.
                Case 24
                    If Trim(Monitor_string.扩展输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口9显示字符串
                    End If
                Case 25
                    If Trim(Monitor_string.扩展输入口10显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口10显示字符串
                    End If
                Case 26
                    If Trim(Monitor_string.扩展输入口11显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口11显示字符串
                    End If
                Case 27
                    If Trim(Monitor_string.扩展输入口12显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口12显示字符串
                    End If
                Case 28
                    If Trim(Monitor_string.扩展输入口13显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口13显示字符串
                    End If
                Case 29
                    If Trim(Monitor_string.扩展输入口14显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口14显示字符串
                    End If
                Case 30
                    If Trim(Monitor_string.扩展输入口15显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口15显示字符串
                    End If
                Case 31
                    If Trim(Monitor_string.扩展输入口16显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.扩展输入口16显示字符串
                    End If

                ' Switch input n is 31 + n under this type. Code 38 here is switch input 7,
                ' whereas under type 2 it is expansion input 1 and under types 1 and 4 it is
                ' sensor 4 low.
                Case 32 '开关量1输入有效
                    ' Switch input 1 is 31 + 1 = 32. Under types 1 and 4, code 32 is sensor 3
                    ' open.
                    If Trim(Monitor_string.开关量输入口1显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口1显示字符串
                    End If
                Case 33     '开关量2输入有效
                    If Trim(Monitor_string.开关量输入口2显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口2显示字符串
                    End If
                Case 34        '开关量3输入有效
                    If Trim(Monitor_string.开关量输入口3显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口3显示字符串
                    End If
                Case 35
                    If Trim(Monitor_string.开关量输入口4显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口4显示字符串
                    End If
                Case 36
                    If Trim(Monitor_string.开关量输入口5显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口5显示字符串
                    End If
                Case 37
                    If Trim(Monitor_string.开关量输入口6显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口6显示字符串
                    End If
                Case 38
                    If Trim(Monitor_string.开关量输入口7显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口7显示字符串
                    End If
                Case 39
                    If Trim(Monitor_string.开关量输入口8显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口8显示字符串
                    End If
                Case 40
                    ' Switch input 9 is 31 + 9 = 40, the last switch code under type 5.
                    If Trim(Monitor_string.开关量输入口9显示字符串) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.开关量输入口9显示字符串
                    End If
                ' Maintenance item n is 47 + n under this type. Codes 41 to 47 have no case.
                Case 48
                    ' Maintenance item 1 is 47 + 1 = 48. Under types 1 and 4, code 48 is sensor 7
                    ' open.
                    If Trim(Monitor_string.维护1标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护1标签
                    End If
                Case 49  '维护2
                    If Trim(Monitor_string.维护2标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护2标签
                    End If
                Case 50   '维护3
                    If Trim(Monitor_string.维护3标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护3标签
                    End If
                Case 51   '维护4
                    If Trim(Monitor_string.维护4标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护4标签
                    End If
                ' Maintenance item 5 is 47 + 5 = 52, the highest labelled code under type 5. Under
                ' type 2, code 52 is expansion input 15.
                Case 52   '维护5
                    If Trim(Monitor_string.维护5标签) = "" Then
                        Return Str
                    Else
                        Return Monitor_string.维护5标签
                    End If
                ' Codes 0 to 15, 41 to 47, values above 52 and negative values return Str under
                ' type 5.
                Case Else
                    Return Str
            End Select
        End If
        ' Reached only when AlarmType is not 1 to 5, because every case in the branches above
        ' returns.
        Return Str
    End Function
End Class
