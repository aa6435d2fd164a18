''' <summary>
''' One custom display row of Frm_PLC_CustomDis: on/off (CheckBox1), data type (ComboBox1, filled
''' by the dialog), which counter, timer, instrument, variable, cycle timer or comm value of that
''' type (ComboBox3), decimal places (ComboBox2), unit (TextBox1) and display text (TextBox2).
''' </summary>
Public Class UC_PLC_CustomDis
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Its text is FunName; ticking it enables the other controls of the row and unticking it
    ''' disables them.
    ''' </summary>
    Friend WithEvents CheckBox1 As New CheckBox With {.Location = New Point(3, 6), .Width = 150}
    Friend WithEvents Label1 As New Label With {.Location = New Point(160, 9), .AutoSize = True}
    Friend WithEvents ComboBox1 As New ComboBox With {.Location = New Point(240, 5), .Width = 130, .DropDownStyle = ComboBoxStyle.DropDownList}
    Friend WithEvents ComboBox3 As New ComboBox With {.Location = New Point(380, 5), .Width = 170, .DropDownStyle = ComboBoxStyle.DropDownList}
    Friend WithEvents ComboBox2 As New ComboBox With {.Location = New Point(560, 5), .Width = 80, .DropDownStyle = ComboBoxStyle.DropDownList}
    Friend WithEvents TextBox2 As New TextBox With {.Location = New Point(23, 34), .Width = 520}
    Friend WithEvents TextBox1 As New TextBox With {.Location = New Point(560, 34), .Width = 80}

    ''' <summary>Counters, timers, instruments, variables, cycle timers and comm values, in the order of PLC_Define.CustomDis_C.</summary>
    Private Shared ReadOnly SourceCount() As Integer = {20, 20, 0, 40, 20, 80}

    Public Sub New()
        Controls.AddRange(New Control() {CheckBox1, Label1, ComboBox1, ComboBox3, ComboBox2, TextBox2, TextBox1})
        ' The item index equals the number of decimal places shown, 0 to 3.
        ComboBox2.Items.AddRange(New String() {"0", "0.0", "0.00", "0.000"})
        Size = New Size(724, 61)
    End Sub

    Public Property FunName As String
        Get
            Return CheckBox1.Text
        End Get
        Set(ByVal value As String)
            CheckBox1.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Refills the source list for the chosen type. Case 2 is tested before Case 0 To 4, so
    ''' instruments come from the language tables and SourceCount(2) is never read. Types 0, 1, 3
    ''' and 4 get numbered entries: for example, index 3 gives 40 items, each ComboBox1's text
    ''' followed by a number from 1 to 40. With no type selected (index -1) no case matches, so the
    ''' list stays empty.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ComboBox3.Items.Clear()
        Select Case ComboBox1.SelectedIndex
            Case 2
                For i = 0 To PLC_Define.Str_Instrument_HGM9420N_C.Length - 1
                    ComboBox3.Items.Add(APC715NFunction.GetLanString(i, PLC_Define.Str_Instrument_HGM9420N_C, PLC_Define.Str_Instrument_HGM9420N_TW, PLC_Define.Str_Instrument_HGM9420N_E))
                Next
            Case 5
                ComboBox3.Items.AddRange(PLC_Define.Str_CommRT)
            Case 0 To 4
                For i = 1 To SourceCount(ComboBox1.SelectedIndex)
                    ComboBox3.Items.Add(ComboBox1.Text & " " & i)
                Next
        End Select
        ' Picks the first entry so that a filled list always has a selection; an empty list keeps
        ' index -1.
        If ComboBox3.Items.Count > 0 Then ComboBox3.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The loop covers every child control, so Label1 and the combo and text boxes all follow the
    ''' checkbox.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        For Each c As Control In Controls
            If c IsNot CheckBox1 Then c.Enabled = CheckBox1.Checked
        Next
    End Sub
End Class
