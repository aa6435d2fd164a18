''' <summary>
''' Event log and module info page. Button1 asks the main work loop to read the log
''' (ComCmd.ReadEventLog); the loop enables it again when the read ends, and ReadEventlogF's
''' ReadOverEvent fills the list from EventRecord. Button2 asks for the log to be cleared
''' (ComCmd.ClrEventLog); Clear_Event empties the list. The module name and the program version
''' stand above the list.
''' </summary>
Partial Public Class Frm_Event
    Inherits Form
    Friend WithEvents Button1 As New Button With {.AutoSize = True}
    Friend WithEvents Button2 As New Button With {.AutoSize = True}
    Friend ListView1 As New ListView With {.Size = New Size(760, 400), .View = View.Details, .FullRowSelect = True}
    Friend Label1 As New Label With {.AutoSize = True}

    Public Sub New()
        Dim Bar As New FlowLayoutPanel With {.AutoSize = True}
        Bar.Controls.AddRange(New Control() {Button1, Button2, Label1})
        Dim Page As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True}
        Page.Controls.AddRange(New Control() {Bar, ListView1})
        Controls.Add(Page)
    End Sub

    Private Sub Frm_Event_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim English As Boolean = (Language = _Language.English)
        Button1.Text = IIf(English, "Read Event Log", IIf(Language = _Language.TraditionalChinese, "讀取歷史記錄", "读取历史记录"))
        Button2.Text = IIf(English, "Clear Event Log", IIf(Language = _Language.TraditionalChinese, "清除歷史記錄", "清除历史记录"))
        Dim Captions() As String = If(English, {"Type", "Event", "Date", "Time", "Value"}, If(Language = _Language.TraditionalChinese, {"類型", "事件", "日期", "時間", "數值"}, {"类型", "事件", "日期", "时间", "数值"}))
        For Each Caption As String In Captions
            ListView1.Columns.Add(Caption, 150)
        Next
        Label1.Text = ContrMonitorName & "    " & Application.ProductVersion
        AddHandler Common_APC1700.ReadOverEvent, AddressOf ShowLog
        AddHandler Common_APC1700.Clear_Event, AddressOf ClearLog
    End Sub

    Private Sub Frm_Event_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler Common_APC1700.ReadOverEvent, AddressOf ShowLog
        RemoveHandler Common_APC1700.Clear_Event, AddressOf ClearLog
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Enabled = False
        ComCmd.ReadEventLog = True
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox(Info(info_Text.清除历史记录提示), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Info(info_Text.提示)) = MsgBoxResult.Yes Then
            ComCmd.ClrEventLog = True
        End If
    End Sub

    Private Sub ClearLog()
        ListView1.Items.Clear()
    End Sub

    ''' <summary>One row per record, in the order ReadEventlogF left them.</summary>
    Private Sub ShowLog()
        ListView1.Items.Clear()
        For Each Rec As _EventRecord In EventRecord
            ListView1.Items.Add(New ListViewItem({Rec.EventType, Rec.EventItem, Rec.EventDate, Rec.EventTime, Rec.EventVal}))
        Next
    End Sub
End Class
