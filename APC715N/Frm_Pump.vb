''' <summary>Pump status: the pressures, stroke, gear, gearbox speed, head and flow monitor values.</summary>
Public Class Frm_Pump
    Inherits Frm_ConfigPage

    Public Sub New()
        For Each i As Integer In Span(JianKong.出水压力, 7).Concat(Span(JianKong.高压泵流量, 1))
            Dim n As Integer = i
            Watch([Enum].GetName(GetType(JianKong), n), Function() CStr(Define_APC715N.RealTimeData(n)))
        Next
    End Sub
End Class
