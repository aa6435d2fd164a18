''' <summary>Expansion outputs 1 to 16: Config_6000.</summary>
Public Class Frm_ExpOutput
    Inherits Frm_ConfigPage

    Public Sub New()
        ' Stride 0 keeps the rows at 34 consecutive registers from 使能设置, whatever Tag holds.
        MyBase.New(Define_APC715N.BigConfig_6000, GetType(Config_6000), 0, Span(Config_6000.使能设置, 34))
    End Sub
End Class
