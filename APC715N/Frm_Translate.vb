''' <summary>
''' The language pack page: one menu text a line in TextBox1. Button2 encodes the lines into
''' ZK.MenuString (WriteZiKu) and asks the main work loop to write them (ComCmd.WriteLangString);
''' WriteFlashString enables the button again when the write ends.
''' </summary>
Partial Public Class Frm_Translate
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}
    Friend WithEvents Button2 As New Button With {.Dock = DockStyle.Bottom}

    Public Sub New()
        Controls.AddRange(New Control() {TextBox1, Button2})
        ' Simplified Chinese, English, traditional Chinese, in the order of the language numbers.
        Button2.Text = {"写入语言", "Write Language", "寫入語言"}(Language)
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ZK.MenuString = ""
        For Each s In TextBox1.Lines
            WriteZiKu(s)
        Next
        ZK.WritingLang = True
        Button2.Enabled = False
        ComCmd.WriteLangString = True
    End Sub
End Class
