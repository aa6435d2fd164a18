''' <summary>Battery voltages: batteries 1 and 2 and charge failure in Config_1100.</summary>
Public Class Frm_Volt
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1100, GetType(Config_1100), 0, Span(Config_1100.电池额定电压, 13), Span(Config_1100.电池1通讯失败警告, 11))
    End Sub
End Class
