''' <summary>Custom combined outputs 2 Tag + 1 and 2 Tag + 2 (Tag 0 to 2): twelve registers in Config_2200.</summary>
Public Class Frm_Out_Relay_Com
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_2200, GetType(Config_2200), 12, Span(Config_2200.自定义组合输出配置内容1或输出1有效类型, 12))
    End Sub
End Class
