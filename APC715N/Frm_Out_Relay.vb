''' <summary>Relay outputs 1 to 10: Config_2200.</summary>
Public Class Frm_Out_Relay
    Inherits Frm_ConfigPage

    Public Sub New()
        ' Twenty registers for ten relay outputs means two registers for each relay.
        MyBase.New(Define_APC715N.BigConfig_2200, GetType(Config_2200), 0, Span(Config_2200.开关量输出口1有效类型, 20))
    End Sub
End Class
