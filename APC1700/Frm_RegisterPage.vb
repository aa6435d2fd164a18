''' <summary>
''' The plain settings page the tree's pages without a layout of their own share: one EditConfig_
''' row per register of a settings block, captioned with the name the register map gives its place
''' or else with its register address, and a text box for each custom label the block holds. As on
''' the other pages, the rows are read from IndataValue on Load and on EnabledChanged with
''' ReadWriteFlag True, and stored on close and on EnabledChanged with ReadWriteFlag False. A page
''' names its rows in DeclareRows, which runs at Load, once the tree has set Tag.
''' </summary>
Public Class Frm_RegisterPage
    Inherits Form

    Protected ReadOnly Rows As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True}
    Private ReadOnly Edits As New List(Of KeyValuePair(Of APC1700Config, UserControl.EditConfig_))
    Private ReadOnly Labels As New List(Of KeyValuePair(Of String, TextBox))

    Public Sub New()
        Controls.Add(Rows)
    End Sub

    Protected Overridable Sub DeclareRows()
    End Sub

    ''' <summary>
    ''' One row for each place First to Last of Block. Names is the register map's enum of that
    ''' block's places (Config_Sensor, Config_Input, ...); a place it does not name shows its
    ''' register address.
    ''' </summary>
    Protected Sub AddRows(ByVal Block As APC1700RWConfig, ByVal First As Integer, ByVal Last As Integer, Optional ByVal Names As Type = Nothing)
        For i As Integer = First To Last
            Dim Row As New UserControl.EditConfig_ With {.CNumMax = 65535, .CNumMin = 0}
            Dim Caption As String = Nothing
            If Names IsNot Nothing Then Caption = [Enum].GetName(Names, i)
            Row.CName = If(Caption, CStr(Block.ConfigList(i).Address))
            Rows.Controls.Add(Row)
            Edits.Add(New KeyValuePair(Of APC1700Config, UserControl.EditConfig_)(Block.ConfigList(i), Row))
        Next
    End Sub

    ''' <summary>
    ''' A text box for the custom label kept in the Config_string field of this name; the label's
    ''' registers are filled from it when the settings are written.
    ''' </summary>
    Protected Sub AddLabel(ByVal Field As String)
        Dim Box As New TextBox With {.Width = 200}
        Rows.Controls.Add(New Label With {.Text = Field, .AutoSize = True})
        Rows.Controls.Add(Box)
        Labels.Add(New KeyValuePair(Of String, TextBox)(Field, Box))
    End Sub

    Private Sub Frm_RegisterPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        DeclareRows()
        ReadValue()
    End Sub

    Private Sub Frm_RegisterPage_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadWriteFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_RegisterPage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub ReadValue()
        For Each Edit In Edits
            Edit.Value.CValue = Edit.Key.IndataValue
        Next
        For Each Lbl In Labels
            Lbl.Value.Text = GetType(_Config_string).GetField(Lbl.Key).GetValue(Config_string)
        Next
    End Sub

    Private Sub WriteValue()
        For Each Edit In Edits
            Edit.Key.IndataValue = Edit.Value.CValue
        Next
        ' Config_string is a structure: the field is set on a boxed copy that then replaces it. The
        ' box is typed ValueType, since VB would pass a copy of one held As Object.
        Dim Strings As ValueType = Config_string
        For Each Lbl In Labels
            GetType(_Config_string).GetField(Lbl.Key).SetValue(Strings, Lbl.Value.Text)
        Next
        Config_string = Strings
    End Sub
End Class
