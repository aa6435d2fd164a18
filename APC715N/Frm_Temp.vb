''' <summary>Engine temperature: Config_1400 from 发动机温度信号来源.</summary>
Public Class Frm_Temp
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1400, GetType(Config_1400), 0, Span(Config_1400.发动机温度信号来源, 20))
    End Sub
End Class
