''' <summary>Fuel level sensor: Config_1400 from 燃油位信号来源.</summary>
Public Class Frm_Sensor_Level
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1400, GetType(Config_1400), 0, Span(Config_1400.燃油位信号来源, 5))
    End Sub
End Class
