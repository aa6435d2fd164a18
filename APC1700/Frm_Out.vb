''' <summary>
''' Outlet pressure: Config_1300 from its source selector at 335 up to the flow settings.
''' </summary>
Public Class Frm_Out
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1300, 335, 341)
    End Sub
End Class
