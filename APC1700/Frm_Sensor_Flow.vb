''' <summary>
''' Pump flow: Config_1300 from its source selector at 342 up to the pipe pressure settings.
''' </summary>
Public Class Frm_Sensor_Flow
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1300, 342, 367)
    End Sub
End Class
