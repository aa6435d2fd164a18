' Edits nine battery settings held in entries 21 to 29 of BigConfig_1100.ConfigList, using two
' check boxes and seven EditConfig_ controls. On load the form sets its labels and copies the
' entries into the controls. Each time the form is re-enabled, ReadWriteFlag decides the direction
' of the copy, and closing always writes the controls back. Check boxes are stored as 1 or 0 and
' switch their panels on or off. Percentage fields also show a voltage worked out from the rated
' value in EditConfig_1.
Imports APC.DSP_APC
Imports APC.Common
Imports APC.Common.Common_Fun
Imports APC1700.Define_APC1700
Public Class Frm_Bat

   ''' <summary>
   ''' Runs only when the form becomes enabled, not when it is disabled. A True flag reloads the
   ''' controls from ConfigList, and False saves the controls into ConfigList.
   ''' </summary>
   Private Sub Frm_StateDelay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
      If Me.Enabled Then
         If ReadWriteFlag = True Then
            ReadValue()
         Else
            WriteValue()
         End If
      End If
   End Sub

   Private Sub Frm_StateDelay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
      WriteValue()
   End Sub

   Private Sub Frm_StateDelay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
      Linguister()
      ReadValue()
   End Sub

   ''' <summary>
   ''' Entries are matched to controls by fixed index, and WriteValue must keep the same mapping.
   ''' EditConfig_1 is loaded before the fields whose views are computed from it. Any exception is
   ''' shown in a critical message box naming this form, and the remaining assignments are skipped.
   ''' </summary>
   Private Sub ReadValue()
      Try
         EditConfig_1.CValue = BigConfig_1100.ConfigList(21).IndataValue
         ' Only a stored value of exactly 1 checks the box, and any other number leaves it
         ' unchecked.
         CheckBox2.Checked = IIf(BigConfig_1100.ConfigList(22).IndataValue = 1, True, False)
         EditConfig_2.CValue = BigConfig_1100.ConfigList(23).IndataValue
         EditConfig_3.CValue = BigConfig_1100.ConfigList(24).IndataValue
         EditConfig_4.CValue = BigConfig_1100.ConfigList(25).IndataValue
         CheckBox1.Checked = IIf(BigConfig_1100.ConfigList(26).IndataValue = 1, True, False)
         EditConfig_8.CValue = BigConfig_1100.ConfigList(27).IndataValue
         EditConfig_9.CValue = BigConfig_1100.ConfigList(28).IndataValue
         EditConfig_10.CValue = BigConfig_1100.ConfigList(29).IndataValue
      Catch ex As Exception
         MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
      End Try
   End Sub

   ''' <summary>
   ''' Writes back the same nine entries as ReadValue. It has no Try block, so a failure here
   ''' reaches the EnabledChanged or FormClosed handler that called it.
   ''' </summary>
   Private Sub WriteValue()
      BigConfig_1100.ConfigList(21).IndataValue = EditConfig_1.CValue
      BigConfig_1100.ConfigList(22).IndataValue = IIf(CheckBox2.Checked = True, 1, 0)
      BigConfig_1100.ConfigList(23).IndataValue = EditConfig_2.CValue
      BigConfig_1100.ConfigList(24).IndataValue = EditConfig_3.CValue
      BigConfig_1100.ConfigList(25).IndataValue = EditConfig_4.CValue
      BigConfig_1100.ConfigList(26).IndataValue = IIf(CheckBox1.Checked = True, 1, 0)
      BigConfig_1100.ConfigList(27).IndataValue = EditConfig_8.CValue
      BigConfig_1100.ConfigList(28).IndataValue = EditConfig_9.CValue
      BigConfig_1100.ConfigList(29).IndataValue = EditConfig_10.CValue
   End Sub

   ''' <summary>
   ''' Shared by the four percentage fields, which excludes the delay fields 4 and 10. For example,
   ''' a CValue of 110 with a rated value of 120 gives 110*120/1000 = 13.2 and shows "110%(13.2V)".
   ''' </summary>
   Private Sub EditConfig_2_myTrackBar1_ValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_2.CValueChange, EditConfig_3.CValueChange, EditConfig_9.CValueChange, EditConfig_8.CValueChange
      Dim myConfig As UserControl.EditConfig_ = CType(sender, UserControl.EditConfig_)
      myConfig.CView = myConfig.CValue & "%(" & Format((myConfig.CValue * EditConfig_1.CValue) / 1000, "0.0") & "V)"
   End Sub

   ''' <summary>
   ''' A change to the rated value does not raise the four fields' own events, so their views are
   ''' rebuilt here with the same formula.
   ''' </summary>
   Private Sub EditConfig_1_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange
      EditConfig_2.CView = EditConfig_2.CValue & "%(" & Format((EditConfig_2.CValue * EditConfig_1.CValue) / 1000, "0.0") & "V)"
      EditConfig_3.CView = EditConfig_3.CValue & "%(" & Format((EditConfig_3.CValue * EditConfig_1.CValue) / 1000, "0.0") & "V)"
      EditConfig_8.CView = EditConfig_8.CValue & "%(" & Format((EditConfig_8.CValue * EditConfig_1.CValue) / 1000, "0.0") & "V)"
      EditConfig_9.CView = EditConfig_9.CValue & "%(" & Format((EditConfig_9.CValue * EditConfig_1.CValue) / 1000, "0.0") & "V)"
   End Sub

   ''' <summary>
   ''' Unlike CheckBox1 and CheckBox2, this box is not read from or written to ConfigList by
   ''' ReadValue or WriteValue.
   ''' </summary>
   Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
      Panel10.Enabled = CheckBox5.Checked
   End Sub

   Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
      Panel4.Enabled = CheckBox2.Checked
   End Sub

   Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
      Panel3.Enabled = CheckBox1.Checked
   End Sub

   ''' <summary>
   ''' Any language other than the two Chinese variants gets the English labels. EditConfig_5 to
   ''' EditConfig_7 are labelled here but are not linked to ConfigList in this form.
   ''' </summary>
   Private Sub Linguister()
      If Language = _Language.SimplifiedChinese Then
         CheckBox5.Text = "充电失败设置"
         EditConfig_5.CName = "设置值"
         EditConfig_6.CName = "返回值"
         EditConfig_7.CName = "延时值"
         GroupBox5.Text = "电池电压"
         EditConfig_1.CName = "电池额定电压"
         CheckBox2.Text = "过压警告"
         EditConfig_2.CName = "设置值"
         EditConfig_3.CName = "返回值"
         EditConfig_4.CName = "延时值"
         CheckBox1.Text = "欠压警告"
         EditConfig_8.CName = "设置值"
         EditConfig_9.CName = "返回值"
         EditConfig_10.CName = "延时值"
      ElseIf Language = _Language.TraditionalChinese Then
         CheckBox5.Text = "充電失敗設置"
         EditConfig_5.CName = "設置值"
         EditConfig_6.CName = "返回值"
         EditConfig_7.CName = "延時值"
         GroupBox5.Text = "電池電壓"
         EditConfig_1.CName = "電池額定電壓"
         CheckBox2.Text = "過壓警告"
         EditConfig_2.CName = "設置值"
         EditConfig_3.CName = "返回值"
         EditConfig_4.CName = "延時值"
         CheckBox1.Text = "欠壓警告"
         EditConfig_8.CName = "設置值"
         EditConfig_9.CName = "返回值"
         EditConfig_10.CName = "延時值"
      Else
         CheckBox5.Text = "Charging Failed Set"
         EditConfig_5.CName = "Set Value"
         EditConfig_6.CName = "Return"
         EditConfig_7.CName = "Delay"
         GroupBox5.Text = "Battery Voltage"
         EditConfig_1.CName = "Batt.Rated Voltage"
         CheckBox2.Text = "Overvolt Warn"
         EditConfig_2.CName = "Set Value"
         EditConfig_3.CName = "Return"
         EditConfig_4.CName = "Delay"
         CheckBox1.Text = "Undervolt Warn"
         EditConfig_8.CName = "Set Value"
         EditConfig_9.CName = "Return"
         EditConfig_10.CName = "Delay"
      End If
   End Sub
End Class
