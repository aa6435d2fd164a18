''' <summary>Flexible sensor Tag + 1 (Tag 0 to 9): its settings among the 50 registers it has in Config_1400, and its label.</summary>
Public Class Frm_Sensor_Config
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1400, GetType(Config_1400), 50, Span(Config_1400.传感器1类型, 33), Span(Config_1400.传感器1显示单位, 2))
        AddLabels("传感器{0}字符串")
    End Sub
End Class
