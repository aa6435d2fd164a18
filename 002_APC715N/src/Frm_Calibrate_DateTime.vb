''' <summary>Date/time and accumulation: the controller clock and the accumulated counts it reports.</summary>
Public Class Frm_Calibrate_DateTime
    Inherits Frm_ConfigPage

    Public Sub New()
        For Each i As Integer In Span(JianKong.控制器时间年, 7).Concat(Span(JianKong.累计运行小时, 6)).Concat(Span(JianKong.用户累计运行小时A, 4)).Concat(Span(JianKong.用户累计运行小时B, 4))
            Dim n As Integer = i
            Watch([Enum].GetName(GetType(JianKong), n), Function() CStr(Define_APC715N.RealTimeData(n)))
        Next
    End Sub
End Class
