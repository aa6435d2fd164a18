''' <summary>
''' Relay outputs 1 to 4: the first 8 places of Config_1900, an active type and a function each.
''' </summary>
Public Class Frm_Output
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1900, 0, 7, GetType(Mod_Enum_APC1700.Config_Output))
    End Sub
End Class
