''' <summary>
''' Engine temperature: Config_1300 from its source selector at 300 up to the oil pressure settings.
''' </summary>
Public Class Frm_Sensor_1ECUTemp
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1300, 300, 319)
    End Sub
End Class
