''' <summary>
''' Engine options: Config_1100 up to the battery settings (21 to 29, on Frm_Bat).
''' </summary>
Public Class Frm_Engine
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1100, 0, 20)
    End Sub
End Class
