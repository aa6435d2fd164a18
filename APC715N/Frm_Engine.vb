''' <summary>Engine options: the Config_1100 registers that the speed, battery and ECU pages leave.</summary>
Public Class Frm_Engine
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1100, GetType(Config_1100), 0, Span(Config_1100.发动机类型, 1), Span(Config_1100.起动次数, 7), Span(Config_1100.未带载时怠速运行, 9), Span(Config_1100.DPF控制源地址, 1))
    End Sub
End Class
