''' <summary>
''' Flexible sensor 1 to 5, by the zero-based index the tree puts in Tag: its 50 places of
''' Config_1300, the label (places 35 to 44) edited as text.
''' </summary>
Public Class Frm_Sensor_Config
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        Dim First As Integer = 50 * CInt(Tag)
        AddRows(BigConfig_1300, First, First + 34, GetType(Mod_Enum_APC1700.Config_Sensor))
        AddLabel("传感器" & (CInt(Tag) + 1) & "字符串")
        AddRows(BigConfig_1300, First + 45, First + 49, GetType(Mod_Enum_APC1700.Config_Sensor))
    End Sub
End Class
