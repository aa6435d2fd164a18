''' <summary>Scheduled run: Config_1300.</summary>
Public Class Frm_Start
    Inherits Frm_ConfigPage

    Public Sub New()
        ' Passes BigConfig_1300 and a single span, which begins at the 定时开机使能设置 entry.
        MyBase.New(Define_APC715N.BigConfig_1300, GetType(Config_1300), 0, Span(Config_1300.定时开机使能设置, 8))
    End Sub
End Class
