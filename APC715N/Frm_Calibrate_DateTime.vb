''' <summary>
''' Date/time and accumulation: the controller clock and the accumulated counts it reports, as the
''' monitoring registers carry them (RealTimeData, register JianKongAddr + place), read when the
''' page opens. Each group's button sends its rows through ComCmd.WriteJZData, as one consecutive
''' write starting at the group's first register.
''' </summary>
Public Class Frm_Calibrate_DateTime
    Inherits Frm_ConfigPage

    Private ReadOnly Groups As New Dictionary(Of Button, UserControl.EditConfig_())

    Public Sub New()
        For Each Places In {Span(JianKong.控制器时间年, 7), Span(JianKong.累计运行小时, 6), Span(JianKong.用户累计运行小时A, 4), Span(JianKong.用户累计运行小时B, 4)}
            Dim Edits() As UserControl.EditConfig_ = Places.Select(Function(i) New UserControl.EditConfig_ With {.CNumMax = 65535, .CNumMin = 0, .CName = [Enum].GetName(GetType(JianKong), i), .Tag = i}).ToArray()
            Dim Btn As New Button With {.Text = {"设置", "Set", "設置"}(Language)}
            AddHandler Btn.Click, AddressOf Btn_Click
            Panel1.Controls.AddRange(Edits)
            Panel1.Controls.Add(Btn)
            Groups.Add(Btn, Edits)
        Next
    End Sub

    Private Sub Frm_Calibrate_DateTime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each Edits In Groups.Values
            For Each Edit In Edits
                Edit.CValue = Define_APC715N.RealTimeData(Edit.Tag)
            Next
        Next
    End Sub

    ''' <summary>While an earlier write is pending (WriteJZData not 0) the click is ignored.</summary>
    Private Sub Btn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        Dim Edits() As UserControl.EditConfig_ = Groups(sender)
        JZDataBuf = Edits.Select(Function(Edit) CUShort(Edit.CValue)).ToArray()
        ' Set last: a nonzero address is what marks the write as pending.
        ComCmd.WriteJZData = JianKongAddr + Edits(0).Tag
    End Sub
End Class
