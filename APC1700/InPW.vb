''' <summary>
''' Asks for the module password before a protected write; closes with OK only when the entered
''' password is the one read from the module (ModPassword).
''' </summary>
Public Class InPW
    Private Sub InPW_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Label1.Text = GetLanString(0, {"密码"}, {"密碼"}, {"Password"})
    End Sub

    Private Sub Btn_OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_OK.Click
        If IsNumeric(TextBox1.Text) AndAlso Val(TextBox1.Text) = ModPassword Then
            DialogResult = DialogResult.OK
        Else
            MsgBox(Info(info_Text.密码错误或无权操作), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            TextBox1.Clear()
        End If
    End Sub
End Class
