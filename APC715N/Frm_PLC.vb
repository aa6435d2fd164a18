''' <summary>
''' The PLC editor page; the tree opens it through its default instance. It lists the PLC logic
''' rows (16 bytes each) or one of the PLC tables of Mod_PLCReadWrite in ListBox2, 16 bytes a line
''' in hex; the selected line is edited in TextBox1. Logic rows can be added and deleted. Reading
''' reads the controller's PLC image; writing asks the main work loop to write the settings with
''' the PLC image (ComCmd.WConfig with ComCmd.WritePLC). The custom displays open in
''' Frm_PLC_CustomDis.
''' </summary>
Partial Public Class Frm_PLC
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListBox2 As New ListBox With {.Font = New Font("Courier New", 9), .Size = New Size(520, 360), .IntegralHeight = False}
    Friend WithEvents ComboBox1 As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 140}
    Friend WithEvents TextBox1 As New TextBox With {.Font = New Font("Courier New", 9), .Width = 520}
    Friend WithEvents BtnSet As New Button With {.AutoSize = True}
    Friend WithEvents BtnAdd As New Button With {.AutoSize = True}
    Friend WithEvents BtnDelete As New Button With {.AutoSize = True}
    Friend WithEvents BtnRead As New Button With {.AutoSize = True}
    Friend WithEvents BtnWrite As New Button With {.AutoSize = True}
    Friend WithEvents BtnCustomDis As New Button With {.AutoSize = True}

    Public Sub New()
        Dim buttons As New FlowLayoutPanel With {.AutoSize = True}
        buttons.Controls.AddRange(New Control() {ComboBox1, BtnSet, BtnAdd, BtnDelete, BtnRead, BtnWrite, BtnCustomDis})
        Dim page As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .WrapContents = False}
        page.Controls.AddRange(New Control() {buttons, ListBox2, TextBox1})
        Controls.Add(page)
        ' Captions: simplified Chinese, English, traditional Chinese, in the order of the language numbers.
        ComboBox1.Items.AddRange({"PLC", "Timer", "Counter", "Function", "CycleTimer", "CommRT"})
        BtnSet.Text = {"修改", "Set", "修改"}(Language)
        BtnAdd.Text = {"增加", "Add", "增加"}(Language)
        BtnDelete.Text = {"删除", "Delete", "刪除"}(Language)
        BtnRead.Text = {"读取PLC", "Read PLC", "讀取PLC"}(Language)
        BtnWrite.Text = {"写入PLC", "Write PLC", "寫入PLC"}(Language)
        BtnCustomDis.Text = {"自定义显示", "Custom Display", "自定義顯示"}(Language)
    End Sub

    ''' <summary>The table shown, or Nothing for the logic rows.</summary>
    Private Function Table() As Byte()
        Select Case ComboBox1.SelectedIndex
            Case 1 : Return PLC_Timer_Data
            Case 2 : Return PLC_Counter_Data
            Case 3 : Return PLC_Function_Data
            Case 4 : Return PLC_CycleTimer_Data
            Case 5 : Return PLC_CommRT_Data
        End Select
        Return Nothing
    End Function

    ''' <summary>Line i of the shown data: a logic row, or 16 bytes of the table.</summary>
    Private Function Line(ByVal i As Integer) As Byte()
        Dim t() As Byte = Table()
        If t Is Nothing Then Return Enumerable.Range(0, 16).Select(Function(j) PLC_Logic_Data(i, j)).ToArray()
        Return t.Skip(i * 16).Take(16).ToArray()
    End Function

    Private Sub ShowLines()
        Dim t() As Byte = Table()
        Dim count As Integer = If(t Is Nothing, PLC_Count, (t.Length + 15) \ 16)
        ListBox2.Items.Clear()
        For i = 0 To count - 1
            ListBox2.Items.Add(Format(i + 1, "000") & ": " & String.Join(" ", Line(i).Select(Function(b) b.ToString("X2"))))
        Next
        BtnAdd.Enabled = t Is Nothing
        BtnDelete.Enabled = t Is Nothing
    End Sub

    Private Sub Frm_PLC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ShowLines()
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If ListBox2.SelectedIndex >= 0 Then TextBox1.Text = String.Join(" ", Line(ListBox2.SelectedIndex).Select(Function(b) b.ToString("X2")))
    End Sub

    ''' <summary>Stores the hex bytes of TextBox1 into the selected line; missing bytes become 0.</summary>
    Private Sub BtnSet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSet.Click
        Dim i As Integer = ListBox2.SelectedIndex
        If i < 0 Then Exit Sub
        Dim bytes() As Byte
        Try
            bytes = TextBox1.Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) Convert.ToByte(s, 16)).ToArray()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try
        Dim t() As Byte = Table()
        For j = 0 To Math.Min(bytes.Length, 16) - 1
            If t Is Nothing Then
                PLC_Logic_Data(i, j) = bytes(j)
            ElseIf i * 16 + j < t.Length Then
                t(i * 16 + j) = bytes(j)
            End If
        Next
        ShowLines()
        ListBox2.SelectedIndex = i
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If PLC_Count > PLC_Logic_Data.GetUpperBound(0) Then Exit Sub
        For j = 0 To 15
            PLC_Logic_Data(PLC_Count, j) = 0
        Next
        PLC_Count += 1
        ShowLines()
        ListBox2.SelectedIndex = PLC_Count - 1
    End Sub

    ''' <summary>Removes the selected logic row; the rows after it move up.</summary>
    Private Sub BtnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Dim i As Integer = ListBox2.SelectedIndex
        If i < 0 Then Exit Sub
        For r = i To PLC_Count - 2
            For j = 0 To 15
                PLC_Logic_Data(r, j) = PLC_Logic_Data(r + 1, j)
            Next
        Next
        PLC_Count -= 1
        ShowLines()
    End Sub

    Private Sub BtnRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnRead.Click
        If Not ReadPLCData() Then MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.读取数据失败), MsgBoxStyle.Exclamation)
        ShowLines()
    End Sub

    Private Sub BtnWrite_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnWrite.Click
        ComCmd.WritePLC = True
        ComCmd.WConfig = True
    End Sub

    Private Sub BtnCustomDis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCustomDis.Click
        Using f As New Frm_PLC_CustomDis
            f.ShowDialog(Me)
        End Using
    End Sub
End Class
