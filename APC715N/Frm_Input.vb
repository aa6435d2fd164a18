''' <summary>Digital inputs 1 to 9: the five settings of each in Config_2000 and its label.</summary>
Public Class Frm_Input
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_2000, GetType(Config_2000), 0, Span(Config_2000.开关量输入口1设置, 5, 9, 15))
        AddLabels("开关量输入口1显示字符串", "开关量输入口2显示字符串", "开关量输入口3显示字符串", "开关量输入口4显示字符串", "开关量输入口5显示字符串", "开关量输入口6显示字符串", "开关量输入口7显示字符串", "开关量输入口8显示字符串", "开关量输入口9显示字符串")
    End Sub
End Class
