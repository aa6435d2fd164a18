''' <summary>
''' Digital inputs 1 to 5: 15 places of Config_1700 each, the label (places 5 to 14) edited as text.
''' </summary>
Public Class Frm_Input
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        For i As Integer = 0 To 4
            AddRows(BigConfig_1700, 15 * i, 15 * i + 4, GetType(Mod_Enum_APC1700.Config_Input))
            AddLabel("开关量输入口" & (i + 1) & "显示字符串")
        Next
    End Sub
End Class
