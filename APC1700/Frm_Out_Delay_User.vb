''' <summary>
''' Custom period output 1 to 6, by the zero-based index the tree puts in Tag: 10 places of
''' Config_1900 each, after the relay outputs.
''' </summary>
Public Class Frm_Out_Delay_User
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1900, 8 + 10 * CInt(Tag), 17 + 10 * CInt(Tag))
    End Sub
End Class
