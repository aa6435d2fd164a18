''' <summary>Custom period output Tag + 1 (Tag 0 to 5): five registers in Config_2200.</summary>
Public Class Frm_Out_Delay_User
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_2200, GetType(Config_2200), 5, Span(Config_2200.自定义时间段配置内容1有效时间段, 5))
    End Sub
End Class
