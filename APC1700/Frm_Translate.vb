''' <summary>
''' Language pack page: the controller's menu strings, one a line. Button2 encodes them into
''' ZK.MenuString (WriteZiKu, 20 bytes a string, collecting the glyphs they need) and asks the main
''' work loop to write the pack (ComCmd.WriteLangString, with the new glyphs); WriteFlashString
''' enables Button2 again when the write ends.
''' </summary>
Partial Public Class Frm_Translate
    Inherits Form
    Friend WithEvents Button2 As New Button With {.AutoSize = True}
    Friend TextBox1 As New TextBox With {.Size = New Size(400, 300), .Multiline = True, .ScrollBars = ScrollBars.Vertical}

    Public Sub New()
        Dim Page As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoSize = True}
        Page.Controls.AddRange(New Control() {Button2, TextBox1})
        Controls.Add(Page)
        Button2.Text = IIf(Language = _Language.English, "Write Language Pack", IIf(Language = _Language.TraditionalChinese, "寫入語言包", "写入语言包"))
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ZK.MenuString = ""
        For Each Line As String In TextBox1.Lines
            RWWords_APC1700.WriteZiKu(Line)
        Next
        ZK.WritingLang = True
        ZK.LangString_WriteZk = True
        Button2.Enabled = False
        ComCmd.WriteLangString = True
    End Sub
End Class
