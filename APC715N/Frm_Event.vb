''' <summary>
''' Event log and module information: the events that the main work loop reads (ComCmd.ReadEventLog)
''' or clears (ComCmd.ClrEventLog), listed from EventRecord once it has done so, and the module's
''' type, versions and release date.
''' </summary>
Public Class Frm_Event
    Inherits Frm_ConfigPage

    Friend WithEvents ListView1 As New ListView With {.View = View.Details, .FullRowSelect = True, .Size = New Size(700, 300)}
    Friend WithEvents Button1 As New Button With {.AutoSize = True}
    Friend WithEvents Button2 As New Button With {.AutoSize = True}

    Public Sub New()
        For Each i As Integer In Span(JianKong.控制器型号, 6)
            Dim n As Integer = i
            Watch([Enum].GetName(GetType(JianKong), n), Function() CStr(Define_APC715N.RealTimeData(n)))
        Next
        ' The language numbers index these captions: simplified, English, traditional.
        Button1.Text = {"读取记录", "Read", "讀取記錄"}(Language)
        Button2.Text = {"清除记录", "Clear", "清除記錄"}(Language)
        For Each c In {"EventType", "EventItem", "EventDate", "EventTime", "EventVal"}
            ListView1.Columns.Add(c, 130)
        Next
        Panel1.Controls.AddRange(New Control() {Button1, Button2, ListView1})
        AddHandler Common_APC715N.ReadOverEvent, AddressOf ShowEvents
        AddHandler Common_APC715N.Clear_Event, AddressOf ClearEvents
    End Sub

    Private Sub ShowEvents()
        ListView1.Items.Clear()
        If Define_APC715N.EventRecord Is Nothing Then Exit Sub
        For Each r In Define_APC715N.EventRecord
            ListView1.Items.Add(New ListViewItem(New String() {r.EventType, r.EventItem, r.EventDate, r.EventTime, r.EventVal}))
        Next
    End Sub

    Private Sub ClearEvents()
        ListView1.Items.Clear()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComCmd.ReadEventLog = True
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ComCmd.ClrEventLog = True
    End Sub

    Private Sub Frm_Event_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler Common_APC715N.ReadOverEvent, AddressOf ShowEvents
        RemoveHandler Common_APC715N.Clear_Event, AddressOf ClearEvents
    End Sub
End Class
