Imports APC.Common
Imports DALDARA.PicDefine

''' <summary>
''' Converts labels between text and the controller's byte codes, and moves fonts, code tables, menu
''' text and pictures into flash. There are two encodings. The newer one is used when
''' RealTimeData(JianKong.控制器软件版本) &gt;= NewFontVer and the older one otherwise. Reading and writing a label must
''' use the same one.
''' </summary>
Module RWWords_APC715N

    ''' <summary>Enables Button2 of the language pack page again, when it is the page on screen.</summary>
    Private Sub EnableWriteButton()
        ' TryCast gives Nothing instead of throwing when Common.fr holds any other form, so the
        ' button is touched only on a Frm_Translate. WriteFlashString calls this on its early
        ' exits and after a write made with ZK.WritingLang set.
        Dim Page As Frm_Translate = TryCast(Common.fr, Frm_Translate)
        If Page IsNot Nothing Then Page.Button2.Enabled = True
    End Sub

    '得到配置寄存器字符串-参视图
    Public Sub Get_Config_string()

        ' Each label goes through string_Conversion_B, which reads ten registers from the given
        ' start. The sensor labels at 33, 83 … 483 are therefore fifty registers apart, the input
        ' labels fifteen apart and the maintenance labels twenty apart. Set_Config_string_Position
        ' writes back to exactly these starts and Get_Monitor_string reads the same ones, so a
        ' start changed in one place must change in all three. The encoding branch is chosen
        ' inside each call, so the decoded text depends on the version value at the moment of the
        ' call.
        Define_APC715N.Config_string.控制器描述1 = string_Conversion_B(BigConfig_1200, 30)
        Define_APC715N.Config_string.传感器1字符串 = string_Conversion_B(BigConfig_1400, 33)
        Define_APC715N.Config_string.传感器2字符串 = string_Conversion_B(BigConfig_1400, 83)
        Define_APC715N.Config_string.传感器3字符串 = string_Conversion_B(BigConfig_1400, 133)
        Define_APC715N.Config_string.传感器4字符串 = string_Conversion_B(BigConfig_1400, 183)
        Define_APC715N.Config_string.传感器5字符串 = string_Conversion_B(BigConfig_1400, 233)
        Define_APC715N.Config_string.传感器6字符串 = string_Conversion_B(BigConfig_1400, 283)
        Define_APC715N.Config_string.传感器7字符串 = string_Conversion_B(BigConfig_1400, 333)
        Define_APC715N.Config_string.传感器8字符串 = string_Conversion_B(BigConfig_1400, 383)
        Define_APC715N.Config_string.传感器9字符串 = string_Conversion_B(BigConfig_1400, 433)
        Define_APC715N.Config_string.传感器10字符串 = string_Conversion_B(BigConfig_1400, 483)
        Define_APC715N.Config_string.开关量输入口1显示字符串 = string_Conversion_B(BigConfig_2000, 5)
        Define_APC715N.Config_string.开关量输入口2显示字符串 = string_Conversion_B(BigConfig_2000, 20)
        Define_APC715N.Config_string.开关量输入口3显示字符串 = string_Conversion_B(BigConfig_2000, 35)
        Define_APC715N.Config_string.开关量输入口4显示字符串 = string_Conversion_B(BigConfig_2000, 50)
        Define_APC715N.Config_string.开关量输入口5显示字符串 = string_Conversion_B(BigConfig_2000, 65)
        Define_APC715N.Config_string.开关量输入口6显示字符串 = string_Conversion_B(BigConfig_2000, 80)
        Define_APC715N.Config_string.开关量输入口7显示字符串 = string_Conversion_B(BigConfig_2000, 95)
        Define_APC715N.Config_string.开关量输入口8显示字符串 = string_Conversion_B(BigConfig_2000, 110)
        Define_APC715N.Config_string.开关量输入口9显示字符串 = string_Conversion_B(BigConfig_2000, 125)
        Define_APC715N.Config_string.扩展输入口1显示字符串 = string_Conversion_B(BigConfig_5000, 7)
        Define_APC715N.Config_string.扩展输入口2显示字符串 = string_Conversion_B(BigConfig_5000, 22)
        Define_APC715N.Config_string.扩展输入口3显示字符串 = string_Conversion_B(BigConfig_5000, 37)
        Define_APC715N.Config_string.扩展输入口4显示字符串 = string_Conversion_B(BigConfig_5000, 52)
        Define_APC715N.Config_string.扩展输入口5显示字符串 = string_Conversion_B(BigConfig_5000, 67)
        Define_APC715N.Config_string.扩展输入口6显示字符串 = string_Conversion_B(BigConfig_5000, 82)
        Define_APC715N.Config_string.扩展输入口7显示字符串 = string_Conversion_B(BigConfig_5000, 97)
        Define_APC715N.Config_string.扩展输入口8显示字符串 = string_Conversion_B(BigConfig_5000, 112)
        Define_APC715N.Config_string.扩展输入口9显示字符串 = string_Conversion_B(BigConfig_5000, 127)
        Define_APC715N.Config_string.扩展输入口10显示字符串 = string_Conversion_B(BigConfig_5000, 142)
        Define_APC715N.Config_string.扩展输入口11显示字符串 = string_Conversion_B(BigConfig_5000, 157)
        Define_APC715N.Config_string.扩展输入口12显示字符串 = string_Conversion_B(BigConfig_5000, 172)
        Define_APC715N.Config_string.扩展输入口13显示字符串 = string_Conversion_B(BigConfig_5000, 187)
        Define_APC715N.Config_string.扩展输入口14显示字符串 = string_Conversion_B(BigConfig_5000, 202)
        Define_APC715N.Config_string.扩展输入口15显示字符串 = string_Conversion_B(BigConfig_5000, 217)
        Define_APC715N.Config_string.扩展输入口16显示字符串 = string_Conversion_B(BigConfig_5000, 232)
        Define_APC715N.Config_string.维护1标签 = string_Conversion_B(BigConfig_2600, 10)
        Define_APC715N.Config_string.维护2标签 = string_Conversion_B(BigConfig_2600, 30)
        Define_APC715N.Config_string.维护3标签 = string_Conversion_B(BigConfig_2600, 50)
        Define_APC715N.Config_string.维护4标签 = string_Conversion_B(BigConfig_2600, 70)
        Define_APC715N.Config_string.维护5标签 = string_Conversion_B(BigConfig_2600, 90)
        Define_APC715N.Config_string.AIN8传感器1字符串 = string_Conversion_B(BigConfig_7000, 35)
        Define_APC715N.Config_string.AIN8传感器2字符串 = string_Conversion_B(BigConfig_7000, 85)
        Define_APC715N.Config_string.AIN8传感器3字符串 = string_Conversion_B(BigConfig_7000, 135)
        Define_APC715N.Config_string.AIN8传感器4字符串 = string_Conversion_B(BigConfig_7000, 185)
        Define_APC715N.Config_string.AIN8传感器5字符串 = string_Conversion_B(BigConfig_7000, 235)
        Define_APC715N.Config_string.AIN8传感器6字符串 = string_Conversion_B(BigConfig_7000, 285)
        Define_APC715N.Config_string.AIN8传感器7字符串 = string_Conversion_B(BigConfig_7000, 335)
        Define_APC715N.Config_string.AIN8传感器8字符串 = string_Conversion_B(BigConfig_7000, 385)
        ' Function labels come from the byte array PLC_Function_Data rather than from a register
        ' list. Each spans twenty bytes and the starts step by thirty, matching the indexes that
        ' Set_Config_string_Position passes to String_Conversion_Postion_PLC.
        Define_APC715N.Config_string.函数1显示字符串 = Position_Conversion_String_PLC(10)
        Define_APC715N.Config_string.函数2显示字符串 = Position_Conversion_String_PLC(40)
        Define_APC715N.Config_string.函数3显示字符串 = Position_Conversion_String_PLC(70)
        Define_APC715N.Config_string.函数4显示字符串 = Position_Conversion_String_PLC(100)
        Define_APC715N.Config_string.函数5显示字符串 = Position_Conversion_String_PLC(130)
        Define_APC715N.Config_string.函数6显示字符串 = Position_Conversion_String_PLC(160)
        Define_APC715N.Config_string.函数7显示字符串 = Position_Conversion_String_PLC(190)
        Define_APC715N.Config_string.函数8显示字符串 = Position_Conversion_String_PLC(220)
        Define_APC715N.Config_string.函数9显示字符串 = Position_Conversion_String_PLC(250)
        Define_APC715N.Config_string.函数10显示字符串 = Position_Conversion_String_PLC(280)
        Define_APC715N.Config_string.函数11显示字符串 = Position_Conversion_String_PLC(310)
        Define_APC715N.Config_string.函数12显示字符串 = Position_Conversion_String_PLC(340)
        Define_APC715N.Config_string.函数13显示字符串 = Position_Conversion_String_PLC(370)
        Define_APC715N.Config_string.函数14显示字符串 = Position_Conversion_String_PLC(400)
        Define_APC715N.Config_string.函数15显示字符串 = Position_Conversion_String_PLC(430)
        Define_APC715N.Config_string.函数16显示字符串 = Position_Conversion_String_PLC(460)
        Define_APC715N.Config_string.函数17显示字符串 = Position_Conversion_String_PLC(490)
        Define_APC715N.Config_string.函数18显示字符串 = Position_Conversion_String_PLC(520)
        Define_APC715N.Config_string.函数19显示字符串 = Position_Conversion_String_PLC(550)
        Define_APC715N.Config_string.函数20显示字符串 = Position_Conversion_String_PLC(580)
    End Sub

    '得到显示寄存器字符串-监视图
    Public Sub Get_Monitor_string()

        ' Fills Monitor_string from the same registers and starts as Get_Config_string but leaves
        ' out the twenty function labels, so those fields of Monitor_string keep whatever they
        ' held before.
        Define_APC715N.Monitor_string.控制器描述1 = string_Conversion_B(BigConfig_1200, 30)
        Define_APC715N.Monitor_string.传感器1字符串 = string_Conversion_B(BigConfig_1400, 33)
        Define_APC715N.Monitor_string.传感器2字符串 = string_Conversion_B(BigConfig_1400, 83)
        Define_APC715N.Monitor_string.传感器3字符串 = string_Conversion_B(BigConfig_1400, 133)
        Define_APC715N.Monitor_string.传感器4字符串 = string_Conversion_B(BigConfig_1400, 183)
        Define_APC715N.Monitor_string.传感器5字符串 = string_Conversion_B(BigConfig_1400, 233)
        Define_APC715N.Monitor_string.传感器6字符串 = string_Conversion_B(BigConfig_1400, 283)
        Define_APC715N.Monitor_string.传感器7字符串 = string_Conversion_B(BigConfig_1400, 333)
        Define_APC715N.Monitor_string.传感器8字符串 = string_Conversion_B(BigConfig_1400, 383)
        Define_APC715N.Monitor_string.传感器9字符串 = string_Conversion_B(BigConfig_1400, 433)
        Define_APC715N.Monitor_string.传感器10字符串 = string_Conversion_B(BigConfig_1400, 483)
        Define_APC715N.Monitor_string.开关量输入口1显示字符串 = string_Conversion_B(BigConfig_2000, 5)
        Define_APC715N.Monitor_string.开关量输入口2显示字符串 = string_Conversion_B(BigConfig_2000, 20)
        Define_APC715N.Monitor_string.开关量输入口3显示字符串 = string_Conversion_B(BigConfig_2000, 35)
        Define_APC715N.Monitor_string.开关量输入口4显示字符串 = string_Conversion_B(BigConfig_2000, 50)
        Define_APC715N.Monitor_string.开关量输入口5显示字符串 = string_Conversion_B(BigConfig_2000, 65)
        Define_APC715N.Monitor_string.开关量输入口6显示字符串 = string_Conversion_B(BigConfig_2000, 80)
        Define_APC715N.Monitor_string.开关量输入口7显示字符串 = string_Conversion_B(BigConfig_2000, 95)
        Define_APC715N.Monitor_string.开关量输入口8显示字符串 = string_Conversion_B(BigConfig_2000, 110)
        Define_APC715N.Monitor_string.开关量输入口9显示字符串 = string_Conversion_B(BigConfig_2000, 125)
        Define_APC715N.Monitor_string.扩展输入口1显示字符串 = string_Conversion_B(BigConfig_5000, 7)
        Define_APC715N.Monitor_string.扩展输入口2显示字符串 = string_Conversion_B(BigConfig_5000, 22)
        Define_APC715N.Monitor_string.扩展输入口3显示字符串 = string_Conversion_B(BigConfig_5000, 37)
        Define_APC715N.Monitor_string.扩展输入口4显示字符串 = string_Conversion_B(BigConfig_5000, 52)
        Define_APC715N.Monitor_string.扩展输入口5显示字符串 = string_Conversion_B(BigConfig_5000, 67)
        Define_APC715N.Monitor_string.扩展输入口6显示字符串 = string_Conversion_B(BigConfig_5000, 82)
        Define_APC715N.Monitor_string.扩展输入口7显示字符串 = string_Conversion_B(BigConfig_5000, 97)
        Define_APC715N.Monitor_string.扩展输入口8显示字符串 = string_Conversion_B(BigConfig_5000, 112)
        Define_APC715N.Monitor_string.扩展输入口9显示字符串 = string_Conversion_B(BigConfig_5000, 127)
        Define_APC715N.Monitor_string.扩展输入口10显示字符串 = string_Conversion_B(BigConfig_5000, 142)
        Define_APC715N.Monitor_string.扩展输入口11显示字符串 = string_Conversion_B(BigConfig_5000, 157)
        Define_APC715N.Monitor_string.扩展输入口12显示字符串 = string_Conversion_B(BigConfig_5000, 172)
        Define_APC715N.Monitor_string.扩展输入口13显示字符串 = string_Conversion_B(BigConfig_5000, 187)
        Define_APC715N.Monitor_string.扩展输入口14显示字符串 = string_Conversion_B(BigConfig_5000, 202)
        Define_APC715N.Monitor_string.扩展输入口15显示字符串 = string_Conversion_B(BigConfig_5000, 217)
        Define_APC715N.Monitor_string.扩展输入口16显示字符串 = string_Conversion_B(BigConfig_5000, 232)
        Define_APC715N.Monitor_string.维护1标签 = string_Conversion_B(BigConfig_2600, 10)
        Define_APC715N.Monitor_string.维护2标签 = string_Conversion_B(BigConfig_2600, 30)
        Define_APC715N.Monitor_string.维护3标签 = string_Conversion_B(BigConfig_2600, 50)
        Define_APC715N.Monitor_string.维护4标签 = string_Conversion_B(BigConfig_2600, 70)
        Define_APC715N.Monitor_string.维护5标签 = string_Conversion_B(BigConfig_2600, 90)
        Define_APC715N.Monitor_string.AIN8传感器1字符串 = string_Conversion_B(BigConfig_7000, 35)
        Define_APC715N.Monitor_string.AIN8传感器2字符串 = string_Conversion_B(BigConfig_7000, 85)
        Define_APC715N.Monitor_string.AIN8传感器3字符串 = string_Conversion_B(BigConfig_7000, 135)
        Define_APC715N.Monitor_string.AIN8传感器4字符串 = string_Conversion_B(BigConfig_7000, 185)
        Define_APC715N.Monitor_string.AIN8传感器5字符串 = string_Conversion_B(BigConfig_7000, 235)
        Define_APC715N.Monitor_string.AIN8传感器6字符串 = string_Conversion_B(BigConfig_7000, 285)
        Define_APC715N.Monitor_string.AIN8传感器7字符串 = string_Conversion_B(BigConfig_7000, 335)
        Define_APC715N.Monitor_string.AIN8传感器8字符串 = string_Conversion_B(BigConfig_7000, 385)
    End Sub

    '将函数的相关字符串显示-参视图
    Public Function Position_Conversion_String_PLC(ByVal N As Integer) As String
        ' Decodes the twenty bytes of PLC_Function_Data starting at N into text. A byte at or
        ' above a threshold is a lead byte: it and the byte after it form one table index, and the
        ' loop variable is advanced so the second byte is not decoded again. Bytes below the
        ' threshold map straight to characters through ChrW. The result is trimmed, so the space
        ' padding written by String_Conversion_Postion_PLC disappears and an all-space label reads
        ' back as an empty string.
        Dim STRBuffer As String
        Dim Temp4 As String
        Dim K As Integer
        '字库内表格字库
        Dim str As String
        '其他字库
        Dim String_Other As String
        Dim strLabel As String

        ' The three tables are joined in this order because an old-encoding index counts through
        ' StrWord first, then OtherStrWord, then LabelStrWord. string_Conversion_B splits the same
        ' range by their lengths, so both methods give the same character for one index.
        str = ZK.StrWord
        String_Other = ZK.OtherStrWord
        strLabel = ZK.LabelStrWord

        Temp4 = str + String_Other + strLabel
        STRBuffer = ""

        If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then  '基于V5.00固件
            For I = 0 To 19
                ' Example: bytes &HFA, &H05 give index 0 * 256 + 5 + 1 = 6, the sixth character of
                ' ZK.FixZk_Str, and bytes &HFB, &H00 would give 257. This reverses the &HFA00 +
                ' position - 1 code that String_Conversion_Postion_PLC writes.
                If PLC_Function_Data(N + I) >= &HFA Then
                    STRBuffer = STRBuffer + Mid$(ZK.FixZk_Str, (PLC_Function_Data(N + I) - &HFA) * 256 + PLC_Function_Data(N + I + 1) + 1, 1)
                    I = I + 1
                Else
                    ' Lead bytes from &HF0 up to &HF9 index ZK.NewZK_Str the same way, so &HF0,
                    ' &H02 reads its third character. The &HFA test comes first, so the two lead
                    ' ranges never overlap.
                    If PLC_Function_Data(N + I) >= &HF0 Then '新增汉字字库
                        STRBuffer = STRBuffer + Mid$(ZK.NewZK_Str, (PLC_Function_Data(N + I) - &HF0) * 256 + PLC_Function_Data(N + I + 1) + 1, 1)
                        I = I + 1
                    Else
                        ' Zero bytes are skipped here rather than ending the text, so the
                        ' characters after a zero are still read. string_Conversion_B instead cuts
                        ' the label at its first zero.
                        If PLC_Function_Data(N + I) <> 0 Then
                            STRBuffer = STRBuffer + ChrW(PLC_Function_Data(N + I))

                        End If
                    End If
                End If
            Next I
            Return Trim(STRBuffer)
        Else
            ' The older encoding has one lead range, &HFA and up, and it indexes the joined Temp4.
            ' It has no zero test, so every byte below &HFA, zero included, becomes a character
            ' through ChrW.
            For I = 0 To 19
                If PLC_Function_Data(N + I) >= &HFA Then
                    STRBuffer = STRBuffer + Mid$(Temp4, (PLC_Function_Data(N + I) - &HFA) * 256 + PLC_Function_Data(N + I + 1) + 1, 1)
                    I = I + 1
                Else
                    STRBuffer = STRBuffer + ChrW(PLC_Function_Data(N + I))
                End If
            Next I
            Return Trim(STRBuffer)
        End If
    End Function

    '将函数的相关字符串转成PLC显示数据组-参视图
    Public Sub String_Conversion_Postion_PLC(ByVal tempStr As String, ByVal Index As UInt16)
        ' Encodes tempStr into the twenty bytes of PLC_Function_Data starting at Index. It first
        ' builds a hex string, with two digits for a one-byte character and four for a table code,
        ' then parses it back two digits at a time into the array and pads the rest of the twenty
        ' bytes with 32. The table tested first decides the code, so in the newer encoding a
        ' character present in both ZK.FixZk_Str and ZK.NewZK_Str always gets the &HFA range. A
        ' character found in no table becomes one space byte.
        Dim OHZ As Integer
        Dim ZK_NUM_OHZ As Integer
        Dim TempZK As String
        Dim TempStr_Hex As String
        Dim NewFontFlag As Boolean
        Dim K As Integer
        NewFontFlag = True
        K = 0
        ZK_NUM_OHZ = 0
        TempZK = ""
        '字库内表格字库
        Dim Temp4 As String
        '其他字库
        Dim String_Other As String
        Dim strLabel As String

        Dim str As String = ZK.StrWord
        String_Other = ZK.OtherStrWord
        strLabel = ZK.LabelStrWord

        Temp4 = str + String_Other + strLabel
        TempStr_Hex = ""
        If Len(tempStr) > 0 Then
            If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then   '基于V5.00固件+新版控制器
                For I As Integer = 1 To Len(tempStr)
                    K = I
                    TempZK = Mid(tempStr, K, 1)
                    ' A character counts as a table character when its code point is 240 or more
                    ' or when Asc is negative, the same test string_Conversion_A uses. Any other
                    ' character is written as its Asc value in two hex digits.
                    If AscW(TempZK) >= 240 Or Asc(TempZK) < 0 Then
                        ZK_NUM_OHZ = InStr((ZK.FixZk_Str), TempZK, CompareMethod.Binary)
                        If ZK_NUM_OHZ = 0 Then
                            ZK_NUM_OHZ = InStr((ZK.NewZK_Str), TempZK, CompareMethod.Binary)

                            If ZK_NUM_OHZ = 0 Then
                                TempStr_Hex = TempStr_Hex & "20"

                            Else

                                ' Example: the third character of ZK.NewZK_Str gives &HF000 + 3 -
                                ' 1 = &HF002, written as F002 and stored as the bytes &HF0, &H02.
                                ' Position_Conversion_String_PLC turns these back into that third
                                ' character. Values from &HF000 up already have four digits, so
                                ' the padding does not change them.
                                TempStr_Hex = TempStr_Hex + Right("00" + Hex(Val("&HF000") + ZK_NUM_OHZ - 1), 4)

                            End If
                        Else
                            TempStr_Hex = TempStr_Hex + Right("00" + Hex(Val("&HFA00") + ZK_NUM_OHZ - 1), 4)

                        End If

                    Else
                        ' Example: "A" has Asc 65, written as 41 and stored as the byte &H41. The
                        ' two leading zeros pad values below 16, so Asc 9 gives 09 and the string
                        ' keeps an even length.
                        TempStr_Hex = TempStr_Hex + Right("00" + Hex(Asc(TempZK)), 2)
                    End If
                Next I
            Else '基于V5.00之前固件
                For I As Integer = 1 To Len(tempStr)
                    K = I
                    TempZK = Mid(tempStr, K, 1)
                    ' The older encoding treats code points from 250 up, or a negative Asc, as
                    ' table characters and searches the joined Temp4. Its index can therefore land
                    ' in StrWord, OtherStrWord or LabelStrWord, and each gets &HFA00 plus its
                    ' position less one.
                    If AscW(TempZK) >= 250 Or Asc(TempZK) < 0 Then
                        ZK_NUM_OHZ = InStr(Temp4, TempZK, CompareMethod.Binary)

                        If ZK_NUM_OHZ = 0 Then
                            TempStr_Hex = TempStr_Hex & "20"

                        Else

                            TempStr_Hex = TempStr_Hex + Right("00" + Hex(Val("&HFA00") + ZK_NUM_OHZ - 1), 4)

                        End If

                    Else
                        TempStr_Hex = TempStr_Hex + Right("00" + Hex(Asc(TempZK)), 2)
                    End If
                Next I

            End If

            ' Every piece is two or four hex digits, so the length is even and Len / 2 is whole.
            ' Bytes past the twentieth are dropped, as in string_Conversion_A.
            For I As Integer = 0 To Math.Min(Len(TempStr_Hex) / 2, 20) - 1
                ' Example: TempStr_Hex "41F002" gives the bytes &H41, &HF0 and &H02 at Index,
                ' Index + 1 and Index + 2, and the next loop fills Index + 3 through Index + 19
                ' with 32.
                PLC_Function_Data(Index + I) = Val("&H" + (Microsoft.VisualBasic.Mid(TempStr_Hex, I * 2 + 1, 2)))
            Next
            ' After three bytes this loop starts at 3. When twenty or more bytes were produced the
            ' start is past 19, so the loop does not run.
            For I As Integer = Len(TempStr_Hex) / 2 To 19
                PLC_Function_Data(Index + I) = 32
            Next
        Else
            ' An empty string becomes twenty spaces, which Position_Conversion_String_PLC reads
            ' back and trims to an empty string.
            For I As Integer = 0 To 19
                PLC_Function_Data(Index + I) = 32
            Next
        End If
    End Sub

    '以上为将DLL数据转换为显示字符串
    Public Function string_Conversion_B(ByVal RWcon As APC715NRWConfig, ByVal N As Short) As String
        ' Decodes ten registers, RWcon.ConfigList(N) to RWcon.ConfigList(N + 9), into one label of
        ' at most twenty byte positions. The low byte of each register is the first byte of the
        ' stream, so the value is byte-swapped into Asc_Strt, which puts the first byte in its
        ' high half. A lead byte can sit in the second half of one register while its index byte
        ' is the first half of the next. Asc_EndHead carries it across, and it starts at zero
        ' because Visual Basic initialises locals to their default.
        Dim I As Byte
        Dim Asc_Strt As UInt16
        Dim Asc_EndHead, Asc_Temp, Asc_ZK, Asc_ZK_LengthHead, Asc_ZK_Length, TempAsc_Strt As UInt16
        Dim str As String
        Dim NewFontFlag As Boolean
        Dim K As Integer

        str = ""
        If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then '基于V5.00固件
            I = 0
            Do
                TempAsc_Strt = RWcon.ConfigList(N + I).ModValue
                ' Example: ModValue &H05FA swaps to &HFA05, so the first byte is &HFA and the
                ' second &H05. string_Conversion_A builds this same register from the bytes &HFA,
                ' &H05 as &HFA + &H05 * 256.
                Asc_Strt = (TempAsc_Strt And &HFF) * 256 + (TempAsc_Strt >> 8)
                If Asc_EndHead = 0 Then
                    ' With no lead byte pending, a swapped value of &HF000 or more is a whole
                    ' two-byte code inside one register. Example: &HF102 gives (&HF1 - &HF0) * 256
                    ' + 2 = 258, which reads position 259 of ZK.NewZK_Str.
                    If Asc_Strt >= &HF000 Then
                        If Asc_Strt >= &HFA00 Then
                            TempAsc_Strt = ((Asc_Strt >> 8) - &HFA) * 256 + (Asc_Strt And &HFF)

                            ' An index past the end of the table gives two spaces, one for each
                            ' byte the code took.
                            If TempAsc_Strt >= Len(ZK.FixZk_Str) Then
                                str = str + "  "
                            Else
                                str = str + Mid(ZK.FixZk_Str, TempAsc_Strt + 1, 1)
                            End If
                        Else
                            TempAsc_Strt = ((Asc_Strt >> 8) - &HF0) * 256 + (Asc_Strt And &HFF)

                            If TempAsc_Strt >= Len(ZK.NewZK_Str) Then
                                str = str + "  "
                            Else
                                str = str + Mid(ZK.NewZK_Str, TempAsc_Strt + 1, 1)
                            End If
                        End If
                    Else
                        ' Bytes from &HA0 up to &HEF map into Russian_Str by their distance from
                        ' &HA0, so &HA0 reads its first character. This reverses the 160 + index
                        ' byte that string_Conversion_A writes for those characters.
                        If (Asc_Strt >> 8) >= &HA0 Then
                            str = str + Mid(Russian_Str, (Asc_Strt >> 8) - &HA0 + 1, 1)

                        Else
                            str = str + Chr(Asc_Strt >> 8)

                        End If
                        ' A second byte of &HF0 or more is not decoded here. It is kept in
                        ' Asc_EndHead as the lead byte of a code that the first byte of the next
                        ' register completes.
                        If (Asc_Strt And 255) >= &HF0 Then
                            Asc_EndHead = Asc_Strt And &HFF

                        Else
                            If (Asc_Strt And 255) >= &HA0 Then
                                str = str + Mid(Russian_Str, (Asc_Strt And 255) - &HA0 + 1, 1)

                            Else
                                str = str + Chr(Asc_Strt And 255)

                            End If
                            Asc_EndHead = 0
                        End If
                    End If
                Else
                    ' The pending lead pairs with this register's first byte. Example: Asc_EndHead
                    ' &HFA and a swapped value of &H07xx give index 7, the eighth character of
                    ' ZK.FixZk_Str. The second byte of the same register is then decoded on its
                    ' own below.
                    If Asc_EndHead >= &HFA Then
                        TempAsc_Strt = (Asc_EndHead - &HFA) * 256 + (Asc_Strt >> 8)

                        If TempAsc_Strt >= Len(ZK.FixZk_Str) Then
                            str = str + "  "
                        Else
                            str = str + Mid(ZK.FixZk_Str, TempAsc_Strt + 1, 1)
                        End If
                    Else
                        If Asc_EndHead >= &HF0 Then
                            TempAsc_Strt = (Asc_EndHead - &HF0) * 256 + (Asc_Strt >> 8)

                            If TempAsc_Strt >= Len(ZK.NewZK_Str) Then
                                str = str + "  "
                            Else
                                str = str + Mid(ZK.NewZK_Str, TempAsc_Strt + 1, 1)
                            End If
                        End If
                    End If

                    ' The second byte is handled exactly as in the case with no pending lead, so
                    ' one register can both complete one code and open the next.
                    If (Asc_Strt And 255) >= &HF0 Then
                        Asc_EndHead = Asc_Strt And &HFF
                    Else
                        If (Asc_Strt And 255) >= &HA0 Then
                            str = str + Mid(Russian_Str, (Asc_Strt And 255) - &HA0 + 1, 1)
                        Else
                            str = str + Chr(Asc_Strt And 255)
                        End If
                        Asc_EndHead = 0
                    End If
                End If
                I = I + 1
            Loop Until I > 9
            ' A label ends at its first zero byte.
            Return Trim(Split(str, Chr(0))(0))

        Else

            ' The older branch has one lead range, &HFA and up, and no Russian_Str mapping, so
            ' every other byte goes through Chr.
            I = 0
            Do
                TempAsc_Strt = RWcon.ConfigList(N + I).ModValue
                Asc_Strt = (TempAsc_Strt And &HFF) * 256 + (TempAsc_Strt >> 8)
                If Asc_EndHead = 0 Then
                    If Asc_Strt >= &HFA00 Then
                        TempAsc_Strt = ((Asc_Strt >> 8) - &HFA) * 256 + (Asc_Strt And &HFF)

                        ' The index runs across the three tables in order. Example: with StrWord
                        ' 100 long and OtherStrWord 50 long, index 120 falls in OtherStrWord at
                        ' 120 - 100 = 20 and reads Mid(OtherStrWord, 21), and index 160 reads
                        ' LabelStrWord at position 11. An index at or past the three lengths added
                        ' together gives two spaces.
                        If TempAsc_Strt >= (Len(ZK.StrWord) + Len(ZK.OtherStrWord) + Len(ZK.LabelStrWord)) Then
                            str = str + "  "
                        ElseIf TempAsc_Strt >= (Len(ZK.StrWord) + Len(ZK.OtherStrWord)) Then
                            TempAsc_Strt = TempAsc_Strt - Len(ZK.StrWord) - Len(ZK.OtherStrWord)
                            str = str + Mid(ZK.LabelStrWord, TempAsc_Strt + 1, 1)
                        ElseIf TempAsc_Strt >= Len(ZK.StrWord) Then
                            TempAsc_Strt = TempAsc_Strt - Len(ZK.StrWord)
                            str = str + Mid(ZK.OtherStrWord, TempAsc_Strt + 1, 1)
                        Else
                            str = str + Mid(ZK.StrWord, TempAsc_Strt + 1, 1)
                        End If

                    Else
                        str = str + Chr(Asc_Strt >> 8)
                        If (Asc_Strt And 255) >= &HFA Then
                            Asc_EndHead = Asc_Strt And &HFF
                        Else
                            str = str + Chr(Asc_Strt And 255)
                            Asc_EndHead = 0
                        End If

                    End If
                Else
                    ' A lead byte held from the previous register pairs with this register's first
                    ' byte. The result is looked up across the three tables by the same length
                    ' ranges as above.
                    TempAsc_Strt = (Asc_EndHead - &HFA) * 256 + (Asc_Strt >> 8)
                    If TempAsc_Strt >= (Len(ZK.StrWord) + Len(ZK.OtherStrWord)) Then
                        TempAsc_Strt = TempAsc_Strt - Len(ZK.StrWord) - Len(ZK.OtherStrWord)
                        str = str + Mid(ZK.LabelStrWord, TempAsc_Strt + 1, 1)
                    Else
                        If TempAsc_Strt >= Len(ZK.StrWord) Then
                            TempAsc_Strt = TempAsc_Strt - Len(ZK.StrWord)
                            str = str + Mid(ZK.OtherStrWord, TempAsc_Strt + 1, 1)
                        Else
                            str = str + Mid(ZK.StrWord, TempAsc_Strt + 1, 1)
                        End If
                    End If

                    If (Asc_Strt And 255) >= &HFA Then
                        Asc_EndHead = Asc_Strt And &HFF
                    Else
                        str = str + Chr(Asc_Strt And 255)
                        Asc_EndHead = 0
                    End If
                End If
                I = I + 1
            Loop Until I > 9
            ' A label ends at its first zero byte.
            Return Trim(Split(str, Chr(0))(0))

        End If

    End Function

    '将以上转换的字符串转换为DLL显示数据
    Public Sub string_Conversion_A(ByVal inString As String, ByVal RWcon As APC715NRWConfig, ByVal N As UInt16)
        ' Encodes inString into the IndataValue of ten registers from RWcon.ConfigList(N), the
        ' reverse of string_Conversion_B. The text is first turned into a byte stream, padded with
        ' 32 to twenty bytes, and each pair is packed with the first byte low and the second high.
        ' In the newer encoding a character found in no table becomes two spaces, so it reaches
        ' the controller only if WriteZiKu added it to ZK.NewZK_Str first, the order
        ' Set_Config_string_Position keeps. The older encoding appends a missing character to
        ' ZK.StrWord itself.
        Dim Temp_Throw As String
        Dim Temp_Asc As Short
        Dim Temp_Num As Integer
        Dim Temp_Str As String
        Dim Temp_str_Buffer As String
        Dim Temp_List As List(Of Byte)
        Dim Temp_Length As Short
        Dim NewFontFlag As Boolean
        Dim K As Integer
        Dim temp_Asc1 As Short
        Dim temp_Asc2 As Short
        Dim temp_hexData As String
        If Len(inString) > 0 Then
            If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then  '基于V5.00固件
                Temp_List = New List(Of Byte)
                For Temp_Asc = 1 To Len(inString)

                    Temp_Str = Mid(inString, Temp_Asc, 1)
                    ' A character in Russian_Str takes one byte, 160 plus its index, so the first
                    ' one is &HA0. This test comes before the table test, so such a character
                    ' never gets a two-byte code.
                    If Russian_Str.IndexOf(Temp_Str, StringComparison.Ordinal) > -1 Then
                        Temp_Throw = (160 + Russian_Str.IndexOf(Temp_Str, StringComparison.Ordinal)).ToString
                        Temp_List.Add(CByte(Temp_Throw))

                    Else
                        ' Characters from &HF0 up, or double-byte in the system code page, become
                        ' two bytes, since string_Conversion_B reads a byte from &HF0 up as a lead
                        ' byte. The value is 64000 (&HFA00) plus the position less one if the
                        ' character is in ZK.FixZk_Str. Otherwise it is 61440 (&HF000) plus the
                        ' position less one if it is in ZK.NewZK_Str. Example: position 6 in
                        ' ZK.FixZk_Str gives bytes &HFA, &H05.
                        If AscW(Temp_Str) >= &HF0 Or Asc(Temp_Str) < 0 Then
                            Temp_Num = InStr((ZK.FixZk_Str), Temp_Str, CompareMethod.Binary)
                            If Temp_Num > 0 Then
                                Temp_Throw = (64000 + Temp_Num - 1).ToString
                                Temp_List.Add(CByte(Temp_Throw >> 8))
                                Temp_List.Add(CByte(Temp_Throw And 255))

                            Else
                                Temp_Num = InStr((ZK.NewZK_Str), Temp_Str, CompareMethod.Binary)

                                If Temp_Num > 0 Then
                                    Temp_Throw = (61440 + Temp_Num - 1).ToString
                                    Temp_List.Add(CByte(Temp_Throw >> 8))
                                    Temp_List.Add(CByte(Temp_Throw And 255))

                                Else
                                    Temp_List.Add(32)
                                    Temp_List.Add(32)

                                End If
                            End If
                        Else
                            ' Any other character is stored as one byte, its Asc value.
                            Temp_List.Add(Asc(Temp_Str))

                        End If
                    End If
                Next Temp_Asc
                If Temp_List.Count = 0 Then
                    For I = 0 To 9

                        RWcon.ConfigList(N + I).IndataValue = &H2020

                    Next I

                Else
                    ' Short streams are padded with 32 to twenty bytes so that all ten registers
                    ' can be read in pairs. Longer streams keep only their first twenty bytes,
                    ' because the packing loop reads indexes 0 to 19.
                    If Temp_List.Count < 20 Then
                        For J = Temp_List.Count To 19
                            Temp_List.Add(32)
                        Next J
                    End If

                    For I = 0 To 9

                        ' Example: "AB" gives the bytes &H41, &H42, so the first register becomes
                        ' &H41 + &H42 * 256 = &H4241 and the other nine become &H2020.
                        ' string_Conversion_B swaps &H4241 back to &H4142 and reads A, then B.
                        RWcon.ConfigList(N + I).IndataValue = (Temp_List(2 * I) + (Temp_List(2 * I + 1) * 256))

                    Next I
                End If

            Else '基于V5.00之前固件
                For Temp_Asc = 1 To Len(inString)
                    Temp_Str = Mid(inString, Temp_Asc, 1)

                    ' The older encoding has only the &HFA range and looks only in ZK.StrWord,
                    ' using a text comparison. Its code is &HFA00 plus the position less one,
                    ' which always falls in the StrWord part of the range string_Conversion_B
                    ' reads.
                    If AscW(Temp_Str) >= &HFA Or Asc(Temp_Str) < 0 Then
                        Temp_Num = InStr(ZK.StrWord, Temp_Str, CompareMethod.Text)

                        If Temp_Num > 0 Then
                            Temp_str_Buffer = Temp_str_Buffer + Hex((64000 + Temp_Num - 1))

                        Else
                            ' A character not yet in ZK.StrWord is appended, and its code is taken
                            ' from its new last position, so the code of every earlier character
                            ' is unchanged. ZK.WriteChinese is set because ClrFlashZK and
                            ' WriteFlashZK act on the font only while it is True.
                            ZK.StrWord = ZK.StrWord + Temp_Str

                            Temp_Num = InStr(ZK.StrWord, Temp_Str, CompareMethod.Text)

                            Temp_str_Buffer = Temp_str_Buffer + Hex((64000 + Temp_Num - 1))
                            ZK.WriteChinese = True
                        End If
                    Else
                        Temp_str_Buffer = Temp_str_Buffer + Right("0" + (Hex(Asc(Temp_Str))), 2)
                    End If

                Next Temp_Asc
                If (Len(Temp_str_Buffer) / 2 < 20) Then
                    ' Example: "ABC" gives six hex digits, which is three bytes, so the loop runs
                    ' from 4 to 20 and adds seventeen "20" pairs, forty digits in all.
                    For Temp_Length = (Len(Temp_str_Buffer) / 2) + 1 To 20
                        Temp_str_Buffer = Temp_str_Buffer + "20"
                    Next Temp_Length
                End If

                For I = 0 To 9
                    RWcon.ConfigList(N + I).IndataValue = Val("&H" + Microsoft.VisualBasic.Mid(Temp_str_Buffer, I * 4 + 1 + 2, 2)) * 256 + Val("&H" + Microsoft.VisualBasic.Mid(Temp_str_Buffer, I * 4 + 1, 2))

                Next I
            End If
        Else
            ' An empty label fills all ten registers with &H2020, which string_Conversion_B
            ' decodes as spaces and trims away.
            For I = 0 To 9
                RWcon.ConfigList(N + I).IndataValue = &H2020
            Next I
        End If
    End Sub

    '汉字读写
    Public Function ReadWriteZiKu(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As UInt16, Optional ByVal ByteNum As String = "0") As Boolean
        ' Sends one command to the controller in chunks and waits for a reply to each. With FunNum
        ' 10, DataLeng counts the hex digits of ByteNum, and each chunk of up to 240 digits (52
        ' when ComStyle is 0) goes out as half as many bytes, addressed at StartAddr plus the
        ' bytes already sent. With FunNum 9 the frame carries StartAddr and a two-byte length
        ' field taken from DataLeng, which the flash routines set to 0, 1 or 2. It returns True
        ' only when every chunk was accepted, and ComData_Err is set to the opposite.
        Dim Buf(0) As Byte
        Dim PackegOffest As UInt16 = 0
        Dim I As UInt16
        Dim I_Last As UInt16
        Dim BufLength As UInt16
        Dim SendFlag As Boolean
        Dim Output() As Byte
        Dim SendTimes As Byte = 3 '发射次数
        Dim ReceiveTimes As Byte = 3   '发射次数
        Dim OutLength As UInt16 = 0
        Dim Offset As UInt16 = 0
        Dim Tmp() As Byte
        Dim TotalLength As Integer = DataLeng
        Dim StartTime As Long
        Dim EndTime As Long
        Dim zk_ycode As UInt16 = 240
        ReDim Output(9)
        ' Com_Hold stays True for the whole transfer and is cleared at OutHere. A port that
        ' throws during the transfer ends it as a failure there too.
        Com_Hold = True

        Try
        Do
            Try
                ' The bar moves by a fixed step for each chunk, not by the share already sent.
                ' During a package write it steps by one and wraps from 99 to 3; otherwise it
                ' steps by 3 or 5 and wraps to 0 at 95. Errors from setting the value are
                ' swallowed so the transfer goes on.
                If ComCmd.WritePackage = True Then
                    If Common.ProgressBar.Value < 99 Then
                        Common.ProgressBar.Value = Common.ProgressBar.Value + 1
                    Else
                        Common.ProgressBar.Value = 3

                    End If
                Else

                    If Common.ProgressBar.Value < 95 Then
                        If ComCmd.WriteLangString = True Then
                            Common.ProgressBar.Value = Common.ProgressBar.Value + 3
                        Else
                            Common.ProgressBar.Value = Common.ProgressBar.Value + 5
                        End If

                    Else
                        If Common.ProgressBar.Value >= 95 Then

                            Common.ProgressBar.Value = 0
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try
            zk_ycode = 240
            ' Over HID the chunk is 52 digits instead of 240, and Addr is replaced by YzCode.
            ' YzCode counts from 1 to 255 and then wraps back to 1, so each chunk gets a new value
            ' and the Addr argument is not used.
            If ComStyle = 0 Then
                zk_ycode = 52

                If YzCode = 255 Then YzCode = 0
                YzCode = YzCode + 1
                Addr = YzCode
            End If
            ' Example: DataLeng 600 over serial sends 240, 240 and 120 digits, that is 120, 120
            ' and 60 bytes, at StartAddr, StartAddr + 120 and StartAddr + 240. The outer loop ends
            ' once what is left fits in one chunk.
            If (DataLeng > zk_ycode) Then
                I_Last = zk_ycode
            Else
                I_Last = DataLeng
            End If


            Do
                SendFlag = False
                ' Each pass sends one chunk. SendFlag is cleared first, so any jump to OutHere
                ' from inside this pass reports failure, and a pass that reaches its end has set
                ' the flag again.
                If Com_Err = True Then

                    GoTo OutHere
                End If
                If ComStyle = 2 Then

                    If TCPClient IsNot Nothing Then

                        If TCPClient.Connected = False Then GoTo OutHere

                    End If
                End If

                If FunNum = 9 Then '读取数据

                    ' A FunNum 9 frame is ten bytes: Addr, FunNum, StartAddr as four bytes with
                    ' the high byte first, and the length as two bytes with the high byte first.
                    ' Calc_CRC then runs over those eight bytes from a seed of 255, 255, and the
                    ' result is stored low byte first, then high. This frame always uses StartAddr
                    ' and never adds Offset.
                    ReDim Buf(9)
                    Buf(0) = Addr
                    Buf(1) = FunNum
                    Buf(2) = StartAddr >> 24
                    Buf(3) = StartAddr >> 16 And &HFF
                    Buf(4) = StartAddr >> 8 And &HFF
                    Buf(5) = StartAddr And &HFF
                    Buf(6) = I_Last >> 8
                    Buf(7) = I_Last And 255

                    CRCH = 255
                    CRCL = 255
                    I = 0
                    Do
                        Calc_CRC(Buf(I))

                        I = I + 1
                    Loop Until I > 7
                    Buf(8) = CRCL
                    Buf(9) = CRCH
                Else
                    If FunNum = 10 Then                                           '写入数据

                        ' A FunNum 10 frame is Addr, FunNum, the four-byte address StartAddr +
                        ' Offset / 2, a one-byte count of I_Last / 2, that many data bytes parsed
                        ' two digits at a time from ByteNum, and the CRC low and high. Offset
                        ' counts digits, so halving it gives the byte address. Example: a
                        ' 240-digit chunk makes a frame of 7 + 120 + 2 = 129 bytes.
                        ReDim Buf(7 + I_Last / 2 + 1)

                        Buf(0) = Addr
                        Buf(1) = FunNum
                        Buf(2) = (StartAddr + Offset / 2) >> 24
                        Buf(3) = (StartAddr + Offset / 2) >> 16 And &HFF
                        Buf(4) = (StartAddr + Offset / 2) >> 8 And &HFF
                        Buf(5) = (StartAddr + Offset / 2) And &HFF
                        Buf(6) = I_Last / 2

                        If I_Last = 0 Then
                            Buf(7) = CByte("&h" & ByteNum.Substring(2 * Offset, 2))
                        Else
                            If I_Last / 2 >= 1 Then
                                For I = 0 To I_Last / 2 - 1
                                    Buf(7 + I) = CByte("&h" & ByteNum.Substring(2 * I + Offset, 2))
                                Next I
                            End If
                        End If


                        CRCH = 255
                        CRCL = 255
                        For I = 0 To 6 + I_Last / 2
                            Calc_CRC(Buf(I))
                        Next I
                        Buf(7 + I_Last / 2) = CRCL
                        Buf(8 + I_Last / 2) = CRCH

                    Else
                        If FunNum = 11 Then '写入数据

                            ' A FunNum 11 frame is nine bytes. It has the same address and count
                            ' as FunNum 10 but no data, and the CRC covers the first seven bytes.
                            ReDim Buf(8)
                            Buf(0) = Addr
                            Buf(1) = FunNum
                            Buf(2) = (StartAddr + Offset / 2) >> 24
                            Buf(3) = (StartAddr + Offset / 2) >> 16 And &HFF
                            Buf(4) = (StartAddr + Offset / 2) >> 8 And &HFF
                            Buf(5) = (StartAddr + Offset / 2) And &HFF
                            Buf(6) = I_Last / 2

                            CRCH = 255
                            CRCL = 255
                            For I = 0 To 6
                                Calc_CRC(Buf(I))
                            Next I
                            Buf(7) = CRCL
                            Buf(8) = CRCH
                        End If
                    End If
                End If
                Dim MyPacketInfo As Byte()

                If ComStyle = 0 Then '是HID通信

                    ' A failed HID write is tried once more before the call gives up.
                    If USB_HID_APC715N.WriteReport(Buf) = 0 Then '是HID通信
                        If USB_HID_APC715N.WriteReport(Buf) = 0 Then
                            GoTo OutHere
                        End If
                    End If
                Else
                    ' TCP skips the direct write here. The frame kept in MyPacketInfo is handed to
                    ' TCPClient.WriteAsyncData in the reply section below.
                    If ComStyle = 2 Then
                        GoTo TCP
                    End If
                    ' Both serial buffers are emptied before each frame so that the byte count
                    ' waited for below only sees bytes that answer this frame.
                    COM.WriteTimeout = 1000
                    COM.ReadTimeout = 2000
                    COM.DiscardOutBuffer()
                    COM.DiscardInBuffer()
                    COM.Write(Buf, 0, Buf.Length) '是RS232通信
                End If
TCP:
                MyPacketInfo = Buf
                ReDim Buf(9)

                ' Reply sizes depend on the version. Newer controllers answer FunNum 11 with nine
                ' bytes plus the I_Last / 2 data bytes, and every other command with eleven bytes.
                ' The older branch further down expects ten bytes, or nine for FunNum 10.
                If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then '基于V5.00固件
                    If FunNum = 11 Then
                        ReDim Output(7 + I_Last / 2 + 1)
                    Else
                        ReDim Output(10)
                    End If

                    StartTime = Now.Ticks         '获取起始时间
                    If ComStyle = 0 Then '是HID通信

                        Do While True
                            Application.DoEvents()

                            If USB_HID_APC715N.ReadReport(Output) = True Then Exit Do

                            EndTime = Now.Ticks
                            ' Now.Ticks counts 100-nanosecond units, so 20,000,000 ticks is two
                            ' seconds of polling. Application.DoEvents keeps processing window
                            ' messages during the wait.
                            If EndTime - StartTime > 20000000 Then
                                Exit Do
                            End If

                            Application.DoEvents()
                        Loop

                    Else
                        If ComStyle = 2 Then '是TCP通信
                            If TCPClient IsNot Nothing Then

                                Threading.Thread.Sleep(20)

                                ' The frame goes out here after a 20 ms pause. Tmr_Rxd is armed
                                ' for 5000 ms, and the wait ends when TCPClient.ReadSuccess is
                                ' seen or when Tmr_Rxd_Flag becomes True. If the flag is still
                                ' True afterwards, the code treats the reply as missing and uses
                                ' up one of the ReceiveTimes tries.
                                TCPClient.WriteAsyncData(StartAddr + Offset, I_Last, FunNum, MyPacketInfo)

                                Tmr_Rxd_Flag = False
                                Tmr_Rxd.Interval = 5000
                                Tmr_Rxd.Enabled = True
                                Do Until Tmr_Rxd_Flag = True

                                    Application.DoEvents()
                                    If Not TCPClient Is Nothing Then
                                        If TCPClient.ReadSuccess = True Then
                                            Output = TCPClient.ReadData
                                            Exit Do
                                        End If
                                    End If

                                    Application.DoEvents()

                                Loop
                                If Tmr_Rxd_Flag = True Then
                                    ' ReceiveTimes starts at 3 for the whole call and is not reset
                                    ' between chunks, so all chunks of one transfer share its
                                    ' retries. Continue Do rebuilds and resends the same chunk.
                                    ReceiveTimes = ReceiveTimes - 1
                                    If ReceiveTimes > 0 Then
                                        Continue Do
                                    Else
                                        GoTo OutHere
                                    End If

                                End If
                            Else
                                GoTo OutHere
                            End If

                            Tmr_Rxd.Enabled = False

                        Else '是RS232通信
                            ' The wait ends only when exactly the expected number of bytes is
                            ' waiting. On timeout a FunNum 10 chunk fails at once, while other
                            ' commands are resent as long as tries remain.
                            Do Until COM.BytesToRead = Output.Length
                                EndTime = Now.Ticks

                                If EndTime - StartTime > 20000000 Then
                                    Exit Do
                                End If
                                Application.DoEvents()
                            Loop
                            If COM.BytesToRead = Output.Length Then
                                COM.Read(Output, 0, Output.Length)
                            Else
                                ReceiveTimes = ReceiveTimes - 1
                                If ReceiveTimes > 0 Then
                                    If FunNum = 10 Then
                                        GoTo OutHere
                                    Else
                                        Continue Do
                                    End If
                                Else
                                    GoTo OutHere
                                End If

                            End If
                        End If
                    End If

                    ' Serial and HID replies are checked, and a TCP reply is accepted as it
                    ' arrives.
                    If Not ComStyle = 2 Then
                        If FunNum = 11 Then
                            CRCH = 255
                            CRCL = 255
                            For I = 0 To Output.Length - 3
                                Calc_CRC(Output(I))
                            Next I


                            ' For FunNum 11 the CRC over all but the last two bytes must match
                            ' those two bytes. When it does, the data bytes from index 7 up to the
                            ' CRC are appended to readzkList, and a mismatch resends the chunk
                            ' while tries remain.
                            If (Output(Output.Length - 2) = CRCL) And (Output(Output.Length - 1) = CRCH) Then
                                For I = 7 To Output.Length - 3
                                    readzkList.Add(Output(I))
                                Next I
                            Else

                                If ReceiveTimes > 0 Then
                                    If FunNum = 10 Then
                                        GoTo OutHere
                                    Else
                                        ReceiveTimes = ReceiveTimes - 1
                                        Continue Do
                                    End If
                                Else
                                    GoTo OutHere

                                End If

                            End If


                        Else
                            ' Other commands are accepted only when bytes 6, 7 and 8 of the reply
                            ' are 2, &H55 and &HAA. Any other reply ends the call as a failure
                            ' without a retry.
                            If (Output(6) = 2) And (Output(7) = &H55) And (Output(8) = &HAA) Then
                            Else
                                GoTo OutHere
                            End If
                        End If

                        SendFlag = True

                    Else
                        If FunNum = 11 Then
                            For I = 7 To Output.Length - 1
                                readzkList.Add(Output(I))
                            Next
                        End If

                        SendFlag = True


                    End If


                Else
                    ' The older branch reads the reply into Buf: ten bytes for FunNum 9, nine for
                    ' FunNum 10, and the ten set above for FunNum 11.
                    If FunNum = 9 Then
                        ReDim Buf(9)
                    Else
                        If FunNum = 10 Then
                            ReDim Buf(8)
                        End If
                    End If

                    StartTime = Now.Ticks         '获取起始时间
                    If ComStyle = 0 Then '是HID通信

                        Do While True
                            Application.DoEvents()

                            If USB_HID_APC715N.ReadReport(Buf) = True Then Exit Do

                            EndTime = Now.Ticks
                            If EndTime - StartTime > 20000000 Then
                                ' A FunNum 10 reply is not checked below, so a chunk with no
                                ' reply fails here.
                                If FunNum = 10 Then GoTo OutHere
                                Exit Do
                            End If

                            Application.DoEvents()
                        Loop

                    Else
                        If ComStyle = 2 Then
                            If TCPClient IsNot Nothing Then

                                Threading.Thread.Sleep(20)

                                TCPClient.WriteAsyncData(StartAddr + Offset, I_Last, FunNum, MyPacketInfo)

                                Tmr_Rxd_Flag = False
                                Tmr_Rxd.Interval = 5000
                                Tmr_Rxd.Enabled = True

                                Do Until Tmr_Rxd_Flag = True

                                    If Not TCPClient Is Nothing Then
                                        If TCPClient.ReadSuccess = True Then
                                            Buf = TCPClient.ReadData

                                            Exit Do
                                        End If
                                    End If

                                    Application.DoEvents()

                                Loop

                                If Tmr_Rxd_Flag = True Then
                                    ReceiveTimes = ReceiveTimes - 1
                                    If ReceiveTimes > 0 Then
                                        Continue Do
                                    Else
                                        GoTo OutHere
                                    End If
                                End If
                            Else
                                GoTo OutHere
                            End If

                            Tmr_Rxd.Enabled = False

                        Else

                            Do Until COM.BytesToRead = Buf.Length
                                Application.DoEvents()

                                EndTime = Now.Ticks

                                If EndTime - StartTime > 20000000 Then
                                    Exit Do
                                End If
                                Application.DoEvents()
                            Loop

                            If COM.BytesToRead = Buf.Length Then
                                COM.Read(Buf, 0, Buf.Length)
                            Else
                                ReceiveTimes = ReceiveTimes - 1
                                If ReceiveTimes > 0 Then
                                    Continue Do
                                Else
                                    GoTo OutHere
                                End If

                            End If
                        End If
                    End If
                    ' The reply CRC is checked for every command except FunNum 10, which is
                    ' accepted as soon as the expected bytes arrive.
                    If Not ComStyle = 2 Then
                        CRCH = 255
                        CRCL = 255
                        For I = 0 To Buf.Length - 3
                            Calc_CRC(Buf(I))
                        Next I
                        If FunNum = 10 Then
                            SendFlag = True
                        Else
                            If (Buf(Buf.Length - 2) = CRCL) And (Buf(Buf.Length - 1) = CRCH) Then
                                SendFlag = True
                            Else
                                ReceiveTimes = ReceiveTimes - 1
                                If ReceiveTimes > 0 Then
                                    Continue Do
                                Else
                                    GoTo OutHere
                                End If
                            End If
                        End If
                    Else
                        SendFlag = True
                    End If
                End If
                Exit Do
            Loop


            ' Offset advances in hex digits and DataLeng keeps the digits still to send. Example:
            ' after the first 240-digit chunk of 600, Offset is 240 and DataLeng is 360.
            If (DataLeng > zk_ycode) Then
                Offset = Offset + zk_ycode

                DataLeng = DataLeng - zk_ycode
            Else
                ' The chunk just sent held everything that was left, so the transfer is done and
                ' OutHere reports SendFlag, which is True at this point.
                GoTo OutHere
            End If

        Loop
        Catch
            SendFlag = False
        End Try
OutHere:
        If SendFlag = False Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If

        Com_Hold = False

        Return SendFlag

    End Function

    '图片读写
    Public Function ReadWritePic(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal ByteLen As Integer, Optional ByVal ByteStr As String = "0", Optional BarValueStart As Integer = -1, Optional BarValueEnd As Integer = 100) As Boolean
        ' This is the same chunked exchange as ReadWriteZiKu, with three differences. ByteLen
        ' counts bytes rather than hex digits, so a chunk of up to 240 bytes (52 over HID) carries
        ' that many bytes and the address advances by the bytes sent. Over HID, Addr and YzCode
        ' are set to 0. Progress is shown as a share of the bytes sent. SendTimes, which starts at
        ' 3 for the whole call, counts the failed replies.
        Dim SendFlag As Boolean
        Dim SendTimes As Byte = 3   '发射次数
        Dim ReceiveTimes As Byte = 3   '发射次数
        Dim Buf(0) As Byte
        Dim PackegOffest As UInt16 = 0
        Dim I As UInt16
        Dim I_Last As UInt16
        Dim BufLength As UInt16
        Dim SendLength As Integer
        Dim output() As Byte
        Dim OutLength As UInt16 = 0
        Dim Offset As UInt16 = 0
        Dim TmpByteLen As UInt16
        Dim Tmp() As Byte = Nothing
        Dim TotalLength As Integer = ByteLen
        Dim StartTime As Long
        Dim EndTime As Long
        Dim BarValue As UInt16
        Dim DataOffset As Integer = 0
        Dim BarLastValue As UInt16 = 0
        TmpByteLen = ByteLen
        ' A port that throws during the transfer ends it as a failure at OutHere.
        On Error GoTo OutHere
        Com_Hold = True
        Do
            If ComCmd.WritePicture = True Then

            End If

            I_Last = 240

            If ComStyle = 0 Then
                I_Last = 52
                Addr = 0
                YzCode = 0
            End If
            ' Example: ByteLen 500 over serial sends 240, 240 and 20 bytes at StartAddr, StartAddr
            ' + 240 and StartAddr + 480.
            If ByteLen > I_Last Then

                I_Last = I_Last
            Else

                I_Last = ByteLen
            End If

            ' This runs only when a range is passed, and it moves the bar from BarValueStart to
            ' BarValueEnd in proportion to the bytes sent. Example: start 20, end 60 and 500 of
            ' 1000 bytes sent give 40 * 500 / 1000 + 20 = 40. Once a chunk has gone out, the value
            ' set before each send below replaces this one.
            If BarValueStart >= 0 And BarValueEnd <= 100 Then
                BarValue = (BarValueEnd - BarValueStart) * BarLastValue / TmpByteLen + BarValueStart
                Common.ProgressBar.Value = BarValue
            End If

            Do
                ComCmd.WritePicture = False
                ' Each chunk must succeed on its own, as in ReadWriteZiKu.
                SendFlag = False
                If Com_Err = True Then

                    GoTo OutHere

                Else
                    If ComStyle = 2 Then

                        If TCPClient IsNot Nothing Then

                            If TCPClient.Connected = False Then GoTo OutHere

                        End If
                    End If

                    ' This FunNum 9 frame matches the one in ReadWriteZiKu: StartAddr plus a
                    ' two-byte length taken from ByteLen, with Offset not added.
                    If FunNum = 9 Then '读取数据
                        ReDim Buf(9)
                        Buf(0) = Addr
                        Buf(1) = FunNum
                        Buf(2) = StartAddr >> 24
                        Buf(3) = StartAddr >> 16 And &HFF
                        Buf(4) = StartAddr >> 8 And &HFF
                        Buf(5) = StartAddr And &HFF
                        Buf(6) = I_Last >> 8
                        Buf(7) = I_Last And 255

                        CRCH = 255
                        CRCL = 255
                        For I = 0 To 7
                            Calc_CRC(Buf(I))
                        Next I
                        Buf(8) = CRCL
                        Buf(9) = CRCH
                    Else
                        If FunNum = 10 Then                                           '写入数据

                            ' The layout is the FunNum 10 frame of ReadWriteZiKu, but the count
                            ' byte is I_Last itself and the address is StartAddr + Offset without
                            ' halving, because Offset counts bytes. For the same reason the data
                            ' digits start at 2 * Offset in ByteStr, and a 240-byte chunk makes a
                            ' 249-byte frame.
                            ReDim Buf(7 + I_Last + 1)

                            Buf(0) = Addr
                            Buf(1) = FunNum
                            Buf(2) = (StartAddr + Offset) >> 24
                            Buf(3) = (StartAddr + Offset) >> 16 And &HFF
                            Buf(4) = (StartAddr + Offset) >> 8 And &HFF
                            Buf(5) = (StartAddr + Offset) And &HFF
                            Buf(6) = I_Last

                            If I_Last = 0 Then
                                Buf(7) = CByte("&h" & ByteStr.Substring(2 * Offset, 2))

                            Else
                                If I_Last >= 1 Then
                                    For I = 0 To I_Last - 1
                                        Buf(7 + I) = CByte("&h" & ByteStr.Substring(2 * I + Offset * 2, 2))
                                    Next I
                                End If
                            End If
                            CRCH = 255
                            CRCL = 255
                            For I = 0 To 6 + I_Last
                                Calc_CRC(Buf(I))
                            Next I
                            Buf(7 + I_Last) = CRCL
                            Buf(8 + I_Last) = CRCH
                        End If
                    End If
                    SendLength = TotalLength
                    If SendLength <> 0 And SendLength <> ByteLen Then
                        ' Example: 760 of 1000 bytes left gives 100 - 76 = 24. The first chunk
                        ' skips this because nothing has been sent yet.
                        DataOffset = 100 - ((ByteLen * 100) / SendLength)
                        Common.ProgressBar.Value = DataOffset
                    End If

                    ' Over HID a failed write is not tried again here, unlike in ReadWriteZiKu.
                    If ComStyle = 0 Then '是HID通信

                        If USB_HID_APC715N.WriteReport(Buf) = 0 Then '是HID通信
                            GoTo OutHere
                        End If
                    Else
                        If ComStyle = 2 Then
                            GoTo TCP
                        End If
                        COM.WriteTimeout = 1000
                        COM.ReadTimeout = 2000
                        COM.DiscardOutBuffer()
                        COM.DiscardInBuffer()
                        COM.Write(Buf, 0, Buf.Length) '是RS232通信

                    End If
TCP:
                    Dim MyPacketInfo As Byte() = Buf
                    ReDim Buf(10)
                    StartTime = Now.Ticks         '获取起始时间

                    If ComStyle = 0 Then '是HID通信

                        Do While True
                            If USB_HID_APC715N.ReadReport(Buf) = True Then
                                ' When bytes 1 to 6 of an HID reply are all zero, the report is
                                ' read once more after 200 ms and the second one is used.
                                If Buf(1) = 0 And Buf(2) = 0 And Buf(3) = 0 And Buf(4) = 0 And Buf(5) = 0 And Buf(6) = 0 Then
                                    Threading.Thread.Sleep(200)

                                    USB_HID_APC715N.ReadReport(Buf)
                                End If
                                Exit Do
                            End If

                            EndTime = Now.Ticks
                            If EndTime - StartTime > 20000000 Then
                                Exit Do
                            End If

                            Application.DoEvents()
                        Loop
                    Else
                        If ComStyle = 2 Then '是TCP通信
                            If TCPClient IsNot Nothing Then

                                Threading.Thread.Sleep(20)

                                TCPClient.WriteAsyncData(StartAddr + Offset, I_Last, FunNum, MyPacketInfo)
                                Tmr_Rxd_Flag = False
                                Tmr_Rxd.Interval = 5000
                                Tmr_Rxd.Enabled = True
                                Do Until Tmr_Rxd_Flag = True
                                    If Not TCPClient Is Nothing Then
                                        If TCPClient.ReadSuccess = True Then
                                            Buf = TCPClient.ReadData
                                            Exit Do
                                        End If
                                    End If
                                    Application.DoEvents()
                                Loop
                                ' Tmr_Rxd_Flag still being True means no reply arrived in time.
                                ' Each such case uses up one SendTimes try.
                                If Tmr_Rxd_Flag = True Then
                                    SendTimes = SendTimes - 1
                                    If SendTimes > 0 Then
                                        Continue Do
                                    Else
                                        GoTo OutHere
                                    End If

                                End If
                            Else
                                GoTo OutHere
                            End If

                            Tmr_Rxd.Enabled = False

                        Else
                            Do Until COM.BytesToRead = Buf.Length
                                EndTime = Now.Ticks

                                If EndTime - StartTime > 20000000 Then
                                    Exit Do
                                End If
                                Application.DoEvents()
                            Loop

                            If COM.BytesToRead = Buf.Length Then
                                COM.Read(Buf, 0, Buf.Length)
                            Else
                                SendTimes = SendTimes - 1
                                If SendTimes > 0 Then
                                    Continue Do
                                Else
                                    GoTo OutHere
                                End If

                            End If
                        End If
                    End If
                    If FunNum = 9 Then

                    Else
                        CRCH = 255
                        CRCL = 255
                        For I = 0 To Buf.Length - 3
                            Calc_CRC(Buf(I))
                        Next I
                    End If

                    If ComStyle <> 2 Then
                        ' Acceptance rests on bytes 6 to 8 being 2, &H55 and &HAA. Any other reply
                        ' resends the chunk while SendTimes allows.
                        If (Buf(6) = 2) And (Buf(7) = &H55) And (Buf(8) = &HAA) Then
                            SendFlag = True
                        Else
                            SendTimes = SendTimes - 1
                            If SendTimes > 0 Then
                                Continue Do
                            Else
                                GoTo OutHere
                            End If
                        End If
                    Else
                        SendFlag = True
                    End If
                End If
                Exit Do
            Loop
            ' ByteLen holds the bytes still to send, while BarLastValue and Offset grow by the
            ' bytes just sent.
            If ByteLen > I_Last Then
                Offset = Offset + I_Last
                BarLastValue = BarLastValue + I_Last
                ByteLen = ByteLen - I_Last
            Else
                Exit Do
            End If

        Loop
OutHere:
        If SendFlag = False Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If

        Com_Hold = False

        Return SendFlag
    End Function

    '图片测试函数
    Public Function WritePicture() As Boolean
        ' Turns PicData into one hex string and writes it in two blocks: the first 4096 digits
        ' (2048 bytes) at &H8040000 and the rest at &H8040800, which is &H8040000 + 2048. Around
        ' the writes it sends FunNum 9 frames whose length field is 0 or 1 before the data and 2
        ' after, the same steps WriteUcode uses, with 100 ms pauses in between. It returns False
        ' at the first step that fails.
        Dim PicStr As String = ""
        For i = 0 To PicData.GetLength(0) - 1
            For j = 0 To PicData.GetLength(1) - 1
                ' The first index is the outer loop, so all of row 0 comes before row 1. The
                ' leading zero pads bytes below 16, so each byte takes exactly two digits and the
                ' split at 4096 digits falls on a byte boundary.
                PicStr = PicStr & Microsoft.VisualBasic.Right("0" & Hex((PicData(i, j))), 2)
            Next
        Next


        If ReadWritePic(0, 9, &H8040000, 0) = False Then '图片显示数据

            Return False
        End If
        Threading.Thread.Sleep(100)
        If ReadWritePic(0, 9, &H8040000, 1) = False Then '图片显示数据

            Return False
        End If
        Threading.Thread.Sleep(100)
        Dim PicStr1 As String
        PicStr1 = Microsoft.VisualBasic.Left(PicStr, 4 * 1024)

        ' ReadWritePic takes a byte count, so the digit count is halved.
        If ReadWritePic(0, 10, &H8040000, Len(PicStr1) / 2, PicStr1) = False Then '图片显示数据

            Return False
        End If
        Threading.Thread.Sleep(100)
        If ReadWritePic(0, 9, &H8040800, 1) = False Then '图片显示数据

            Return False
        End If
        Threading.Thread.Sleep(100)
        PicStr1 = Microsoft.VisualBasic.Right(PicStr, Len(PicStr) - 4 * 1024)
        If ReadWritePic(0, 10, &H8040800, Len(PicStr1) / 2, PicStr1) = False Then '图片显示数据

            Return False
        End If
        Threading.Thread.Sleep(100)
        If ReadWritePic(0, 9, &H8040800, 2) = False Then '图片显示数据

            Return False
        End If
        Return True
    End Function

    '将汉字字符串写入PLC
    Public Sub WriteZiKu(ByVal DataGridstr As String, Optional ByVal LabelStr As Boolean = False)
        ' Prepares one label for flash. It trims the text to the controller's byte budget,
        ' collects each character that needs a glyph the tables do not hold, and, unless LabelStr
        ' is True, pads the text and appends its codes as hex to ZK.MenuString.
        ' Set_Config_string_Position passes True, so only the collection happens there. The newer
        ' encoding collects into ZK.NewZK_Str, ZK.NewZK_Unicode and ZK.ByteNum and sets
        ' ZK.WriteChinese for any two-byte character that fits. The older one collects into
        ' ZK.StrWord and sets the flag only when a character is added.
        Dim ChineseStr As String
        Dim I As Integer
        Dim I_Last As Integer
        Dim SpaceNum As Integer
        Dim RussianNum As Integer
        Dim THZK As String
        ChineseStr = ""
        I = 0
        If RealTimeData(JianKong.控制器软件版本) >= NewFontVer Then '基于V5.00固件

            ' SpaceNum is the label's length in bytes of Encoding.Default, the system code page.
            ' Each Russian_Str character raises the budget of 20 bytes by one.
            SpaceNum = System.Text.Encoding.[Default].GetBytes(DataGridstr).Length
            For Each [char] As [Char] In DataGridstr
                Dim s As String = [char]

                If Russian_Str.IndexOf(s, StringComparison.Ordinal) > -1 Then

                    RussianNum = RussianNum + 1
                End If
            Next


            ' A label over budget is cut at a character boundary. From ten characters up, the
            ' first prefix whose byte length equals the budget is kept; otherwise the prefix just
            ' before the first one over it is kept. Example: nine one-byte characters followed by
            ' two-byte ones give 2k - 9 bytes for k characters, which is never 20 and reaches 21
            ' at k = 15, so fourteen characters (19 bytes) are kept.
            If SpaceNum > (20 + RussianNum) Then
                For k As Integer = 10 To (20 + RussianNum)

                    If System.Text.Encoding.[Default].GetBytes(Microsoft.VisualBasic.Left(DataGridstr, k)).Length = (20 + RussianNum) Then
                        DataGridstr = Microsoft.VisualBasic.Left(DataGridstr, k)
                        Exit For
                    Else
                        If System.Text.Encoding.[Default].GetBytes(Microsoft.VisualBasic.Left(DataGridstr, k)).Length > (20 + RussianNum) Then
                            DataGridstr = Microsoft.VisualBasic.Left(DataGridstr, k - 1)
                            Exit For
                        End If
                    End If
                Next

            Else
                If LabelStr = False Then
                    ' Example: "AB" with no Russian_Str characters has SpaceNum 2, so eighteen
                    ' spaces bring it to twenty bytes.
                    For k As Integer = SpaceNum To (20 + RussianNum - 1)
                        DataGridstr = DataGridstr + " "
                    Next
                End If
            End If
            If Len(DataGridstr) > 0 Then
                I_Last = 1
                For k As Integer = 1 To 20
                    If Len(DataGridstr) < I_Last Then
                        THZK = " "
                    Else
                        THZK = Microsoft.VisualBasic.Mid(DataGridstr, I_Last, 1)

                        I_Last = I_Last + 1
                    End If
                    If Russian_Str.IndexOf(THZK, StringComparison.Ordinal) > -1 Then

                    Else
                        If (Asc(THZK) < 0) Or (AscW(THZK) >= 128) Then


                            ' Characters below &HF0, or with Asc 128, take one byte. The others
                            ' take two and need a table code. A character already in ZK.FixZk_Str
                            ' or ZK.NewZK_Str is not added again, so each glyph is collected once
                            ' however many labels use it.
                            If (Asc(THZK) = 128) Or (AscW(THZK) < &HF0) Then

                                I = I + 1
                            Else
                                '结尾为新符号的汉字
                                k = k + 1

                                If (I = 21) Then
                                    THZK = " "
                                    I = I + 1
                                Else
                                    I = I + 2

                                    If (InStr((ZK.FixZk_Str), THZK, CompareMethod.Binary) = 0) And (InStr(ZK.NewZK_Str, THZK, CompareMethod.Binary) = 0) Then
                                        ZK.NewZK_Str = ZK.NewZK_Str + THZK
                                        ' ZK.NewZK_Unicode gets four hex digits of the code point.
                                        ' Adding &H10000 forces a five-digit Hex, and its last
                                        ' four digits are kept. Example: &HF5 gives 100F5 and then
                                        ' 00F5.
                                        ZK.NewZK_Unicode = ZK.NewZK_Unicode + Mid(Hex(AscW(THZK) + &H10000), 2, 4)

                                        ZK.ByteNum = ZK.ByteNum + THZK
                                        ZK.ZK_Num_OHZ = ZK.ZK_Num_OHZ + 1
                                    End If
                                    ZK.WriteChinese = True
                                End If

                            End If
                        Else
                            I = I + 1
                        End If
                    End If
                    ' Each character's code goes to ZK.MenuString as hex. A table character gives
                    ' four digits, &HFA00 or &HF000 plus its position less one as in
                    ' string_Conversion_A. A Russian_Str character gives &HA0 plus its index, and
                    ' any other character the Hex of its Asc value.
                    If LabelStr = False Then
                        If (InStr((ZK.FixZk_Str), THZK, CompareMethod.Binary) > 0) Then

                            ZK.MenuString = ZK.MenuString + Hex((InStr((ZK.FixZk_Str), THZK, CompareMethod.Binary) + 64000 - 1))
                        Else
                            If InStr((ZK.NewZK_Str), THZK, CompareMethod.Binary) > 0 Then

                                ZK.MenuString = ZK.MenuString + Hex((InStr(ZK.NewZK_Str, THZK, CompareMethod.Binary) + 61440 - 1))
                            Else
                                If InStr((Russian_Str), THZK, CompareMethod.Text) > 0 Then
                                    ZK.MenuString = ZK.MenuString + Hex(Russian_Str.IndexOf(THZK, StringComparison.Ordinal) + &HA0)
                                Else
                                    ZK.MenuString = ZK.MenuString + Hex(Asc(THZK))
                                End If
                            End If
                        End If
                    End If
                Next

            End If
        Else

            If Len(DataGridstr) > 0 Then
                ' The older encoding has a fixed budget of 20 bytes of Encoding.Default and cuts
                ' the label the same way as above.
                If System.Text.Encoding.[Default].GetBytes(DataGridstr).Length > 20 Then

                    For k As Integer = 10 To 20
                        If System.Text.Encoding.[Default].GetBytes(Microsoft.VisualBasic.Left(DataGridstr, k)).Length = 20 Then

                            DataGridstr = Microsoft.VisualBasic.Left(DataGridstr, k)
                            Exit For
                        Else
                            If System.Text.Encoding.[Default].GetBytes(Microsoft.VisualBasic.Left(DataGridstr, k)).Length > 20 Then
                                DataGridstr = Microsoft.VisualBasic.Left(DataGridstr, k - 1)
                                Exit For
                            End If
                        End If
                    Next


                Else
                    If Not LabelStr = True Then
                        For k As Integer = System.Text.Encoding.[Default].GetBytes(DataGridstr).Length To (19)
                            DataGridstr = DataGridstr + " "
                        Next
                    End If
                End If

                For I = 1 To Len(DataGridstr)
                    THZK = Mid(DataGridstr, I, 1)
                    ' A character is collected into ZK.StrWord only when its code point is &HF7 or
                    ' more and its Asc is not 128. ZK.WriteChinese is set only when the character
                    ' was missing.
                    If (Asc(THZK) < 0) Or (AscW(THZK) >= 128) Then
                        If (Asc(THZK) = 128) Or (AscW(THZK) < &HF7) Then

                        Else
                            If InStr((ZK.StrWord), THZK, CompareMethod.Text) = 0 Then
                                ZK.StrWord = ZK.StrWord + THZK
                                ZK.WriteChinese = True
                            End If
                        End If
                    End If
                    If LabelStr = False Then
                        ' Any character found in ZK.StrWord by text comparison is written as
                        ' &HFA00 plus its position less one, and every other character as two hex
                        ' digits of Asc. Example: the fifth character of ZK.StrWord gives FA04.
                        If (InStr((ZK.StrWord), THZK, CompareMethod.Text) > 0) Then
                            ChineseStr = ChineseStr + Hex((InStr(ZK.StrWord, THZK, CompareMethod.Text) + 64000 - 1))
                        Else
                            ChineseStr = ChineseStr + Microsoft.VisualBasic.Right("0" & (Hex(Asc((THZK)))), 2)


                        End If
                    End If
                Next
            Else
                If LabelStr = False Then
                    For k As Integer = 1 To 20
                        ChineseStr = ChineseStr + "20"
                    Next
                End If
            End If

            If LabelStr = False Then
                ' Twenty bytes are forty digits, so one label adds at most forty digits to
                ' ZK.MenuString.
                If (ChineseStr.Length) > 40 Then
                    ChineseStr = Microsoft.VisualBasic.Left(ChineseStr, 40)
                End If
                ZK.MenuString = ZK.MenuString + ChineseStr
            End If

        End If


    End Sub

    '将列表点转换为字符串
    Public Sub Set_Config_string_Position()
        ' ZK.ByteNum is cleared first because WriteZiKu appends each newly collected character to
        ' it. Every label goes through WriteZiKu before it is encoded: in the newer encoding
        ' string_Conversion_A finds only characters already in ZK.FixZk_Str or ZK.NewZK_Str and
        ' writes two spaces for any other, so reversing the order would lose new characters. The
        ' starts match the ones Get_Config_string reads.
        ZK.ByteNum = ""

        WriteZiKu(Define_APC715N.Config_string.控制器描述1, True)
        string_Conversion_A(Define_APC715N.Config_string.控制器描述1, BigConfig_1200, 30)
        WriteZiKu(Define_APC715N.Config_string.传感器1字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器1字符串, BigConfig_1400, 33)
        WriteZiKu(Define_APC715N.Config_string.传感器2字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器2字符串, BigConfig_1400, 83)
        WriteZiKu(Define_APC715N.Config_string.传感器3字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器3字符串, BigConfig_1400, 133)
        WriteZiKu(Define_APC715N.Config_string.传感器4字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器4字符串, BigConfig_1400, 183)
        WriteZiKu(Define_APC715N.Config_string.传感器5字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器5字符串, BigConfig_1400, 233)
        WriteZiKu(Define_APC715N.Config_string.传感器6字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器6字符串, BigConfig_1400, 283)
        WriteZiKu(Define_APC715N.Config_string.传感器7字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器7字符串, BigConfig_1400, 333)
        WriteZiKu(Define_APC715N.Config_string.传感器8字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器8字符串, BigConfig_1400, 383)
        WriteZiKu(Define_APC715N.Config_string.传感器9字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器9字符串, BigConfig_1400, 433)
        WriteZiKu(Define_APC715N.Config_string.传感器10字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.传感器10字符串, BigConfig_1400, 483)

        WriteZiKu(Define_APC715N.Config_string.开关量输入口1显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口1显示字符串, BigConfig_2000, 5)
        WriteZiKu(Define_APC715N.Config_string.开关量输入口2显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口2显示字符串, BigConfig_2000, 20)
        WriteZiKu(Define_APC715N.Config_string.开关量输入口3显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口3显示字符串, BigConfig_2000, 35)
        WriteZiKu(Define_APC715N.Config_string.开关量输入口4显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口4显示字符串, BigConfig_2000, 50)
        WriteZiKu(Define_APC715N.Config_string.开关量输入口5显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口5显示字符串, BigConfig_2000, 65)
        WriteZiKu(Define_APC715N.Config_string.开关量输入口6显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口6显示字符串, BigConfig_2000, 80)
        WriteZiKu(Define_APC715N.Config_string.开关量输入口7显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口7显示字符串, BigConfig_2000, 95)
        WriteZiKu(Define_APC715N.Config_string.开关量输入口8显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口8显示字符串, BigConfig_2000, 110)
        WriteZiKu(Define_APC715N.Config_string.开关量输入口9显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.开关量输入口9显示字符串, BigConfig_2000, 125)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口1显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口1显示字符串, BigConfig_5000, 7)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口2显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口2显示字符串, BigConfig_5000, 22)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口3显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口3显示字符串, BigConfig_5000, 37)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口4显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口4显示字符串, BigConfig_5000, 52)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口5显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口5显示字符串, BigConfig_5000, 67)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口6显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口6显示字符串, BigConfig_5000, 82)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口7显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口7显示字符串, BigConfig_5000, 97)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口8显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口8显示字符串, BigConfig_5000, 112)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口9显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口9显示字符串, BigConfig_5000, 127)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口10显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口10显示字符串, BigConfig_5000, 142)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口11显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口11显示字符串, BigConfig_5000, 157)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口12显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口12显示字符串, BigConfig_5000, 172)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口13显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口13显示字符串, BigConfig_5000, 187)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口14显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口14显示字符串, BigConfig_5000, 202)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口15显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口15显示字符串, BigConfig_5000, 217)
        WriteZiKu(Define_APC715N.Config_string.扩展输入口16显示字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.扩展输入口16显示字符串, BigConfig_5000, 232)

        WriteZiKu(Define_APC715N.Config_string.维护1标签, True)
        string_Conversion_A(Define_APC715N.Config_string.维护1标签, BigConfig_2600, 10)
        WriteZiKu(Define_APC715N.Config_string.维护2标签, True)
        string_Conversion_A(Define_APC715N.Config_string.维护2标签, BigConfig_2600, 30)
        WriteZiKu(Define_APC715N.Config_string.维护3标签, True)
        string_Conversion_A(Define_APC715N.Config_string.维护3标签, BigConfig_2600, 50)
        WriteZiKu(Define_APC715N.Config_string.维护4标签, True)
        string_Conversion_A(Define_APC715N.Config_string.维护4标签, BigConfig_2600, 70)
        WriteZiKu(Define_APC715N.Config_string.维护5标签, True)
        string_Conversion_A(Define_APC715N.Config_string.维护5标签, BigConfig_2600, 90)

        WriteZiKu(Define_APC715N.Config_string.AIN8传感器1字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.AIN8传感器1字符串, BigConfig_7000, 35)
        WriteZiKu(Define_APC715N.Config_string.AIN8传感器2字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.AIN8传感器2字符串, BigConfig_7000, 85)
        WriteZiKu(Define_APC715N.Config_string.AIN8传感器3字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.AIN8传感器3字符串, BigConfig_7000, 135)
        WriteZiKu(Define_APC715N.Config_string.AIN8传感器4字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.AIN8传感器4字符串, BigConfig_7000, 185)
        WriteZiKu(Define_APC715N.Config_string.AIN8传感器5字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.AIN8传感器5字符串, BigConfig_7000, 235)
        WriteZiKu(Define_APC715N.Config_string.AIN8传感器6字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.AIN8传感器6字符串, BigConfig_7000, 285)
        WriteZiKu(Define_APC715N.Config_string.AIN8传感器7字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.AIN8传感器7字符串, BigConfig_7000, 335)
        WriteZiKu(Define_APC715N.Config_string.AIN8传感器8字符串, True)
        string_Conversion_A(Define_APC715N.Config_string.AIN8传感器8字符串, BigConfig_7000, 385)

        ' Function labels are written into PLC_Function_Data only when ComCmd.WritePLC is set;
        ' otherwise that array keeps its contents.
        If ComCmd.WritePLC = True Then
            WriteZiKu(Define_APC715N.Config_string.函数1显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数1显示字符串, 10)
            WriteZiKu(Define_APC715N.Config_string.函数2显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数2显示字符串, 40)
            WriteZiKu(Define_APC715N.Config_string.函数3显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数3显示字符串, 70)
            WriteZiKu(Define_APC715N.Config_string.函数4显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数4显示字符串, 100)
            WriteZiKu(Define_APC715N.Config_string.函数5显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数5显示字符串, 130)
            WriteZiKu(Define_APC715N.Config_string.函数6显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数6显示字符串, 160)
            WriteZiKu(Define_APC715N.Config_string.函数7显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数7显示字符串, 190)
            WriteZiKu(Define_APC715N.Config_string.函数8显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数8显示字符串, 220)
            WriteZiKu(Define_APC715N.Config_string.函数9显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数9显示字符串, 250)
            WriteZiKu(Define_APC715N.Config_string.函数10显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数10显示字符串, 280)
            WriteZiKu(Define_APC715N.Config_string.函数11显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数11显示字符串, 310)
            WriteZiKu(Define_APC715N.Config_string.函数12显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数12显示字符串, 340)
            WriteZiKu(Define_APC715N.Config_string.函数13显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数13显示字符串, 370)
            WriteZiKu(Define_APC715N.Config_string.函数14显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数14显示字符串, 400)
            WriteZiKu(Define_APC715N.Config_string.函数15显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数15显示字符串, 430)
            WriteZiKu(Define_APC715N.Config_string.函数16显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数16显示字符串, 460)
            WriteZiKu(Define_APC715N.Config_string.函数17显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数17显示字符串, 490)
            WriteZiKu(Define_APC715N.Config_string.函数18显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数18显示字符串, 520)
            WriteZiKu(Define_APC715N.Config_string.函数19显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数19显示字符串, 550)
            WriteZiKu(Define_APC715N.Config_string.函数20显示字符串, True)
            String_Conversion_Postion_PLC(Define_APC715N.Config_string.函数20显示字符串, 580)
        End If
    End Sub

    '清楚闪存字库
    Public Sub ClrFlashZK()
        ' Sends the FunNum 9 frames that come before a font write. When ZK.WriteChinese is set, it
        ' sends a frame with length field 0 at &H803C800, then one with length 1 for each
        ' 2048-byte page, then the same pair for &H803F800. When only ZK.WriteOther is set, it
        ' sends just the &H803F800 pair. Any failure sets WorkNum to 0 and returns at once, so the
        ' later frames are not sent.
        Dim I As Integer
        If ZK.WriteChinese = True Then
            If ReadWriteZiKu(0, 9, &H803C800, 0) = False Then
                WorkNum = 0

                Exit Sub
            End If
            ' These are seven 2048-byte pages from &H803C800. With ZK.StrDefaultNum at 256 or more
            ' the first three are skipped: 3 * 2048 = &H1800 puts the first handled page at
            ' &H803E000, where WriteFlashZK then starts. The last page, &H803C800 + 6 * 2048, is
            ' &H803F800, the same page handled below.
            For I = 0 To 6
                If ((ZK.StrDefaultNum >= 256) And (I < 3)) Then
                Else
                    If ReadWriteZiKu(0, 9, &H803C800 + 2048 * I, 1) = False Then
                        WorkNum = 0

                        Exit Sub
                    End If
                End If
            Next
            Common.ProgressBar.Value = 5

            ' The page at &H803F800 gets its own 0 and 1 pair after the loop. When only
            ' ZK.WriteOther is set, WriteFlashZK writes ZK.ByteNum there.
            If ReadWriteZiKu(0, 9, &H803F800, 0) = False Then
                WorkNum = 0

                Exit Sub
            End If

            If ReadWriteZiKu(0, 9, &H803F800, 1) = False Then
                WorkNum = 0

                Exit Sub
            End If
            If ZK.WritingLang = True Then
                Common.ProgressBar.Value = 10
            Else
                Common.ProgressBar.Value = 15


            End If


        Else
            ' Without new glyphs, ZK.WriteOther alone prepares only the &H803F800 page, and with
            ' neither flag set nothing is sent.
            If ZK.WriteOther = True Then
                If ReadWriteZiKu(0, 9, &H803F800, 0) = False Then
                    WorkNum = 0

                    Exit Sub
                End If
                If ReadWriteZiKu(0, 9, &H803F800, 1) = False Then
                    WorkNum = 0

                    Exit Sub
                Else

                End If
            Else

            End If
        End If
    End Sub

    '向闪存内写字库
    Public Sub WriteFlashZK()
        ' Builds the glyph data for ZK.StrWord and writes it. Each character gives 48 hex digits
        ' from GetZiku, so ZK.ByteNum grows by 24 bytes per glyph. When ZK.StrDefaultNum is 256 or
        ' more, the first 256 characters are skipped: 256 * 24 = 6144 bytes, the &H1800 between
        ' &H803C800 and &H803E000, where the write then starts. After the data come FunNum 9
        ' frames with length field 2 for pages 0 to 4 from &H803C800, leaving out the first three
        ' when characters were skipped.
        Dim N, K As UInt16
        Dim I As Integer
        If ZK.WriteChinese = True Then
            ' ZK.ByteNum is rebuilt from scratch here, so the characters WriteZiKu appended to it
            ' are replaced by glyph data.
            ZK.ByteNum = ""

            For K = 1 To Len(ZK.StrWord)
                If ((ZK.StrDefaultNum >= 256) And (K <= 256)) Then
                Else
                    ZK.ByteNum = ZK.ByteNum & GetZiku(AscW((Microsoft.VisualBasic.Mid(ZK.StrWord, K, 1)))) '下发新启动界面字库内容
                End If
            Next
            ' DataLeng counts hex digits and is UInt16, so at 48 digits a glyph it fits up to 1365
            ' glyphs.
            If ReadWriteZiKu(0, 10, IIf(ZK.StrDefaultNum >= 256, &H803E000, &H803C800), Len(ZK.ByteNum), ZK.ByteNum) = False Then
                WorkNum = 0

                Exit Sub
            End If
            For I = 0 To 4
                If ((ZK.StrDefaultNum >= 256) And (I < 3)) Then
                Else
                    If ReadWriteZiKu(0, 9, &H803C800 + 2048 * I, 2) = False Then
                        WorkNum = 0

                        Exit Sub
                    End If
                End If
            Next


        Else
            If ZK.WriteOther = True Then

                If ReadWriteZiKu(0, 10, &H803F800, Len(ZK.ByteNum), ZK.ByteNum) = False Then
                    MsgBox(APC715NFunction.Info_615(info_Text.写入数据失败))
                    WorkNum = 0

                    Exit Sub
                Else
                    If ReadWriteZiKu(0, 9, &H803F800, 2) = False Then
                        WorkNum = 0

                        Exit Sub
                    End If
                End If
            Else

            End If
        End If
        ' ZK.ByteNum is cleared only on paths that reach this point; an early Exit Sub leaves it
        ' as it was built.
        ZK.ByteNum = ""
    End Sub

    '写入汉字Ucode码
    Public Sub WriteUcode()
        ' Writes ZK.StrWord as a table of code points. Len(ZK.StrWord) is first passed to
        ' ReadWriteData with 6 and 20001. Each character then becomes four hex digits of AscW with
        ' its two bytes swapped, so the low byte comes first. The table is sent as a FunNum 9
        ' frame with length field 0 at &H803C000, a length 1 frame for each 2048-byte page it
        ' covers, the data with FunNum 10, and a length 2 frame. ZK.WStrWordUcodeFlag and
        ' ComCmd.ReadUcode change only when every step succeeded or ZK.StrWord was empty.
        Dim N As Integer
        Dim NUM As Integer
        Call ReadWriteData(0, 6, 20001, Len(ZK.StrWord), 0)
        ZK.StrWordUcode = ""
        For N = 1 To Len(ZK.StrWord)
            Dim Stringbuf As String = ""

            Stringbuf = Microsoft.VisualBasic.Right("0000" & Microsoft.VisualBasic.Hex((AscW(Microsoft.VisualBasic.Mid(ZK.StrWord, N, 1)))), 4)
            ' Example: AscW &H0041 gives "0041", which is swapped to "4100", so the byte &H41
            ' comes first.
            Stringbuf = Microsoft.VisualBasic.Right(Stringbuf, 2) & Microsoft.VisualBasic.Left(Stringbuf, 2)
            ZK.StrWordUcode = ZK.StrWordUcode & Stringbuf '下发最新字库内容
        Next
        If Len(ZK.StrWordUcode) > 0 Then
            ' The / operator binds before \, so this divides the byte count by 2048. Example: 1500
            ' characters give 6000 digits, which is 3000 bytes; 3000 \ 2048 = 1, and the remainder
            ' adds a page, so NUM is 2.
            NUM = (Len(ZK.StrWordUcode) / 2 \ 2048)
            If (Len(ZK.StrWordUcode) / 2) Mod 2048 <> 0 Then
                NUM = NUM + 1
            End If
            ' Example: NUM 2 sends length 1 frames for &H803C000 and &H803C800.
            If ReadWriteZiKu(0, 9, &H803C000, 0) = False Then
                WorkNum = 0

                Exit Sub
            End If
            For N = 0 To NUM - 1
                If ReadWriteZiKu(0, 9, &H803C000 + N * 2048, 1) = False Then
                    WorkNum = 0

                    Exit Sub
                End If
            Next
            If ReadWriteZiKu(0, 10, &H803C000, Len(ZK.StrWordUcode), ZK.StrWordUcode) = False Then
                MsgBox(APC715NFunction.Info_615(info_Text.写入数据失败))
                WorkNum = 0

                Exit Sub
            Else
                If ReadWriteZiKu(0, 9, &H803C000, 2) = False Then
                    WorkNum = 0

                    Exit Sub
                End If
            End If
        End If

        ZK.WStrWordUcodeFlag = False
        ComCmd.ReadUcode = True
    End Sub

    '将新启动界面的字库写入新对象
    Public Sub WriteFlashStringNew()

        ' Writes ZK.MenuString to &H8037000 with ModAddr as the address byte, which ReadWriteZiKu
        ' replaces with YzCode over HID. Only the first page gets a length 1 frame, while
        ' WriteFlashString sends one for each of ten pages. On success it sets the bar to 100,
        ' hides it, and clears ZK.WritingLang and ZK.ByteNum. Any failure sets WorkNum to 0, and a
        ' failed data write also shows a message.
        Dim K As UInt16
        Dim ByteSize As Integer
        Common.ProgressBar.Visible = True
        ByteSize = Math.Ceiling(Len(ZK.ByteNum) / 2 / 2048)


        ZK.ByteNum = ZK.MenuString

        If ReadWriteZiKu(ModAddr, 9, &H8037000, 0) = False Then
            WorkNum = 0

            Exit Sub
        End If
        If ReadWriteZiKu(ModAddr, 9, &H8037000, 1) = False Then
            WorkNum = 0

            Exit Sub
        End If
        Common.ProgressBar.Value = 50

        If ReadWriteZiKu(ModAddr, 10, &H8037000, Len(ZK.ByteNum), ZK.ByteNum) = False Then

            MsgBox(APC715NFunction.Info_615(info_Text.写入数据失败))
            WorkNum = 0

            Exit Sub
        Else
            Common.ProgressBar.Value = 100

            Common.ProgressBar.Visible = False
            If ComCmd.WConfig = False Then

            End If


            If ZK.WritingLang = True Then
                Common.ProgressBar.Value = 100
                If ComCmd.WConfig = False Then

                End If

                ZK.WritingLang = False
            End If
            ZK.WritingLang = False
            ZK.ByteNum = ""
        End If
    End Sub

    '将用户显示的字库写入新对象
    Public Sub WriteFlashString()
        ' Writes ZK.MenuString to &H8037000. It first sends a FunNum 9 frame with length field 0,
        ' then length 1 frames for ten 2048-byte pages, &H8037000 through &H803B800, whatever the
        ' size of the text. It then sets ComCmd.WritePackage and sends the text with FunNum 10.
        ' Any failure sets WorkNum to 0.
        Dim N, K As UInt16
        Dim ByteSize As Integer
        Dim I As Integer
        I = 0

        ZK.ByteNum = ZK.MenuString

        ByteSize = Math.Ceiling(Len(ZK.ByteNum) / 2 / 2048)

        If Len(ZK.ByteNum) / 2 Mod 2048 = 0 Then
            If ReadWriteZiKu(0, 9, &H8037000, 0) = False Then
                WorkNum = 0
                ' Button2 of the language pack page is re-enabled on each early exit.
                EnableWriteButton()
                Exit Sub
            End If
            For I = 0 To 9
                If ReadWriteZiKu(0, 9, &H8037000 + I * 2048, 1) = False Then
                    WorkNum = 0
                    EnableWriteButton()
                    Exit Sub
                End If
                If ByteSize > 0 Then
                    Common.ProgressBar.Value = 50 + ((I * 5) / ByteSize) '大约读取次数
                End If
            Next
        Else

            If ReadWriteZiKu(0, 9, &H8037000, 0) = False Then
                WorkNum = 0
                EnableWriteButton()
                Exit Sub
            End If
            For N = 0 To 9
                If ReadWriteZiKu(0, 9, &H8037000 + N * 2048, 1) = False Then
                    WorkNum = 0
                    EnableWriteButton()
                    Exit Sub
                End If
                If ByteSize > 0 Then
                    Common.ProgressBar.Value = 50 + ((N * 5) / ByteSize) '大约读取次数
                End If
            Next
        End If
        ' With WritePackage set, ReadWriteZiKu moves the bar by one per chunk and wraps it from 99
        ' to 3, so the bar starts from 0 here.
        ComCmd.WritePackage = True
        Common.ProgressBar.Value = 0
        ' Example: 6000 digits go out over serial as 25 chunks of 240 digits, 120 bytes each.
        If ReadWriteZiKu(0, 10, &H8037000, Len(ZK.MenuString), ZK.MenuString) = False Then
            MsgBox(APC715NFunction.Info_615(info_Text.写入数据失败))
            WorkNum = 0


        Else

            ' When ZK.WritingLang is set, the bar goes to 100, the flag is cleared and Button2 is
            ' re-enabled. ZK.ByteNum is cleared after any successful write.
            If ZK.WritingLang = True Then
                Common.ProgressBar.Value = 100
                If ComCmd.WConfig = False Then

                End If

                ZK.WritingLang = False
                EnableWriteButton()
            End If
            ZK.ByteNum = ""
        End If
    End Sub

    '得到当前字符串里汉字的字模数据
    Public Function GetZiku(ByVal StrUcode As UInt16) As String
        ' Returns the 24-byte glyph for a code point as 48 hex digits. Two code points get fixed
        ' patterns, and anything below &H3000 gets all zeros. Otherwise the glyph is the 24 bytes
        ' at (StrUcode - &H3000) * 24 in hzk12f_715N.dat beside the executable; the code reads the
        ' file as one glyph per code point from &H3000 up. Example: &H3001 reads bytes 24 to 47. A
        ' missing file shows a message and gives zeros, as does a start past the end; a file too
        ' short for a glyph's last bytes throws, and the Catch returns zeros.
        Dim ZK_num As System.Text.StringBuilder = New System.Text.StringBuilder
        Dim romfile, stringline() As String
        Dim romfile2(47) As String
        Dim Literal_str_based_value_16 As String
        Dim i As Integer
        Dim ZK_str As String
        Dim Byteside As UInt32
        Dim Value_Write_ZK(23) As Byte          '写入数据
        Dim vb As Byte, vb1 As Byte
        Dim j As Byte
        Dim hzk() As Byte
        Dim s_out As String
        Dim totalfilebytes As Long
        Try
            If StrUcode = &H2103 Then
                Return "020502F804020202040E8000000000000102020202010000"
            ElseIf StrUcode = &H2109 Then
                Return "0609090601FF212173070000000000000407040000000000"
            End If
            vb = (CInt(StrUcode) And &HFF00) / 256 And 255
            vb1 = StrUcode And 255
            If StrUcode < &H3000 Then
                Return "000000000000000000000000000000000000000000000000"
            End If
            ' StrUcode is at least &H3000 here, so the subtraction cannot go below zero, and the
            ' product fits in the UInt32.
            Byteside = (StrUcode - &H3000) * 24
            Dim openFile As String = Application.StartupPath & "\hzk12f_715N.dat"
            If (System.IO.File.Exists(openFile)) Then
                ' The whole file is read on every call, and WriteFlashZK calls this once for each
                ' character it sends.
                Dim stream As New System.IO.FileStream(openFile, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                totalfilebytes = stream.Length
                ReDim hzk(totalfilebytes - 1)
                stream.Read(hzk, 0, hzk.Length)
                stream.Close()
                If Byteside >= hzk.Length Then
                    Return "000000000000000000000000000000000000000000000000"
                End If
            Else
                MsgBox(APC715NFunction.Info_615(info_Text.缺少字库文件_请与厂家联系))
                Return "000000000000000000000000000000000000000000000000"
            End If
            Dim vbuffer(23) As Byte
            i = 0
            For i = 0 To 23
                Value_Write_ZK(i) = hzk(Byteside + i)
                vbuffer(i) = CByte(hzk(Byteside + i))
            Next
            For j = 0 To 23
                ' Each byte is padded to two digits, so every glyph is exactly 48 digits. The page
                ' arithmetic in WriteFlashZK depends on that size.
                If Len(Hex((vbuffer(j)))) = 1 Then
                    ZK_num.Append("0" & Hex((vbuffer(j))))
                ElseIf Len(Hex(vbuffer(j))) = 2 Then
                    ZK_num.Append(Hex((vbuffer(j))))
                End If
            Next j
            s_out = ZK_num.ToString()

        Catch ex As Exception
            s_out = "000000000000000000000000000000000000000000000000"
        End Try
        Return s_out
    End Function

    '得到config中的string数据
    Public Function stringFromConfig_PLC(ByVal Start As Short, ByVal Pdata As Byte(), Optional ByVal Length As Short = 20) As String
        ' Reads a UTF-8 label from Pdata instead of using the table encodings above. Bytes from
        ' Start are taken until the first zero or until Length bytes have been read, then decoded
        ' and trimmed. With the default Length of 20 it reads Start to Start + 19.
        Dim S As String = ""
        Dim DataList As List(Of Byte) = New List(Of Byte)
        Dim B As Byte
        For I = 0 To Length - 1
            B = Pdata(Start + I)
            ' A zero ends the label, and the bytes after it are not read even when they are
            ' nonzero.
            If B = 0 Then

                Exit For


            Else
                DataList.Add(B)

            End If
        Next
        Dim utf8 As New System.Text.UTF8Encoding()
        S = utf8.GetString(DataList.ToArray())
        S = S.Trim

        Return S
    End Function

    '将java传回的DMC或json字符串转化为modbus的数据，写入config结构体
    Public Sub string2Config_PLC(ByVal str As String, ByVal Start As Short, ByVal Pdata As Byte(), Optional ByVal Length As Short = 20)

        ' Writes str into Length bytes of Pdata from Start as UTF-8 and pads with zeros; Nothing
        ' leaves Pdata unchanged. Characters are added whole, and the loop stops before the byte
        ' count would reach Length. At least one zero therefore always follows the text, which is
        ' where stringFromConfig_PLC stops.
        If str Is Nothing Then

            Exit Sub
        End If
        str = str.Trim()
        Dim ByteList As List(Of Byte) = New List(Of Byte)
        Dim utf8 As New System.Text.UTF8Encoding()
        Dim S As String
        Dim B() As Byte
        For I = 1 To str.Length
            S = Microsoft.VisualBasic.Mid(str, I, 1)
            B = utf8.GetBytes(S)
            ' Example with Length 20: nineteen ASCII characters fit, and a twentieth would make
            ' 20, so it is dropped. Six three-byte characters take 18 bytes, and a seventh would
            ' make 21, so two zeros follow.
            If (B.Length() + ByteList.Count >= Length) Then

                Exit For
            End If
            ByteList.AddRange(B)
        Next
        ' The zero padding fills the list to Length, so the copy loop below can read every index
        ' from 0 to Length - 1.
        For I = ByteList.Count() + 1 To Length
            ByteList.Add(0)
        Next
        For I = 0 To Length - 1
            Pdata(Start + I) = ByteList(I)
        Next

    End Sub

End Module
