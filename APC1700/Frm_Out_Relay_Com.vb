''' <summary>
''' Custom combined outputs 1-2, 3-4 or 5-6, by the zero-based index the tree puts in Tag: 6 places
''' of Config_1900 each, after the six custom periods.
''' </summary>
Public Class Frm_Out_Relay_Com
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1900, 68 + 6 * CInt(Tag), 73 + 6 * CInt(Tag))
    End Sub
End Class
