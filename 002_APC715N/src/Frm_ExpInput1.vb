''' <summary>Expansion inputs 1 to 8: Config_5000 header and five settings per input.</summary>
Public Class Frm_ExpInput1
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_5000, GetType(Config_5000), 0, Span(Config_5000.使能设置, 2), Span(Config_5000.开关量输入口1设置, 5, 8, 15))
    End Sub
End Class
