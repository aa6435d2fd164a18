''' <summary>
''' Calibration page. While open it has the main work loop read the calibration block
''' (ComCmd.ReadJZData: 25 words at CompanyJZAddr into JZSJData) and shows the readings to
''' calibrate. A set button turns the true value typed beside a reading into a new coefficient,
''' old coefficient × true value / reading (1000 is 1.000, and only 700 to 1300 is accepted), and
''' sends it with ComCmd.WriteJZData. Places in the block: sensor 1 to 6 coefficients at 1 to 6,
''' sensor 1 to 5 input types at 7 to 11 (1 resistive, 2 4-20mA, 3 0-5V), battery and charger
''' voltage coefficients at 17 and 18, licence expiry action at 19 and expiry date (year of the
''' century, month, day) at 20 to 22. Button1 restores the standard glyph library
''' (ZK.Restore_BZZK), dropping the user's new glyphs.
''' </summary>
Partial Class Frm_Calibrate_VoltCurrent

    Private Sub Frm_Calibrate_VoltCurrent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddComboItem(Cbo_31, ParaSet_APC1700.DeadlineAction_C, ParaSet_APC1700.DeadlineAction_TW, ParaSet_APC1700.DeadlineAction_E)
        Cbo_31.SelectedIndex = 0
        ComCmd.ReadJZData = True
        Timer1.Enabled = True
    End Sub

    Private Sub Frm_Calibrate_VoltCurrent_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ComCmd.ReadJZData = False
    End Sub

    ''' <summary>Sensor n's reading (sensor 6 has none on this controller) and the two voltages, in tenths.</summary>
    Private Function Reading(ByVal Place As Integer) As Double
        Select Case Place
            Case 1 To 5
                Return Cint16(RealTimeData(Mod_Enum_APC1700.JianKong.传感器1数值 + 2 * (Place - 1)))
            Case 17
                Return RealTimeData(1) / 10
            Case 18
                Return RealTimeData(2) / 10
        End Select
        Return 0
    End Function

    Private Function Readings() As Label()
        Return {LblV_11, LblV_12, LblV_13, LblV_14, LblV_15, LblV_16}
    End Function

    Private Function Values() As NumericUpDown()
        Return {NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, NumericUpDown15, NumericUpDown16}
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        For i As Integer = 0 To 5
            Readings(i).Text = Reading(i + 1)
        Next
        LblV_21.Text = Reading(17)
        LblV_23.Text = Reading(18)
        If JZSJData Is Nothing OrElse JZSJData.Length < 23 Then Exit Sub
        LblV_31.Text = GetLanString(JZSJData(19), ParaSet_APC1700.DeadlineAction_C, ParaSet_APC1700.DeadlineAction_TW, ParaSet_APC1700.DeadlineAction_E)
        LblV_32.Text = "20" & Format(JZSJData(20), "00") & "-" & Format(JZSJData(21), "00") & "-" & Format(JZSJData(22), "00")
    End Sub

    ''' <summary>Sends Words to the calibration block from place First on, unless an earlier write is pending.</summary>
    Private Sub WriteJZ(ByVal First As Integer, ByVal ParamArray Words() As UShort)
        If ComCmd.WriteJZData <> 0 Then Exit Sub
        JZDataBuf = Words
        ComCmd.WriteJZData = CompanyJZAddr + First
    End Sub

    ''' <summary>The new coefficient of a place, or -1 (error shown) when it falls outside 700 to 1300.</summary>
    Private Function NewCoef(ByVal Place As Integer, ByVal Value As NumericUpDown) As Integer
        ErrorProvider1.SetError(Value, "")
        Dim Coef As Double = -1
        If JZSJData IsNot Nothing AndAlso Reading(Place) <> 0 Then Coef = Value.Value * JZSJData(Place) / Reading(Place)
        If Coef < 700 Or Coef > 1300 Then
            ErrorProvider1.SetError(Value, Info(info_Text.误差太大_不能写入))
            Return -1
        End If
        Return CInt(Coef)
    End Function

    Private Sub Btn_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_11.Click, Btn_12.Click, Btn_13.Click, Btn_14.Click, Btn_15.Click, Btn_16.Click
        Dim Place As Integer = Array.IndexOf({Btn_11, Btn_12, Btn_13, Btn_14, Btn_15, Btn_16}, sender) + 1
        Dim Coef As Integer = NewCoef(Place, Values(Place - 1))
        If Coef >= 0 Then WriteJZ(Place, Coef)
    End Sub

    Private Sub Btn_All_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_1.Click
        Dim Words(5) As UShort
        For Place As Integer = 1 To 6
            Dim Coef As Integer = NewCoef(Place, Values(Place - 1))
            If Coef < 0 Then Exit Sub
            Words(Place - 1) = Coef
        Next
        WriteJZ(1, Words)
    End Sub

    Private Sub Btn_Init_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_1.Click
        WriteJZ(1, 1000, 1000, 1000, 1000, 1000, 1000)
    End Sub

    Private Sub Btn_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_21.Click
        Dim Coef As Integer = NewCoef(17, NumericUpDown21)
        If Coef >= 0 Then WriteJZ(17, Coef)
    End Sub

    Private Sub Btn_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_23.Click
        Dim Coef As Integer = NewCoef(18, NumericUpDown23)
        If Coef >= 0 Then WriteJZ(18, Coef)
    End Sub

    Private Sub Btn_All_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_2.Click
        Dim Battery As Integer = NewCoef(17, NumericUpDown21)
        Dim Charger As Integer = NewCoef(18, NumericUpDown23)
        If Battery >= 0 And Charger >= 0 Then WriteJZ(17, Battery, Charger)
    End Sub

    Private Sub Btn_Init_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_2.Click
        WriteJZ(17, 1000, 1000)
    End Sub

    ''' <summary>Input type of sensor 1 to 5: resistive 1, 4-20mA 2, 0-5V 3.</summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button_spqyl.Click, Button_s3.Click, Button_s4.Click, Button2.Click
        Dim Sensor As Integer = Array.IndexOf({Button3, Button_spqyl, Button_s3, Button_s4, Button2}, sender)
        ' Each sensor's buttons in the order resistive, 4-20mA, 0-5V.
        Dim Types()() As RadioButton = {New RadioButton() {RadioButton4, RadioButton6, RadioButton5},
                                        New RadioButton() {RadioButton01, RadioButton02, RadioButton03},
                                        New RadioButton() {RadioButton11, RadioButton12, RadioButton13},
                                        New RadioButton() {RadioButton21, RadioButton22, RadioButton23},
                                        New RadioButton() {RadioButton1, RadioButton3, RadioButton2}}
        For i As Integer = 0 To 2
            If Types(Sensor)(i).Checked Then WriteJZ(7 + Sensor, i + 1)
        Next
    End Sub

    Private Sub Btn_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_31.Click
        WriteJZ(19, Cbo_31.SelectedIndex)
    End Sub

    Private Sub Btn_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_32.Click
        WriteJZ(20, Dtp_31.Value.Year Mod 100, Dtp_31.Value.Month, Dtp_31.Value.Day)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox(Info(info_Text.是否恢复到标准字库), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Info(info_Text.提示)) = MsgBoxResult.Yes Then
            ZK.Restore_BZZK = True
        End If
    End Sub
End Class
