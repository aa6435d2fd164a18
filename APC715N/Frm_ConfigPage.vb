''' <summary>
''' Plain page that the pages without a layout of their own build on. A settings page shows one
''' EditConfig_ row per register of its block, captioned with the register's name in its
''' Config_XXXX enum; like the other pages it reloads on EnabledChanged while ReadWriteFlag is
''' True, stores with False, and stores when closed. Where the tree hands an index in Tag (zero
''' based), the rows move by Tag * Stride, so sensor 3 of a block with 50 registers per sensor
''' starts at 100. Custom labels are edited in text boxes under the rows. A page without a
''' block shows watched values and refreshes them twice a second.
''' </summary>
Public Class Frm_ConfigPage
    Inherits System.Windows.Forms.Form

    Private ReadOnly Block As APC715NRWConfig
    Private ReadOnly Names As Type
    Private ReadOnly Stride As Integer
    Private ReadOnly Indexes As New List(Of Integer)
    Private ReadOnly Rows As New List(Of UserControl.EditConfig_)
    Private ReadOnly Watches As New List(Of KeyValuePair(Of Label, Func(Of String)))
    Private ReadOnly LabelFields As New List(Of String)
    Private ReadOnly LabelBoxes As New List(Of TextBox)
    Private WithEvents Timer1 As New System.Windows.Forms.Timer With {.Interval = 500}
    ''' <summary>Holds the rows; pages may add their own controls to it.</summary>
    Protected ReadOnly Panel1 As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True}
    Private First As Integer

    Public Sub New()
        Controls.Add(Panel1)
    End Sub

    ''' <summary>A settings page over the listed registers (indexes into the block) of Block.</summary>
    Protected Sub New(ByVal Block As APC715NRWConfig, ByVal Names As Type, ByVal Stride As Integer, ByVal ParamArray Spans()() As Integer)
        Me.New()
        Me.Block = Block
        Me.Names = Names
        Me.Stride = Stride
        For Each s In Spans
            Indexes.AddRange(s)
        Next
    End Sub

    ''' <summary>The indexes first, first + 1 … first + count - 1, repeated times times, pitch apart.</summary>
    Protected Shared Function Span(ByVal first As Integer, ByVal count As Integer, Optional ByVal times As Integer = 1, Optional ByVal pitch As Integer = 0) As Integer()
        Dim r(count * times - 1) As Integer
        For t = 0 To times - 1
            For i = 0 To count - 1
                r(t * count + i) = first + t * pitch + i
            Next
        Next
        Return r
    End Function

    ''' <summary>
    ''' Text boxes for custom labels: the Config_string fields of these names, where {0} stands for
    ''' Tag + 1 (传感器{0}字符串 on the page of sensor 3 is 传感器3字符串). The label's registers are
    ''' filled from Config_string when the settings are written.
    ''' </summary>
    Protected Sub AddLabels(ByVal ParamArray Fields() As String)
        LabelFields.AddRange(Fields)
    End Sub

    ''' <summary>Adds a watched value: a caption and the text shown after it.</summary>
    Protected Sub Watch(ByVal Caption As String, ByVal Value As Func(Of String))
        Dim lbl As New Label With {.AutoSize = True, .Tag = Caption}
        Panel1.Controls.Add(lbl)
        Watches.Add(New KeyValuePair(Of Label, Func(Of String))(lbl, Value))
    End Sub

    ''' <summary>Bit n of a monitor word, as 1 or 0.</summary>
    Protected Shared Function Bit(ByVal Word As UInt16, ByVal n As Integer) As String
        Return CStr((Word >> n) And 1)
    End Function

    Private Sub Frm_ConfigPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Block IsNot Nothing Then
            First = CInt(Val(Tag)) * Stride
            For Each i In Indexes
                Dim row As New UserControl.EditConfig_ With {.CNumMin = 0, .CNumMax = UInt16.MaxValue, .CName = [Enum].GetName(Names, First + i)}
                Rows.Add(row)
                Panel1.Controls.Add(row)
            Next
            For Each f In LabelFields
                Dim box As New TextBox With {.Width = 200, .Tag = String.Format(f, CInt(Val(Tag)) + 1)}
                Panel1.Controls.Add(New Label With {.Text = CStr(box.Tag), .AutoSize = True})
                Panel1.Controls.Add(box)
                LabelBoxes.Add(box)
            Next
            ReadValue()
        Else
            ShowWatches()
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Frm_ConfigPage_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Enabled Then
            If DALDARA.Common.ReadWriteFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_ConfigPage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Timer1.Enabled = False
        WriteValue()
    End Sub

    Private Sub ReadValue()
        For r = 0 To Rows.Count - 1
            Rows(r).CValue = Block.ConfigList(First + Indexes(r)).IndataValue
        Next
        For Each box In LabelBoxes
            box.Text = GetType(Sturct_Config_String).GetField(box.Tag).GetValue(Config_string)
        Next
    End Sub

    Private Sub WriteValue()
        For r = 0 To Rows.Count - 1
            Block.ConfigList(First + Indexes(r)).IndataValue = CUShort(Rows(r).CValue)
        Next
        ' Config_string is a structure: the fields are set on a boxed copy that then replaces it.
        ' The box is typed ValueType, since VB would pass a copy of one held As Object.
        Dim strings As ValueType = Config_string
        For Each box In LabelBoxes
            GetType(Sturct_Config_String).GetField(box.Tag).SetValue(strings, box.Text)
        Next
        Config_string = strings
    End Sub

    Private Sub ShowWatches()
        For Each w In Watches
            w.Key.Text = w.Key.Tag & ": " & w.Value.Invoke()
        Next
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ShowWatches()
    End Sub
End Class
