''' <summary>Maintenance 1 to 5: the settings of each in Config_2600 and its label.</summary>
Public Class Frm_Maintenance
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_2600, GetType(Config_2600), 0, Span(Config_2600.维护1使能, 9, 5, 20))
        AddLabels("维护1标签", "维护2标签", "维护3标签", "维护4标签", "维护5标签")
    End Sub
End Class
