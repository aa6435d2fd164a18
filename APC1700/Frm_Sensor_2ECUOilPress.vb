''' <summary>
''' Engine oil pressure: Config_1300 from its source selector at 320 up to the fuel level settings
''' (328, on Frm_Sensor_3FuelLevel).
''' </summary>
Public Class Frm_Sensor_2ECUOilPress
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1300, 320, 327)
    End Sub
End Class
