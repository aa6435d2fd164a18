' Moves display labels and glyph data between this program and the controller. It packs strings
' into 16-bit configuration words and unpacks them again, builds menu strings and glyph tables,
' and streams them in packets over HID, serial port or TCP. Each call picks one of two encodings
' by comparing RealTimeData(64) with NewFontVer: the newer one indexes glyphs in FixZk_Str and
' NewZK_Str, the older one in StrWord, OtherStrWord and LabelStrWord. In the newer encoding
' WriteZiKu must register a label's glyphs before string_Conversion_A encodes it. The flash
' routines then send ZK.ByteNum, ZK.MenuString or ZK.StrWordUcode through ReadWriteZiKu or
' ReadWritePic, sharing state through ZK, ComCmd, ProgressBar, Com_Hold and ComData_Err. Option
' Compare Text makes each string comparison and each InStr without an explicit CompareMethod
' case-insensitive.
Option Compare Text

Imports DALDARA
Imports APC.Common
Imports DALDARA.PicDefine
Imports APC1700.Common_APC1700
Imports APC1700.ParaSet_APC1700
Imports APC1700.Define_APC1700
Imports APC1700.USB_HID_APC1700

''' <summary>
''' Declares no fields of its own; the routines mostly read and change shared state from the
''' imported modules, so the order in which callers run them decides what ZK and the progress bar
''' hold.
''' </summary>
Module RWWords_APC1700

    ''' <summary>Enables Button2 of the language pack page again, when it is the page on screen.</summary>
    Private Sub EnableWriteButton()
        ' TryCast gives Nothing when the current form is some other page, and then the button is
        ' left as it is.
        Dim Page As Frm_Translate = TryCast(DALDARA.Common.fr, Frm_Translate)
        If Page IsNot Nothing Then Page.Button2.Enabled = True
    End Sub

    ''' <summary>
    ''' Refreshes sixteen Config_string labels: five sensor names 50 words apart from offset 35 of
    ''' BigConfig_1300, five input names 15 words apart from offset 5 of BigConfig_1700, and six
    ''' maintenance labels 20 words apart from offset 90 of BigConfig_2300. Each label spans 10
    ''' words read by string_Conversion_B, and these offsets must match those in
    ''' Set_Config_string_Position and Get_Monitor_string.
    ''' </summary>
    Sub Get_Config_string()
        '-----------------------------------------------------------------------------------
        Define_APC1700.Config_string.传感器1字符串 = string_Conversion_B(BigConfig_1300, 35)
        Define_APC1700.Config_string.传感器2字符串 = string_Conversion_B(BigConfig_1300, 85)
        Define_APC1700.Config_string.传感器3字符串 = string_Conversion_B(BigConfig_1300, 135)
        Define_APC1700.Config_string.传感器4字符串 = string_Conversion_B(BigConfig_1300, 185)
        Define_APC1700.Config_string.传感器5字符串 = string_Conversion_B(BigConfig_1300, 235)
        Define_APC1700.Config_string.开关量输入口1显示字符串 = string_Conversion_B(BigConfig_1700, 5)
        Define_APC1700.Config_string.开关量输入口2显示字符串 = string_Conversion_B(BigConfig_1700, 20)
        Define_APC1700.Config_string.开关量输入口3显示字符串 = string_Conversion_B(BigConfig_1700, 35)
        Define_APC1700.Config_string.开关量输入口4显示字符串 = string_Conversion_B(BigConfig_1700, 50)
        Define_APC1700.Config_string.开关量输入口5显示字符串 = string_Conversion_B(BigConfig_1700, 65)
        Define_APC1700.Config_string.维护5标签 = string_Conversion_B(BigConfig_2300, 90)
        Define_APC1700.Config_string.维护6标签 = string_Conversion_B(BigConfig_2300, 110)
        Define_APC1700.Config_string.维护7标签 = string_Conversion_B(BigConfig_2300, 130)
        Define_APC1700.Config_string.维护8标签 = string_Conversion_B(BigConfig_2300, 150)
        Define_APC1700.Config_string.维护9标签 = string_Conversion_B(BigConfig_2300, 170)
        Define_APC1700.Config_string.维护10标签 = string_Conversion_B(BigConfig_2300, 190)
    End Sub

    ''' <summary>
    ''' Fills Monitor_string from the same buffers and offsets as Get_Config_string, so the two
    ''' copies agree only while both lists are changed together.
    ''' </summary>
    Sub Get_Monitor_string()
        Define_APC1700.Monitor_string.传感器1字符串 = string_Conversion_B(BigConfig_1300, 35)
        Define_APC1700.Monitor_string.传感器2字符串 = string_Conversion_B(BigConfig_1300, 85)
        Define_APC1700.Monitor_string.传感器3字符串 = string_Conversion_B(BigConfig_1300, 135)
        Define_APC1700.Monitor_string.传感器4字符串 = string_Conversion_B(BigConfig_1300, 185)
        Define_APC1700.Monitor_string.传感器5字符串 = string_Conversion_B(BigConfig_1300, 235)
        Define_APC1700.Monitor_string.开关量输入口1显示字符串 = string_Conversion_B(BigConfig_1700, 5)
        Define_APC1700.Monitor_string.开关量输入口2显示字符串 = string_Conversion_B(BigConfig_1700, 20)
        Define_APC1700.Monitor_string.开关量输入口3显示字符串 = string_Conversion_B(BigConfig_1700, 35)
        Define_APC1700.Monitor_string.开关量输入口4显示字符串 = string_Conversion_B(BigConfig_1700, 50)
        Define_APC1700.Monitor_string.开关量输入口5显示字符串 = string_Conversion_B(BigConfig_1700, 65)
        Define_APC1700.Monitor_string.维护5标签 = string_Conversion_B(BigConfig_2300, 90)
        Define_APC1700.Monitor_string.维护6标签 = string_Conversion_B(BigConfig_2300, 110)
        Define_APC1700.Monitor_string.维护7标签 = string_Conversion_B(BigConfig_2300, 130)
        Define_APC1700.Monitor_string.维护8标签 = string_Conversion_B(BigConfig_2300, 150)
        Define_APC1700.Monitor_string.维护9标签 = string_Conversion_B(BigConfig_2300, 170)
        Define_APC1700.Monitor_string.维护10标签 = string_Conversion_B(BigConfig_2300, 190)

    End Sub

    ''' <summary>
    ''' Decodes the 10 words from ConfigList(N) into text, the inverse of string_Conversion_A. Each
    ''' ModValue holds two bytes with the first in its low half, so they are swapped into Ucode:
    ''' ModValue &amp;H4241 gives Ucode &amp;H4142, that is "A" then "B". A glyph code takes two
    ''' bytes and may straddle two words, and glyph indices past the end of their table come out as
    ''' two spaces.
    ''' </summary>
    Function string_Conversion_B(ByVal RWcon As APC1700RWConfig, ByVal N As Short) As String
        Dim Dp2 As Byte = 0
        Dim Ucode As UInt16 = 0
        ' Zero when no glyph is pending; otherwise the lead byte taken from the low half of the
        ' previous word, to be paired with the first byte of the next one. A lead byte left in the
        ' last word is dropped.
        Dim PHex1 As UInt16 = 0
        Dim Hex1 As UInt16 = 0
        Dim result As String
        Dim IsCn As UInt16 = 0

        result = ""

        ' The encoding is chosen on each call from what RealTimeData(64) holds at that moment, so
        ' the same words can decode differently before and after the device data is read.
        If RealTimeData(64) >= NewFontVer Then
            For Dp2 = 0 To 9
                Hex1 = RWcon.ConfigList(N + Dp2).ModValue
                Ucode = (Hex1 And &HFF) * 256 + (Hex1 >> 8)

                ' With no pending lead byte, the high half of Ucode is the first byte of this
                ' word.
                If PHex1 = 0 Then
                    ' A first byte of &HF0 or more starts a glyph filling the whole word: &HFA to
                    ' &HFF index FixZk_Str, &HF0 to &HF9 index NewZK_Str. Example: Ucode &HFA05
                    ' gives IsCn = 0 × 256 + 5 = 5, which Mid reads as the sixth character of
                    ' FixZk_Str.
                    If Ucode >= &HF000 Then
                        If Ucode >= &HFA00 Then
                            IsCn = ((Ucode >> 8) - 250) * 256 + (Ucode And &HFF)
                            ' Mid is 1-based, hence IsCn + 1; an index at or past the table length
                            ' means the glyph is not known here and shows as two spaces.
                            If IsCn >= Len(ZK.FixZk_Str) Then
                                result = result & "  "
                            Else
                                result = result & Mid(ZK.FixZk_Str, IsCn + 1, 1)
                            End If
                        Else
                            ' Example: Ucode &HF103 gives IsCn = 1 × 256 + 3 = 259, the 260th
                            ' character of NewZK_Str.
                            IsCn = ((Ucode >> 8) - 240) * 256 + (Ucode And &HFF)
                            If IsCn >= Len(ZK.NewZK_Str) Then
                                result = result & "  "
                            Else
                                result = result & Mid(ZK.NewZK_Str, IsCn + 1, 1)
                            End If
                        End If
                    Else
                        ' A plain first byte becomes one character through Chr; the second byte is
                        ' either a plain character too or the lead byte of a glyph that continues
                        ' in the next word.
                        result = result & Chr(Ucode >> 8)
                        If (Ucode And &HFF) >= &HF0 Then
                            PHex1 = Ucode And &HFF
                        Else
                            result = result & Chr(Ucode And &HFF)
                            PHex1 = 0
                        End If
                    End If
                Else
                    ' The pending lead byte pairs with the first byte of this word. Example: bytes
                    ' 41 F0 03 arrive as words &HF041 and &Hxx03; the first gives "A" and PHex1 =
                    ' &HF0, the second gives IsCn = 0 × 256 + 3, the fourth character of
                    ' NewZK_Str.
                    If PHex1 >= &HFA Then
                        IsCn = (PHex1 - 250) * 256 + (Ucode >> 8)
                        If IsCn >= Len(ZK.FixZk_Str) Then
                            result = result & "  "
                        Else
                            result = result & Mid(ZK.FixZk_Str, IsCn + 1, 1)
                        End If
                    Else
                        IsCn = (PHex1 - 240) * 256 + (Ucode >> 8)
                        If IsCn >= Len(ZK.NewZK_Str) Then
                            result = result & "  "
                        Else
                            result = result & Mid(ZK.NewZK_Str, IsCn + 1, 1)
                        End If
                    End If
                    ' The second byte of this word is then handled as in the unpaired case: a
                    ' plain character, or a new lead byte kept in PHex1.
                    If (Ucode And &HFF) >= &HF0 Then
                        PHex1 = Ucode And &HFF
                    Else
                        result = result & Chr(Ucode And &HFF)
                        PHex1 = 0
                    End If
                End If
            Next
            ' A label ends at its first zero byte.
            Return Trim(Split(result, Chr(0))(0))
        Else
            ' Older encoding: only lead bytes &HFA to &HFF mark glyphs, and the index runs through
            ' StrWord, then OtherStrWord, then LabelStrWord as one joined list.
            For Dp2 = 0 To 9
                Hex1 = RWcon.ConfigList(N + Dp2).ModValue
                Ucode = (Hex1 And &HFF) * 256 + (Hex1 >> 8)

                If PHex1 = 0 Then
                    If Ucode >= &HFA00 Then
                        IsCn = ((Ucode >> 8) - 250) * 256 + (Ucode And &HFF)
                        If IsCn >= Len(ZK.StrWord) + Len(ZK.OtherStrWord) + Len(ZK.LabelStrWord) Then
                            result = result & "  "
                        Else
                            ' Example: with StrWord of length 300 and OtherStrWord of length 50,
                            ' IsCn 320 maps to position 21 of OtherStrWord and IsCn 360 to
                            ' position 11 of LabelStrWord.
                            If IsCn >= Len(ZK.StrWord) + Len(ZK.OtherStrWord) Then
                                IsCn = IsCn - Len(ZK.StrWord) - Len(ZK.OtherStrWord)
                                result = result & Mid(ZK.LabelStrWord, IsCn + 1, 1)
                            ElseIf IsCn >= Len(ZK.StrWord) Then
                                IsCn = IsCn - Len(ZK.StrWord)
                                result = result & Mid(ZK.OtherStrWord, IsCn + 1, 1)
                            Else
                                result = result & Mid(ZK.StrWord, IsCn + 1, 1)
                            End If

                        End If
                    Else
                        result = result & Chr(Ucode >> 8)
                        If (Ucode And &HFF) >= &HFA Then
                            PHex1 = Ucode And &HFF
                        Else
                            result = result & Chr(Ucode And &HFF)
                            PHex1 = 0
                        End If
                    End If
                Else
                    ' A glyph straddling two words is looked up without the range test used above,
                    ' so an index past all three tables yields Mid's empty string instead of two
                    ' spaces.
                    IsCn = (PHex1 - 250) * 256 + (Ucode >> 8)
                    If IsCn >= Len(ZK.StrWord) + Len(ZK.OtherStrWord) Then
                        IsCn = IsCn - (Len(ZK.StrWord) + Len(ZK.OtherStrWord))
                        result = result & Mid(ZK.LabelStrWord, IsCn + 1, 1)
                    ElseIf IsCn >= Len(ZK.StrWord) Then
                        IsCn = IsCn - Len(ZK.StrWord)
                        result = result & Mid(ZK.OtherStrWord, IsCn + 1, 1)
                    Else
                        result = result & Mid(ZK.StrWord, IsCn + 1, 1)
                    End If
                    If (Ucode And &HFF) >= &HFA Then
                        PHex1 = Ucode And &HFF
                    Else
                        result = result & Chr(Ucode And &HFF)
                        PHex1 = 0
                    End If
                End If

            Next
            ' A label ends at its first zero byte; Trim drops the space padding that
            ' string_Conversion_A adds to fill 20 bytes.
            Return Trim(Split(result, Chr(0))(0))
        End If

    End Function

    ''' <summary>
    ''' Writes the sixteen labels back at the offsets Get_Config_string reads. ByteNum is emptied
    ''' first, so the characters WriteZiKu collects there belong to this pass only. Each label goes
    ''' through WriteZiKu in label mode (no padding, nothing added to MenuString) before
    ''' string_Conversion_A encodes it, because in the newer encoding string_Conversion_A only looks
    ''' glyphs up and writes two spaces for any it cannot find.
    ''' </summary>
    Sub Set_Config_string_Position()
        Define_APC1700.ZK.ByteNum = ""
        WriteZiKu(Define_APC1700.Config_string.传感器1字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.传感器1字符串, BigConfig_1300, 35)
        WriteZiKu(Define_APC1700.Config_string.传感器2字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.传感器2字符串, BigConfig_1300, 85)
        WriteZiKu(Define_APC1700.Config_string.传感器3字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.传感器3字符串, BigConfig_1300, 135)
        WriteZiKu(Define_APC1700.Config_string.传感器4字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.传感器4字符串, BigConfig_1300, 185)
        WriteZiKu(Define_APC1700.Config_string.传感器5字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.传感器5字符串, BigConfig_1300, 235)

        WriteZiKu(Define_APC1700.Config_string.开关量输入口1显示字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.开关量输入口1显示字符串, BigConfig_1700, 5)
        WriteZiKu(Define_APC1700.Config_string.开关量输入口2显示字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.开关量输入口2显示字符串, BigConfig_1700, 20)
        WriteZiKu(Define_APC1700.Config_string.开关量输入口3显示字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.开关量输入口3显示字符串, BigConfig_1700, 35)
        WriteZiKu(Define_APC1700.Config_string.开关量输入口4显示字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.开关量输入口4显示字符串, BigConfig_1700, 50)
        WriteZiKu(Define_APC1700.Config_string.开关量输入口5显示字符串, True)
        string_Conversion_A(Define_APC1700.Config_string.开关量输入口5显示字符串, BigConfig_1700, 65)

        WriteZiKu(Define_APC1700.Config_string.维护5标签, True)
        string_Conversion_A(Define_APC1700.Config_string.维护5标签, BigConfig_2300, 90)
        WriteZiKu(Define_APC1700.Config_string.维护6标签, True)
        string_Conversion_A(Define_APC1700.Config_string.维护6标签, BigConfig_2300, 110)
        WriteZiKu(Define_APC1700.Config_string.维护7标签, True)
        string_Conversion_A(Define_APC1700.Config_string.维护7标签, BigConfig_2300, 130)
        WriteZiKu(Define_APC1700.Config_string.维护8标签, True)
        string_Conversion_A(Define_APC1700.Config_string.维护8标签, BigConfig_2300, 150)
        WriteZiKu(Define_APC1700.Config_string.维护9标签, True)
        string_Conversion_A(Define_APC1700.Config_string.维护9标签, BigConfig_2300, 170)
        WriteZiKu(Define_APC1700.Config_string.维护10标签, True)
        string_Conversion_A(Define_APC1700.Config_string.维护10标签, BigConfig_2300, 190)
    End Sub

    ''' <summary>
    ''' Cuts a string to 20 bytes of the system default code page, records unknown glyphs in the
    ''' glyph table of the active encoding, and unless LabelStr is set pads the text and appends its
    ''' display codes to ZK.MenuString. In the newer encoding any glyph character sets
    ''' ZK.WriteChinese; in the older one only a newly added one does, and that flag later drives
    ''' ClrFlashZK and WriteFlashZK.
    ''' </summary>
    Sub WriteZiKu(ByVal DataGridstr As String, Optional ByVal LabelStr As Boolean = False)   '写字符串
        Dim Dp As Integer
        Dim Dp2 As Integer
        Dim Checkstr As String = "" '禁止用户输入字符串
        Dim Chars_Num As Integer = 0
        Dim UniCode As String
        Dim Num As Integer
        Dim ByteLen As Integer

        If RealTimeData(64) >= NewFontVer Then
            '按字节数裁剪字符串
            ByteLen = System.Text.Encoding.Default.GetBytes(DataGridstr).Length
            ' Cutting tries prefixes of 10 to 20 characters and keeps the longest whose byte count
            ' is at most 20. Example: one single-byte character followed by ten double-byte ones
            ' gives 19 bytes at 10 characters and 21 at 11, so 10 characters (19 bytes) remain.
            If ByteLen > 20 Then
                For Dp = 10 To 20
                    ByteLen = System.Text.Encoding.Default.GetBytes(Microsoft.VisualBasic.Left(DataGridstr, Dp)).Length
                    If ByteLen = 20 Then
                        DataGridstr = Microsoft.VisualBasic.Left(DataGridstr, Dp)
                        Exit For
                    ElseIf ByteLen > 20 Then
                        DataGridstr = Microsoft.VisualBasic.Left(DataGridstr, Dp - 1)
                        Exit For
                    End If
                Next
            ElseIf Not LabelStr Then
                ' The loop runs 20 − ByteLen times, so a 15-byte string gains 5 spaces and fills
                ' 20 bytes; label strings stay unpadded.
                For Dp = ByteLen To 19     '字符串不足19字节在补足字符串长度为19
                    DataGridstr &= " "
                Next
            End If
            '-------------------------------------------
            If Len(DataGridstr) > 0 Then
                ' Dp walks the characters while Dp2 counts 20 byte slots; a glyph takes two slots,
                ' so Dp2 is also bumped inside the loop, and slots past the end of the text become
                ' spaces.
                Dp = 1
                For Dp2 = 1 To 20
                    If Len(DataGridstr) < Dp Then
                        UniCode = " "
                    Else
                        UniCode = Mid(DataGridstr, Dp, 1)
                        Dp = Dp + 1
                    End If

                    ' A character with AscW of &HF0 or more, other than one whose Asc is 128, is a
                    ' two-slot glyph; codes from 128 up to &HEF take one slot like ASCII.
                    If (Asc(UniCode) < 0) Or (AscW(UniCode) >= 128) Then
                        If Asc(UniCode) = 128 Or AscW(UniCode) < &HF0 Then
                            Chars_Num = Chars_Num + 1
                        Else
                            Dp2 = Dp2 + 1
                            If Chars_Num = 21 Then
                                UniCode = " "
                                Chars_Num = Chars_Num + 1
                            Else
                                Chars_Num = Chars_Num + 2
                                ' Binary comparison is given explicitly so that characters
                                ' differing only in case stay separate glyphs despite the module's
                                ' text comparison. A glyph in neither table is appended to
                                ' NewZK_Str, and its code to NewZK_Unicode as four hex digits:
                                ' AscW + 65536 always has five hex digits, so U+4E2D gives "14E2D"
                                ' and Mid keeps "4E2D". ByteNum gets the same character and
                                ' ZK_Num_OHZ counts it.
                                If InStr(ZK.FixZk_Str, UniCode, CompareMethod.Binary) = 0 And InStr(ZK.NewZK_Str, UniCode, CompareMethod.Binary) = 0 Then

                                    ZK.NewZK_Str &= UniCode
                                    ZK.NewZK_Unicode &= Mid(Hex(AscW(UniCode) + 65536), 2, 4)
                                    ZK.ByteNum &= UniCode
                                    ZK.ZK_Num_OHZ = ZK.ZK_Num_OHZ + 1

                                End If
                                ZK.WriteChinese = True
                            End If
                        End If
                    Else
                        Chars_Num = Chars_Num + 1
                    End If

                    If Not LabelStr Then '不是标签字符串则生成点阵字符串
                        ' Each slot becomes a display code in MenuString: FixZk_Str position p
                        ' gives the hex of p + 64000 − 1 (64000 is &HFA00), NewZK_Str position p
                        ' gives p + 61440 − 1 (&HF000), any other character the hex of its Asc.
                        ' Example: the sixth FixZk_Str character appends "FA05".
                        If InStr(ZK.FixZk_Str, UniCode, CompareMethod.Binary) > 0 Then
                            ZK.MenuString &= Hex(InStr(ZK.FixZk_Str, UniCode, CompareMethod.Binary) + 64000 - 1)
                        ElseIf InStr(ZK.NewZK_Str, UniCode, CompareMethod.Binary) > 0 Then
                            ZK.MenuString &= Hex(InStr(ZK.NewZK_Str, UniCode, CompareMethod.Binary) + 61440 - 1)
                        Else
                            ZK.MenuString &= Hex(Asc(UniCode))
                        End If

                    End If
                Next
            End If
        Else
            '按字节数裁剪字符串
            If Len(DataGridstr) > 0 Then
                ' Older encoding: cutting and padding follow the same rules as in the newer branch
                ' above, but only for a non-empty string.
                ByteLen = System.Text.Encoding.Default.GetBytes(DataGridstr).Length
                If ByteLen > 20 Then
                    For Dp = 10 To 20
                        ByteLen = System.Text.Encoding.Default.GetBytes(Microsoft.VisualBasic.Left(DataGridstr, Dp)).Length
                        If ByteLen = 20 Then
                            DataGridstr = Microsoft.VisualBasic.Left(DataGridstr, Dp)
                            Exit For
                        ElseIf ByteLen > 20 Then
                            DataGridstr = Microsoft.VisualBasic.Left(DataGridstr, Dp - 1)
                            Exit For
                        End If
                    Next
                Else
                    If Not LabelStr Then

                        For Dp = ByteLen To 19      '字符串不足19字节在补足字符串长度为19

                            DataGridstr &= " "
                        Next
                    End If
                End If

                '-------------------------------------------
                For Dp = 1 To Len(DataGridstr)
                    UniCode = Mid(DataGridstr, Dp, 1)
                    ' Codes from 128 up to &HF6 are neither collected nor flagged; a character
                    ' with AscW of &HF7 or more is a glyph candidate.
                    If (Asc(UniCode) < 0) Or (AscW(UniCode) >= 128) Then
                        '不添加任何字符进入禁止用户输入字符串，0x80-0xA0(128-160)之间，汉字编码以0xF000(61440)开始。

                        If Asc(UniCode) = 128 Or AscW(UniCode) < &HF7 Then
                        Else
                            ' InStr here uses the module's text comparison, so a character that
                            ' matches an existing StrWord entry under that comparison is not
                            ' appended a second time.
                            If InStr(ZK.StrWord, UniCode) = 0 Then
                                ZK.StrWord &= UniCode
                                ZK.WriteChinese = True
                            End If
                        End If
                    End If

                    If Not LabelStr Then '不是标签字符串则生成点阵字符串
                        ' Checkstr gets four hex digits per glyph (StrWord position p gives p +
                        ' 64000 − 1) and two per other character, Right keeping the last two
                        ' digits of its Asc.
                        If InStr(ZK.StrWord, UniCode) > 0 Then
                            Checkstr &= Hex(InStr(ZK.StrWord, UniCode) + 64000 - 1)
                        Else
                            Checkstr &= Right("0" & Hex(Asc(UniCode)), 2)
                        End If
                    End If
                Next
            Else
                ' An empty string still takes 20 slots in MenuString, written as twenty "20"
                ' pairs, so later entries keep their positions.
                If Not LabelStr Then

                    For Dp = 1 To 20    '没有就选择再补
                        Checkstr &= "20"

                    Next
                End If
            End If
            If Not LabelStr Then
                ' Forty hex digits are the 20 bytes one entry occupies; any text beyond that is
                ' dropped before Checkstr joins MenuString.
                If Checkstr.Length > 40 Then Checkstr = Microsoft.VisualBasic.Left(Checkstr, 40)
                ZK.MenuString &= Checkstr
            End If
        End If

    End Sub

    ''' <summary>
    ''' Encodes a string into the IndataValue of the 10 words from ConfigList(N), the inverse of
    ''' string_Conversion_B: bytes are paired first-byte-low, so "AB" becomes &amp;H4241. An empty
    ''' string gives ten words of &amp;H2020 (32 &lt;&lt; 8 + 32 = 8224). In the newer encoding
    ''' glyphs must already be in FixZk_Str or NewZK_Str; in the older one unknown glyphs are
    ''' appended to StrWord here and set ZK.WriteChinese.
    ''' </summary>
    Sub string_Conversion_A(ByVal inString As String, ByVal RWcon As APC1700RWConfig, ByVal N As UInt16)
        Dim Current_String As String = ""
        Dim Dp As Short
        Dim Kp As Integer
        Dim UniCode As String
        Dim Byte_SR As List(Of Byte)


        If Len(inString) > 0 Then
            If RealTimeData(64) >= NewFontVer Then
                Byte_SR = New List(Of Byte)

                For Dp = 1 To Len(inString) Step 1

                    UniCode = Mid(inString, Dp, 1)

                    '无符号类型则无负数
                    ' From &HF0 up, since string_Conversion_B reads such a byte as a lead byte.
                    If AscW(UniCode) >= &HF0 Or Asc(UniCode) < 0 Then
                        ' FixZk_Str is searched first, so a character found in both tables gets
                        ' its &HFA-based code. Example: position 6 gives 6 + &HFA00 − 1 = &HFA05,
                        ' added as bytes &HFA then &H05, which string_Conversion_B maps back to
                        ' position 6. The code passes through Current_String as decimal text and
                        ' CLng turns it back into a number.
                        Kp = InStr(ZK.FixZk_Str, UniCode, CompareMethod.Binary)
                        If Kp > 0 Then
                            Current_String = Kp + &HFA00 - 1
                            Byte_SR.Add(CLng(Current_String) >> 8)
                            Byte_SR.Add(CLng(Current_String) And &HFF)
                        Else
                            Kp = InStr(ZK.NewZK_Str, UniCode, CompareMethod.Binary)
                            If Kp > 0 Then
                                Current_String = Kp + &HF000 - 1
                                Byte_SR.Add(CLng(Current_String) >> 8)
                                Byte_SR.Add(CLng(Current_String) And &HFF)
                            Else
                                ' An unknown glyph becomes two spaces, keeping the byte count and
                                ' thus the place of every later character unchanged.
                                Byte_SR.Add(&H20)
                                Byte_SR.Add(&H20)
                            End If

                        End If
                    Else
                        ' Characters below &HF0 are stored as the single byte that Asc gives under
                        ' the default code page.
                        Byte_SR.Add(Asc(UniCode))  '可以显示的小写英文编码也添加到list中
                    End If
                Next

                If Byte_SR.Count = 0 Then   '当要写入地址的UniCode全部为空，则写入&h20
                    For Dp = 0 To 9
                        RWcon.ConfigList(N + Dp).IndataValue = (32 << 8) + 32
                    Next
                ElseIf Byte_SR.Count < 20 Then   '将数量小于20的部分添加空格，凑20个值发送
                    ' Lists shorter than 20 bytes are padded with spaces; a longer list keeps only
                    ' its first 20 bytes in the branch below.
                    For Dp = Byte_SR.Count To 19
                        Byte_SR.Add(&H20) '将添加的&H20每两个list数量，作为一个数补充到config_list中
                    Next

                    For Dp = 0 To 9
                        RWcon.ConfigList(N + Dp).IndataValue = Byte_SR(2 * Dp) + Byte_SR(2 * Dp + 1) * 256
                    Next

                Else '字符串大于20时
                    For Dp = 0 To 9
                        RWcon.ConfigList(N + Dp).IndataValue = Byte_SR(2 * Dp) + Byte_SR(2 * Dp + 1) * 256
                    Next
                End If
            Else
                For Dp = 1 To Len(inString) Step 1
                    UniCode = Mid(inString, Dp, 1)
                    '整个字符串做检测，如果发现中文字符串中没有的，那么添加到字符串列表中,TEXT Not BINARY
                    If AscW(UniCode) >= &HFA Or Asc(UniCode) < 0 Then
                        Kp = InStr(ZK.StrWord, UniCode)
                        If Kp > 0 Then
                            Current_String &= Hex(Kp + &HFA00 - 1)
                        Else
                            ZK.StrWord &= UniCode
                            Kp = InStr(ZK.StrWord, UniCode)
                            Current_String &= Hex(Kp + &HFA00 - 1)
                            ZK.WriteChinese = True
                        End If
                    Else
                        ' Every other character takes two hex digits of its Asc value.
                        Current_String &= Right("0" & Hex(Asc(UniCode)), 2)

                    End If
                Next
                ' Pads to 20 bytes with "20" pairs. Example: "AB" gives "4142" followed by
                ' eighteen "20".
                If Len(Current_String) / 2 < 20 Then
                    For Dp = Len(Current_String) / 2 + 1 To 20   '没有就选择再补
                        Current_String &= "20"
                    Next
                End If
                ' Word Dp takes hex pairs 2·Dp and 2·Dp + 1, the first as the low byte and the
                ' second as the high one. Example: "4142…" gives word 0 = &H42 × 256 + &H41 =
                ' &H4241. Text beyond 40 hex digits is ignored.
                For Dp = 0 To 9
                    RWcon.ConfigList(N + Dp).IndataValue = Val("&H" + Mid(Current_String, Dp * 4 + 1 + 2, 2)) * 256 + Val("&H" + Mid(Current_String, Dp * 4 + 1, 2))
                Next
            End If

        Else
            For Dp = 0 To 9
                RWcon.ConfigList(N + Dp).IndataValue = (32 << 8) + 32
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs one transfer with function code FunNum, split into packets of at most PageCode hex
    ''' characters of DataLeng, and returns True only if every packet succeeds, since any failure
    ''' jumps straight to OutP. Function 9 sends a 10-byte frame holding the 32-bit StartAddr and
    ''' DataLeng as a 16-bit value; function 10 sends bytes parsed from the hex string ByteNum;
    ''' function 11 requests PageCode0 / 2 bytes per packet and appends the replies to readzkList.
    ''' Each frame ends with the Calc_CRC result, low byte first, computed in the shared CRCL and
    ''' CRCH.
    ''' </summary>
    Function ReadWriteZiKu(Addr As Byte, FunNum As Byte, StartAddr As UInt64, DataLeng As UInt16, Optional ByteNum As String = "0") As Boolean
        Dim Dp As UInt16
        '-----------------------------------
        Dim Buf_WR(0) As Byte
        Dim Txd_Long As UInt16 = 0
        Dim TxdBuff As Byte()
        Dim PageCode0, PageCode, PageCode2 As UInt16
        ' Attempts left for the whole transfer, not per packet: each timeout or bad reply spends
        ' one and resends the same packet, and the transfer fails once the count is used up.
        Dim AlreadyLenght As Byte = 3
        Dim Err_Hold As Byte = 3
        PageCode0 = 0 '强制无符号PageCode及BuffCode
        ' Offset in hex characters of the current packet within ByteNum; half of it is the byte
        ' offset added to StartAddr.
        PageCode2 = 0
        Dim AllBuff As Byte()
        Dim AllData As Integer = DataLeng  '传入的数据长度
        Dim ReadBuff(9) As Byte
        Dim ByteL As Long
        Dim Ticks As Long

        ' Com_Hold stays True for the whole transfer and is cleared only at OutP, where a port
        ' that throws also ends it as a failure.
        On Error GoTo OutP
        Common.Com_Hold = True

        While 1 '分包循环-----

            ' With WritePackage set the bar advances 1 per packet and wraps from 99 to 3;
            ' otherwise it advances 3 or 5 per packet and falls back to 0 at 95.
            If ComCmd.WritePackage Then
                If ProgressBar.Value < 99 Then
                    ProgressBar.Value += 1
                Else
                    ProgressBar.Value = 3  '写数据包不再进行任何动作
                End If
            Else

                If ProgressBar.Value < 95 Then
                    If ComCmd.WriteLangString Then
                        ProgressBar.Value += 3
                    Else
                        ProgressBar.Value += 5
                    End If
                ElseIf ProgressBar.Value >= 95 Then
                    ProgressBar.Value = 0  '写数据包不再进行任何动作
                End If
            End If

            ' A packet carries up to 240 hex characters (120 bytes) over serial or TCP and &H34 =
            ' 52 (26 bytes) over HID. On HID the address byte is replaced by YzCode, which counts
            ' 1 to 255 and then starts again at 1.
            PageCode = 240
            If Common.ComStyle = 0 Then
                PageCode = &H34
                If Define_APC1700.YzCode = 255 Then
                    YzCode = 0
                End If
                Define_APC1700.YzCode += 1
                Addr = YzCode
            End If

            ' Example on serial with DataLeng 300: the first packet sends 240 characters at
            ' StartAddr, then PageCode2 becomes 240 and the second packet sends the last 60
            ' characters (30 bytes) at StartAddr + 120.
            If DataLeng > PageCode Then
                PageCode0 = PageCode
            Else
                PageCode0 = DataLeng
            End If

            '写数据包--------------------------------------------------------------

            While 1 '分包循环
                ' Reset at each attempt so that any jump to OutP before a good reply reports
                ' failure.
                ReadWriteZiKu = False

                ' Com_Err, or a TCP client that reports itself disconnected, ends the transfer as
                ' a failure before anything is sent.
                If Common.Com_Err Then GoTo OutP
                If Common.ComStyle = 2 Then
                    '如果是网络通讯
                    If Common.TCPClient IsNot Nothing Then
                        If Common.TCPClient.Connected = False Then
                            GoTo OutP '网络通讯未成功
                        End If
                    End If
                End If

                ' Function 9 frames are always 10 bytes: address, code, four address bytes high
                ' first, PageCode0 in two bytes high first, then the CRC of bytes 0 to 7.
                If FunNum = 9 Then
                    ReDim Buf_WR(9)  '写数据包10个byte
                    Buf_WR(0) = Addr    '控制端地址，一般用不到可以写0

                    Buf_WR(1) = FunNum '功能码
                    Buf_WR(2) = CByte(StartAddr >> 24)   '起始地址
                    Buf_WR(3) = CByte(StartAddr >> 16 And &HFF)   '起始地址
                    Buf_WR(4) = CByte(StartAddr >> 8 And &HFF)   '起始地址
                    Buf_WR(5) = CByte(StartAddr And &HFF)   '起始地址

                    Buf_WR(6) = PageCode0 >> 8   '字节数高
                    Buf_WR(7) = PageCode0 And &HFF  '字节数低
                    Dim Dp_for_1700 As UInt16
                    CRCH = &HFF
                    CRCL = &HFF
                    For Dp_for_1700 = 0 To 7  '校验码
                        Calc_CRC(Buf_WR(Dp_for_1700))
                    Next
                    Buf_WR(8) = CRCL
                    Buf_WR(9) = CRCH
                ElseIf FunNum = 10 Then
                    ' Function 10 frame: 7 header bytes, PageCode0 / 2 data bytes and 2 CRC bytes,
                    ' so the upper bound is 8 + PageCode0 / 2. The address is StartAddr plus the
                    ' byte offset PageCode2 / 2; since >> binds more loosely than + in Visual
                    ' Basic, the whole sum is shifted.
                    ReDim Buf_WR(CInt(7 + PageCode0 / 2 + 1))
                    '此时写入ZiKu
                    Buf_WR(0) = Addr    '控制端地址，一般用不到可以写0

                    Buf_WR(1) = FunNum '功能码
                    Buf_WR(2) = CByte(StartAddr + PageCode2 / 2 >> 24)   '起始地址
                    Buf_WR(3) = CByte((StartAddr + PageCode2 / 2 >> 16) And &HFF)   '起始地址
                    Buf_WR(4) = CByte((StartAddr + PageCode2 / 2 >> 8) And &HFF)   '起始地址
                    Buf_WR(5) = CByte((StartAddr + PageCode2 / 2) And &HFF)

                    Buf_WR(6) = PageCode0 / 2  '字节数

                    ' Data bytes are taken from ByteNum two hex digits at a time, starting at
                    ' character PageCode2, and the string-to-Byte conversion parses the "&h"
                    ' prefix. A zero-length packet still carries one byte.
                    If PageCode0 = 0 Then '读取最后一包单字节数据
                        Buf_WR(7) = "&h" + ByteNum.Substring(2 * PageCode2, 2)
                    ElseIf PageCode0 / 2 >= 1 Then
                        For Dp = 0 To (PageCode0 / 2 - 1)  '字节区内容
                            Buf_WR(7 + Dp) = "&h" + ByteNum.Substring(2 * Dp + PageCode2, 2)
                        Next
                    End If

                    Dim Dp_for_1700 As UInt16
                    CRCH = &HFF
                    CRCL = &HFF

                    ' The CRC covers header and data, bytes 0 to 6 + PageCode0 / 2.
                    For Dp_for_1700 = 0 To CInt(6 + PageCode0 / 2)

                        Calc_CRC(Buf_WR(Dp_for_1700))
                    Next

                    Buf_WR(7 + PageCode0 / 2) = CRCL

                    Buf_WR(8 + PageCode0 / 2) = CRCH

                ElseIf FunNum = 11 Then
                    ' Function 11 request: 7 header bytes with the byte count at index 6, then the
                    ' CRC of bytes 0 to 6.
                    ReDim Buf_WR(9 - 1)   '读取数据包
                    Buf_WR(0) = Addr

                    Buf_WR(1) = FunNum '功能码
                    Buf_WR(2) = CByte(StartAddr + PageCode2 / 2 >> 24)   '起始地址
                    Buf_WR(3) = CByte((StartAddr + PageCode2 / 2 >> 16) And &HFF)   '起始地址
                    Buf_WR(4) = CByte((StartAddr + PageCode2 / 2 >> 8) And &HFF)   '起始地址
                    Buf_WR(5) = CByte((StartAddr + PageCode2 / 2) And &HFF)
                    Buf_WR(6) = PageCode0 / 2   '字节数

                    Dim Dp_for_1700 As UInt16
                    CRCH = &HFF
                    CRCL = &HFF
                    For Dp_for_1700 = 0 To 6  '校验码
                        Calc_CRC(Buf_WR(Dp_for_1700))
                    Next

                    Buf_WR(7) = CRCL

                    Buf_WR(8) = CRCH

                End If

                ' HID gets a second WriteReport attempt when the first returns 0; TCP sends
                ' nothing here and leaves the frame to WriteAsyncData below; serial empties both
                ' buffers first so that stale bytes are not taken for this reply.
                If Common.ComStyle = 0 Then
                    If WriteReport(Buf_WR) = 0 Then
                        If WriteReport(Buf_WR) = 0 Then
                            GoTo OutP
                        End If
                    End If
                ElseIf Common.ComStyle = 2 Then
                    '构造好数据如果是网络通讯，则此处TCPClient.WriteAsyncData(地址，长度，功能码，发送数据)
                    '通过TCPClient.ReadSuccess()获取数据读取成功标志，读取成功后通过TCPClient.ReadData()获取读到的数据
                Else
                    Common.COM.WriteTimeout = 1000
                    Common.COM.ReadTimeout = 2000
                    Common.COM.DiscardOutBuffer()
                    Common.COM.DiscardInBuffer()
                    Common.COM.Write(Buf_WR, 0, Buf_WR.Length)
                End If

                ' Buf_WR is reused for the reply, so the sent frame is kept in AllBuff for the TCP
                ' send.
                AllBuff = Buf_WR

                '读数据包

                Dim Da As DateTime

                ReDim Buf_WR(9)

                ' Newer firmware answers functions 9 and 10 with 11 bytes, and function 11 with a
                ' frame of 7 header bytes, PageCode0 / 2 data bytes and 2 CRC bytes.
                If RealTimeData(64) >= NewFontVer Then '启用新的返回字符串形式
                    If FunNum = 11 Then
                        ReDim TxdBuff(CInt(7 + PageCode0 / 2 + 1))
                    Else
                        ReDim TxdBuff(10)
                    End If

                    ' Timeouts compare DateTime ticks of 100 ns, so 20,000,000 ticks are two
                    ' seconds. DoEvents keeps the window responsive while polling, which also lets
                    ' other UI handlers run in the middle of a transfer.
                    ByteL = Now.Ticks

                    If Common.ComStyle = 0 Then
                        While 1 = 1
                            Application.DoEvents()

                            If ReadReport(TxdBuff) Then Exit While
                            Da = Now
                            If Da.Ticks - ByteL > 20000000 Then
                                '超时退出
                                Exit While
                            End If
                            Application.DoEvents()
                        End While
                    ElseIf Common.ComStyle = 2 Then
                        If Common.TCPClient IsNot Nothing Then
                            Threading.Thread.Sleep(20)
                            ' The TCP client sends the frame itself; the wait ends when
                            ' ReadSuccess is seen or Tmr_Rxd_Flag turns True, with Tmr_Rxd armed
                            ' at 5000 ms. A timeout spends one attempt and restarts the packet.
                            Common.TCPClient.WriteAsyncData(StartAddr + PageCode2, PageCode0, FunNum, AllBuff)
                            Tmr_Rxd_Flag = False
                            Tmr_Rxd.Interval = 5000
                            Tmr_Rxd.Enabled = True

                            While Not Tmr_Rxd_Flag
                                Application.DoEvents()
                                If Common.TCPClient IsNot Nothing AndAlso Common.TCPClient.ReadSuccess Then
                                    TxdBuff = Common.TCPClient.ReadData
                                    Exit While
                                End If
                                Application.DoEvents()
                            End While
                            If Tmr_Rxd_Flag Then
                                AlreadyLenght -= 1
                                If AlreadyLenght > 0 Then
                                    Continue While
                                Else
                                    GoTo OutP
                                End If
                            End If
                        Else
                            GoTo OutP
                        End If
                        Tmr_Rxd.Enabled = False
                    Else
                        ' Serial waits until exactly the expected number of bytes is buffered, so
                        ' a shorter or longer reply runs into the timeout. After a timeout
                        ' function 10 ends the transfer at once; other functions retry.
                        While Common.COM.BytesToRead <> TxdBuff.Length
                            Da = Now
                            If Da.Ticks - ByteL > 20000000 Then
                                '超时退出
                                Exit While
                            End If
                            System.Windows.Forms.Application.DoEvents()
                        End While
                        If Common.COM.BytesToRead = TxdBuff.Length Then
                            Common.COM.Read(TxdBuff, 0, TxdBuff.Length)
                        Else
                            AlreadyLenght -= 1
                            If AlreadyLenght > 0 Then
                                If FunNum = 10 Then
                                    GoTo OutP
                                Else
                                    Continue While
                                End If
                            Else
                                GoTo OutP
                            End If
                        End If
                    End If

                    If Common.ComStyle <> 2 Then
                        If FunNum = 11 Then
                            '根据CRC校验判断数据包接收完成
                            CRCH = &HFF
                            CRCL = &HFF
                            ' A function 11 reply is accepted only if the CRC of all but its last
                            ' two bytes equals those two bytes; its payload, from index 7 to the
                            ' byte before the CRC, is appended to readzkList, which this function
                            ' never clears.
                            For Dp = 0 To (TxdBuff.Length - 3)  '校验码
                                Calc_CRC(TxdBuff(Dp))
                            Next

                            If TxdBuff(TxdBuff.Length - 2) = CRCL And TxdBuff(TxdBuff.Length - 1) = CRCH Then
                                For Dp = 7 To (TxdBuff.Length - 3)
                                    readzkList.Add(TxdBuff(Dp))
                                Next
                            Else
                                If AlreadyLenght > 0 Then
                                    If FunNum = 10 Then
                                        GoTo OutP
                                    Else
                                        AlreadyLenght -= 1
                                        Continue While
                                    End If
                                Else
                                    GoTo OutP
                                End If
                            End If
                        Else
                            ' Replies to functions 9 and 10 must hold 2, &H55 and &HAA at indexes
                            ' 6 to 8; anything else ends the transfer without a retry.
                            If TxdBuff(6) = 2 And TxdBuff(7) = &H55 And TxdBuff(8) = &HAA Then
                            Else
                                GoTo OutP
                            End If
                        End If
                        ReadWriteZiKu = True
                    Else
                        '网络通讯
                        If FunNum = 11 Then
                            ' Over TCP the reply is taken without a CRC or marker check, and its
                            ' payload runs from index 7 to the end.
                            For Dp = 7 To (TxdBuff.Length - 1)
                                readzkList.Add(TxdBuff(Dp))
                            Next
                        End If
                        ReadWriteZiKu = True
                    End If
                Else
                    ' Older firmware answers function 9 with 10 bytes and function 10 with 9
                    ' bytes.
                    If FunNum = 9 Then
                        ReDim Buf_WR(9)
                    ElseIf FunNum = 10 Then
                        ReDim Buf_WR(8)
                    End If

                    ByteL = Now.Ticks
                    If Common.ComStyle = 0 Then

                        While 1 = 1
                            Application.DoEvents()
                            If ReadReport(Buf_WR) Then Exit While
                            Da = Now
                            If Da.Ticks - ByteL > 20000000 Then
                                '超时退出
                                ' A function 10 reply is not checked below, so a packet with no
                                ' reply fails here.
                                If FunNum = 10 Then GoTo OutP
                                Exit While
                            End If
                            Application.DoEvents()
                        End While
                    ElseIf Common.ComStyle = 2 Then
                        If Common.TCPClient IsNot Nothing Then
                            Threading.Thread.Sleep(20) '暂停20mm 一下，否则有时可能会出现WriteAsyncData调用在调用TCPClient.WriteSuccess=True
                            Common.TCPClient.WriteAsyncData(StartAddr + PageCode2, PageCode0, FunNum, AllBuff)
                            Tmr_Rxd_Flag = False
                            Tmr_Rxd.Interval = 5000
                            Tmr_Rxd.Enabled = True

                            While Not Tmr_Rxd_Flag
                                If Common.TCPClient IsNot Nothing AndAlso Common.TCPClient.ReadSuccess Then
                                    Buf_WR = Common.TCPClient.ReadData
                                    Exit While
                                End If
                                Application.DoEvents()
                            End While
                            If Tmr_Rxd_Flag Then
                                AlreadyLenght -= 1
                                If AlreadyLenght > 0 Then
                                    Continue While
                                Else
                                    GoTo OutP
                                End If
                            End If
                        Else
                            GoTo OutP
                        End If
                        Tmr_Rxd.Enabled = False
                    Else
                        While Common.COM.BytesToRead <> Buf_WR.Length
                            Application.DoEvents()
                            Da = Now
                            If Da.Ticks - ByteL > 20000000 Then
                                '超时退出
                                Exit While
                            End If
                            Application.DoEvents()
                        End While
                        If Common.COM.BytesToRead = Buf_WR.Length Then
                            Common.COM.Read(Buf_WR, 0, Buf_WR.Length)
                        Else
                            AlreadyLenght -= 1
                            If AlreadyLenght > 0 Then
                                Continue While
                            Else
                                GoTo OutP
                            End If
                        End If
                    End If

                    If Common.ComStyle <> 2 Then
                        '根据CRC校验判断数据包接收完成--------------------------------
                        CRCH = &HFF
                        CRCL = &HFF
                        For Dp = 0 To (Buf_WR.Length - 3)  '校验码
                            Calc_CRC(Buf_WR(Dp))
                        Next

                        ' In the older branch a function 10 reply is accepted as soon as it has
                        ' arrived, whatever its CRC; other replies must match the CRC or cost an
                        ' attempt.
                        If FunNum = 10 Then
                            ReadWriteZiKu = True
                        ElseIf Buf_WR(Buf_WR.Length - 2) = CRCL And Buf_WR(Buf_WR.Length - 1) = CRCH Then
                            ReadWriteZiKu = True
                        Else
                            AlreadyLenght -= 1
                            If AlreadyLenght > 0 Then
                                Continue While
                            Else
                                GoTo OutP
                            End If
                        End If
                        '-------------------------------------------------------------
                    Else
                        ReadWriteZiKu = True
                    End If

                End If
                ' A successful attempt leaves the retry loop; the outer loop then moves on to the
                ' next packet or stops after the last one.
                Exit While
            End While

            '-------分包循环-----------------
            If DataLeng > PageCode Then
                PageCode2 = PageCode2 + PageCode '中文开始字节位置
                DataLeng = DataLeng - PageCode
            Else
                Exit While
            End If
        End While

OutP:
        ' Normal ends, failed checks and exceptions raised by the port all pass here, so
        ' ComData_Err reflects the result and Com_Hold is released.
        If ReadWriteZiKu = False Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        '==================================
        Common.Com_Hold = False
    End Function

    ''' <summary>
    ''' Packet transfer like ReadWriteZiKu for functions 9 and 10, but ByteLen counts bytes rather
    ''' than hex characters and Step_Count is a byte offset, so a packet carries up to 240 bytes
    ''' over serial or TCP and 52 over HID. Replies over HID and serial must carry 2, &amp;H55 and
    ''' &amp;HAA at indexes 6 to 8; a mismatch or timeout spends one of three attempts for the whole
    ''' call and resends the packet.
    ''' </summary>
    Function ReadWritePic(Addr As Byte, FunNum As Byte, StartAddr As UInt64, ByteLen As Integer, Optional ByteStr As String = "0", Optional BarValueStart As Integer = -1, Optional BarValueEnd As Integer = 100) As Boolean
        '=====================================================================
        ' BarValueStart, BarValueEnd:bar的起始值和终止值
        ' 以百分比为单位，若都等于-1：不控制ProgressBar
        '=====================================================================

        Dim Buf_WR(0) As Byte
        Dim Txd_Long As UInt16 = 0
        Dim PageCode0, PageCode As UInt16
        Dim AlreadyLenght As Byte = 3
        Dim Err_Hold As Byte = 3
        Dim Word As Byte()
        Dim Current_L As Integer
        Dim Value As UInt16
        Dim Dp As UInt16
        Dim TotalLen As UInt16
        Dim HasReadLen As Integer
        Dim Step_Count As UInt16
        PageCode0 = 0
        PageCode = &H34
        Step_Count = 0
        Dim AllData As Integer = ByteLen
        Dim AllBuff As Byte()

        ReadWritePic = False

        HasReadLen = 0
        TotalLen = ByteLen
        ' -------- 分包循环-----
        ' A port that throws during the transfer ends it as a failure at OutP.
        On Error GoTo OutP
        Common.Com_Hold = True
        While 1
            '----------------待发送的第ByteLen个字节-----------

            If ComCmd.WritePicture Then
            End If
            ' HID packets use address 0 and reset YzCode to 0, whereas ReadWriteZiKu counts YzCode
            ' up.
            PageCode = 240
            If Common.ComStyle = 0 Then
                PageCode = &H34
                Addr = 0
                YzCode = 0
            End If

            If ByteLen > PageCode Then
                PageCode0 = PageCode
            Else
                PageCode0 = ByteLen
            End If

            ' When BarValueStart is 0 or more, the bar is set in proportion to the bytes already
            ' sent. Example: start 20, end 100 and 240 of 960 bytes sent give 80 × 240 / 960 + 20
            ' = 40.
            If BarValueStart >= 0 And BarValueEnd <= 100 Then
                Value = (BarValueEnd - BarValueStart) * Step_Count / CInt(TotalLen) + BarValueStart
                ProgressBar.Value = Value
            End If

            While 1
                ComCmd.WritePicture = False
                ' Each packet must succeed on its own, as in ReadWriteZiKu.
                ReadWritePic = False
                If Common.Com_Err Then GoTo OutP
                If Common.ComStyle = 2 Then
                    '如果是网络通讯
                    If Common.TCPClient IsNot Nothing Then
                        If Common.TCPClient.Connected = False Then
                            GoTo OutP '网络通讯未成功
                        End If
                    End If
                End If

                If FunNum = 9 Then
                    ReDim Buf_WR(9)  '写数据包10个byte
                    Buf_WR(0) = Addr    '控制端地址，一般用不到可以写0
                    Buf_WR(1) = FunNum '功能码
                    Buf_WR(2) = CByte(StartAddr >> 24)   '起始地址
                    Buf_WR(3) = CByte(StartAddr >> 16 And &HFF)   '起始地址
                    Buf_WR(4) = CByte(StartAddr >> 8 And &HFF)   '起始地址
                    Buf_WR(5) = CByte(StartAddr And &HFF)   '起始地址
                    Buf_WR(6) = PageCode0 >> 8   '字节数高
                    Buf_WR(7) = PageCode0 And &HFF  '字节数低
                    CRCH = &HFF
                    CRCL = &HFF
                    For Dp = 0 To 7  '校验码
                        Calc_CRC(Buf_WR(Dp))
                    Next

                    Buf_WR(8) = CRCL
                    Buf_WR(9) = CRCH
                ElseIf FunNum = 10 Then
                    ' Frame of 7 header bytes, PageCode0 data bytes and 2 CRC bytes; the count at
                    ' index 6 fits one byte because PageCode0 is at most 240.
                    ReDim Buf_WR(7 + PageCode0 + 1)
                    Buf_WR(0) = Addr    '控制端地址，一般用不到可以写0
                    Buf_WR(1) = FunNum '功能码
                    Buf_WR(2) = CByte(StartAddr + Step_Count >> 24)   '起始地址
                    Buf_WR(3) = CByte((StartAddr + Step_Count >> 16) And &HFF)   '起始地址
                    Buf_WR(4) = CByte((StartAddr + Step_Count >> 8) And &HFF)   '起始地址
                    Buf_WR(5) = CByte((StartAddr + Step_Count) And &HFF)   '起始地址
                    Buf_WR(6) = CByte(PageCode0) '字节数

                    If PageCode0 = 0 Then '读取最后一包单字节数据
                        Buf_WR(7) = "&h" + ByteStr.Substring(2 * Step_Count, 2)
                    ElseIf PageCode0 >= 1 Then
                        For Dp = 0 To (PageCode0 - 1)  '字节区内容
                            ' Step_Count * 2 turns the byte offset into a position in the hex
                            ' string ByteStr.
                            Buf_WR(7 + Dp) = "&h" + ByteStr.Substring(2 * Dp + Step_Count * 2, 2)
                        Next
                    End If

                    CRCH = &HFF
                    CRCL = &HFF

                    For Dp = 0 To 6 + PageCode0
                        Calc_CRC(Buf_WR(Dp))
                    Next

                    Buf_WR(7 + PageCode0) = CRCL
                    Buf_WR(8 + PageCode0) = CRCH

                End If

                ' After the first packet the bar shows the share of AllData already sent. Example:
                ' 1000 bytes in all with 760 left gives 100 − 76 = 24.
                If AllData <> 0 And AllData <> ByteLen Then
                    HasReadLen = 100 - (ByteLen * 100 / AllData)
                    ProgressBar.Value = HasReadLen
                End If

                If Common.ComStyle = 0 Then
                    ' HID gets a single WriteReport attempt here, unlike ReadWriteZiKu.
                    If WriteReport(Buf_WR) = 0 Then
                        GoTo OutP
                    End If
                ElseIf Common.ComStyle = 2 Then
                    '构造好数据如果是网络通讯，则此处TCPClient.WriteAsyncData(地址，长度，功能码，发送数据)
                    '通过TCPClient.ReadSuccess()获取数据读取成功标志，读取成功后通过TCPClient.ReadData()获取读到的数据
                Else
                    Common.COM.WriteTimeout = 1000
                    Common.COM.ReadTimeout = 2000
                    Common.COM.DiscardOutBuffer()
                    Common.COM.DiscardInBuffer()
                    Common.COM.Write(Buf_WR, 0, Buf_WR.Length)
                End If

                AllBuff = Buf_WR
                '=======================================================================================================
                '            Begin to Read
                '=======================================================================================================
                ReDim Buf_WR(10)
                Dim Da As DateTime
                Dim ByteL As Long
                Dim Ticks As Long
                ByteL = Now.Ticks
                If Common.ComStyle = 0 Then
                    While 1 = 1
                        If ReadReport(Buf_WR) Then
                            ' An HID report whose bytes 1 to 6 are all zero is read again, once,
                            ' after 200 ms.
                            If Buf_WR(1) = 0 And Buf_WR(2) = 0 And Buf_WR(3) = 0 And Buf_WR(4) = 0 And Buf_WR(5) = 0 And Buf_WR(6) = 0 Then
                                Threading.Thread.Sleep(200)
                                ReadReport(Buf_WR)
                            End If
                            Exit While
                        End If
                        Da = Now
                        If Da.Ticks - ByteL > 20000000 Then
                            '超时退出
                            Exit While
                        End If
                        Application.DoEvents()
                    End While
                ElseIf Common.ComStyle = 2 Then
                    '网络通讯
                    If Common.TCPClient IsNot Nothing Then
                        Threading.Thread.Sleep(20)
                        Common.TCPClient.WriteAsyncData(StartAddr + Step_Count, PageCode0, FunNum, AllBuff)

                        Tmr_Rxd_Flag = False
                        Tmr_Rxd.Interval = 5000
                        Tmr_Rxd.Enabled = True
                        While Not Tmr_Rxd_Flag
                            If Common.TCPClient IsNot Nothing AndAlso Common.TCPClient.ReadSuccess Then
                                Buf_WR = Common.TCPClient.ReadData
                                Exit While
                            End If
                            Application.DoEvents()
                        End While
                        If Tmr_Rxd_Flag Then
                            AlreadyLenght -= 1
                            If AlreadyLenght > 0 Then
                                Continue While
                            Else
                                GoTo OutP
                            End If
                        End If
                    Else
                        GoTo OutP
                    End If
                    Tmr_Rxd.Enabled = False
                Else
                    While Common.COM.BytesToRead <> Buf_WR.Length
                        Da = Now
                        If Da.Ticks - ByteL > 20000000 Then
                            '超时退出
                            Exit While
                        End If
                        Application.DoEvents()
                    End While

                    If Common.COM.BytesToRead = Buf_WR.Length Then
                        Common.COM.Read(Buf_WR, 0, Buf_WR.Length)
                    Else
                        AlreadyLenght -= 1
                        If AlreadyLenght > 0 Then
                            Continue While
                        Else
                            GoTo OutP
                        End If
                    End If
                End If

                If FunNum = 9 Then
                Else
                    CRCH = &HFF
                    CRCL = &HFF
                    For Dp = 0 To (Buf_WR.Length - 3)  '校验码
                        Calc_CRC(Buf_WR(Dp))
                    Next

                End If

                If Common.ComStyle <> 2 Then
                    ' Over HID and serial a reply must hold 2, &H55 and &HAA at indexes 6 to 8;
                    ' TCP replies are accepted as they come.
                    If Buf_WR(6) = 2 And Buf_WR(7) = &H55 And Buf_WR(8) = &HAA Then
                        ReadWritePic = True
                    Else
                        AlreadyLenght -= 1
                        If AlreadyLenght > 0 Then
                            Continue While
                        Else
                            GoTo OutP
                        End If
                    End If
                Else
                    '网络通讯
                    ReadWritePic = True
                End If

                Exit While
            End While

            ' Step_Count advances by whole packets; the last, shorter packet ends the loop.
            If ByteLen > PageCode Then
                Step_Count = Step_Count + PageCode
                ByteLen = ByteLen - PageCode
            Else
                Exit While
            End If

        End While
        ' ---------------分包循环 ---------------- 
OutP:
        If ReadWritePic = False Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If

        Common.Com_Hold = False
    End Function

    ''' <summary>
    ''' Sends PicData1700 to start address &amp;H803E800 in four ReadWritePic calls: function 9 with
    ''' value 0, then with 1, the image data through function 10, then function 9 with value 2,
    ''' returning False at the first failure. The 100 ms pauses separate the first three calls.
    ''' BarValueStart is left at −1, so only the AllData-based update in ReadWritePic moves the
    ''' progress bar.
    ''' </summary>
    Function WritePicture() As Boolean
        Dim Dp As Integer
        Dim Kp As Integer
        Dim PicString As String = ""

        '将整个二维数组转为一维字符串
        For Dp = 0 To PicData1700.GetLength(0) - 1
            ' The array is flattened row by row, each element as two hex digits, so a 2 × 3 array
            ' gives 12 characters and the data call sends Len / 2 = 6 bytes.
            For Kp = 0 To PicData1700.GetLength(1) - 1
                PicString &= Right("0" & Hex(PicData1700(Dp, Kp)), 2)
            Next
        Next
        '=====================================
        If ReadWritePic(ModAddr, 9, &H803E800, 0, "0", , 100) = False Then Return False
        Threading.Thread.Sleep(100)
        If ReadWritePic(ModAddr, 9, &H803E800, 1, "0", , 100) = False Then Return False
        Threading.Thread.Sleep(100)
        If ReadWritePic(ModAddr, 10, &H803E800, Len(PicString) / 2, PicString, , 100) = False Then Return False
        If ReadWritePic(ModAddr, 9, &H803E800, 2, "0", , 100) = False Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Sends function 9 commands through ReadWriteZiKu for the areas WriteFlashZK uses: with
    ''' ZK.WriteChinese, value 0 at &amp;H803C800, value 1 for each 2048-byte block from there, then
    ''' values 0 and 1 at &amp;H803F800; with only ZK.WriteOther, just the &amp;H803F800 pair. Any
    ''' failure sets WorkNum to 0 and stops, leaving the later commands unsent.
    ''' </summary>
    Sub ClrFlashZK()     '删除Flash字库
        '写中文字库 
        Dim Kp As Integer

        If ZK.WriteChinese Then
            If ReadWriteZiKu(0, 9, &H803C800, 0) = False Then
                WorkNum = 0
                Exit Sub
            End If

            '--------------删除汉字数据-----------------------
            For Kp = 0 To 7 - 1
                ' With 256 or more default glyphs the first three blocks are skipped: 3 × 2048 =
                ' 6144 bytes, exactly 256 glyphs of 24 bytes each.
                If ZK.StrDefaultNum >= 256 And Kp < 3 Then
                Else
                    If ReadWriteZiKu(0, 9, &H803C800UL + 2048 * Kp, 1) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                End If
            Next

            ' Progress values here are fixed milestones: 5 after the block loop, then 10 or 15
            ' depending on ZK.WritingLang.
            ProgressBar.Value = 5
            '----------------------------------------------------------------------
            If ReadWriteZiKu(0, 9, &H803F800, 0) = False Then
                WorkNum = 0
                Exit Sub
            End If

            '----------------------------------------------------------------------
            If ReadWriteZiKu(0, 9, &H803F800, 1) = False Then
                WorkNum = 0
                Exit Sub
            End If

            If ZK.WritingLang Then
                ProgressBar.Value = 10
            Else
                ProgressBar.Value = 15
            End If
        ElseIf ZK.WriteOther Then   'WriteChinese与WriteOther不能同时True的依据
            If ReadWriteZiKu(0, 9, &H803F800, 0) = False Then
                WorkNum = 0
                Exit Sub
            End If
            If ReadWriteZiKu(0, 9, &H803F800, 1) = False Then
                WorkNum = 0
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes glyph bitmaps for ZK.StrWord through function 10, then sends function 9 with value 2
    ''' for each 2048-byte block from &amp;H803C800; with ZK.WriteOther instead it writes the
    ''' current ZK.ByteNum to &amp;H803F800. When ZK.StrDefaultNum is 256 or more the first 256
    ''' characters are not rebuilt and writing starts at &amp;H803E000, which is 256 × 24 = 6144
    ''' bytes (&amp;H1800, three 2048-byte blocks) past &amp;H803C800, matching the 24 bytes GetZiku
    ''' makes per glyph.
    ''' </summary>
    Sub WriteFlashZK()     '写字库
        Dim Dp_Hex As UInt16
        Dim Kp As Integer

        If ZK.WriteChinese Then

            ZK.ByteNum = ""
            ' Each character adds 48 hex digits from GetZiku, so 300 characters with the first 256
            ' skipped give 44 × 48 = 2112 digits, sent as 1056 bytes.
            For Dp_Hex = 1 To Len(ZK.StrWord)

                If ZK.StrDefaultNum >= 256 And Dp_Hex <= 256 Then
                Else
                    ZK.ByteNum = ZK.ByteNum & GetZiku(AscW(Mid(ZK.StrWord, Dp_Hex, 1)))    '计算点阵数据 
                End If
            Next
            '----------------------------------------------------------------------
            If ReadWriteZiKu(0, 10, IIf(ZK.StrDefaultNum >= 256, &H803E000UL, &H803C800UL), Len(ZK.ByteNum), ZK.ByteNum) = False Then

                WorkNum = 0
                Exit Sub
            End If

            '----------------------------------------------------------------------
            For Kp = 0 To 5 - 1
                ' The same three blocks are skipped as in ClrFlashZK; here value 2 goes to blocks
                ' 0 to 4 only.
                If ZK.StrDefaultNum >= 256 And Kp < 3 Then
                Else
                    If ReadWriteZiKu(0, 9, &H803C800UL + 2048 * Kp, 2) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                End If
            Next
        ElseIf ZK.WriteOther Then
            ' Uses ZK.ByteNum as the caller left it; nothing in this branch rebuilds it.
            If ReadWriteZiKu(0, 10, &H803F800, Len(ZK.ByteNum), ZK.ByteNum) = False Then
                MsgBox(Info(info_Text.写入数据失败))
                WorkNum = 0
                Exit Sub
            End If

            If ReadWriteZiKu(0, 9, &H803F800, 2) = False Then
                WorkNum = 0
                Exit Sub
            End If
        End If
        ' Reached only when every step succeeded, so after a failure ZK.ByteNum keeps its content.
        ZK.ByteNum = ""

    End Sub

    ''' <summary>
    ''' ReadWriteData is first called with &amp;H6, &amp;H4E21 and the length of ZK.StrWord; then
    ''' the Unicode code of each StrWord character goes to &amp;H803C000 as two bytes, low byte
    ''' first, preceded by function 9 with value 0 and value 1 per 2048-byte block and followed by
    ''' value 2. On success it clears ZK.WStrWordUcodeFlag and sets ComCmd.ReadUcode; a failed step
    ''' sets WorkNum to 0 and returns before either.
    ''' </summary>
    Sub WriteUcode()
        Dim Dp As Integer

        '从留言数据改为UniCode数据字节
        Common_APC1700.ReadWriteData(0, &H6, &H4E21, Len(ZK.StrWord), 0)   'Address:0x4E21 = 20001

        ZK.StrWordUcode = ""
        Dim Ucode As String = ""
        Dim Dp_Hex As Integer
        For Dp_Hex = 1 To Len(ZK.StrWord)
            ' Example: U+4E2D gives "4E2D", swapped to "2D4E"; Right with "0000" keeps four digits
            ' for codes below &H1000.
            Ucode = Right("0000" + Hex(AscW(Mid(ZK.StrWord, Dp_Hex, 1))), 4)
            Ucode = Right(Ucode, 2) + Left(Ucode, 2)

            ZK.StrWordUcode += Ucode

        Next
        Dim Kp As Integer
        ' With an empty StrWord nothing goes to flash, yet the flags below are still updated.
        If Len(ZK.StrWordUcode) > 0 Then

            ' Kp is the number of 2048-byte blocks, rounded up: 1500 characters give 6000 hex
            ' digits, that is 3000 bytes, so Kp = 1 + 1 = 2.
            Kp = Len(ZK.StrWordUcode) / 2 \ 2048

            If (Len(ZK.StrWordUcode) / 2) Mod 2048 <> 0 Then Kp = Kp + 1

            If ReadWriteZiKu(0, 9, &H803C000, 0) = False Then
                WorkNum = 0
                Exit Sub
            End If

            For Dp = 0 To Kp - 1
                If ReadWriteZiKu(0, 9, &H803C000UL + Dp * 2048, 1) = False Then
                    WorkNum = 0


                    Exit Sub
                End If
            Next

            If ReadWriteZiKu(0, 10, &H803C000, Len(ZK.StrWordUcode), ZK.StrWordUcode) = False Then
                MsgBox(Info(info_Text.写入数据失败))
                WorkNum = 0
                Exit Sub
            End If

            If ReadWriteZiKu(0, 9, &H803C000, 2) = False Then
                WorkNum = 0
                Exit Sub
            End If

        End If
        ZK.WStrWordUcodeFlag = False
        ComCmd.ReadUcode = True
    End Sub

    ''' <summary>
    ''' Writes ZK.MenuString to &amp;H8037000 with ModAddr as the address byte: function 9 with
    ''' value 0, then with value 1 once at the base address, then the data through function 10. When
    ''' every step succeeds it ends with ZK.WritingLang cleared and ZK.ByteNum emptied; it never
    ''' touches Button2.
    ''' </summary>
    Sub WriteFlashStringNew()
        ProgressBar.Visible = True

        Dim Kp As Integer

        Kp = Len(ZK.ByteNum) / 2 / 2048

        ' The data call passes ZK.ByteNum, so MenuString is copied there first.
        ZK.ByteNum = ZK.MenuString
        If ReadWriteZiKu(ModAddr, 9, &H8037000, 0) = False Then
            WorkNum = 0
            Exit Sub
        End If

        If ReadWriteZiKu(ModAddr, 9, &H8037000, 1) = False Then
            WorkNum = 0
            Exit Sub
        End If

        ProgressBar.Value = 50

        If ReadWriteZiKu(ModAddr, 10, &H8037000, Len(ZK.ByteNum), ZK.ByteNum) = False Then
            MsgBox(Info(info_Text.写入数据失败))
            WorkNum = 0
            Exit Sub
        End If

        ProgressBar.Value = 100
        ProgressBar.Visible = False

        If Not ComCmd.WConfig Then

        End If

        If ZK.WritingLang Then

            ProgressBar.Value = 100 '写语言包菜单
            '----------------------------------------------------------------------------------------------------'
            If Not ComCmd.WConfig Then

            End If
            ZK.WritingLang = False
        End If
        ZK.WritingLang = False
        ZK.ByteNum = ""
    End Sub

    ''' <summary>
    ''' Same target as WriteFlashStringNew, but sends 9/1 for each 2048-byte block first. Failures
    ''' re-enable Button2 of the language pack page.
    ''' </summary>
    Sub WriteFlashString()

        Dim Dp_Hex As Integer
        Dim Kp As Integer

        ' Kp is the block count rounded up: a MenuString of 5000 hex digits is 2500 bytes and
        ' takes blocks at &H8037000 and &H8037800.
        ZK.ByteNum = ZK.MenuString
        '---MenuString超过4096字节的时候，需要分包数据来写----

        Kp = Math.Ceiling(Len(ZK.ByteNum) / 2 / 2048)

        If ((Len(ZK.ByteNum) / 2) Mod 2048) = 0 Then
            If ReadWriteZiKu(0, 9, &H8037000, 0) = False Then
                WorkNum = 0
                EnableWriteButton()
                Exit Sub
            End If

            For Dp_Hex = 0 To Kp - 1
                If ReadWriteZiKu(0, 9, &H8037000UL + Dp_Hex * 2048, 1) = False Then
                    WorkNum = 0
                    EnableWriteButton()
                    Exit Sub
                End If

                ' The bar climbs from 50 toward 55 over the blocks; with Kp = 2 it shows 50 and
                ' then 52, since CInt rounds 2.5 to the even 2.
                ProgressBar.Value = 50 + CInt(Dp_Hex * 5 / Kp)
            Next
        Else
            If ReadWriteZiKu(0, 9, &H8037000, 0) = False Then
                WorkNum = 0
                EnableWriteButton()
                Exit Sub
            End If

            For Dp_Hex = 0 To Kp - 1
                If ReadWriteZiKu(0, 9, &H8037000UL + Dp_Hex * 2048, 1) = False Then
                    WorkNum = 0
                    EnableWriteButton()
                    Exit Sub
                End If

                ProgressBar.Value = 50 + CInt(Dp_Hex * 5 / Kp)
            Next

        End If

        '----------------------------------------------------------------------------------------------------'
        ComCmd.WritePackage = True
        ' WritePackage, set just before, makes ReadWriteZiKu step the bar by 1 per packet starting
        ' from this 0.
        ProgressBar.Value = 0
        If ReadWriteZiKu(0, 10, &H8037000, Len(ZK.MenuString), ZK.MenuString) = False Then
            MsgBox(Info(info_Text.写入数据失败))
            WorkNum = 0
            Exit Sub
        End If

        If ZK.WritingLang Then
            ProgressBar.Value = 100     '写语言包菜单
            If Not ComCmd.WConfig Then

            End If
            ZK.WritingLang = False
            EnableWriteButton()
        End If
        ZK.ByteNum = ""
    End Sub

    ''' <summary>
    ''' Returns the 24-byte bitmap of one character as 48 hex digits, read from hzk12f.dat in the
    ''' application folder, where code c has its 24 bytes at offset (c − &amp;H3000) × 24. Codes
    ''' below 12288 (&amp;H3000), offsets past the file end and a missing file give 48 zeros, the
    ''' last also with a message box. Example: U+4E00 is read at (&amp;H4E00 − &amp;H3000) × 24 =
    ''' 7680 × 24 = 184320. The whole file is read on each call.
    ''' </summary>
    Function GetZiku(ByVal StrUcode As UInt16) As String

        Dim StrBuilder As New System.Text.StringBuilder

        Dim Hanzi_PY(47) As String
        Dim StrHZ_PY(47) As String
        Dim ZK_Bytes(23) As Byte
        Dim Dp As Int32 = 0

        Dim Unicode_Hi As Byte = ((StrUcode And &HFF00) / &H100) And &HFF
        Dim Unicode_Lo As Byte = StrUcode And &HFF
        If StrUcode < 12288 Then Return "000000000000000000000000000000000000000000000000"
        Dim Pos As UInt32 = (StrUcode - &H3000) * 24
        Dim FileByte As Long
        Dim Bytes() As Byte
        Dim ZKFilePath As String = System.Windows.Forms.Application.StartupPath & "\hzk12f.dat"

        If IO.File.Exists(ZKFilePath) Then
            Dim fs As New IO.FileStream(ZKFilePath, IO.FileMode.Open, IO.FileAccess.Read)
            FileByte = (fs.Length)
            ReDim Bytes(FileByte - 1)
            fs.Read(Bytes, 0, Bytes.Length)
            fs.Close()

            If Pos >= Bytes.Length Then Return "000000000000000000000000000000000000000000000000"
        Else
            MsgBox(Info(info_Text.缺少字库文件_请与厂家联系), MsgBoxStyle.Information)
            Return "000000000000000000000000000000000000000000000000"
        End If

        Dim ZK_Bytes_h(23) As Byte
        Dp = 0
        For Dp = 0 To 23
            ZK_Bytes(Dp) = Bytes(Pos + Dp)
        Next

        Dim Dp2 As Byte = 0
        ' The source bytes are rearranged bit by bit. Output bytes 0 to 7 take bit 7 − k from
        ' source bytes 10, 8, 6, 4, 2 and 0 in that order, most significant first, and the × 4
        ' leaves the two low bits zero; bytes 8 to 11 do the same with bits 7 to 4 of the odd
        ' bytes 11, 9, 7, 5, 3 and 1.
        For Dp2 = 0 To 7
            ZK_Bytes_h(Dp2) = 0
            For i3 As Integer = 0 To 5  '第六个字节不使用
                ' Masking with 2 ^ n and dividing by the same value yields 0 or 1 for that bit;
                ' six bits shifted in stay at most 63, so the × 4 below stays within a Byte (252
                ' at most).
                ZK_Bytes_h(Dp2) = ZK_Bytes_h(Dp2) * 2 + ((ZK_Bytes(((5 - i3) * 2)) And ((2 ^ (7 - Dp2)))) / (2 ^ (7 - Dp2)))
            Next
            ZK_Bytes_h(Dp2) = ZK_Bytes_h(Dp2) * 4 '把高六位向高位移两位

        Next

        For Dp2 = 8 To 11
            ZK_Bytes_h(Dp2) = 0
            For i3 As Integer = 0 To 5
                ZK_Bytes_h(Dp2) = ZK_Bytes_h(Dp2) * 2 + ((ZK_Bytes(((5 - i3) * 2 + 1)) And ((2 ^ (15 - Dp2)))) / (2 ^ (15 - Dp2)))
            Next

            ZK_Bytes_h(Dp2) = ZK_Bytes_h(Dp2) * 4
        Next

        ' Bytes 12 to 19 take bit 19 − k from source bytes 22, 20, 18, 16, 14 and 12, and bytes 20
        ' to 23 take bits 7 to 4 from bytes 23, 21, 19, 17, 15 and 13; these are not shifted, so
        ' their six bits sit in the low positions.
        For Dp2 = 12 To 19
            ZK_Bytes_h(Dp2) = 0
            For i3 As Integer = 0 To 5
                ZK_Bytes_h(Dp2) = ZK_Bytes_h(Dp2) * 2 + ((ZK_Bytes(((3 - i3) * 2 + 16)) And ((2 ^ (19 - Dp2)))) / (2 ^ (19 - Dp2)))
            Next
        Next

        For Dp2 = 20 To 23
            ZK_Bytes_h(Dp2) = 0
            For i3 As Integer = 0 To 5
                ZK_Bytes_h(Dp2) = ZK_Bytes_h(Dp2) * 2 + ((ZK_Bytes(((3 - i3) * 2 + 17)) And ((2 ^ (27 - Dp2)))) / (2 ^ (27 - Dp2)))
            Next
        Next

        Dp2 = 0
        For Dp2 = 0 To 23
            ' Hex gives one or two digits for a Byte; the leading zero keeps each byte at two, so
            ' a read glyph always yields 48 characters.
            If Len(Hex(ZK_Bytes_h(Dp2))) = 1 Then   'if HexString long is 1
                StrBuilder.Append("0" + Hex(ZK_Bytes_h(Dp2)))
            ElseIf Len(Hex(ZK_Bytes_h(Dp2))) = 2 Then
                StrBuilder.Append(Hex(ZK_Bytes_h(Dp2)))
            End If
        Next

        Return StrBuilder.ToString
    End Function

    ''' <summary>
    ''' Reads a string of up to Length bytes (20 by default) from Pdata at Start as UTF-8, stopping
    ''' at the first zero byte and trimming white space; it reads the layout string2Config_PLC
    ''' writes.
    ''' </summary>
    Function stringFromConfig_PLC(Start As Int16, Pdata As Byte(), Optional Length As Int16 = 20) As String
        Dim StrByteList As List(Of Byte)
        Dim utf8 As System.Text.UTF8Encoding
        Dim Dp As Integer
        Dim Byte_B As Byte
        Dim SB_Str As String = ""


        StrByteList = New List(Of Byte)
        ' A zero byte ends the string early; text filling all Length bytes has no zero and is read
        ' in full.
        For Dp = 0 To Length - 1  '直接按字节转UTF8的方式
            Byte_B = Pdata(Start + Dp)
            If Byte_B = 0 Then
                Exit For
            Else
                StrByteList.Add(Byte_B)
            End If
        Next

        utf8 = New System.Text.UTF8Encoding()
        SB_Str = utf8.GetString(StrByteList.ToArray)
        SB_Str = SB_Str.Trim
        Return SB_Str
    End Function

    ''' <summary>
    ''' Writes str as UTF-8 into exactly Length bytes of Pdata from Start, zero-filled after the
    ''' text. The text is trimmed first, and nothing is written when str is Nothing.
    ''' </summary>
    Sub string2Config_PLC(ByVal str As String, Start As Int16, Pdata As Byte(), Optional Length As Int16 = 20)
        Dim Data As Byte()
        Dim Byte_list As List(Of Byte)
        Dim tmpStr As String

        Dim Dp As UInt16
        Dim Kp As Integer
        Dim utf8 As System.Text.UTF8Encoding

        If str Is Nothing Then Exit Sub

        '补字符串至指定长度---------------
        str = str.Trim '去除可能的空格
        Byte_list = New List(Of Byte)
        utf8 = New System.Text.UTF8Encoding()
        For Dp = 1 To str.Length
            tmpStr = Mid(str, Dp, 1)
            Data = utf8.GetBytes(tmpStr)

            ' The test runs before adding, so the text stays below Length bytes and at least one
            ' zero follows it. Example with Length 20: six 3-byte characters take 18 bytes, a
            ' seventh would make 21 and is refused, leaving two zeros. The loop stops at the first
            ' refused character even if a later one would fit.
            If Data.Length + Byte_list.Count >= Length Then Exit For
            Byte_list.AddRange(Data)
        Next

        For Dp = Byte_list.Count + 1 To Length
            Byte_list.Add(0)
        Next

        '将字节写入到Pdata数组-----------------------------
        For Kp = 0 To Length - 1
            Pdata(Start + Kp) = Byte_list(Kp)
        Next
        '-----------------------------

    End Sub

End Module
