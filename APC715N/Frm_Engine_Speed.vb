''' <summary>Engine speed: teeth, rated speed, speed loss, over- and underspeed in Config_1100.</summary>
Public Class Frm_Engine_Speed
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1100, GetType(Config_1100), 0, Span(Config_1100.发动机齿数, 19))
    End Sub
End Class
