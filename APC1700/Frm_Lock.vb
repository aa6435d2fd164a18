' Edits two password-protected groups of settings held in BigConfig_1200.ConfigList: a modem group
' at indices 16 to 18 (enable flag, lock delay and password) and a lock group at indices 19 and
' 20. ReadValue copies the list into the controls on load, and again when the form is re-enabled
' with Common.ReadWriteFlag set. WriteValue copies the controls back when the form is re-enabled
' without that flag, and when it closes. Only the modem group can also be sent to the device,
' through Btn1, which fills JZDataBuf and sets ComCmd.WriteJZData. Timer1 disables that button
' while communication errors are flagged.
Imports DALDARA

Public Class Frm_Lock

    '密码输入的限制
    Const charSet As String = "0123456789"
    ''' <summary>
    ''' Tracks whether TextBox4 shows its password in clear text. It starts False, so the first eye
    ''' click reveals the password.
    ''' </summary>
    Dim isOpen4 As Boolean
    Dim isOpen5 As Boolean


    ''' <summary>
    ''' Runs only on re-enabling. Common.ReadWriteFlag picks the direction: True reloads the
    ''' controls from the config list, False pushes the controls into it.
    ''' </summary>
    Private Sub Frm_StateDelay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If Common.ReadWriteFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_StateDelay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        WriteValue()
    End Sub

    ''' <summary>
    ''' Language and values are loaded before the first timer check, so Btn1's state matches the
    ''' error flags as soon as the form opens.
    ''' </summary>
    Private Sub Frm_StateDelay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox4.ImeMode = Windows.Forms.ImeMode.Disable
        Call Linguister()
        Call ReadValue()
        Call Timer1_Tick(Nothing, Nothing) '界面加载 立即发起一次检查
    End Sub

    Private Sub ReadValue()
        Try
            CheckBox2.Checked = IIf(BigConfig_1200.ConfigList(16).IndataValue = 1, True, False) '加密使能 
            ' The password is zero-padded to four digits, so 42 shows as "0042". Val in WriteValue
            ' reads it back as 42.
            TextBox4.Text = Format(BigConfig_1200.ConfigList(18).IndataValue, "0000") '加密密码 
            EditConfig_6.CValue = BigConfig_1200.ConfigList(17).IndataValue '延时 2024
            CheckBox4.Checked = IIf(BigConfig_1200.ConfigList(20).IndataValue = 1, True, False) '加密使能 
            TextBox5.Text = Format(BigConfig_1200.ConfigList(19).IndataValue, "0000") '加密密码 

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", vbCritical)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike ReadValue, this has no error handler. Val of an empty box gives 0, so an empty
    ''' password is stored as 0.
    ''' </summary>
    Private Sub WriteValue()
        BigConfig_1200.ConfigList(16).IndataValue = IIf(CheckBox2.Checked = True, 1, 0) '加密使能 
        BigConfig_1200.ConfigList(18).IndataValue = CUShort(Val(TextBox4.Text)) '加密密码 
        BigConfig_1200.ConfigList(17).IndataValue = CUShort(EditConfig_6.CValue) '延时 2024
        BigConfig_1200.ConfigList(20).IndataValue = IIf(CheckBox4.Checked = True, 1, 0) '加密使能 
        BigConfig_1200.ConfigList(19).IndataValue = CUShort(Val(TextBox5.Text)) '加密密码 
    End Sub
    '-------------------无关报文------------------------------

#Region "云猫"
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        If isOpen4 Then
            isOpen4 = False
            PictureBox4.Image = My.Resources.闭眼
            TextBox4.PasswordChar = Chr(42)
        Else
            isOpen4 = True
            PictureBox4.Image = My.Resources.睁眼
            TextBox4.PasswordChar = Chr(0)
        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' And binds tighter than Or, so any key that is neither a digit nor backspace is dropped.
        If charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack Or e.KeyChar = Chr(37) Or e.KeyChar = Chr(39) Then

            '如果输入的不是退格键或数字 则不响应该键
            e.Handled = True

        End If
    End Sub

    Private Sub TextBox4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyUp
        ' Clamping keeps the text within the range that CUShort accepts in WriteValue and
        ' Btn1_Click; typing 70000 leaves 65534.
        If Val(TextBox4.Text) > 65534 Then
            TextBox4.Text = 65534
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' ReadValue also raises this handler when it changes Checked, so the panel follows the
        ' loaded setting.
        Panel7.Enabled = CheckBox2.Checked
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub Btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn1.Click


        ' A nonzero address means an earlier write is still pending, so a new request is ignored.
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        ' The buffer gets three words, indices 0 to 2, matching config offsets 16 (enable), 17
        ' (delay) and 18 (password).
        ReDim JZDataBuf(2)
        Dim txt1 As UInt16 = Val(TextBox4.Text)
        Dim txt2 As UInt16 = RealTimeData(64) + RealTimeData(65)
        ' The request is refused if the box is empty, if it equals the sum of real-time words 64
        ' and 65, or if it is one of the listed values.
        If TextBox4.Text = "" Or txt1 = txt2 Or txt1 = 318 Or txt1 = 636 Or txt1 = 8912 Or txt1 = 6400 Or txt1 = 6800 Then
            MsgBox(Info(info_Text.密码错误或无权操作), vbInformation, Info(info_Text.提示))
            Exit Sub
        End If
        JZDataBuf(2) = CUShort(Val(TextBox4.Text))
        JZDataBuf(1) = CUShort(EditConfig_6.CValue) '给定 
        JZDataBuf(0) = IIf(CheckBox2.Checked = True, 1, 0)
        ' The buffer and flag are filled before the address is set, because the nonzero address is
        ' what marks the write as pending.
        WriteModemFlag = True
        ComCmd.WriteJZData = Addr_Config_Module + 16  ' 模式命令 从初始地址偏移16
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        GroupBox4.Visible = True
        ' The button stays disabled while either error flag is set, and is re-enabled on the next
        ' tick after both clear.
        If ComData_Err Or Com_Err Then
            Btn1.Enabled = False
        Else
            Btn1.Enabled = True
        End If
    End Sub


#End Region


#Region "锁机"
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' The lock group has no send button; its values reach the config list only through
        ' WriteValue.
        Panel2.Enabled = CheckBox4.Checked
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox5.Click
        If isOpen5 Then
            isOpen5 = False
            PictureBox5.Image = My.Resources.闭眼
            TextBox5.PasswordChar = Chr(42)
        Else
            isOpen5 = True
            PictureBox5.Image = My.Resources.睁眼
            TextBox5.PasswordChar = Chr(0)
        End If
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack Or e.KeyChar = Chr(37) Or e.KeyChar = Chr(39) Then

            '如果输入的不是退格键或数字 则不响应该键
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' This uses the same clamp as TextBox4, for the same CUShort conversion in WriteValue.
    ''' </summary>
    Private Sub TextBox5_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyUp
        If Val(TextBox5.Text) > 65534 Then
            TextBox5.Text = 65534
        End If
    End Sub


#End Region

    Private Sub Linguister()
        ' Any language other than the two Chinese variants falls through to the English captions.
        If Language = _Language.SimplifiedChinese Then
            GroupBox4.Text = "云猫"
            CheckBox2.Text = "云猫加密使能"
            Label22.Text = "云猫加密密码"
            EditConfig_6.CName = "云猫锁机延时"
            Btn1.Text = "设置"

            CheckBox4.Text = "锁机"
            Label20.Text = "锁机密码"
        ElseIf Language = _Language.TraditionalChinese Then
            GroupBox4.Text = "雲貓"
            CheckBox2.Text = "雲貓加密使能"
            Label22.Text = "雲貓加密密碼"
            EditConfig_6.CName = "雲貓鎖機延時"
            Btn1.Text = "設置"

            CheckBox4.Text = "鎖機"
            Label20.Text = "鎖機密碼"
        Else
            GroupBox4.Text = "Modem"
            CheckBox2.Text = "ModemEncryptionEnable"
            Label22.Text = "PasswardSet"
            EditConfig_6.CName = "LockDelay"
            Btn1.Text = "Set"

            CheckBox4.Text = "Lock"
            Label20.Text = "Lock Pwd"
        End If
    End Sub


End Class
