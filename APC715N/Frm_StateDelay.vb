''' <summary>Timers: Config_1000.</summary>
Public Class Frm_StateDelay
    Inherits Frm_ConfigPage

    Public Sub New()
        ' The span's first argument is 0 and its second is Config_1000.总数.
        MyBase.New(Define_APC715N.BigConfig_1000, GetType(Config_1000), 0, Span(0, Config_1000.总数))
    End Sub
End Class
