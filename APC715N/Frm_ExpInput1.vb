''' <summary>Expansion inputs 1 to 8: Config_5000 header and five settings and the label of each input.</summary>
Public Class Frm_ExpInput1
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_5000, GetType(Config_5000), 0, Span(Config_5000.使能设置, 2), Span(Config_5000.开关量输入口1设置, 5, 8, 15))
        AddLabels("扩展输入口1显示字符串", "扩展输入口2显示字符串", "扩展输入口3显示字符串", "扩展输入口4显示字符串", "扩展输入口5显示字符串", "扩展输入口6显示字符串", "扩展输入口7显示字符串", "扩展输入口8显示字符串")
    End Sub
End Class
