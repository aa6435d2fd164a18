''' <summary>
''' Scheduled run: Config_2300 200 to 207, before the scheduled not-run settings of Frm_Stop.
''' </summary>
Public Class Frm_Start
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_2300, 200, 207)
    End Sub
End Class
