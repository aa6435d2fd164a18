''' <summary>
''' The controller's clock and accumulated counters, as the monitoring registers carry them
''' (RealTimeData, register JianKongAddr + place): the clock at 71 to 77 (year, month, day, week,
''' hour, minute, second), the accumulated run time and start count at 51 to 54, the accumulated
''' flow at 83 and 84. Each group's button sends its rows through ComCmd.WriteJZData, as one
''' consecutive write starting at the group's first register.
''' </summary>
Public Class Frm_Calibrate_DateTime
    Inherits Form

    Private ReadOnly Rows As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True}
    Private ReadOnly Groups As New Dictionary(Of Button, UserControl.EditConfig_())

    Public Sub New()
        Controls.Add(Rows)
        AddGroup(71, 77)
        AddGroup(51, 54)
        AddGroup(83, 84)
    End Sub

    Private Sub AddGroup(ByVal First As Integer, ByVal Last As Integer)
        Dim Edits(Last - First) As UserControl.EditConfig_
        For i As Integer = First To Last
            Edits(i - First) = New UserControl.EditConfig_ With {.CNumMax = 65535, .CNumMin = 0, .CName = CStr(JianKongAddr + i), .Tag = i}
            Rows.Controls.Add(Edits(i - First))
        Next
        Dim Btn As New Button With {.Text = IIf(Language = _Language.English, "Set", IIf(Language = _Language.TraditionalChinese, "設置", "设置"))}
        AddHandler Btn.Click, AddressOf Btn_Click
        Rows.Controls.Add(Btn)
        Groups.Add(Btn, Edits)
    End Sub

    Private Sub Frm_Calibrate_DateTime_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Each Edits In Groups.Values
            For Each Edit In Edits
                Edit.CValue = RealTimeData(Edit.Tag)
            Next
        Next
    End Sub

    ''' <summary>While an earlier write is pending (WriteJZData not 0) the click is ignored.</summary>
    Private Sub Btn_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        Dim Edits() As UserControl.EditConfig_ = Groups(sender)
        ReDim JZDataBuf(Edits.Length - 1)
        For i As Integer = 0 To Edits.Length - 1
            JZDataBuf(i) = Edits(i).CValue
        Next
        ' Set last: a nonzero address is what marks the write as pending.
        ComCmd.WriteJZData = JianKongAddr + Edits(0).Tag
    End Sub
End Class
