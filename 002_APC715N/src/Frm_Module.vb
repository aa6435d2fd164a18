''' <summary>Module settings: Config_1200 up to the controller description, whose text is a label.</summary>
Public Class Frm_Module
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1200, GetType(Config_1200), 0, Span(0, Config_1200.控制器描述1))
        AddLabels("控制器描述1")
    End Sub
End Class
