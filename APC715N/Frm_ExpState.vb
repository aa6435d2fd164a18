''' <summary>Expansion inputs and outputs 1 to 16: their state bits in the monitor words.</summary>
Public Class Frm_ExpState
    Inherits Frm_ConfigPage

    Public Sub New()
        For i = 0 To 15
            Dim n As Integer = i
            Watch("扩展输入口" & (n + 1), Function() Bit(Define_APC715N.BitData(JianKongBitData.扩展输入口1状态), n))
        Next
        For i = 0 To 15
            Dim n As Integer = i
            Watch("扩展输出口" & (n + 1), Function() Bit(Define_APC715N.BitData(JianKongBitData.扩展输出口1状态), n))
        Next
    End Sub
End Class
