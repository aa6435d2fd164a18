' Shows speed-adjustment settings held in Define_APC715N.BigConfig_2400.ConfigList and lets the
' user edit them. Load fills the combo boxes, applies the language, copies the stored values into
' the controls, sets Define_APC715N.ReadGOVModconfig to True and starts Timer1. Whenever the form
' is enabled again, DALDARA.Common.ReadWriteFlag decides whether it calls ReadValue or WriteValue.
' Closing the form calls WriteValue and then sets ReadGOVModconfig back to False.
Imports System.Windows.Forms
Imports DALDARA
Imports APC.Para
Imports APC.ParaList
Imports APC.ParaAlarm
Imports APC.Common

Partial Public Class Frm_SpeedAdjust
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the change to enabled acts; disabling the form does nothing. A True ReadWriteFlag
    ''' reloads the controls from ConfigList, and a False one calls WriteValue.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If DALDARA.Common.ReadWriteFlag Then
                ReadValue()
                Return
            Else
                WriteValue()
            End If
        End If
    End Sub
    Private Sub Frm_SpeedAdjust_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
        Define_APC715N.ReadGOVModconfig = False
    End Sub
    Private Sub Frm_SpeedAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo boxes must be filled before ReadValue, because setting SelectedIndex beyond
        ' the item count throws.
        Common_APC715N.AddComboItem(Me.ComboBox1, ParaSet_APC715N.AdjustSpeedInterface_C, ParaSet_APC715N.AdjustSpeedInterface_TW, ParaSet_APC715N.AdjustSpeedInterface_E, Nothing, Nothing)
        Common_APC715N.AddComboItem(Me.ComboBox2, ParaSet_APC715N.AdjustSpeedTarget_C, ParaSet_APC715N.AdjustSpeedTarget_TW, ParaSet_APC715N.AdjustSpeedTarget_E, Nothing, Nothing)
        Common_APC715N.AddComboItem(Me.ComboBox3, ParaSet_APC715N.AdjustSpeedMode_C, ParaSet_APC715N.AdjustSpeedMode_TW, ParaSet_APC715N.AdjustSpeedMode_E, Nothing, Nothing)

        Common_APC715N.AddComboItem(Me.ComboBox4, ParaSet_APC715N.AdjustSensorSelect_C, ParaSet_APC715N.AdjustSensorSelect_TW, ParaSet_APC715N.AdjustSensorSelect_E, Nothing, Nothing)
        Common_APC715N.AddComboItem(Me.ComboBox5, ParaSet_APC715N.PressEnable_C, ParaSet_APC715N.PressEnable_TW, ParaSet_APC715N.PressEnable_E, Nothing, Nothing)

        Linguister()
        ReadValue()
        ' The flag is raised only after the first ReadValue has filled the controls.
        Define_APC715N.ReadGOVModconfig = True
        Me.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies each ConfigList entry into its control. The indices are not in control order, for
    ''' example ComboBox3 takes entry 25 and EditConfig_9 takes entry 2, so check both sides when
    ''' changing a mapping.
    ''' </summary>
    Private Sub ReadValue()
        Try
            With Define_APC715N.BigConfig_2400
                Me.ComboBox1.SelectedIndex = .ConfigList(0).IndataValue
                Me.ComboBox2.SelectedIndex = .ConfigList(1).IndataValue
                Me.ComboBox3.SelectedIndex = .ConfigList(25).IndataValue
                Me.EditConfig_3.CValue = .ConfigList(18).IndataValue
                Me.EditConfig_4.CValue = .ConfigList(16).IndataValue
                Me.EditConfig_5.CValue = .ConfigList(17).IndataValue
                Me.EditConfig_6.CValue = .ConfigList(15).IndataValue

                Me.EditConfig_1.CValue = .ConfigList(10).IndataValue
                Me.EditConfig_2.CValue = .ConfigList(11).IndataValue

                Me.EditConfig_7.CValue = .ConfigList(13).IndataValue
                Me.EditConfig_8.CValue = .ConfigList(14).IndataValue

                Me.EditConfig_9.CValue = .ConfigList(2).IndataValue
                Me.EditConfig_10.CValue = .ConfigList(3).IndataValue

                ' Only the value 1 checks the box; 0, 2 or any other value leaves it unchecked.
                ' The same rule applies to CheckBox2, CheckBox3 and CheckBox4.
                Me.CheckBox1.Checked = CBool(IIf(.ConfigList(12).IndataValue = 1, True, False))

                Me.EditConfig_11.CValue = .ConfigList(19).IndataValue
                Me.EditConfig_12.CValue = .ConfigList(20).IndataValue
                Me.EditConfig_13.CValue = .ConfigList(21).IndataValue
                Me.EditConfig_14.CValue = .ConfigList(22).IndataValue
                Me.EditConfig_15.CValue = .ConfigList(23).IndataValue
                Me.EditConfig_16.CValue = .ConfigList(24).IndataValue

                Me.CheckBox2.Checked = CBool(IIf(.ConfigList(4).IndataValue = 1, True, False))
                Me.ComboBox5.SelectedIndex = .ConfigList(8).IndataValue
                Me.EditConfig_17.CValue = .ConfigList(26).IndataValue
                Me.EditConfig_18.CValue = .ConfigList(27).IndataValue
                ' Entry 28 is raised to at least 1 in the stored config itself, not only on
                ' screen, so a stored 0 becomes 1 before EditConfig_19 shows it.
                If .ConfigList(28).IndataValue < 1 Then .ConfigList(28).IndataValue = 1
                Me.EditConfig_19.CValue = .ConfigList(28).IndataValue

                Me.CheckBox3.Checked = CBool(IIf(.ConfigList(29).IndataValue = 1, True, False))
                Me.EditConfig_22.CValue = .ConfigList(30).IndataValue
                Me.EditConfig_21.CValue = .ConfigList(31).IndataValue
                Me.ComboBox4.SelectedIndex = .ConfigList(32).IndataValue

                ' Panel3 follows CheckBox3, so its controls can be used only when entry 29 is 1.
                Me.Panel3.Enabled = Me.CheckBox3.Checked

                Me.CheckBox4.Checked = CBool(IIf(.ConfigList(33).IndataValue = 1, True, False))
                Me.EditConfig_23.CValue = .ConfigList(34).IndataValue
                Me.EditConfig_20.CValue = .ConfigList(35).IndataValue
                Me.EditConfig_24.CValue = .ConfigList(36).IndataValue
                Me.EditConfig_25.CValue = .ConfigList(37).IndataValue
                Me.EditConfig_26.CValue = .ConfigList(38).IndataValue
                Me.EditConfig_27.CValue = .ConfigList(39).IndataValue

                Me.EditConfig_28.CValue = .ConfigList(5).IndataValue
                Me.EditConfig_29.CValue = .ConfigList(6).IndataValue
                Me.EditConfig_30.CValue = .ConfigList(7).IndataValue

            End With
        Catch ex As Exception
            ' Any error stops the remaining assignments, but controls already set keep their new
            ' values; the message names the form and this method.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
