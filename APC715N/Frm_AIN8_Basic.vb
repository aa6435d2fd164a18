''' <summary>AIN8 module: the Config_7000 header.</summary>
Public Class Frm_AIN8_Basic
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_7000, GetType(Config_7000), 0, Span(Config_7000.使能设置, 2))
    End Sub
End Class
