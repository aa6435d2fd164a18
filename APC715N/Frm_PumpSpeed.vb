''' <summary>Gearbox: Config_2500.</summary>
Public Class Frm_PumpSpeed
    Inherits Frm_ConfigPage

    Public Sub New()
        ' Shows 21 Config_2500 registers, starting at 变速箱转速使能, with offset 0.
        MyBase.New(Define_APC715N.BigConfig_2500, GetType(Config_2500), 0, Span(Config_2500.变速箱转速使能, 21))
    End Sub
End Class
