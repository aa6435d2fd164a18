''' <summary>Digital inputs 1 to 9: the five settings of each in Config_2000, without the label text.</summary>
Public Class Frm_Input
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_2000, GetType(Config_2000), 0, Span(Config_2000.开关量输入口1设置, 5, 9, 15))
    End Sub
End Class
