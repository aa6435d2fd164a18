''' <summary>
''' Timers: the Config_1000 block.
''' </summary>
Public Class Frm_Timer
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1000, 0, 29)
    End Sub
End Class
