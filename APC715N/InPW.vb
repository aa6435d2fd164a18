''' <summary>
''' Asks for the password of the connected controller when it differs from the one this program
''' holds; OK only when the entry matches ModPassword.
''' </summary>
Public Class InPW
    Inherits System.Windows.Forms.Form
    Private ReadOnly TxtPW As New TextBox With {.UseSystemPasswordChar = True, .Location = New Point(12, 12), .Width = 160}
    Private ReadOnly BtnOK As New Button With {.Text = "OK", .Location = New Point(12, 44)}
    Private ReadOnly BtnCancel As New Button With {.Text = "Cancel", .Location = New Point(97, 44), .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = APC715NFunction.Info_615(ParaSet_APC715N.info_Text.提示)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(186, 80)
        Controls.AddRange(New Control() {TxtPW, BtnOK, BtnCancel})
        AcceptButton = BtnOK
        CancelButton = BtnCancel
        AddHandler BtnOK.Click, AddressOf BtnOK_Click
    End Sub

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs)
        If TxtPW.Text = CStr(ModPassword) Then
            DialogResult = DialogResult.OK
        Else
            MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.密码错误或无权操作), MsgBoxStyle.Exclamation)
        End If
    End Sub
End Class
