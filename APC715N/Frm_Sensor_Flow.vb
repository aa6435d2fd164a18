''' <summary>Flow: Config_1400 from 流量信号来源 to the conversion curve.</summary>
Public Class Frm_Sensor_Flow
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1400, GetType(Config_1400), 0, Span(Config_1400.流量信号来源, 26))
    End Sub
End Class
