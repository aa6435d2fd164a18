''' <summary>Inlet pressure: Config_1400.进水压力信号来源.</summary>
Public Class Frm_In
    Inherits Frm_ConfigPage

    Public Sub New()
        ' Passes just one Config_1400 register, 进水压力信号来源, with offset 0.
        MyBase.New(Define_APC715N.BigConfig_1400, GetType(Config_1400), 0, Span(Config_1400.进水压力信号来源, 1))
    End Sub
End Class
