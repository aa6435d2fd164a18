' Sets up a calibration window. On load it fills the combo box, zeroes the readout labels and
' disables the action buttons. It then chooses one of three radio options per channel from the
' mode stored in BigConfig_1400.ConfigList, and runs each option's click handler so the form
' reacts as if the user had picked it. The shared ReadJZData flag is raised while the form is open
' and lowered on closing, and Timer1 is started only after every control has its starting state.
' The ConfigNSensorInitValue routines turn the same stored mode into a default numeric value and a
' sensor type code for one channel each, writing into RSensorType, whose array Load must size
' first.
Imports DALDARA.Common.ComCmd
Imports APC715N.Common_APC715N
Imports APC715N.Define_APC715N

Partial Public Class Frm_Calibrate_APC715
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses elsewhere in this partial class bind directly to these
    ''' controls' events.
    ''' </summary>
    Friend WithEvents Btn_42 As System.Windows.Forms.Button
    Friend WithEvents Btn_41 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button

    ''' <summary>
    ''' InitializeComponent creates the controls, so it must finish before Load or any other member
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Holds the per-channel sensor type codes. Sensor gets ten slots (indexes 0 to 9) in Load, and
    ''' channel N's init routine writes slot N-1.
    ''' </summary>
    Dim RSensorType As ReadSensorType
    ''' <summary>
    ''' Load sizes this to ten slots alongside RSensorType.
    ''' </summary>
    Dim RCurrentSensorType As ReadCurrentSensorType

    ''' <summary>
    ''' Lowers the ReadJZData flag that Load raised, so the flag is true only between opening and
    ''' closing this form.
    ''' </summary>
    Private Sub Frm_Calibrate_APC715_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ReadJZData = False
    End Sub

    Private Sub Frm_Calibrate_APC715_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()

        ' ReDim with upper bound 9 gives ten elements, one per channel 1 to 10. This must happen
        ' before any ConfigNSensorInitValue routine runs, because they index straight into the
        ' array.
        ReDim RSensorType.Sensor(9)
        ReDim RCurrentSensorType.Sensor(9)

        ' Raised before any control is filled or cleared; FormClosing lowers it again.
        ReadJZData = True
        ' The items must be added before SelectedIndex is set, because selecting index 0 on an
        ' empty combo box throws ArgumentOutOfRangeException.
        AddComboItem(Cbo_31, ParaSet_APC715N.DeadlineAction_C, ParaSet_APC715N.DeadlineAction_TW, ParaSet_APC715N.DeadlineAction_E, Nothing, Nothing)
        Cbo_31.SelectedIndex = 0
        ' Clears the readouts and disables the buttons before the radio handlers below run. Any
        ' state those handlers set then lands on top of the cleared state instead of being wiped
        ' by it.
        InitValue()

        ' Channel 1 mode: values 2 and 3 each pick their own radio button, and any other value
        ' falls back to RadioButton1. Setting Checked does not raise Click, so the handler is
        ' called directly with Nothing for sender and e, and these handlers must not depend on
        ' either argument.
        If BigConfig_1400.ConfigList(1).ModValue = 2 Then
            RadioButton2.Checked = True
            RadioButton2_Click(Nothing, Nothing)
        ElseIf BigConfig_1400.ConfigList(1).ModValue = 3 Then
            RadioButton3.Checked = True
            RadioButton3_Click(Nothing, Nothing)
        Else
            RadioButton1.Checked = True
            RadioButton1_Click(Nothing, Nothing)
        End If

        ' The same three-way choice repeats for each channel, reading ConfigList at a stride of
        ' 50: channel 2 at 51 and channel 3 at 101, up to channel 8 at 351. From here on the
        ' button order differs. For example, at 51 mode 3 checks RadioButton4, mode 2 checks
        ' RadioButton5, and anything else checks RadioButton6.
        If BigConfig_1400.ConfigList(51).ModValue = 2 Then
            RadioButton5.Checked = True
            RadioButton5_Click(Nothing, Nothing)
        ElseIf BigConfig_1400.ConfigList(51).ModValue = 3 Then
            RadioButton4.Checked = True
            RadioButton4_Click(Nothing, Nothing)
        Else
            RadioButton6.Checked = True
            RadioButton6_Click(Nothing, Nothing)
        End If

        If BigConfig_1400.ConfigList(101).ModValue = 2 Then
            RadioButton8.Checked = True
            RadioButton8_Click(Nothing, Nothing)
        ElseIf BigConfig_1400.ConfigList(101).ModValue = 3 Then
            RadioButton7.Checked = True
            RadioButton7_Click(Nothing, Nothing)
        Else
            RadioButton9.Checked = True
            RadioButton9_Click(Nothing, Nothing)
        End If

        If BigConfig_1400.ConfigList(151).ModValue = 2 Then
            RadioButton11.Checked = True
            RadioButton11_Click(Nothing, Nothing)
        ElseIf BigConfig_1400.ConfigList(151).ModValue = 3 Then
            RadioButton10.Checked = True
            RadioButton10_Click(Nothing, Nothing)
        Else
            RadioButton12.Checked = True
            RadioButton12_Click(Nothing, Nothing)
        End If

        If BigConfig_1400.ConfigList(201).ModValue = 2 Then
            RadioButton14.Checked = True
            RadioButton14_Click(Nothing, Nothing)
        ElseIf BigConfig_1400.ConfigList(201).ModValue = 3 Then
            RadioButton13.Checked = True
            RadioButton13_Click(Nothing, Nothing)
        Else
            RadioButton15.Checked = True
            RadioButton15_Click(Nothing, Nothing)
        End If

        If BigConfig_1400.ConfigList(251).ModValue = 2 Then
            RadioButton17.Checked = True
            RadioButton17_Click(Nothing, Nothing)
        ElseIf BigConfig_1400.ConfigList(251).ModValue = 3 Then
            RadioButton16.Checked = True
            RadioButton16_Click(Nothing, Nothing)
        Else
            RadioButton18.Checked = True
            RadioButton18_Click(Nothing, Nothing)
        End If

        If BigConfig_1400.ConfigList(301).ModValue = 2 Then
            RadioButton20.Checked = True
            RadioButton20_Click(Nothing, Nothing)
        ElseIf BigConfig_1400.ConfigList(301).ModValue = 3 Then
            RadioButton19.Checked = True
            RadioButton19_Click(Nothing, Nothing)
        Else
            RadioButton21.Checked = True
            RadioButton21_Click(Nothing, Nothing)
        End If

        If BigConfig_1400.ConfigList(351).ModValue = 2 Then
            RadioButton23.Checked = True
            RadioButton23_Click(Nothing, Nothing)
        ElseIf BigConfig_1400.ConfigList(351).ModValue = 3 Then
            RadioButton22.Checked = True
            RadioButton22_Click(Nothing, Nothing)
        Else
            RadioButton24.Checked = True
            RadioButton24_Click(Nothing, Nothing)
        End If

        ' These two options are not driven by ConfigList; they are selected unconditionally on
        ' every load.
        RadioButton26.Checked = True
        RadioButton26_Click(Nothing, Nothing)

        RadioButton29.Checked = True
        RadioButton29_Click(Nothing, Nothing)

        ' Enabled last, so the first tick sees the controls already in their initial state.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Mode 2 gives 12 and type code 1, mode 3 gives 5 and code 2, and any other value gives 300
    ''' and code 0. Assigning 300 to NumericUpDown11.Value throws unless its Maximum is at least
    ''' 300. Writes Sensor(0), so it needs the array Load has sized.
    ''' </summary>
    Private Sub Config1SensorInitValue()
        If BigConfig_1400.ConfigList(1).ModValue = 2 Then
            NumericUpDown11.Value = 12
            RSensorType.Sensor(0) = 1
        ElseIf BigConfig_1400.ConfigList(1).ModValue = 3 Then
            NumericUpDown11.Value = 5
            RSensorType.Sensor(0) = 2
        Else
            NumericUpDown11.Value = 300
            RSensorType.Sensor(0) = 0
        End If
    End Sub

    ''' <summary>
    ''' Channel N reads ConfigList(1 + 50*(N-1)) and writes Sensor(N-1); for channel 2 that is 1 +
    ''' 50 = 51 and slot 1.
    ''' </summary>
    Private Sub Config2SensorInitValue()
        If BigConfig_1400.ConfigList(51).ModValue = 2 Then
            NumericUpDown12.Value = 12
            RSensorType.Sensor(1) = 1
        ElseIf BigConfig_1400.ConfigList(51).ModValue = 3 Then
            NumericUpDown12.Value = 5
            RSensorType.Sensor(1) = 2
        Else
            NumericUpDown12.Value = 300
            RSensorType.Sensor(1) = 0
        End If
    End Sub

    ''' <summary>
    ''' Channel 3: 1 + 50*2 = 101, with the result in NumericUpDown13 and Sensor(2).
    ''' </summary>
    Private Sub Config3SensorInitValue()
        If BigConfig_1400.ConfigList(101).ModValue = 2 Then
            NumericUpDown13.Value = 12
            RSensorType.Sensor(2) = 1
        ElseIf BigConfig_1400.ConfigList(101).ModValue = 3 Then
            NumericUpDown13.Value = 5
            RSensorType.Sensor(2) = 2
        Else
            NumericUpDown13.Value = 300
            RSensorType.Sensor(2) = 0
        End If
    End Sub

    ''' <summary>
    ''' Channel 4: 1 + 50*3 = 151, with the result in NumericUpDown14 and Sensor(3).
    ''' </summary>
    Private Sub Config4SensorInitValue()
        If BigConfig_1400.ConfigList(151).ModValue = 2 Then
            NumericUpDown14.Value = 12
            RSensorType.Sensor(3) = 1
        ElseIf BigConfig_1400.ConfigList(151).ModValue = 3 Then
            NumericUpDown14.Value = 5
            RSensorType.Sensor(3) = 2
        Else
            NumericUpDown14.Value = 300
            RSensorType.Sensor(3) = 0
        End If
    End Sub

    ''' <summary>
    ''' Channel 5 reads index 201 and writes Sensor(4), following the same 12/5/300 mapping.
    ''' </summary>
    Private Sub Config5SensorInitValue()
        If BigConfig_1400.ConfigList(201).ModValue = 2 Then
            NumericUpDown15.Value = 12
            RSensorType.Sensor(4) = 1
        ElseIf BigConfig_1400.ConfigList(201).ModValue = 3 Then
            NumericUpDown15.Value = 5
            RSensorType.Sensor(4) = 2
        Else
            NumericUpDown15.Value = 300
            RSensorType.Sensor(4) = 0
        End If
    End Sub

    Private Sub Config6SensorInitValue()
        If BigConfig_1400.ConfigList(251).ModValue = 2 Then
            NumericUpDown16.Value = 12
            RSensorType.Sensor(5) = 1
        ElseIf BigConfig_1400.ConfigList(251).ModValue = 3 Then
            NumericUpDown16.Value = 5
            RSensorType.Sensor(5) = 2
        Else
            NumericUpDown16.Value = 300
            RSensorType.Sensor(5) = 0
        End If
    End Sub

    ''' <summary>
    ''' Channel 7 reads index 301 and writes Sensor(6).
    ''' </summary>
    Private Sub Config7SensorInitValue()
        If BigConfig_1400.ConfigList(301).ModValue = 2 Then
            NumericUpDown17.Value = 12
            RSensorType.Sensor(6) = 1
        ElseIf BigConfig_1400.ConfigList(301).ModValue = 3 Then
            NumericUpDown17.Value = 5
            RSensorType.Sensor(6) = 2
        Else
            NumericUpDown17.Value = 300
            RSensorType.Sensor(6) = 0
        End If
    End Sub

    ''' <summary>
    ''' Channel 8 reads index 351 and writes Sensor(7), the last channel that Load also mirrors in a
    ''' radio button.
    ''' </summary>
    Private Sub Config8SensorInitValue()
        If BigConfig_1400.ConfigList(351).ModValue = 2 Then
            NumericUpDown18.Value = 12
            RSensorType.Sensor(7) = 1
        ElseIf BigConfig_1400.ConfigList(351).ModValue = 3 Then
            NumericUpDown18.Value = 5
            RSensorType.Sensor(7) = 2
        Else
            NumericUpDown18.Value = 300
            RSensorType.Sensor(7) = 0
        End If
    End Sub


    ''' <summary>
    ''' Continues the stride past Load's radio setup: channel 9 reads 1 + 50*8 = 401 and writes
    ''' NumericUpDown19 and Sensor(8).
    ''' </summary>
    Private Sub Config9SensorInitValue()
        If BigConfig_1400.ConfigList(401).ModValue = 2 Then
            NumericUpDown19.Value = 12
            RSensorType.Sensor(8) = 1
        ElseIf BigConfig_1400.ConfigList(401).ModValue = 3 Then
            NumericUpDown19.Value = 5
            RSensorType.Sensor(8) = 2
        Else
            NumericUpDown19.Value = 300
            RSensorType.Sensor(8) = 0
        End If
    End Sub


    ''' <summary>
    ''' Channel 10 reads 451 and fills the final array slot, Sensor(9), which is the highest index
    ''' the ReDim in Load allows.
    ''' </summary>
    Private Sub Config10SensorInitValue()
        If BigConfig_1400.ConfigList(451).ModValue = 2 Then
            NumericUpDown110.Value = 12
            RSensorType.Sensor(9) = 1
        ElseIf BigConfig_1400.ConfigList(451).ModValue = 3 Then
            NumericUpDown110.Value = 5
            RSensorType.Sensor(9) = 2
        Else
            NumericUpDown110.Value = 300
            RSensorType.Sensor(9) = 0
        End If
    End Sub

    ''' <summary>
    ''' Puts the form into a no-data state, where every readout shows 0 and every action button is
    ''' disabled.
    ''' </summary>
    Private Sub InitValue()
        Dim ctl As Label
        ' The loop variable is typed Label, so each control in Panel2 is cast to Label; Panel2
        ' must hold only labels or the loop throws InvalidCastException. Assigning 0 to Text
        ' relies on implicit conversion to the string "0".
        For Each ctl In Panel2.Controls
            ctl.Text = 0
        Next

        LblV_21.Text = 0
        LblV_22.Text = 0
        LblV_23.Text = 0
        ' All per-channel Btn_1x buttons and the Init and All buttons of both groups start
        ' disabled.
        Btn_11.Enabled = False
        Btn_12.Enabled = False
        Btn_13.Enabled = False
        Btn_14.Enabled = False
        Btn_15.Enabled = False
        Btn_16.Enabled = False
        Btn_17.Enabled = False
        Btn_18.Enabled = False
        Btn_19.Enabled = False
        Btn_110.Enabled = False
        Btn_Init_1.Enabled = False
        Btn_All_1.Enabled = False
        Btn_21.Enabled = False
        Btn_22.Enabled = False
        Btn_23.Enabled = False
        Btn_Init_2.Enabled = False
        Btn_All_2.Enabled = False
        Btn_31.Enabled = False
        Btn_32.Enabled = False
        Btn_41.Enabled = False
        Btn_42.Enabled = False
        ' Button1 to Button10 are disabled as well, so no button declared in the field list at the
        ' top stays enabled after this routine.
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        Button9.Enabled = False
        Button10.Enabled = False
    End Sub

End Class
