''' <summary>AIN8 sensor Tag + 1 (Tag 0 to 7): its settings among the 50 registers it has in Config_7000, and its label.</summary>
Public Class Frm_Sensor_Config_AIN8
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_7000, GetType(Config_7000), 50, Span(Config_7000.传感器1类型, 33), Span(Config_7000.传感器1显示单位, 2))
        AddLabels("AIN8传感器{0}字符串")
    End Sub
End Class
