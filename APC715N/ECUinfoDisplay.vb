''' <summary>ECU display: the ECU display settings in Config_1100.</summary>
Public Class ECUinfoDisplay
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1100, GetType(Config_1100), 0, Span(Config_1100.ECU智能显示设置, 3))
    End Sub
End Class
