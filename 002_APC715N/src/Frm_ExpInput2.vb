''' <summary>Expansion inputs 9 to 16: five settings per input in Config_5000.</summary>
Public Class Frm_ExpInput2
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_5000, GetType(Config_5000), 0, Span(Config_5000.开关量输入口1设置 + 8 * 15, 5, 8, 15))
    End Sub
End Class
