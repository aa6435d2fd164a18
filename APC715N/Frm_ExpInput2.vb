''' <summary>Expansion inputs 9 to 16: five settings of each input in Config_5000 and its label.</summary>
Public Class Frm_ExpInput2
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_5000, GetType(Config_5000), 0, Span(Config_5000.开关量输入口1设置 + 8 * 15, 5, 8, 15))
        AddLabels("扩展输入口9显示字符串", "扩展输入口10显示字符串", "扩展输入口11显示字符串", "扩展输入口12显示字符串", "扩展输入口13显示字符串", "扩展输入口14显示字符串", "扩展输入口15显示字符串", "扩展输入口16显示字符串")
    End Sub
End Class
