''' <summary>
''' Engine speed settings: Config_1100 after the battery settings (21 to 29, on Frm_Bat).
''' </summary>
Public Class Frm_Speed
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1100, 30, 94)
    End Sub
End Class
