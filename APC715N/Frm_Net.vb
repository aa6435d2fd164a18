''' <summary>Network settings: the named registers of Config_2800.</summary>
Public Class Frm_Net
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_2800, GetType(Config_2800), 0, Span(0, Config_2800.保留24))
    End Sub
End Class
