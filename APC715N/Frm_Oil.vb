''' <summary>Engine oil pressure: Config_1400 from 发动机油压信号来源.</summary>
Public Class Frm_Oil
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1400, GetType(Config_1400), 0, Span(Config_1400.发动机油压信号来源, 8))
    End Sub
End Class
