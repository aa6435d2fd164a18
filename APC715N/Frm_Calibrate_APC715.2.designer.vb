Partial Class Frm_Calibrate_APC715
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Init_1 As System.Windows.Forms.Button
    Friend WithEvents Btn_All_1 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_15 As System.Windows.Forms.Button
    Friend WithEvents Btn_14 As System.Windows.Forms.Button
    Friend WithEvents Btn_13 As System.Windows.Forms.Button
    Friend WithEvents LblV_15 As System.Windows.Forms.Label
    Friend WithEvents LblV_14 As System.Windows.Forms.Label
    Friend WithEvents LblV_13 As System.Windows.Forms.Label
    Friend WithEvents LblC_15 As System.Windows.Forms.Label
    Friend WithEvents LblC_14 As System.Windows.Forms.Label
    Friend WithEvents LblC_13 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_12 As System.Windows.Forms.Button
    Friend WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents LblC_12 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_11 As System.Windows.Forms.Button
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_Init_2 As System.Windows.Forms.Button
    Friend WithEvents Btn_All_2 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_23 As System.Windows.Forms.Button
    Friend WithEvents LblV_23 As System.Windows.Forms.Label
    Friend WithEvents LblC_23 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_21 As System.Windows.Forms.Button
    Friend WithEvents LblV_21 As System.Windows.Forms.Label
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown110 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_110 As System.Windows.Forms.Button
    Friend WithEvents Btn_19 As System.Windows.Forms.Button
    Friend WithEvents Btn_18 As System.Windows.Forms.Button
    Friend WithEvents Btn_17 As System.Windows.Forms.Button
    Friend WithEvents Btn_16 As System.Windows.Forms.Button
    Friend WithEvents LblV_110 As System.Windows.Forms.Label
    Friend WithEvents LblV_19 As System.Windows.Forms.Label
    Friend WithEvents LblV_18 As System.Windows.Forms.Label
    Friend WithEvents LblV_17 As System.Windows.Forms.Label
    Friend WithEvents LblV_16 As System.Windows.Forms.Label
    Friend WithEvents LblC_110 As System.Windows.Forms.Label
    Friend WithEvents LblC_19 As System.Windows.Forms.Label
    Friend WithEvents LblC_18 As System.Windows.Forms.Label
    Friend WithEvents LblC_17 As System.Windows.Forms.Label
    Friend WithEvents LblC_16 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Btn_22 As System.Windows.Forms.Button
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_32 As System.Windows.Forms.Button
    Friend WithEvents LblV_32 As System.Windows.Forms.Label
    Friend WithEvents Btn_31 As System.Windows.Forms.Button
    Friend WithEvents LblC_32 As System.Windows.Forms.Label
    Friend WithEvents LblC_31 As System.Windows.Forms.Label
    Friend WithEvents Cbo_31 As System.Windows.Forms.ComboBox
    Private components As System.ComponentModel.IContainer

    ''' <summary>Disposes the components too, so that the page's timer stops with the page.</summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents Dtp_31 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents LblV_31 As System.Windows.Forms.Label
    Friend WithEvents LblV_41 As System.Windows.Forms.Label
    Friend WithEvents LblV_42 As System.Windows.Forms.Label
    Friend WithEvents LblV_43 As System.Windows.Forms.Label
    Friend WithEvents LblV_44 As System.Windows.Forms.Label
    Friend WithEvents LblV_45 As System.Windows.Forms.Label
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
End Class
