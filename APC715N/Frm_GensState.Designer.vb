Partial Class Frm_GensState
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_GensState))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.LblC_80 = New System.Windows.Forms.Label()
        Me.LblC_79 = New System.Windows.Forms.Label()
        Me.LblV14 = New System.Windows.Forms.Label()
        Me.LblV13 = New System.Windows.Forms.Label()
        Me.LblC_78 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LblC_77 = New System.Windows.Forms.Label()
        Me.LblV12 = New System.Windows.Forms.Label()
        Me.LblV11 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.LblC_102 = New System.Windows.Forms.Label()
        Me.LblV_102 = New System.Windows.Forms.Label()
        Me.LblC_101 = New System.Windows.Forms.Label()
        Me.LblV_101 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Panel_State = New System.Windows.Forms.Panel()
        Me.Pic_state1 = New System.Windows.Forms.PictureBox()
        Me.Pic_state2 = New System.Windows.Forms.PictureBox()
        Me.Pic_state3 = New System.Windows.Forms.PictureBox()
        Me.Pic_state4 = New System.Windows.Forms.PictureBox()
        Me.Pic_state5 = New System.Windows.Forms.PictureBox()
        Me.Pic_state6 = New System.Windows.Forms.PictureBox()
        Me.LblC_96 = New System.Windows.Forms.Label()
        Me.LblC_95 = New System.Windows.Forms.Label()
        Me.LblC_94 = New System.Windows.Forms.Label()
        Me.LblC_91 = New System.Windows.Forms.Label()
        Me.LblC_93 = New System.Windows.Forms.Label()
        Me.LblC_92 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.LblV_61 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.LblC_1102 = New System.Windows.Forms.Label()
        Me.LblC_1101 = New System.Windows.Forms.Label()
        Me.LblV_1102 = New System.Windows.Forms.Label()
        Me.LblV_1101 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LblC_72 = New System.Windows.Forms.Label()
        Me.LblC_71 = New System.Windows.Forms.Label()
        Me.LblV_72 = New System.Windows.Forms.Label()
        Me.LblV_71 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LblC_52 = New System.Windows.Forms.Label()
        Me.LblC_51 = New System.Windows.Forms.Label()
        Me.LblV_52 = New System.Windows.Forms.Label()
        Me.LblV_51 = New System.Windows.Forms.Label()
        Me.Pic_Oil = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Btn_102 = New System.Windows.Forms.Button()
        Me.Btn_82 = New System.Windows.Forms.Button()
        Me.Btn_92 = New System.Windows.Forms.Button()
        Me.Btn_72 = New System.Windows.Forms.Button()
        Me.Btn_62 = New System.Windows.Forms.Button()
        Me.Btn_52 = New System.Windows.Forms.Button()
        Me.Btn_42 = New System.Windows.Forms.Button()
        Me.Btn_32 = New System.Windows.Forms.Button()
        Me.Btn_101 = New System.Windows.Forms.Button()
        Me.Btn_81 = New System.Windows.Forms.Button()
        Me.Btn_22 = New System.Windows.Forms.Button()
        Me.Btn_91 = New System.Windows.Forms.Button()
        Me.Btn_71 = New System.Windows.Forms.Button()
        Me.Btn_12 = New System.Windows.Forms.Button()
        Me.Btn_61 = New System.Windows.Forms.Button()
        Me.Btn_51 = New System.Windows.Forms.Button()
        Me.Btn_41 = New System.Windows.Forms.Button()
        Me.Btn_31 = New System.Windows.Forms.Button()
        Me.Btn_21 = New System.Windows.Forms.Button()
        Me.Btn_11 = New System.Windows.Forms.Button()
        Me.Panel_Output = New System.Windows.Forms.Panel()
        Me.Pic_Output1 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output2 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output3 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output4 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output5 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output6 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output7 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output8 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output9 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output10 = New System.Windows.Forms.PictureBox()
        Me.LblC_810 = New System.Windows.Forms.Label()
        Me.LblC_89 = New System.Windows.Forms.Label()
        Me.LblC_88 = New System.Windows.Forms.Label()
        Me.LblC_87 = New System.Windows.Forms.Label()
        Me.LblC_86 = New System.Windows.Forms.Label()
        Me.LblC_85 = New System.Windows.Forms.Label()
        Me.LblC_84 = New System.Windows.Forms.Label()
        Me.LblC_83 = New System.Windows.Forms.Label()
        Me.LblC_81 = New System.Windows.Forms.Label()
        Me.LblC_82 = New System.Windows.Forms.Label()
        Me.Pic_Start = New System.Windows.Forms.PictureBox()
        Me.LblC_Oil = New System.Windows.Forms.Label()
        Me.LblC_Start = New System.Windows.Forms.Label()
        Me.LblC_21 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Pic_Stop = New System.Windows.Forms.PictureBox()
        Me.Panel_Input = New System.Windows.Forms.Panel()
        Me.Pic_Input1 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input2 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input3 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input4 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input5 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input6 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input7 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input8 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input9 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input10 = New System.Windows.Forms.PictureBox()
        Me.LblC_49 = New System.Windows.Forms.Label()
        Me.LblC_48 = New System.Windows.Forms.Label()
        Me.LblC_47 = New System.Windows.Forms.Label()
        Me.LblC_46 = New System.Windows.Forms.Label()
        Me.LblC_45 = New System.Windows.Forms.Label()
        Me.LblC_44 = New System.Windows.Forms.Label()
        Me.LblC_43 = New System.Windows.Forms.Label()
        Me.LblC_41 = New System.Windows.Forms.Label()
        Me.LblC_42 = New System.Windows.Forms.Label()
        Me.LblC_411 = New System.Windows.Forms.Label()
        Me.LblC_410 = New System.Windows.Forms.Label()
        Me.LblV_21 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Lbl_Alarm3 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Lbl_Alarm4 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Lbl_Alarm5 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Lbl_Alarm1 = New System.Windows.Forms.Label()
        Me.Lbl_Alarm2 = New System.Windows.Forms.Label()
        Me.LblC_210 = New System.Windows.Forms.Label()
        Me.LblV_210 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LblV_312 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblV_311 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblV_36 = New System.Windows.Forms.Label()
        Me.LblV_35 = New System.Windows.Forms.Label()
        Me.LblV_34 = New System.Windows.Forms.Label()
        Me.LblV_32 = New System.Windows.Forms.Label()
        Me.LblV_33 = New System.Windows.Forms.Label()
        Me.LblV_37 = New System.Windows.Forms.Label()
        Me.LblV_310 = New System.Windows.Forms.Label()
        Me.LblV_31 = New System.Windows.Forms.Label()
        Me.LblV_38 = New System.Windows.Forms.Label()
        Me.LblV_39 = New System.Windows.Forms.Label()
        Me.LblC_38 = New System.Windows.Forms.Label()
        Me.LblC_31 = New System.Windows.Forms.Label()
        Me.LblC_33 = New System.Windows.Forms.Label()
        Me.LblC_37 = New System.Windows.Forms.Label()
        Me.LblC_310 = New System.Windows.Forms.Label()
        Me.LblC_32 = New System.Windows.Forms.Label()
        Me.LblC_39 = New System.Windows.Forms.Label()
        Me.LblC_34 = New System.Windows.Forms.Label()
        Me.LblC_36 = New System.Windows.Forms.Label()
        Me.LblC_35 = New System.Windows.Forms.Label()
        Me.LblC_22 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.LblV_S10 = New System.Windows.Forms.Label()
        Me.LblV_S9 = New System.Windows.Forms.Label()
        Me.LblV_S8 = New System.Windows.Forms.Label()
        Me.LblV_S7 = New System.Windows.Forms.Label()
        Me.LblV_S6 = New System.Windows.Forms.Label()
        Me.LblV_S5 = New System.Windows.Forms.Label()
        Me.LblV_S4 = New System.Windows.Forms.Label()
        Me.LblV_S3 = New System.Windows.Forms.Label()
        Me.LblV_S2 = New System.Windows.Forms.Label()
        Me.LblC_S10 = New System.Windows.Forms.Label()
        Me.LblC_S9 = New System.Windows.Forms.Label()
        Me.LblC_S8 = New System.Windows.Forms.Label()
        Me.LblC_S7 = New System.Windows.Forms.Label()
        Me.LblC_S6 = New System.Windows.Forms.Label()
        Me.LblC_S5 = New System.Windows.Forms.Label()
        Me.LblC_S4 = New System.Windows.Forms.Label()
        Me.LblC_S3 = New System.Windows.Forms.Label()
        Me.LblC_S2 = New System.Windows.Forms.Label()
        Me.LblV_S1 = New System.Windows.Forms.Label()
        Me.LblC_S1 = New System.Windows.Forms.Label()
        Me.LblV_24 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.LblC_1203 = New System.Windows.Forms.Label()
        Me.LblV_1205 = New System.Windows.Forms.Label()
        Me.LblV_1204 = New System.Windows.Forms.Label()
        Me.LblV_1201 = New System.Windows.Forms.Label()
        Me.LblC_1202 = New System.Windows.Forms.Label()
        Me.LblC_1205 = New System.Windows.Forms.Label()
        Me.LblC_1204 = New System.Windows.Forms.Label()
        Me.LblC_1201 = New System.Windows.Forms.Label()
        Me.LblV_1202 = New System.Windows.Forms.Label()
        Me.LblV_1203 = New System.Windows.Forms.Label()
        Me.LblV_22 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblC_15 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LblV_14 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.LblV_13 = New System.Windows.Forms.Label()
        Me.LblV_11 = New System.Windows.Forms.Label()
        Me.LblC_12 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LblC_14 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LblC_13 = New System.Windows.Forms.Label()
        Me.LblC_11 = New System.Windows.Forms.Label()
        Me.LblV_12 = New System.Windows.Forms.Label()
        Me.LblV_15 = New System.Windows.Forms.Label()
        Me.LblC_24 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel_State.SuspendLayout()
        CType(Me.Pic_state1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_state2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_state3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_state4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_state5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_state6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Pic_Oil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.Panel_Output.SuspendLayout()
        CType(Me.Pic_Output1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Pic_Stop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Input.SuspendLayout()
        CType(Me.Pic_Input1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.GroupBox16)
        Me.Panel1.Controls.Add(Me.GroupBox14)
        Me.Panel1.Controls.Add(Me.GroupBox13)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox11)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.Pic_Oil)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.Pic_Start)
        Me.Panel1.Controls.Add(Me.LblC_Oil)
        Me.Panel1.Controls.Add(Me.LblC_Start)
        Me.Panel1.Controls.Add(Me.LblC_21)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.LblV_21)
        Me.Panel1.Controls.Add(Me.GroupBox15)
        Me.Panel1.Controls.Add(Me.LblC_210)
        Me.Panel1.Controls.Add(Me.LblV_210)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.LblC_22)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.LblV_24)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.LblV_22)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.LblC_24)
        Me.Panel1.Location = New System.Drawing.Point(-3, 14)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1027, 1217)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label9)
        Me.GroupBox16.Controls.Add(Me.Label10)
        Me.GroupBox16.Controls.Add(Me.Label8)
        Me.GroupBox16.Controls.Add(Me.Label7)
        Me.GroupBox16.Controls.Add(Me.Label1)
        Me.GroupBox16.Controls.Add(Me.Label2)
        Me.GroupBox16.Controls.Add(Me.Label3)
        Me.GroupBox16.Controls.Add(Me.Label5)
        Me.GroupBox16.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox16.Location = New System.Drawing.Point(493, 678)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(274, 158)
        Me.GroupBox16.TabIndex = 82
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "泵"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(7, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "累计流量"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Sienna
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(107, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 19)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "- - -"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Sienna
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(107, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 19)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "- - -"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 14)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "变速箱转速"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(7, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "扬程"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(7, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 14)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "流量"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Sienna
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(107, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 19)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "- - -"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Sienna
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(107, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 19)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "- - -"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PictureBox13)
        Me.GroupBox14.Controls.Add(Me.PictureBox14)
        Me.GroupBox14.Controls.Add(Me.PictureBox11)
        Me.GroupBox14.Controls.Add(Me.PictureBox10)
        Me.GroupBox14.Controls.Add(Me.PictureBox9)
        Me.GroupBox14.Controls.Add(Me.PictureBox8)
        Me.GroupBox14.Controls.Add(Me.PictureBox7)
        Me.GroupBox14.Controls.Add(Me.PictureBox6)
        Me.GroupBox14.Controls.Add(Me.PictureBox5)
        Me.GroupBox14.Controls.Add(Me.PictureBox4)
        Me.GroupBox14.Controls.Add(Me.PictureBox3)
        Me.GroupBox14.Controls.Add(Me.PictureBox2)
        Me.GroupBox14.Controls.Add(Me.PictureBox1)
        Me.GroupBox14.Location = New System.Drawing.Point(14, 870)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(946, 162)
        Me.GroupBox14.TabIndex = 81
        Me.GroupBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.speed__
        Me.PictureBox13.Location = New System.Drawing.Point(39, 113)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(64, 44)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 28
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.speed__1
        Me.PictureBox14.Location = New System.Drawing.Point(40, 37)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(64, 44)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 27
        Me.PictureBox14.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox11.Location = New System.Drawing.Point(362, 91)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 26
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox10.Location = New System.Drawing.Point(615, 91)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 25
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.Mute_RST
        Me.PictureBox9.Location = New System.Drawing.Point(590, 113)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(64, 44)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 24
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox8.Location = New System.Drawing.Point(615, 15)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 23
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox7.Location = New System.Drawing.Point(362, 15)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 22
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox6.Location = New System.Drawing.Point(871, 87)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 21
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.start
        Me.PictureBox5.Location = New System.Drawing.Point(846, 37)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(64, 44)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.manual
        Me.PictureBox4.Location = New System.Drawing.Point(590, 37)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(64, 44)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.speed
        Me.PictureBox3.Location = New System.Drawing.Point(336, 113)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(64, 44)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._stop
        Me.PictureBox2.Location = New System.Drawing.Point(846, 109)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(64, 44)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._auto
        Me.PictureBox1.Location = New System.Drawing.Point(336, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(64, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.LblC_80)
        Me.GroupBox13.Controls.Add(Me.LblC_79)
        Me.GroupBox13.Controls.Add(Me.LblV14)
        Me.GroupBox13.Controls.Add(Me.LblV13)
        Me.GroupBox13.Controls.Add(Me.LblC_78)
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Controls.Add(Me.LblC_77)
        Me.GroupBox13.Controls.Add(Me.LblV12)
        Me.GroupBox13.Controls.Add(Me.LblV11)
        Me.GroupBox13.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Location = New System.Drawing.Point(493, 475)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(274, 186)
        Me.GroupBox13.TabIndex = 80
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "发动机状态"
        '
        'LblC_80
        '
        Me.LblC_80.AutoSize = True
        Me.LblC_80.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_80.ForeColor = System.Drawing.Color.Black
        Me.LblC_80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_80.Location = New System.Drawing.Point(8, 116)
        Me.LblC_80.Name = "LblC_80"
        Me.LblC_80.Size = New System.Drawing.Size(35, 14)
        Me.LblC_80.TabIndex = 14
        Me.LblC_80.Text = "延时"
        '
        'LblC_79
        '
        Me.LblC_79.AutoSize = True
        Me.LblC_79.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_79.ForeColor = System.Drawing.Color.Black
        Me.LblC_79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_79.Location = New System.Drawing.Point(8, 90)
        Me.LblC_79.Name = "LblC_79"
        Me.LblC_79.Size = New System.Drawing.Size(91, 14)
        Me.LblC_79.TabIndex = 13
        Me.LblC_79.Text = "远程开机状态"
        '
        'LblV14
        '
        Me.LblV14.AutoSize = True
        Me.LblV14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV14.ForeColor = System.Drawing.Color.Sienna
        Me.LblV14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV14.Location = New System.Drawing.Point(117, 114)
        Me.LblV14.Name = "LblV14"
        Me.LblV14.Size = New System.Drawing.Size(31, 16)
        Me.LblV14.TabIndex = 12
        Me.LblV14.Text = "- - -"
        Me.LblV14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV13
        '
        Me.LblV13.AutoSize = True
        Me.LblV13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV13.ForeColor = System.Drawing.Color.Sienna
        Me.LblV13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV13.Location = New System.Drawing.Point(117, 88)
        Me.LblV13.Name = "LblV13"
        Me.LblV13.Size = New System.Drawing.Size(31, 16)
        Me.LblV13.TabIndex = 11
        Me.LblV13.Text = "- - -"
        Me.LblV13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_78
        '
        Me.LblC_78.AutoSize = True
        Me.LblC_78.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_78.ForeColor = System.Drawing.Color.Black
        Me.LblC_78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_78.Location = New System.Drawing.Point(6, 50)
        Me.LblC_78.Name = "LblC_78"
        Me.LblC_78.Size = New System.Drawing.Size(35, 14)
        Me.LblC_78.TabIndex = 10
        Me.LblC_78.Text = "延时"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(8, 151)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(224, 19)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "应急模式"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Visible = False
        '
        'LblC_77
        '
        Me.LblC_77.AutoSize = True
        Me.LblC_77.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_77.ForeColor = System.Drawing.Color.Black
        Me.LblC_77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_77.Location = New System.Drawing.Point(6, 24)
        Me.LblC_77.Name = "LblC_77"
        Me.LblC_77.Size = New System.Drawing.Size(77, 14)
        Me.LblC_77.TabIndex = 9
        Me.LblC_77.Text = "发动机状态"
        '
        'LblV12
        '
        Me.LblV12.AutoSize = True
        Me.LblV12.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV12.ForeColor = System.Drawing.Color.Sienna
        Me.LblV12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV12.Location = New System.Drawing.Point(115, 48)
        Me.LblV12.Name = "LblV12"
        Me.LblV12.Size = New System.Drawing.Size(31, 16)
        Me.LblV12.TabIndex = 8
        Me.LblV12.Text = "- - -"
        Me.LblV12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV11
        '
        Me.LblV11.AutoSize = True
        Me.LblV11.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV11.ForeColor = System.Drawing.Color.Sienna
        Me.LblV11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV11.Location = New System.Drawing.Point(115, 22)
        Me.LblV11.Name = "LblV11"
        Me.LblV11.Size = New System.Drawing.Size(31, 16)
        Me.LblV11.TabIndex = 1
        Me.LblV11.Text = "- - -"
        Me.LblV11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.LblC_102)
        Me.GroupBox10.Controls.Add(Me.LblV_102)
        Me.GroupBox10.Controls.Add(Me.LblC_101)
        Me.GroupBox10.Controls.Add(Me.LblV_101)
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(773, 774)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(243, 74)
        Me.GroupBox10.TabIndex = 79
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "模块日期和时间"
        '
        'LblC_102
        '
        Me.LblC_102.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblC_102.ForeColor = System.Drawing.Color.Black
        Me.LblC_102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_102.Location = New System.Drawing.Point(12, 46)
        Me.LblC_102.Name = "LblC_102"
        Me.LblC_102.Size = New System.Drawing.Size(50, 19)
        Me.LblC_102.TabIndex = 32
        Me.LblC_102.Text = "时间"
        Me.LblC_102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_102
        '
        Me.LblV_102.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_102.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_102.Location = New System.Drawing.Point(61, 43)
        Me.LblV_102.Name = "LblV_102"
        Me.LblV_102.Size = New System.Drawing.Size(114, 19)
        Me.LblV_102.TabIndex = 31
        Me.LblV_102.Text = "XX:XX:XX"
        Me.LblV_102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_101
        '
        Me.LblC_101.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblC_101.ForeColor = System.Drawing.Color.Black
        Me.LblC_101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_101.Location = New System.Drawing.Point(11, 22)
        Me.LblC_101.Name = "LblC_101"
        Me.LblC_101.Size = New System.Drawing.Size(50, 19)
        Me.LblC_101.TabIndex = 29
        Me.LblC_101.Text = "日期"
        Me.LblC_101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_101
        '
        Me.LblV_101.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_101.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_101.Location = New System.Drawing.Point(61, 18)
        Me.LblV_101.Name = "LblV_101"
        Me.LblV_101.Size = New System.Drawing.Size(114, 19)
        Me.LblV_101.TabIndex = 27
        Me.LblV_101.Text = "XX-XX-XX"
        Me.LblV_101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Panel_State)
        Me.GroupBox9.Controls.Add(Me.LblC_96)
        Me.GroupBox9.Controls.Add(Me.LblC_95)
        Me.GroupBox9.Controls.Add(Me.LblC_94)
        Me.GroupBox9.Controls.Add(Me.LblC_91)
        Me.GroupBox9.Controls.Add(Me.LblC_93)
        Me.GroupBox9.Controls.Add(Me.LblC_92)
        Me.GroupBox9.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(773, 309)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(243, 110)
        Me.GroupBox9.TabIndex = 78
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "状态"
        '
        'Panel_State
        '
        Me.Panel_State.Controls.Add(Me.Pic_state1)
        Me.Panel_State.Controls.Add(Me.Pic_state2)
        Me.Panel_State.Controls.Add(Me.Pic_state3)
        Me.Panel_State.Controls.Add(Me.Pic_state4)
        Me.Panel_State.Controls.Add(Me.Pic_state5)
        Me.Panel_State.Controls.Add(Me.Pic_state6)
        Me.Panel_State.Location = New System.Drawing.Point(213, 11)
        Me.Panel_State.Name = "Panel_State"
        Me.Panel_State.Size = New System.Drawing.Size(21, 91)
        Me.Panel_State.TabIndex = 26
        '
        'Pic_state1
        '
        Me.Pic_state1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state1.Image = CType(resources.GetObject("Pic_state1.Image"), System.Drawing.Image)
        Me.Pic_state1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state1.Location = New System.Drawing.Point(3, 5)
        Me.Pic_state1.Name = "Pic_state1"
        Me.Pic_state1.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state1.TabIndex = 20
        Me.Pic_state1.TabStop = False
        '
        'Pic_state2
        '
        Me.Pic_state2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state2.Image = CType(resources.GetObject("Pic_state2.Image"), System.Drawing.Image)
        Me.Pic_state2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state2.Location = New System.Drawing.Point(3, 28)
        Me.Pic_state2.Name = "Pic_state2"
        Me.Pic_state2.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state2.TabIndex = 22
        Me.Pic_state2.TabStop = False
        '
        'Pic_state3
        '
        Me.Pic_state3.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state3.Image = CType(resources.GetObject("Pic_state3.Image"), System.Drawing.Image)
        Me.Pic_state3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state3.Location = New System.Drawing.Point(3, 114)
        Me.Pic_state3.Name = "Pic_state3"
        Me.Pic_state3.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state3.TabIndex = 24
        Me.Pic_state3.TabStop = False
        Me.Pic_state3.Visible = False
        '
        'Pic_state4
        '
        Me.Pic_state4.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state4.Image = CType(resources.GetObject("Pic_state4.Image"), System.Drawing.Image)
        Me.Pic_state4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state4.Location = New System.Drawing.Point(3, 50)
        Me.Pic_state4.Name = "Pic_state4"
        Me.Pic_state4.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state4.TabIndex = 26
        Me.Pic_state4.TabStop = False
        '
        'Pic_state5
        '
        Me.Pic_state5.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state5.Image = CType(resources.GetObject("Pic_state5.Image"), System.Drawing.Image)
        Me.Pic_state5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state5.Location = New System.Drawing.Point(3, 73)
        Me.Pic_state5.Name = "Pic_state5"
        Me.Pic_state5.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state5.TabIndex = 40
        Me.Pic_state5.TabStop = False
        '
        'Pic_state6
        '
        Me.Pic_state6.BackColor = System.Drawing.Color.Transparent
        Me.Pic_state6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_state6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_state6.Image = CType(resources.GetObject("Pic_state6.Image"), System.Drawing.Image)
        Me.Pic_state6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_state6.Location = New System.Drawing.Point(3, 96)
        Me.Pic_state6.Name = "Pic_state6"
        Me.Pic_state6.Size = New System.Drawing.Size(16, 16)
        Me.Pic_state6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_state6.TabIndex = 38
        Me.Pic_state6.TabStop = False
        Me.Pic_state6.Visible = False
        '
        'LblC_96
        '
        Me.LblC_96.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_96.ForeColor = System.Drawing.Color.Black
        Me.LblC_96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_96.Location = New System.Drawing.Point(9, 109)
        Me.LblC_96.Name = "LblC_96"
        Me.LblC_96.Size = New System.Drawing.Size(169, 16)
        Me.LblC_96.TabIndex = 42
        Me.LblC_96.Text = "系统在测试模式"
        Me.LblC_96.Visible = False
        '
        'LblC_95
        '
        Me.LblC_95.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_95.ForeColor = System.Drawing.Color.Black
        Me.LblC_95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_95.Location = New System.Drawing.Point(9, 86)
        Me.LblC_95.Name = "LblC_95"
        Me.LblC_95.Size = New System.Drawing.Size(169, 16)
        Me.LblC_95.TabIndex = 40
        Me.LblC_95.Text = "公共报警灯"
        '
        'LblC_94
        '
        Me.LblC_94.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_94.ForeColor = System.Drawing.Color.Black
        Me.LblC_94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_94.Location = New System.Drawing.Point(9, 63)
        Me.LblC_94.Name = "LblC_94"
        Me.LblC_94.Size = New System.Drawing.Size(169, 16)
        Me.LblC_94.TabIndex = 21
        Me.LblC_94.Text = "系统在自动模式"
        '
        'LblC_91
        '
        Me.LblC_91.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_91.ForeColor = System.Drawing.Color.Black
        Me.LblC_91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_91.Location = New System.Drawing.Point(9, 18)
        Me.LblC_91.Name = "LblC_91"
        Me.LblC_91.Size = New System.Drawing.Size(169, 16)
        Me.LblC_91.TabIndex = 17
        Me.LblC_91.Text = "系统在停机模式"
        '
        'LblC_93
        '
        Me.LblC_93.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_93.ForeColor = System.Drawing.Color.Black
        Me.LblC_93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_93.Location = New System.Drawing.Point(9, 128)
        Me.LblC_93.Name = "LblC_93"
        Me.LblC_93.Size = New System.Drawing.Size(169, 16)
        Me.LblC_93.TabIndex = 19
        Me.LblC_93.Text = "系统在调速模式"
        Me.LblC_93.Visible = False
        '
        'LblC_92
        '
        Me.LblC_92.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_92.ForeColor = System.Drawing.Color.Black
        Me.LblC_92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_92.Location = New System.Drawing.Point(9, 41)
        Me.LblC_92.Name = "LblC_92"
        Me.LblC_92.Size = New System.Drawing.Size(169, 16)
        Me.LblC_92.TabIndex = 17
        Me.LblC_92.Text = "系统在手动模式"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LblV_61)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(706, 921)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(243, 71)
        Me.GroupBox6.TabIndex = 77
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "维护倒计时"
        Me.GroupBox6.Visible = False
        '
        'LblV_61
        '
        Me.LblV_61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_61.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_61.Location = New System.Drawing.Point(24, 29)
        Me.LblV_61.Name = "LblV_61"
        Me.LblV_61.Size = New System.Drawing.Size(108, 15)
        Me.LblV_61.TabIndex = 8
        Me.LblV_61.Text = "- - -"
        Me.LblV_61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.LblC_1102)
        Me.GroupBox11.Controls.Add(Me.LblC_1101)
        Me.GroupBox11.Controls.Add(Me.LblV_1102)
        Me.GroupBox11.Controls.Add(Me.LblV_1101)
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(773, 681)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(241, 72)
        Me.GroupBox11.TabIndex = 76
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "用户累计开机B"
        '
        'LblC_1102
        '
        Me.LblC_1102.AutoSize = True
        Me.LblC_1102.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1102.ForeColor = System.Drawing.Color.Black
        Me.LblC_1102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1102.Location = New System.Drawing.Point(7, 46)
        Me.LblC_1102.Name = "LblC_1102"
        Me.LblC_1102.Size = New System.Drawing.Size(35, 14)
        Me.LblC_1102.TabIndex = 10
        Me.LblC_1102.Text = "次数"
        '
        'LblC_1101
        '
        Me.LblC_1101.AutoSize = True
        Me.LblC_1101.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1101.ForeColor = System.Drawing.Color.Black
        Me.LblC_1101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1101.Location = New System.Drawing.Point(7, 24)
        Me.LblC_1101.Name = "LblC_1101"
        Me.LblC_1101.Size = New System.Drawing.Size(35, 14)
        Me.LblC_1101.TabIndex = 9
        Me.LblC_1101.Text = "时间"
        '
        'LblV_1102
        '
        Me.LblV_1102.AutoSize = True
        Me.LblV_1102.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1102.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1102.Location = New System.Drawing.Point(107, 44)
        Me.LblV_1102.Name = "LblV_1102"
        Me.LblV_1102.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1102.TabIndex = 8
        Me.LblV_1102.Text = "- - -"
        Me.LblV_1102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1101
        '
        Me.LblV_1101.AutoSize = True
        Me.LblV_1101.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1101.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1101.Location = New System.Drawing.Point(107, 22)
        Me.LblV_1101.Name = "LblV_1101"
        Me.LblV_1101.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1101.TabIndex = 1
        Me.LblV_1101.Text = "- - -"
        Me.LblV_1101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LblC_72)
        Me.GroupBox7.Controls.Add(Me.LblC_71)
        Me.GroupBox7.Controls.Add(Me.LblV_72)
        Me.GroupBox7.Controls.Add(Me.LblV_71)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(773, 584)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(241, 72)
        Me.GroupBox7.TabIndex = 76
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "用户累计开机A"
        '
        'LblC_72
        '
        Me.LblC_72.AutoSize = True
        Me.LblC_72.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_72.ForeColor = System.Drawing.Color.Black
        Me.LblC_72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_72.Location = New System.Drawing.Point(7, 47)
        Me.LblC_72.Name = "LblC_72"
        Me.LblC_72.Size = New System.Drawing.Size(35, 14)
        Me.LblC_72.TabIndex = 10
        Me.LblC_72.Text = "次数"
        '
        'LblC_71
        '
        Me.LblC_71.AutoSize = True
        Me.LblC_71.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_71.ForeColor = System.Drawing.Color.Black
        Me.LblC_71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_71.Location = New System.Drawing.Point(7, 24)
        Me.LblC_71.Name = "LblC_71"
        Me.LblC_71.Size = New System.Drawing.Size(35, 14)
        Me.LblC_71.TabIndex = 9
        Me.LblC_71.Text = "时间"
        '
        'LblV_72
        '
        Me.LblV_72.AutoSize = True
        Me.LblV_72.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_72.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_72.Location = New System.Drawing.Point(107, 45)
        Me.LblV_72.Name = "LblV_72"
        Me.LblV_72.Size = New System.Drawing.Size(32, 19)
        Me.LblV_72.TabIndex = 8
        Me.LblV_72.Text = "- - -"
        Me.LblV_72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_71
        '
        Me.LblV_71.AutoSize = True
        Me.LblV_71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_71.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_71.Location = New System.Drawing.Point(107, 22)
        Me.LblV_71.Name = "LblV_71"
        Me.LblV_71.Size = New System.Drawing.Size(32, 19)
        Me.LblV_71.TabIndex = 1
        Me.LblV_71.Text = "- - -"
        Me.LblV_71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LblC_52)
        Me.GroupBox5.Controls.Add(Me.LblC_51)
        Me.GroupBox5.Controls.Add(Me.LblV_52)
        Me.GroupBox5.Controls.Add(Me.LblV_51)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(773, 483)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(241, 75)
        Me.GroupBox5.TabIndex = 76
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "累计开机"
        '
        'LblC_52
        '
        Me.LblC_52.AutoSize = True
        Me.LblC_52.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_52.ForeColor = System.Drawing.Color.Black
        Me.LblC_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_52.Location = New System.Drawing.Point(7, 50)
        Me.LblC_52.Name = "LblC_52"
        Me.LblC_52.Size = New System.Drawing.Size(35, 14)
        Me.LblC_52.TabIndex = 10
        Me.LblC_52.Text = "次数"
        '
        'LblC_51
        '
        Me.LblC_51.AutoSize = True
        Me.LblC_51.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_51.ForeColor = System.Drawing.Color.Black
        Me.LblC_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_51.Location = New System.Drawing.Point(7, 24)
        Me.LblC_51.Name = "LblC_51"
        Me.LblC_51.Size = New System.Drawing.Size(35, 14)
        Me.LblC_51.TabIndex = 9
        Me.LblC_51.Text = "时间"
        '
        'LblV_52
        '
        Me.LblV_52.AutoSize = True
        Me.LblV_52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_52.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_52.Location = New System.Drawing.Point(107, 48)
        Me.LblV_52.Name = "LblV_52"
        Me.LblV_52.Size = New System.Drawing.Size(32, 19)
        Me.LblV_52.TabIndex = 8
        Me.LblV_52.Text = "- - -"
        Me.LblV_52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_51
        '
        Me.LblV_51.AutoSize = True
        Me.LblV_51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_51.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_51.Location = New System.Drawing.Point(107, 22)
        Me.LblV_51.Name = "LblV_51"
        Me.LblV_51.Size = New System.Drawing.Size(32, 19)
        Me.LblV_51.TabIndex = 1
        Me.LblV_51.Text = "- - -"
        Me.LblV_51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pic_Oil
        '
        Me.Pic_Oil.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Oil.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Oil.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Oil.Image = CType(resources.GetObject("Pic_Oil.Image"), System.Drawing.Image)
        Me.Pic_Oil.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Oil.Location = New System.Drawing.Point(983, 290)
        Me.Pic_Oil.Name = "Pic_Oil"
        Me.Pic_Oil.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Oil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Oil.TabIndex = 74
        Me.Pic_Oil.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Btn_102)
        Me.GroupBox8.Controls.Add(Me.Btn_82)
        Me.GroupBox8.Controls.Add(Me.Btn_92)
        Me.GroupBox8.Controls.Add(Me.Btn_72)
        Me.GroupBox8.Controls.Add(Me.Btn_62)
        Me.GroupBox8.Controls.Add(Me.Btn_52)
        Me.GroupBox8.Controls.Add(Me.Btn_42)
        Me.GroupBox8.Controls.Add(Me.Btn_32)
        Me.GroupBox8.Controls.Add(Me.Btn_101)
        Me.GroupBox8.Controls.Add(Me.Btn_81)
        Me.GroupBox8.Controls.Add(Me.Btn_22)
        Me.GroupBox8.Controls.Add(Me.Btn_91)
        Me.GroupBox8.Controls.Add(Me.Btn_71)
        Me.GroupBox8.Controls.Add(Me.Btn_12)
        Me.GroupBox8.Controls.Add(Me.Btn_61)
        Me.GroupBox8.Controls.Add(Me.Btn_51)
        Me.GroupBox8.Controls.Add(Me.Btn_41)
        Me.GroupBox8.Controls.Add(Me.Btn_31)
        Me.GroupBox8.Controls.Add(Me.Btn_21)
        Me.GroupBox8.Controls.Add(Me.Btn_11)
        Me.GroupBox8.Controls.Add(Me.Panel_Output)
        Me.GroupBox8.Controls.Add(Me.LblC_810)
        Me.GroupBox8.Controls.Add(Me.LblC_89)
        Me.GroupBox8.Controls.Add(Me.LblC_88)
        Me.GroupBox8.Controls.Add(Me.LblC_87)
        Me.GroupBox8.Controls.Add(Me.LblC_86)
        Me.GroupBox8.Controls.Add(Me.LblC_85)
        Me.GroupBox8.Controls.Add(Me.LblC_84)
        Me.GroupBox8.Controls.Add(Me.LblC_83)
        Me.GroupBox8.Controls.Add(Me.LblC_81)
        Me.GroupBox8.Controls.Add(Me.LblC_82)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(773, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(243, 277)
        Me.GroupBox8.TabIndex = 70
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "输出口"
        '
        'Btn_102
        '
        Me.Btn_102.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_102.ForeColor = System.Drawing.Color.Black
        Me.Btn_102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_102.Location = New System.Drawing.Point(156, 225)
        Me.Btn_102.Name = "Btn_102"
        Me.Btn_102.Size = New System.Drawing.Size(50, 20)
        Me.Btn_102.TabIndex = 43
        Me.Btn_102.Text = "不输出"
        Me.Btn_102.UseVisualStyleBackColor = True
        Me.Btn_102.Visible = False
        '
        'Btn_82
        '
        Me.Btn_82.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_82.ForeColor = System.Drawing.Color.Black
        Me.Btn_82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_82.Location = New System.Drawing.Point(156, 179)
        Me.Btn_82.Name = "Btn_82"
        Me.Btn_82.Size = New System.Drawing.Size(50, 20)
        Me.Btn_82.TabIndex = 43
        Me.Btn_82.Text = "不输出"
        Me.Btn_82.UseVisualStyleBackColor = True
        Me.Btn_82.Visible = False
        '
        'Btn_92
        '
        Me.Btn_92.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_92.ForeColor = System.Drawing.Color.Black
        Me.Btn_92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_92.Location = New System.Drawing.Point(156, 202)
        Me.Btn_92.Name = "Btn_92"
        Me.Btn_92.Size = New System.Drawing.Size(50, 20)
        Me.Btn_92.TabIndex = 43
        Me.Btn_92.Text = "不输出"
        Me.Btn_92.UseVisualStyleBackColor = True
        Me.Btn_92.Visible = False
        '
        'Btn_72
        '
        Me.Btn_72.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_72.ForeColor = System.Drawing.Color.Black
        Me.Btn_72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_72.Location = New System.Drawing.Point(156, 156)
        Me.Btn_72.Name = "Btn_72"
        Me.Btn_72.Size = New System.Drawing.Size(50, 20)
        Me.Btn_72.TabIndex = 43
        Me.Btn_72.Text = "不输出"
        Me.Btn_72.UseVisualStyleBackColor = True
        Me.Btn_72.Visible = False
        '
        'Btn_62
        '
        Me.Btn_62.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_62.ForeColor = System.Drawing.Color.Black
        Me.Btn_62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_62.Location = New System.Drawing.Point(156, 133)
        Me.Btn_62.Name = "Btn_62"
        Me.Btn_62.Size = New System.Drawing.Size(50, 20)
        Me.Btn_62.TabIndex = 43
        Me.Btn_62.Text = "不输出"
        Me.Btn_62.UseVisualStyleBackColor = True
        Me.Btn_62.Visible = False
        '
        'Btn_52
        '
        Me.Btn_52.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_52.ForeColor = System.Drawing.Color.Black
        Me.Btn_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_52.Location = New System.Drawing.Point(156, 110)
        Me.Btn_52.Name = "Btn_52"
        Me.Btn_52.Size = New System.Drawing.Size(50, 20)
        Me.Btn_52.TabIndex = 43
        Me.Btn_52.Text = "不输出"
        Me.Btn_52.UseVisualStyleBackColor = True
        Me.Btn_52.Visible = False
        '
        'Btn_42
        '
        Me.Btn_42.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_42.ForeColor = System.Drawing.Color.Black
        Me.Btn_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_42.Location = New System.Drawing.Point(156, 87)
        Me.Btn_42.Name = "Btn_42"
        Me.Btn_42.Size = New System.Drawing.Size(50, 20)
        Me.Btn_42.TabIndex = 43
        Me.Btn_42.Text = "不输出"
        Me.Btn_42.UseVisualStyleBackColor = True
        Me.Btn_42.Visible = False
        '
        'Btn_32
        '
        Me.Btn_32.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_32.ForeColor = System.Drawing.Color.Black
        Me.Btn_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_32.Location = New System.Drawing.Point(156, 64)
        Me.Btn_32.Name = "Btn_32"
        Me.Btn_32.Size = New System.Drawing.Size(50, 20)
        Me.Btn_32.TabIndex = 43
        Me.Btn_32.Text = "不输出"
        Me.Btn_32.UseVisualStyleBackColor = True
        Me.Btn_32.Visible = False
        '
        'Btn_101
        '
        Me.Btn_101.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_101.ForeColor = System.Drawing.Color.Black
        Me.Btn_101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_101.Location = New System.Drawing.Point(116, 225)
        Me.Btn_101.Name = "Btn_101"
        Me.Btn_101.Size = New System.Drawing.Size(38, 20)
        Me.Btn_101.TabIndex = 43
        Me.Btn_101.Text = "输出"
        Me.Btn_101.UseVisualStyleBackColor = True
        Me.Btn_101.Visible = False
        '
        'Btn_81
        '
        Me.Btn_81.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_81.ForeColor = System.Drawing.Color.Black
        Me.Btn_81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_81.Location = New System.Drawing.Point(116, 179)
        Me.Btn_81.Name = "Btn_81"
        Me.Btn_81.Size = New System.Drawing.Size(38, 20)
        Me.Btn_81.TabIndex = 43
        Me.Btn_81.Text = "输出"
        Me.Btn_81.UseVisualStyleBackColor = True
        Me.Btn_81.Visible = False
        '
        'Btn_22
        '
        Me.Btn_22.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_22.ForeColor = System.Drawing.Color.Black
        Me.Btn_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_22.Location = New System.Drawing.Point(156, 41)
        Me.Btn_22.Name = "Btn_22"
        Me.Btn_22.Size = New System.Drawing.Size(50, 20)
        Me.Btn_22.TabIndex = 43
        Me.Btn_22.Text = "不输出"
        Me.Btn_22.UseVisualStyleBackColor = True
        Me.Btn_22.Visible = False
        '
        'Btn_91
        '
        Me.Btn_91.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_91.ForeColor = System.Drawing.Color.Black
        Me.Btn_91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_91.Location = New System.Drawing.Point(116, 202)
        Me.Btn_91.Name = "Btn_91"
        Me.Btn_91.Size = New System.Drawing.Size(38, 20)
        Me.Btn_91.TabIndex = 43
        Me.Btn_91.Text = "输出"
        Me.Btn_91.UseVisualStyleBackColor = True
        Me.Btn_91.Visible = False
        '
        'Btn_71
        '
        Me.Btn_71.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_71.ForeColor = System.Drawing.Color.Black
        Me.Btn_71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_71.Location = New System.Drawing.Point(116, 156)
        Me.Btn_71.Name = "Btn_71"
        Me.Btn_71.Size = New System.Drawing.Size(38, 20)
        Me.Btn_71.TabIndex = 43
        Me.Btn_71.Text = "输出"
        Me.Btn_71.UseVisualStyleBackColor = True
        Me.Btn_71.Visible = False
        '
        'Btn_12
        '
        Me.Btn_12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_12.ForeColor = System.Drawing.Color.Black
        Me.Btn_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_12.Location = New System.Drawing.Point(156, 18)
        Me.Btn_12.Name = "Btn_12"
        Me.Btn_12.Size = New System.Drawing.Size(50, 20)
        Me.Btn_12.TabIndex = 43
        Me.Btn_12.Text = "不输出"
        Me.Btn_12.UseVisualStyleBackColor = True
        Me.Btn_12.Visible = False
        '
        'Btn_61
        '
        Me.Btn_61.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_61.ForeColor = System.Drawing.Color.Black
        Me.Btn_61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_61.Location = New System.Drawing.Point(116, 133)
        Me.Btn_61.Name = "Btn_61"
        Me.Btn_61.Size = New System.Drawing.Size(38, 20)
        Me.Btn_61.TabIndex = 43
        Me.Btn_61.Text = "输出"
        Me.Btn_61.UseVisualStyleBackColor = True
        Me.Btn_61.Visible = False
        '
        'Btn_51
        '
        Me.Btn_51.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_51.ForeColor = System.Drawing.Color.Black
        Me.Btn_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_51.Location = New System.Drawing.Point(116, 110)
        Me.Btn_51.Name = "Btn_51"
        Me.Btn_51.Size = New System.Drawing.Size(38, 20)
        Me.Btn_51.TabIndex = 43
        Me.Btn_51.Text = "输出"
        Me.Btn_51.UseVisualStyleBackColor = True
        Me.Btn_51.Visible = False
        '
        'Btn_41
        '
        Me.Btn_41.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_41.ForeColor = System.Drawing.Color.Black
        Me.Btn_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_41.Location = New System.Drawing.Point(116, 87)
        Me.Btn_41.Name = "Btn_41"
        Me.Btn_41.Size = New System.Drawing.Size(38, 20)
        Me.Btn_41.TabIndex = 43
        Me.Btn_41.Text = "输出"
        Me.Btn_41.UseVisualStyleBackColor = True
        Me.Btn_41.Visible = False
        '
        'Btn_31
        '
        Me.Btn_31.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_31.ForeColor = System.Drawing.Color.Black
        Me.Btn_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_31.Location = New System.Drawing.Point(116, 64)
        Me.Btn_31.Name = "Btn_31"
        Me.Btn_31.Size = New System.Drawing.Size(38, 20)
        Me.Btn_31.TabIndex = 43
        Me.Btn_31.Text = "输出"
        Me.Btn_31.UseVisualStyleBackColor = True
        Me.Btn_31.Visible = False
        '
        'Btn_21
        '
        Me.Btn_21.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_21.ForeColor = System.Drawing.Color.Black
        Me.Btn_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_21.Location = New System.Drawing.Point(116, 41)
        Me.Btn_21.Name = "Btn_21"
        Me.Btn_21.Size = New System.Drawing.Size(38, 20)
        Me.Btn_21.TabIndex = 43
        Me.Btn_21.Text = "输出"
        Me.Btn_21.UseVisualStyleBackColor = True
        Me.Btn_21.Visible = False
        '
        'Btn_11
        '
        Me.Btn_11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_11.ForeColor = System.Drawing.Color.Black
        Me.Btn_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_11.Location = New System.Drawing.Point(116, 18)
        Me.Btn_11.Name = "Btn_11"
        Me.Btn_11.Size = New System.Drawing.Size(38, 20)
        Me.Btn_11.TabIndex = 43
        Me.Btn_11.Text = "输出"
        Me.Btn_11.UseVisualStyleBackColor = True
        Me.Btn_11.Visible = False
        '
        'Panel_Output
        '
        Me.Panel_Output.Controls.Add(Me.Pic_Output1)
        Me.Panel_Output.Controls.Add(Me.Pic_Output2)
        Me.Panel_Output.Controls.Add(Me.Pic_Output3)
        Me.Panel_Output.Controls.Add(Me.Pic_Output4)
        Me.Panel_Output.Controls.Add(Me.Pic_Output5)
        Me.Panel_Output.Controls.Add(Me.Pic_Output6)
        Me.Panel_Output.Controls.Add(Me.Pic_Output7)
        Me.Panel_Output.Controls.Add(Me.Pic_Output8)
        Me.Panel_Output.Controls.Add(Me.Pic_Output9)
        Me.Panel_Output.Controls.Add(Me.Pic_Output10)
        Me.Panel_Output.Location = New System.Drawing.Point(215, 13)
        Me.Panel_Output.Name = "Panel_Output"
        Me.Panel_Output.Size = New System.Drawing.Size(21, 253)
        Me.Panel_Output.TabIndex = 26
        '
        'Pic_Output1
        '
        Me.Pic_Output1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output1.Image = CType(resources.GetObject("Pic_Output1.Image"), System.Drawing.Image)
        Me.Pic_Output1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output1.Location = New System.Drawing.Point(3, 5)
        Me.Pic_Output1.Name = "Pic_Output1"
        Me.Pic_Output1.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output1.TabIndex = 20
        Me.Pic_Output1.TabStop = False
        '
        'Pic_Output2
        '
        Me.Pic_Output2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output2.Image = CType(resources.GetObject("Pic_Output2.Image"), System.Drawing.Image)
        Me.Pic_Output2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output2.Location = New System.Drawing.Point(3, 30)
        Me.Pic_Output2.Name = "Pic_Output2"
        Me.Pic_Output2.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output2.TabIndex = 22
        Me.Pic_Output2.TabStop = False
        '
        'Pic_Output3
        '
        Me.Pic_Output3.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output3.Image = CType(resources.GetObject("Pic_Output3.Image"), System.Drawing.Image)
        Me.Pic_Output3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output3.Location = New System.Drawing.Point(3, 53)
        Me.Pic_Output3.Name = "Pic_Output3"
        Me.Pic_Output3.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output3.TabIndex = 24
        Me.Pic_Output3.TabStop = False
        '
        'Pic_Output4
        '
        Me.Pic_Output4.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output4.Image = CType(resources.GetObject("Pic_Output4.Image"), System.Drawing.Image)
        Me.Pic_Output4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output4.Location = New System.Drawing.Point(3, 76)
        Me.Pic_Output4.Name = "Pic_Output4"
        Me.Pic_Output4.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output4.TabIndex = 26
        Me.Pic_Output4.TabStop = False
        '
        'Pic_Output5
        '
        Me.Pic_Output5.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output5.Image = CType(resources.GetObject("Pic_Output5.Image"), System.Drawing.Image)
        Me.Pic_Output5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output5.Location = New System.Drawing.Point(3, 99)
        Me.Pic_Output5.Name = "Pic_Output5"
        Me.Pic_Output5.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output5.TabIndex = 40
        Me.Pic_Output5.TabStop = False
        '
        'Pic_Output6
        '
        Me.Pic_Output6.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output6.Image = CType(resources.GetObject("Pic_Output6.Image"), System.Drawing.Image)
        Me.Pic_Output6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output6.Location = New System.Drawing.Point(3, 122)
        Me.Pic_Output6.Name = "Pic_Output6"
        Me.Pic_Output6.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output6.TabIndex = 38
        Me.Pic_Output6.TabStop = False
        '
        'Pic_Output7
        '
        Me.Pic_Output7.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output7.Image = CType(resources.GetObject("Pic_Output7.Image"), System.Drawing.Image)
        Me.Pic_Output7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output7.Location = New System.Drawing.Point(3, 145)
        Me.Pic_Output7.Name = "Pic_Output7"
        Me.Pic_Output7.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output7.TabIndex = 36
        Me.Pic_Output7.TabStop = False
        '
        'Pic_Output8
        '
        Me.Pic_Output8.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output8.Image = CType(resources.GetObject("Pic_Output8.Image"), System.Drawing.Image)
        Me.Pic_Output8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output8.Location = New System.Drawing.Point(3, 168)
        Me.Pic_Output8.Name = "Pic_Output8"
        Me.Pic_Output8.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output8.TabIndex = 41
        Me.Pic_Output8.TabStop = False
        '
        'Pic_Output9
        '
        Me.Pic_Output9.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output9.Image = CType(resources.GetObject("Pic_Output9.Image"), System.Drawing.Image)
        Me.Pic_Output9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output9.Location = New System.Drawing.Point(3, 191)
        Me.Pic_Output9.Name = "Pic_Output9"
        Me.Pic_Output9.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output9.TabIndex = 41
        Me.Pic_Output9.TabStop = False
        '
        'Pic_Output10
        '
        Me.Pic_Output10.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output10.Image = CType(resources.GetObject("Pic_Output10.Image"), System.Drawing.Image)
        Me.Pic_Output10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output10.Location = New System.Drawing.Point(3, 214)
        Me.Pic_Output10.Name = "Pic_Output10"
        Me.Pic_Output10.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output10.TabIndex = 41
        Me.Pic_Output10.TabStop = False
        '
        'LblC_810
        '
        Me.LblC_810.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_810.ForeColor = System.Drawing.Color.Black
        Me.LblC_810.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_810.Location = New System.Drawing.Point(8, 227)
        Me.LblC_810.Name = "LblC_810"
        Me.LblC_810.Size = New System.Drawing.Size(203, 16)
        Me.LblC_810.TabIndex = 38
        Me.LblC_810.Text = "输出口 10"
        '
        'LblC_89
        '
        Me.LblC_89.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_89.ForeColor = System.Drawing.Color.Black
        Me.LblC_89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_89.Location = New System.Drawing.Point(8, 204)
        Me.LblC_89.Name = "LblC_89"
        Me.LblC_89.Size = New System.Drawing.Size(203, 16)
        Me.LblC_89.TabIndex = 36
        Me.LblC_89.Text = "输出口 9"
        '
        'LblC_88
        '
        Me.LblC_88.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_88.ForeColor = System.Drawing.Color.Black
        Me.LblC_88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_88.Location = New System.Drawing.Point(8, 181)
        Me.LblC_88.Name = "LblC_88"
        Me.LblC_88.Size = New System.Drawing.Size(203, 16)
        Me.LblC_88.TabIndex = 38
        Me.LblC_88.Text = "输出口 8"
        '
        'LblC_87
        '
        Me.LblC_87.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_87.ForeColor = System.Drawing.Color.Black
        Me.LblC_87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_87.Location = New System.Drawing.Point(8, 158)
        Me.LblC_87.Name = "LblC_87"
        Me.LblC_87.Size = New System.Drawing.Size(203, 16)
        Me.LblC_87.TabIndex = 36
        Me.LblC_87.Text = "输出口 7"
        '
        'LblC_86
        '
        Me.LblC_86.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_86.ForeColor = System.Drawing.Color.Black
        Me.LblC_86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_86.Location = New System.Drawing.Point(8, 135)
        Me.LblC_86.Name = "LblC_86"
        Me.LblC_86.Size = New System.Drawing.Size(203, 16)
        Me.LblC_86.TabIndex = 34
        Me.LblC_86.Text = "输出口 6"
        '
        'LblC_85
        '
        Me.LblC_85.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_85.ForeColor = System.Drawing.Color.Black
        Me.LblC_85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_85.Location = New System.Drawing.Point(8, 112)
        Me.LblC_85.Name = "LblC_85"
        Me.LblC_85.Size = New System.Drawing.Size(203, 16)
        Me.LblC_85.TabIndex = 23
        Me.LblC_85.Text = "输出口 5"
        '
        'LblC_84
        '
        Me.LblC_84.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_84.ForeColor = System.Drawing.Color.Black
        Me.LblC_84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_84.Location = New System.Drawing.Point(8, 89)
        Me.LblC_84.Name = "LblC_84"
        Me.LblC_84.Size = New System.Drawing.Size(203, 16)
        Me.LblC_84.TabIndex = 21
        Me.LblC_84.Text = "输出口 4"
        '
        'LblC_83
        '
        Me.LblC_83.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_83.ForeColor = System.Drawing.Color.Black
        Me.LblC_83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_83.Location = New System.Drawing.Point(8, 66)
        Me.LblC_83.Name = "LblC_83"
        Me.LblC_83.Size = New System.Drawing.Size(203, 16)
        Me.LblC_83.TabIndex = 19
        Me.LblC_83.Text = "输出口 3"
        '
        'LblC_81
        '
        Me.LblC_81.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_81.ForeColor = System.Drawing.Color.Black
        Me.LblC_81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_81.Location = New System.Drawing.Point(8, 20)
        Me.LblC_81.Name = "LblC_81"
        Me.LblC_81.Size = New System.Drawing.Size(203, 16)
        Me.LblC_81.TabIndex = 17
        Me.LblC_81.Text = "输出口 1"
        '
        'LblC_82
        '
        Me.LblC_82.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_82.ForeColor = System.Drawing.Color.Black
        Me.LblC_82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_82.Location = New System.Drawing.Point(8, 43)
        Me.LblC_82.Name = "LblC_82"
        Me.LblC_82.Size = New System.Drawing.Size(203, 16)
        Me.LblC_82.TabIndex = 17
        Me.LblC_82.Text = "输出口 2"
        '
        'Pic_Start
        '
        Me.Pic_Start.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Start.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Start.Image = CType(resources.GetObject("Pic_Start.Image"), System.Drawing.Image)
        Me.Pic_Start.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Start.Location = New System.Drawing.Point(983, 313)
        Me.Pic_Start.Name = "Pic_Start"
        Me.Pic_Start.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Start.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Start.TabIndex = 73
        Me.Pic_Start.TabStop = False
        '
        'LblC_Oil
        '
        Me.LblC_Oil.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_Oil.ForeColor = System.Drawing.Color.Black
        Me.LblC_Oil.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Oil.Location = New System.Drawing.Point(778, 290)
        Me.LblC_Oil.Name = "LblC_Oil"
        Me.LblC_Oil.Size = New System.Drawing.Size(191, 16)
        Me.LblC_Oil.TabIndex = 71
        Me.LblC_Oil.Text = "燃油继电器输出"
        '
        'LblC_Start
        '
        Me.LblC_Start.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_Start.ForeColor = System.Drawing.Color.Black
        Me.LblC_Start.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Start.Location = New System.Drawing.Point(778, 313)
        Me.LblC_Start.Name = "LblC_Start"
        Me.LblC_Start.Size = New System.Drawing.Size(191, 16)
        Me.LblC_Start.TabIndex = 72
        Me.LblC_Start.Text = "起动继电器输出"
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_21.ForeColor = System.Drawing.Color.Black
        Me.LblC_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_21.Location = New System.Drawing.Point(779, 381)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Size = New System.Drawing.Size(49, 14)
        Me.LblC_21.TabIndex = 0
        Me.LblC_21.Text = "燃油位"
        Me.LblC_21.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Pic_Stop)
        Me.GroupBox4.Controls.Add(Me.Panel_Input)
        Me.GroupBox4.Controls.Add(Me.LblC_49)
        Me.GroupBox4.Controls.Add(Me.LblC_48)
        Me.GroupBox4.Controls.Add(Me.LblC_47)
        Me.GroupBox4.Controls.Add(Me.LblC_46)
        Me.GroupBox4.Controls.Add(Me.LblC_45)
        Me.GroupBox4.Controls.Add(Me.LblC_44)
        Me.GroupBox4.Controls.Add(Me.LblC_43)
        Me.GroupBox4.Controls.Add(Me.LblC_41)
        Me.GroupBox4.Controls.Add(Me.LblC_42)
        Me.GroupBox4.Controls.Add(Me.LblC_411)
        Me.GroupBox4.Controls.Add(Me.LblC_410)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(493, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(274, 276)
        Me.GroupBox4.TabIndex = 69
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "输入口"
        '
        'Pic_Stop
        '
        Me.Pic_Stop.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Stop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Stop.Image = My.Resources.Resources.急停_断
        Me.Pic_Stop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Stop.Location = New System.Drawing.Point(197, 248)
        Me.Pic_Stop.Name = "Pic_Stop"
        Me.Pic_Stop.Size = New System.Drawing.Size(39, 23)
        Me.Pic_Stop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Stop.TabIndex = 57
        Me.Pic_Stop.TabStop = False
        '
        'Panel_Input
        '
        Me.Panel_Input.Controls.Add(Me.Pic_Input1)
        Me.Panel_Input.Controls.Add(Me.Pic_Input2)
        Me.Panel_Input.Controls.Add(Me.Pic_Input3)
        Me.Panel_Input.Controls.Add(Me.Pic_Input4)
        Me.Panel_Input.Controls.Add(Me.Pic_Input5)
        Me.Panel_Input.Controls.Add(Me.Pic_Input6)
        Me.Panel_Input.Controls.Add(Me.Pic_Input7)
        Me.Panel_Input.Controls.Add(Me.Pic_Input8)
        Me.Panel_Input.Controls.Add(Me.Pic_Input9)
        Me.Panel_Input.Controls.Add(Me.Pic_Input10)
        Me.Panel_Input.Location = New System.Drawing.Point(198, 12)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(36, 236)
        Me.Panel_Input.TabIndex = 26
        '
        'Pic_Input1
        '
        Me.Pic_Input1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input1.Image = CType(resources.GetObject("Pic_Input1.Image"), System.Drawing.Image)
        Me.Pic_Input1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input1.Location = New System.Drawing.Point(3, 4)
        Me.Pic_Input1.Name = "Pic_Input1"
        Me.Pic_Input1.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input1.TabIndex = 1
        Me.Pic_Input1.TabStop = False
        '
        'Pic_Input2
        '
        Me.Pic_Input2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input2.Image = CType(resources.GetObject("Pic_Input2.Image"), System.Drawing.Image)
        Me.Pic_Input2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input2.Location = New System.Drawing.Point(3, 27)
        Me.Pic_Input2.Name = "Pic_Input2"
        Me.Pic_Input2.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input2.TabIndex = 14
        Me.Pic_Input2.TabStop = False
        '
        'Pic_Input3
        '
        Me.Pic_Input3.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input3.Image = CType(resources.GetObject("Pic_Input3.Image"), System.Drawing.Image)
        Me.Pic_Input3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input3.Location = New System.Drawing.Point(3, 50)
        Me.Pic_Input3.Name = "Pic_Input3"
        Me.Pic_Input3.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input3.TabIndex = 16
        Me.Pic_Input3.TabStop = False
        '
        'Pic_Input4
        '
        Me.Pic_Input4.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input4.Image = CType(resources.GetObject("Pic_Input4.Image"), System.Drawing.Image)
        Me.Pic_Input4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input4.Location = New System.Drawing.Point(3, 73)
        Me.Pic_Input4.Name = "Pic_Input4"
        Me.Pic_Input4.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input4.TabIndex = 18
        Me.Pic_Input4.TabStop = False
        '
        'Pic_Input5
        '
        Me.Pic_Input5.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input5.Image = CType(resources.GetObject("Pic_Input5.Image"), System.Drawing.Image)
        Me.Pic_Input5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input5.Location = New System.Drawing.Point(3, 96)
        Me.Pic_Input5.Name = "Pic_Input5"
        Me.Pic_Input5.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input5.TabIndex = 20
        Me.Pic_Input5.TabStop = False
        '
        'Pic_Input6
        '
        Me.Pic_Input6.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input6.Image = CType(resources.GetObject("Pic_Input6.Image"), System.Drawing.Image)
        Me.Pic_Input6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input6.Location = New System.Drawing.Point(3, 119)
        Me.Pic_Input6.Name = "Pic_Input6"
        Me.Pic_Input6.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input6.TabIndex = 22
        Me.Pic_Input6.TabStop = False
        '
        'Pic_Input7
        '
        Me.Pic_Input7.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input7.Image = CType(resources.GetObject("Pic_Input7.Image"), System.Drawing.Image)
        Me.Pic_Input7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input7.Location = New System.Drawing.Point(3, 142)
        Me.Pic_Input7.Name = "Pic_Input7"
        Me.Pic_Input7.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input7.TabIndex = 24
        Me.Pic_Input7.TabStop = False
        '
        'Pic_Input8
        '
        Me.Pic_Input8.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input8.Image = CType(resources.GetObject("Pic_Input8.Image"), System.Drawing.Image)
        Me.Pic_Input8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input8.Location = New System.Drawing.Point(3, 165)
        Me.Pic_Input8.Name = "Pic_Input8"
        Me.Pic_Input8.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input8.TabIndex = 26
        Me.Pic_Input8.TabStop = False
        '
        'Pic_Input9
        '
        Me.Pic_Input9.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input9.Image = CType(resources.GetObject("Pic_Input9.Image"), System.Drawing.Image)
        Me.Pic_Input9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input9.Location = New System.Drawing.Point(3, 188)
        Me.Pic_Input9.Name = "Pic_Input9"
        Me.Pic_Input9.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input9.TabIndex = 28
        Me.Pic_Input9.TabStop = False
        '
        'Pic_Input10
        '
        Me.Pic_Input10.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input10.Image = CType(resources.GetObject("Pic_Input10.Image"), System.Drawing.Image)
        Me.Pic_Input10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Input10.Location = New System.Drawing.Point(3, 211)
        Me.Pic_Input10.Name = "Pic_Input10"
        Me.Pic_Input10.Size = New System.Drawing.Size(32, 16)
        Me.Pic_Input10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Input10.TabIndex = 31
        Me.Pic_Input10.TabStop = False
        Me.Pic_Input10.Visible = False
        '
        'LblC_49
        '
        Me.LblC_49.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_49.ForeColor = System.Drawing.Color.Black
        Me.LblC_49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_49.Location = New System.Drawing.Point(9, 204)
        Me.LblC_49.Name = "LblC_49"
        Me.LblC_49.Size = New System.Drawing.Size(181, 16)
        Me.LblC_49.TabIndex = 27
        Me.LblC_49.Text = "输入口 9"
        '
        'LblC_48
        '
        Me.LblC_48.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_48.ForeColor = System.Drawing.Color.Black
        Me.LblC_48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_48.Location = New System.Drawing.Point(9, 181)
        Me.LblC_48.Name = "LblC_48"
        Me.LblC_48.Size = New System.Drawing.Size(181, 16)
        Me.LblC_48.TabIndex = 25
        Me.LblC_48.Text = "输入口 8"
        '
        'LblC_47
        '
        Me.LblC_47.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_47.ForeColor = System.Drawing.Color.Black
        Me.LblC_47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_47.Location = New System.Drawing.Point(9, 158)
        Me.LblC_47.Name = "LblC_47"
        Me.LblC_47.Size = New System.Drawing.Size(181, 16)
        Me.LblC_47.TabIndex = 23
        Me.LblC_47.Text = "输入口 7"
        '
        'LblC_46
        '
        Me.LblC_46.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_46.ForeColor = System.Drawing.Color.Black
        Me.LblC_46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_46.Location = New System.Drawing.Point(9, 135)
        Me.LblC_46.Name = "LblC_46"
        Me.LblC_46.Size = New System.Drawing.Size(181, 16)
        Me.LblC_46.TabIndex = 21
        Me.LblC_46.Text = "输入口 6"
        '
        'LblC_45
        '
        Me.LblC_45.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_45.ForeColor = System.Drawing.Color.Black
        Me.LblC_45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_45.Location = New System.Drawing.Point(9, 112)
        Me.LblC_45.Name = "LblC_45"
        Me.LblC_45.Size = New System.Drawing.Size(181, 16)
        Me.LblC_45.TabIndex = 19
        Me.LblC_45.Text = "输入口 5"
        '
        'LblC_44
        '
        Me.LblC_44.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_44.ForeColor = System.Drawing.Color.Black
        Me.LblC_44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_44.Location = New System.Drawing.Point(9, 89)
        Me.LblC_44.Name = "LblC_44"
        Me.LblC_44.Size = New System.Drawing.Size(181, 16)
        Me.LblC_44.TabIndex = 17
        Me.LblC_44.Text = "输入口 4"
        '
        'LblC_43
        '
        Me.LblC_43.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_43.ForeColor = System.Drawing.Color.Black
        Me.LblC_43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_43.Location = New System.Drawing.Point(9, 66)
        Me.LblC_43.Name = "LblC_43"
        Me.LblC_43.Size = New System.Drawing.Size(181, 16)
        Me.LblC_43.TabIndex = 15
        Me.LblC_43.Text = "输入口 3"
        '
        'LblC_41
        '
        Me.LblC_41.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_41.ForeColor = System.Drawing.Color.Black
        Me.LblC_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_41.Location = New System.Drawing.Point(9, 20)
        Me.LblC_41.Name = "LblC_41"
        Me.LblC_41.Size = New System.Drawing.Size(181, 16)
        Me.LblC_41.TabIndex = 13
        Me.LblC_41.Text = "输入口 1"
        '
        'LblC_42
        '
        Me.LblC_42.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_42.ForeColor = System.Drawing.Color.Black
        Me.LblC_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_42.Location = New System.Drawing.Point(9, 43)
        Me.LblC_42.Name = "LblC_42"
        Me.LblC_42.Size = New System.Drawing.Size(181, 16)
        Me.LblC_42.TabIndex = 0
        Me.LblC_42.Text = "输入口 2"
        '
        'LblC_411
        '
        Me.LblC_411.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_411.ForeColor = System.Drawing.Color.Black
        Me.LblC_411.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_411.Location = New System.Drawing.Point(8, 250)
        Me.LblC_411.Name = "LblC_411"
        Me.LblC_411.Size = New System.Drawing.Size(150, 16)
        Me.LblC_411.TabIndex = 58
        Me.LblC_411.Text = "紧急停机"
        '
        'LblC_410
        '
        Me.LblC_410.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_410.ForeColor = System.Drawing.Color.Black
        Me.LblC_410.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_410.Location = New System.Drawing.Point(9, 227)
        Me.LblC_410.Name = "LblC_410"
        Me.LblC_410.Size = New System.Drawing.Size(181, 16)
        Me.LblC_410.TabIndex = 35
        Me.LblC_410.Text = "输入口 10"
        Me.LblC_410.Visible = False
        '
        'LblV_21
        '
        Me.LblV_21.AutoSize = True
        Me.LblV_21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_21.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_21.Location = New System.Drawing.Point(936, 379)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.Size = New System.Drawing.Size(32, 19)
        Me.LblV_21.TabIndex = 1
        Me.LblV_21.Text = "- - -"
        Me.LblV_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_21.Visible = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ListBox5)
        Me.GroupBox15.Controls.Add(Me.ListBox1)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm3)
        Me.GroupBox15.Controls.Add(Me.ListBox2)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm4)
        Me.GroupBox15.Controls.Add(Me.ListBox3)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm5)
        Me.GroupBox15.Controls.Add(Me.ListBox4)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm1)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm2)
        Me.GroupBox15.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Location = New System.Drawing.Point(14, 1038)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(946, 157)
        Me.GroupBox15.TabIndex = 68
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "报警"
        '
        'ListBox5
        '
        Me.ListBox5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.HorizontalScrollbar = True
        Me.ListBox5.ItemHeight = 14
        Me.ListBox5.Location = New System.Drawing.Point(738, 46)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(175, 102)
        Me.ListBox5.TabIndex = 13
        Me.ListBox5.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(4, 46)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(175, 102)
        Me.ListBox1.TabIndex = 12
        Me.ListBox1.Visible = False
        '
        'Lbl_Alarm3
        '
        Me.Lbl_Alarm3.BackColor = System.Drawing.Color.Olive
        Me.Lbl_Alarm3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm3.ForeColor = System.Drawing.Color.White
        Me.Lbl_Alarm3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm3.Location = New System.Drawing.Point(374, 17)
        Me.Lbl_Alarm3.Name = "Lbl_Alarm3"
        Me.Lbl_Alarm3.Size = New System.Drawing.Size(175, 26)
        Me.Lbl_Alarm3.TabIndex = 11
        Me.Lbl_Alarm3.Text = "分闸报警"
        Me.Lbl_Alarm3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm3.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.HorizontalScrollbar = True
        Me.ListBox2.ItemHeight = 14
        Me.ListBox2.Location = New System.Drawing.Point(189, 46)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(175, 102)
        Me.ListBox2.TabIndex = 10
        Me.ListBox2.Visible = False
        '
        'Lbl_Alarm4
        '
        Me.Lbl_Alarm4.BackColor = System.Drawing.Color.Yellow
        Me.Lbl_Alarm4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm4.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Alarm4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm4.Location = New System.Drawing.Point(555, 17)
        Me.Lbl_Alarm4.Name = "Lbl_Alarm4"
        Me.Lbl_Alarm4.Size = New System.Drawing.Size(175, 26)
        Me.Lbl_Alarm4.TabIndex = 9
        Me.Lbl_Alarm4.Text = "警告"
        Me.Lbl_Alarm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm4.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.HorizontalScrollbar = True
        Me.ListBox3.ItemHeight = 14
        Me.ListBox3.Location = New System.Drawing.Point(374, 46)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(175, 102)
        Me.ListBox3.TabIndex = 8
        Me.ListBox3.Visible = False
        '
        'Lbl_Alarm5
        '
        Me.Lbl_Alarm5.BackColor = System.Drawing.Color.LimeGreen
        Me.Lbl_Alarm5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm5.ForeColor = System.Drawing.Color.White
        Me.Lbl_Alarm5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm5.Location = New System.Drawing.Point(738, 17)
        Me.Lbl_Alarm5.Name = "Lbl_Alarm5"
        Me.Lbl_Alarm5.Size = New System.Drawing.Size(175, 26)
        Me.Lbl_Alarm5.TabIndex = 7
        Me.Lbl_Alarm5.Text = "指  示"
        Me.Lbl_Alarm5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm5.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.HorizontalScrollbar = True
        Me.ListBox4.ItemHeight = 14
        Me.ListBox4.Location = New System.Drawing.Point(555, 46)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(175, 102)
        Me.ListBox4.TabIndex = 5
        Me.ListBox4.Visible = False
        '
        'Lbl_Alarm1
        '
        Me.Lbl_Alarm1.BackColor = System.Drawing.Color.Red
        Me.Lbl_Alarm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm1.ForeColor = System.Drawing.Color.White
        Me.Lbl_Alarm1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm1.Location = New System.Drawing.Point(4, 17)
        Me.Lbl_Alarm1.Name = "Lbl_Alarm1"
        Me.Lbl_Alarm1.Size = New System.Drawing.Size(175, 26)
        Me.Lbl_Alarm1.TabIndex = 2
        Me.Lbl_Alarm1.Text = "停机报警"
        Me.Lbl_Alarm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm1.Visible = False
        '
        'Lbl_Alarm2
        '
        Me.Lbl_Alarm2.BackColor = System.Drawing.Color.Purple
        Me.Lbl_Alarm2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm2.ForeColor = System.Drawing.Color.White
        Me.Lbl_Alarm2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm2.Location = New System.Drawing.Point(189, 17)
        Me.Lbl_Alarm2.Name = "Lbl_Alarm2"
        Me.Lbl_Alarm2.Size = New System.Drawing.Size(175, 26)
        Me.Lbl_Alarm2.TabIndex = 0
        Me.Lbl_Alarm2.Text = "跳闸停机"
        Me.Lbl_Alarm2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm2.Visible = False
        '
        'LblC_210
        '
        Me.LblC_210.AutoSize = True
        Me.LblC_210.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_210.ForeColor = System.Drawing.Color.Black
        Me.LblC_210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_210.Location = New System.Drawing.Point(779, 356)
        Me.LblC_210.Name = "LblC_210"
        Me.LblC_210.Size = New System.Drawing.Size(77, 14)
        Me.LblC_210.TabIndex = 0
        Me.LblC_210.Text = "发动机温度"
        Me.LblC_210.Visible = False
        '
        'LblV_210
        '
        Me.LblV_210.AutoSize = True
        Me.LblV_210.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_210.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_210.Location = New System.Drawing.Point(936, 354)
        Me.LblV_210.Name = "LblV_210"
        Me.LblV_210.Size = New System.Drawing.Size(32, 19)
        Me.LblV_210.TabIndex = 1
        Me.LblV_210.Text = "- - -"
        Me.LblV_210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_210.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.LblV_312)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.LblV_311)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.LblV_36)
        Me.GroupBox3.Controls.Add(Me.LblV_35)
        Me.GroupBox3.Controls.Add(Me.LblV_34)
        Me.GroupBox3.Controls.Add(Me.LblV_32)
        Me.GroupBox3.Controls.Add(Me.LblV_33)
        Me.GroupBox3.Controls.Add(Me.LblV_37)
        Me.GroupBox3.Controls.Add(Me.LblV_310)
        Me.GroupBox3.Controls.Add(Me.LblV_31)
        Me.GroupBox3.Controls.Add(Me.LblV_38)
        Me.GroupBox3.Controls.Add(Me.LblV_39)
        Me.GroupBox3.Controls.Add(Me.LblC_38)
        Me.GroupBox3.Controls.Add(Me.LblC_31)
        Me.GroupBox3.Controls.Add(Me.LblC_33)
        Me.GroupBox3.Controls.Add(Me.LblC_37)
        Me.GroupBox3.Controls.Add(Me.LblC_310)
        Me.GroupBox3.Controls.Add(Me.LblC_32)
        Me.GroupBox3.Controls.Add(Me.LblC_39)
        Me.GroupBox3.Controls.Add(Me.LblC_34)
        Me.GroupBox3.Controls.Add(Me.LblC_36)
        Me.GroupBox3.Controls.Add(Me.LblC_35)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(14, 650)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(473, 214)
        Me.GroupBox3.TabIndex = 67
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "增强信息"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Sienna
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(338, 130)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 19)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "- - -"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(228, 131)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 14)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "尿素液位"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Sienna
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(338, 103)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(32, 19)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "- - -"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(228, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 14)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "发动机负载率"
        '
        'LblV_312
        '
        Me.LblV_312.AutoSize = True
        Me.LblV_312.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_312.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_312.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_312.Location = New System.Drawing.Point(338, 183)
        Me.LblV_312.Name = "LblV_312"
        Me.LblV_312.Size = New System.Drawing.Size(32, 19)
        Me.LblV_312.TabIndex = 27
        Me.LblV_312.Text = "- - -"
        Me.LblV_312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(228, 186)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 14)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "SCR出口温度"
        '
        'LblV_311
        '
        Me.LblV_311.AutoSize = True
        Me.LblV_311.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_311.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_311.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_311.Location = New System.Drawing.Point(338, 157)
        Me.LblV_311.Name = "LblV_311"
        Me.LblV_311.Size = New System.Drawing.Size(32, 19)
        Me.LblV_311.TabIndex = 25
        Me.LblV_311.Text = "- - -"
        Me.LblV_311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(228, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 14)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "SCR进气温度"
        '
        'LblV_36
        '
        Me.LblV_36.AutoSize = True
        Me.LblV_36.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_36.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_36.Location = New System.Drawing.Point(97, 155)
        Me.LblV_36.Name = "LblV_36"
        Me.LblV_36.Size = New System.Drawing.Size(32, 19)
        Me.LblV_36.TabIndex = 1
        Me.LblV_36.Text = "- - -"
        Me.LblV_36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_35
        '
        Me.LblV_35.AutoSize = True
        Me.LblV_35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_35.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_35.Location = New System.Drawing.Point(97, 129)
        Me.LblV_35.Name = "LblV_35"
        Me.LblV_35.Size = New System.Drawing.Size(32, 19)
        Me.LblV_35.TabIndex = 1
        Me.LblV_35.Text = "- - -"
        Me.LblV_35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_34
        '
        Me.LblV_34.AutoSize = True
        Me.LblV_34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_34.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_34.Location = New System.Drawing.Point(97, 103)
        Me.LblV_34.Name = "LblV_34"
        Me.LblV_34.Size = New System.Drawing.Size(32, 19)
        Me.LblV_34.TabIndex = 1
        Me.LblV_34.Text = "- - -"
        Me.LblV_34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_32
        '
        Me.LblV_32.AutoSize = True
        Me.LblV_32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_32.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_32.Location = New System.Drawing.Point(97, 51)
        Me.LblV_32.Name = "LblV_32"
        Me.LblV_32.Size = New System.Drawing.Size(32, 19)
        Me.LblV_32.TabIndex = 1
        Me.LblV_32.Text = "- - -"
        Me.LblV_32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_33
        '
        Me.LblV_33.AutoSize = True
        Me.LblV_33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_33.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_33.Location = New System.Drawing.Point(97, 25)
        Me.LblV_33.Name = "LblV_33"
        Me.LblV_33.Size = New System.Drawing.Size(32, 19)
        Me.LblV_33.TabIndex = 1
        Me.LblV_33.Text = "- - -"
        Me.LblV_33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_37
        '
        Me.LblV_37.AutoSize = True
        Me.LblV_37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_37.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_37.Location = New System.Drawing.Point(338, 24)
        Me.LblV_37.Name = "LblV_37"
        Me.LblV_37.Size = New System.Drawing.Size(32, 19)
        Me.LblV_37.TabIndex = 1
        Me.LblV_37.Text = "- - -"
        Me.LblV_37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_310
        '
        Me.LblV_310.AutoSize = True
        Me.LblV_310.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_310.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_310.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_310.Location = New System.Drawing.Point(338, 76)
        Me.LblV_310.Name = "LblV_310"
        Me.LblV_310.Size = New System.Drawing.Size(32, 19)
        Me.LblV_310.TabIndex = 1
        Me.LblV_310.Text = "- - -"
        Me.LblV_310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_31
        '
        Me.LblV_31.AutoSize = True
        Me.LblV_31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_31.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_31.Location = New System.Drawing.Point(97, 77)
        Me.LblV_31.Name = "LblV_31"
        Me.LblV_31.Size = New System.Drawing.Size(32, 19)
        Me.LblV_31.TabIndex = 1
        Me.LblV_31.Text = "- - -"
        Me.LblV_31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_38
        '
        Me.LblV_38.AutoSize = True
        Me.LblV_38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_38.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_38.Location = New System.Drawing.Point(97, 181)
        Me.LblV_38.Name = "LblV_38"
        Me.LblV_38.Size = New System.Drawing.Size(32, 19)
        Me.LblV_38.TabIndex = 0
        Me.LblV_38.Text = "- - -"
        Me.LblV_38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_39
        '
        Me.LblV_39.AutoSize = True
        Me.LblV_39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_39.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_39.Location = New System.Drawing.Point(338, 51)
        Me.LblV_39.Name = "LblV_39"
        Me.LblV_39.Size = New System.Drawing.Size(32, 19)
        Me.LblV_39.TabIndex = 1
        Me.LblV_39.Text = "- - -"
        Me.LblV_39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_38
        '
        Me.LblC_38.AutoSize = True
        Me.LblC_38.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_38.ForeColor = System.Drawing.Color.Black
        Me.LblC_38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_38.Location = New System.Drawing.Point(6, 184)
        Me.LblC_38.Name = "LblC_38"
        Me.LblC_38.Size = New System.Drawing.Size(77, 14)
        Me.LblC_38.TabIndex = 15
        Me.LblC_38.Text = "冷却液压力"
        '
        'LblC_31
        '
        Me.LblC_31.AutoSize = True
        Me.LblC_31.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_31.ForeColor = System.Drawing.Color.Black
        Me.LblC_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_31.Location = New System.Drawing.Point(6, 79)
        Me.LblC_31.Name = "LblC_31"
        Me.LblC_31.Size = New System.Drawing.Size(63, 14)
        Me.LblC_31.TabIndex = 16
        Me.LblC_31.Text = "燃油压力"
        '
        'LblC_33
        '
        Me.LblC_33.AutoSize = True
        Me.LblC_33.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_33.ForeColor = System.Drawing.Color.Black
        Me.LblC_33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_33.Location = New System.Drawing.Point(6, 27)
        Me.LblC_33.Name = "LblC_33"
        Me.LblC_33.Size = New System.Drawing.Size(63, 14)
        Me.LblC_33.TabIndex = 22
        Me.LblC_33.Text = "机油温度"
        '
        'LblC_37
        '
        Me.LblC_37.AutoSize = True
        Me.LblC_37.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_37.ForeColor = System.Drawing.Color.Black
        Me.LblC_37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_37.Location = New System.Drawing.Point(228, 27)
        Me.LblC_37.Name = "LblC_37"
        Me.LblC_37.Size = New System.Drawing.Size(63, 14)
        Me.LblC_37.TabIndex = 22
        Me.LblC_37.Text = "冷却液位"
        '
        'LblC_310
        '
        Me.LblC_310.AutoSize = True
        Me.LblC_310.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_310.ForeColor = System.Drawing.Color.Black
        Me.LblC_310.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_310.Location = New System.Drawing.Point(228, 79)
        Me.LblC_310.Name = "LblC_310"
        Me.LblC_310.Size = New System.Drawing.Size(91, 14)
        Me.LblC_310.TabIndex = 22
        Me.LblC_310.Text = "累计燃油消耗"
        '
        'LblC_32
        '
        Me.LblC_32.AutoSize = True
        Me.LblC_32.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_32.ForeColor = System.Drawing.Color.Black
        Me.LblC_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_32.Location = New System.Drawing.Point(6, 53)
        Me.LblC_32.Name = "LblC_32"
        Me.LblC_32.Size = New System.Drawing.Size(63, 14)
        Me.LblC_32.TabIndex = 17
        Me.LblC_32.Text = "燃油温度"
        '
        'LblC_39
        '
        Me.LblC_39.AutoSize = True
        Me.LblC_39.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_39.ForeColor = System.Drawing.Color.Black
        Me.LblC_39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_39.Location = New System.Drawing.Point(228, 54)
        Me.LblC_39.Name = "LblC_39"
        Me.LblC_39.Size = New System.Drawing.Size(63, 14)
        Me.LblC_39.TabIndex = 21
        Me.LblC_39.Text = "燃油消耗"
        '
        'LblC_34
        '
        Me.LblC_34.AutoSize = True
        Me.LblC_34.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_34.ForeColor = System.Drawing.Color.Black
        Me.LblC_34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_34.Location = New System.Drawing.Point(6, 105)
        Me.LblC_34.Name = "LblC_34"
        Me.LblC_34.Size = New System.Drawing.Size(77, 14)
        Me.LblC_34.TabIndex = 18
        Me.LblC_34.Text = "进气口温度"
        '
        'LblC_36
        '
        Me.LblC_36.AutoSize = True
        Me.LblC_36.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_36.ForeColor = System.Drawing.Color.Black
        Me.LblC_36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_36.Location = New System.Drawing.Point(6, 157)
        Me.LblC_36.Name = "LblC_36"
        Me.LblC_36.Size = New System.Drawing.Size(63, 14)
        Me.LblC_36.TabIndex = 20
        Me.LblC_36.Text = "涡轮压力"
        '
        'LblC_35
        '
        Me.LblC_35.AutoSize = True
        Me.LblC_35.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_35.ForeColor = System.Drawing.Color.Black
        Me.LblC_35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_35.Location = New System.Drawing.Point(6, 131)
        Me.LblC_35.Name = "LblC_35"
        Me.LblC_35.Size = New System.Drawing.Size(77, 14)
        Me.LblC_35.TabIndex = 19
        Me.LblC_35.Text = "排气口温度"
        '
        'LblC_22
        '
        Me.LblC_22.AutoSize = True
        Me.LblC_22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_22.ForeColor = System.Drawing.Color.Black
        Me.LblC_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_22.Location = New System.Drawing.Point(779, 406)
        Me.LblC_22.Name = "LblC_22"
        Me.LblC_22.Size = New System.Drawing.Size(63, 14)
        Me.LblC_22.TabIndex = 0
        Me.LblC_22.Text = "机油压力"
        Me.LblC_22.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.LblV_S10)
        Me.GroupBox2.Controls.Add(Me.LblV_S9)
        Me.GroupBox2.Controls.Add(Me.LblV_S8)
        Me.GroupBox2.Controls.Add(Me.LblV_S7)
        Me.GroupBox2.Controls.Add(Me.LblV_S6)
        Me.GroupBox2.Controls.Add(Me.LblV_S5)
        Me.GroupBox2.Controls.Add(Me.LblV_S4)
        Me.GroupBox2.Controls.Add(Me.LblV_S3)
        Me.GroupBox2.Controls.Add(Me.LblV_S2)
        Me.GroupBox2.Controls.Add(Me.LblC_S10)
        Me.GroupBox2.Controls.Add(Me.LblC_S9)
        Me.GroupBox2.Controls.Add(Me.LblC_S8)
        Me.GroupBox2.Controls.Add(Me.LblC_S7)
        Me.GroupBox2.Controls.Add(Me.LblC_S6)
        Me.GroupBox2.Controls.Add(Me.LblC_S5)
        Me.GroupBox2.Controls.Add(Me.LblC_S4)
        Me.GroupBox2.Controls.Add(Me.LblC_S3)
        Me.GroupBox2.Controls.Add(Me.LblC_S2)
        Me.GroupBox2.Controls.Add(Me.LblV_S1)
        Me.GroupBox2.Controls.Add(Me.LblC_S1)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(14, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(473, 509)
        Me.GroupBox2.TabIndex = 66
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "传感器信息"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.Sienna
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(161, 175)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 19)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "- - -"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.Sienna
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(161, 145)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 19)
        Me.Label25.TabIndex = 32
        Me.Label25.Text = "- - -"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Sienna
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(161, 115)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 19)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "- - -"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Sienna
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(161, 85)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 19)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "- - -"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Sienna
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(161, 55)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 19)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "- - -"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Sienna
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(161, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 19)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "- - -"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(6, 175)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 14)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "管网压力"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(6, 145)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 14)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "进水压力"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(6, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 14)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "出水压力"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(5, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 14)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "燃油位"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(5, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 14)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "发动机油压"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(6, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 14)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "发动机温度"
        '
        'LblV_S10
        '
        Me.LblV_S10.AutoSize = True
        Me.LblV_S10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S10.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S10.Location = New System.Drawing.Point(162, 484)
        Me.LblV_S10.Name = "LblV_S10"
        Me.LblV_S10.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S10.TabIndex = 21
        Me.LblV_S10.Text = "- - -"
        Me.LblV_S10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_S9
        '
        Me.LblV_S9.AutoSize = True
        Me.LblV_S9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S9.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S9.Location = New System.Drawing.Point(162, 454)
        Me.LblV_S9.Name = "LblV_S9"
        Me.LblV_S9.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S9.TabIndex = 20
        Me.LblV_S9.Text = "- - -"
        Me.LblV_S9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_S8
        '
        Me.LblV_S8.AutoSize = True
        Me.LblV_S8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S8.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S8.Location = New System.Drawing.Point(162, 424)
        Me.LblV_S8.Name = "LblV_S8"
        Me.LblV_S8.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S8.TabIndex = 19
        Me.LblV_S8.Text = "- - -"
        Me.LblV_S8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_S7
        '
        Me.LblV_S7.AutoSize = True
        Me.LblV_S7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S7.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S7.Location = New System.Drawing.Point(162, 394)
        Me.LblV_S7.Name = "LblV_S7"
        Me.LblV_S7.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S7.TabIndex = 18
        Me.LblV_S7.Text = "- - -"
        Me.LblV_S7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_S6
        '
        Me.LblV_S6.AutoSize = True
        Me.LblV_S6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S6.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S6.Location = New System.Drawing.Point(162, 364)
        Me.LblV_S6.Name = "LblV_S6"
        Me.LblV_S6.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S6.TabIndex = 17
        Me.LblV_S6.Text = "- - -"
        Me.LblV_S6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_S5
        '
        Me.LblV_S5.AutoSize = True
        Me.LblV_S5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S5.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S5.Location = New System.Drawing.Point(161, 334)
        Me.LblV_S5.Name = "LblV_S5"
        Me.LblV_S5.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S5.TabIndex = 16
        Me.LblV_S5.Text = "- - -"
        Me.LblV_S5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_S4
        '
        Me.LblV_S4.AutoSize = True
        Me.LblV_S4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S4.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S4.Location = New System.Drawing.Point(162, 304)
        Me.LblV_S4.Name = "LblV_S4"
        Me.LblV_S4.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S4.TabIndex = 15
        Me.LblV_S4.Text = "- - -"
        Me.LblV_S4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_S3
        '
        Me.LblV_S3.AutoSize = True
        Me.LblV_S3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S3.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S3.Location = New System.Drawing.Point(162, 274)
        Me.LblV_S3.Name = "LblV_S3"
        Me.LblV_S3.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S3.TabIndex = 14
        Me.LblV_S3.Text = "- - -"
        Me.LblV_S3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_S2
        '
        Me.LblV_S2.AutoSize = True
        Me.LblV_S2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S2.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S2.Location = New System.Drawing.Point(162, 244)
        Me.LblV_S2.Name = "LblV_S2"
        Me.LblV_S2.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S2.TabIndex = 13
        Me.LblV_S2.Text = "- - -"
        Me.LblV_S2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_S10
        '
        Me.LblC_S10.AutoSize = True
        Me.LblC_S10.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S10.ForeColor = System.Drawing.Color.Black
        Me.LblC_S10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S10.Location = New System.Drawing.Point(6, 487)
        Me.LblC_S10.Name = "LblC_S10"
        Me.LblC_S10.Size = New System.Drawing.Size(105, 14)
        Me.LblC_S10.TabIndex = 12
        Me.LblC_S10.Text = "可编程传感器10"
        '
        'LblC_S9
        '
        Me.LblC_S9.AutoSize = True
        Me.LblC_S9.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S9.ForeColor = System.Drawing.Color.Black
        Me.LblC_S9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S9.Location = New System.Drawing.Point(6, 457)
        Me.LblC_S9.Name = "LblC_S9"
        Me.LblC_S9.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S9.TabIndex = 11
        Me.LblC_S9.Text = "可编程传感器9"
        '
        'LblC_S8
        '
        Me.LblC_S8.AutoSize = True
        Me.LblC_S8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S8.ForeColor = System.Drawing.Color.Black
        Me.LblC_S8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S8.Location = New System.Drawing.Point(6, 427)
        Me.LblC_S8.Name = "LblC_S8"
        Me.LblC_S8.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S8.TabIndex = 10
        Me.LblC_S8.Text = "可编程传感器8"
        '
        'LblC_S7
        '
        Me.LblC_S7.AutoSize = True
        Me.LblC_S7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S7.ForeColor = System.Drawing.Color.Black
        Me.LblC_S7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S7.Location = New System.Drawing.Point(6, 397)
        Me.LblC_S7.Name = "LblC_S7"
        Me.LblC_S7.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S7.TabIndex = 9
        Me.LblC_S7.Text = "可编程传感器7"
        '
        'LblC_S6
        '
        Me.LblC_S6.AutoSize = True
        Me.LblC_S6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S6.ForeColor = System.Drawing.Color.Black
        Me.LblC_S6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S6.Location = New System.Drawing.Point(6, 367)
        Me.LblC_S6.Name = "LblC_S6"
        Me.LblC_S6.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S6.TabIndex = 8
        Me.LblC_S6.Text = "可编程传感器6"
        '
        'LblC_S5
        '
        Me.LblC_S5.AutoSize = True
        Me.LblC_S5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S5.ForeColor = System.Drawing.Color.Black
        Me.LblC_S5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S5.Location = New System.Drawing.Point(6, 337)
        Me.LblC_S5.Name = "LblC_S5"
        Me.LblC_S5.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S5.TabIndex = 7
        Me.LblC_S5.Text = "可编程传感器5"
        '
        'LblC_S4
        '
        Me.LblC_S4.AutoSize = True
        Me.LblC_S4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S4.ForeColor = System.Drawing.Color.Black
        Me.LblC_S4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S4.Location = New System.Drawing.Point(6, 307)
        Me.LblC_S4.Name = "LblC_S4"
        Me.LblC_S4.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S4.TabIndex = 6
        Me.LblC_S4.Text = "可编程传感器4"
        '
        'LblC_S3
        '
        Me.LblC_S3.AutoSize = True
        Me.LblC_S3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S3.ForeColor = System.Drawing.Color.Black
        Me.LblC_S3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S3.Location = New System.Drawing.Point(6, 277)
        Me.LblC_S3.Name = "LblC_S3"
        Me.LblC_S3.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S3.TabIndex = 5
        Me.LblC_S3.Text = "可编程传感器3"
        '
        'LblC_S2
        '
        Me.LblC_S2.AutoSize = True
        Me.LblC_S2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S2.ForeColor = System.Drawing.Color.Black
        Me.LblC_S2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S2.Location = New System.Drawing.Point(6, 247)
        Me.LblC_S2.Name = "LblC_S2"
        Me.LblC_S2.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S2.TabIndex = 4
        Me.LblC_S2.Text = "可编程传感器2"
        '
        'LblV_S1
        '
        Me.LblV_S1.AutoSize = True
        Me.LblV_S1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_S1.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_S1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_S1.Location = New System.Drawing.Point(162, 214)
        Me.LblV_S1.Name = "LblV_S1"
        Me.LblV_S1.Size = New System.Drawing.Size(32, 19)
        Me.LblV_S1.TabIndex = 3
        Me.LblV_S1.Text = "- - -"
        Me.LblV_S1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_S1
        '
        Me.LblC_S1.AutoSize = True
        Me.LblC_S1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_S1.ForeColor = System.Drawing.Color.Black
        Me.LblC_S1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_S1.Location = New System.Drawing.Point(6, 217)
        Me.LblC_S1.Name = "LblC_S1"
        Me.LblC_S1.Size = New System.Drawing.Size(98, 14)
        Me.LblC_S1.TabIndex = 2
        Me.LblC_S1.Text = "可编程传感器1"
        '
        'LblV_24
        '
        Me.LblV_24.AutoSize = True
        Me.LblV_24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_24.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_24.Location = New System.Drawing.Point(936, 429)
        Me.LblV_24.Name = "LblV_24"
        Me.LblV_24.Size = New System.Drawing.Size(32, 19)
        Me.LblV_24.TabIndex = 1
        Me.LblV_24.Text = "- - -"
        Me.LblV_24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_24.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LblC_1203)
        Me.GroupBox12.Controls.Add(Me.LblV_1205)
        Me.GroupBox12.Controls.Add(Me.LblV_1204)
        Me.GroupBox12.Controls.Add(Me.LblV_1201)
        Me.GroupBox12.Controls.Add(Me.LblC_1202)
        Me.GroupBox12.Controls.Add(Me.LblC_1205)
        Me.GroupBox12.Controls.Add(Me.LblC_1204)
        Me.GroupBox12.Controls.Add(Me.LblC_1201)
        Me.GroupBox12.Controls.Add(Me.LblV_1202)
        Me.GroupBox12.Controls.Add(Me.LblV_1203)
        Me.GroupBox12.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(493, 294)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(274, 156)
        Me.GroupBox12.TabIndex = 66
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "维护倒计时"
        '
        'LblC_1203
        '
        Me.LblC_1203.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1203.ForeColor = System.Drawing.Color.Black
        Me.LblC_1203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1203.Location = New System.Drawing.Point(6, 75)
        Me.LblC_1203.Name = "LblC_1203"
        Me.LblC_1203.Size = New System.Drawing.Size(115, 14)
        Me.LblC_1203.TabIndex = 25
        Me.LblC_1203.Text = "维护3"
        '
        'LblV_1205
        '
        Me.LblV_1205.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1205.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1205.Location = New System.Drawing.Point(122, 122)
        Me.LblV_1205.Name = "LblV_1205"
        Me.LblV_1205.Size = New System.Drawing.Size(110, 19)
        Me.LblV_1205.TabIndex = 1
        Me.LblV_1205.Text = "- - -"
        Me.LblV_1205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1204
        '
        Me.LblV_1204.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1204.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1204.Location = New System.Drawing.Point(122, 99)
        Me.LblV_1204.Name = "LblV_1204"
        Me.LblV_1204.Size = New System.Drawing.Size(110, 19)
        Me.LblV_1204.TabIndex = 1
        Me.LblV_1204.Text = "- - -"
        Me.LblV_1204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1201
        '
        Me.LblV_1201.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1201.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1201.Location = New System.Drawing.Point(122, 25)
        Me.LblV_1201.Name = "LblV_1201"
        Me.LblV_1201.Size = New System.Drawing.Size(110, 19)
        Me.LblV_1201.TabIndex = 1
        Me.LblV_1201.Text = "- - -"
        Me.LblV_1201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_1202
        '
        Me.LblC_1202.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1202.ForeColor = System.Drawing.Color.Black
        Me.LblC_1202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1202.Location = New System.Drawing.Point(6, 50)
        Me.LblC_1202.Name = "LblC_1202"
        Me.LblC_1202.Size = New System.Drawing.Size(115, 14)
        Me.LblC_1202.TabIndex = 25
        Me.LblC_1202.Text = "维护2"
        '
        'LblC_1205
        '
        Me.LblC_1205.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1205.ForeColor = System.Drawing.Color.Black
        Me.LblC_1205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1205.Location = New System.Drawing.Point(6, 125)
        Me.LblC_1205.Name = "LblC_1205"
        Me.LblC_1205.Size = New System.Drawing.Size(115, 14)
        Me.LblC_1205.TabIndex = 24
        Me.LblC_1205.Text = "维护5"
        '
        'LblC_1204
        '
        Me.LblC_1204.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1204.ForeColor = System.Drawing.Color.Black
        Me.LblC_1204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1204.Location = New System.Drawing.Point(6, 102)
        Me.LblC_1204.Name = "LblC_1204"
        Me.LblC_1204.Size = New System.Drawing.Size(115, 14)
        Me.LblC_1204.TabIndex = 24
        Me.LblC_1204.Text = "维护4"
        '
        'LblC_1201
        '
        Me.LblC_1201.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1201.ForeColor = System.Drawing.Color.Black
        Me.LblC_1201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1201.Location = New System.Drawing.Point(6, 27)
        Me.LblC_1201.Name = "LblC_1201"
        Me.LblC_1201.Size = New System.Drawing.Size(115, 14)
        Me.LblC_1201.TabIndex = 23
        Me.LblC_1201.Text = "维护1"
        '
        'LblV_1202
        '
        Me.LblV_1202.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1202.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1202.Location = New System.Drawing.Point(122, 48)
        Me.LblV_1202.Name = "LblV_1202"
        Me.LblV_1202.Size = New System.Drawing.Size(110, 19)
        Me.LblV_1202.TabIndex = 1
        Me.LblV_1202.Text = "- - -"
        Me.LblV_1202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1203
        '
        Me.LblV_1203.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1203.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1203.Location = New System.Drawing.Point(122, 73)
        Me.LblV_1203.Name = "LblV_1203"
        Me.LblV_1203.Size = New System.Drawing.Size(110, 19)
        Me.LblV_1203.TabIndex = 1
        Me.LblV_1203.Text = "- - -"
        Me.LblV_1203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_22
        '
        Me.LblV_22.AutoSize = True
        Me.LblV_22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_22.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_22.Location = New System.Drawing.Point(936, 404)
        Me.LblV_22.Name = "LblV_22"
        Me.LblV_22.Size = New System.Drawing.Size(32, 19)
        Me.LblV_22.TabIndex = 1
        Me.LblV_22.Text = "- - -"
        Me.LblV_22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_22.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblC_15)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.LblV_14)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.LblV_13)
        Me.GroupBox1.Controls.Add(Me.LblV_11)
        Me.GroupBox1.Controls.Add(Me.LblC_12)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.LblC_14)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.LblC_13)
        Me.GroupBox1.Controls.Add(Me.LblC_11)
        Me.GroupBox1.Controls.Add(Me.LblV_12)
        Me.GroupBox1.Controls.Add(Me.LblV_15)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(14, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(473, 124)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "发动机信息"
        '
        'LblC_15
        '
        Me.LblC_15.AutoSize = True
        Me.LblC_15.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_15.ForeColor = System.Drawing.Color.Black
        Me.LblC_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_15.Location = New System.Drawing.Point(6, 75)
        Me.LblC_15.Name = "LblC_15"
        Me.LblC_15.Size = New System.Drawing.Size(98, 14)
        Me.LblC_15.TabIndex = 25
        Me.LblC_15.Text = "GOV输出百分比"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.Sienna
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(373, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 19)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "- - -"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Visible = False
        '
        'LblV_14
        '
        Me.LblV_14.AutoSize = True
        Me.LblV_14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_14.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_14.Location = New System.Drawing.Point(373, 48)
        Me.LblV_14.Name = "LblV_14"
        Me.LblV_14.Size = New System.Drawing.Size(32, 19)
        Me.LblV_14.TabIndex = 1
        Me.LblV_14.Text = "- - -"
        Me.LblV_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.Sienna
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(373, 73)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(32, 19)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "- - -"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Visible = False
        '
        'LblV_13
        '
        Me.LblV_13.AutoSize = True
        Me.LblV_13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_13.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_13.Location = New System.Drawing.Point(373, 25)
        Me.LblV_13.Name = "LblV_13"
        Me.LblV_13.Size = New System.Drawing.Size(32, 19)
        Me.LblV_13.TabIndex = 1
        Me.LblV_13.Text = "- - -"
        Me.LblV_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_11
        '
        Me.LblV_11.AutoSize = True
        Me.LblV_11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_11.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_11.Location = New System.Drawing.Point(116, 25)
        Me.LblV_11.Name = "LblV_11"
        Me.LblV_11.Size = New System.Drawing.Size(32, 19)
        Me.LblV_11.TabIndex = 1
        Me.LblV_11.Text = "- - -"
        Me.LblV_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_12
        '
        Me.LblC_12.AutoSize = True
        Me.LblC_12.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_12.ForeColor = System.Drawing.Color.Black
        Me.LblC_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_12.Location = New System.Drawing.Point(6, 50)
        Me.LblC_12.Name = "LblC_12"
        Me.LblC_12.Size = New System.Drawing.Size(77, 14)
        Me.LblC_12.TabIndex = 25
        Me.LblC_12.Text = "充电机电压"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(236, 98)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(98, 14)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "电池2充电电流"
        Me.Label29.Visible = False
        '
        'LblC_14
        '
        Me.LblC_14.AutoSize = True
        Me.LblC_14.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_14.ForeColor = System.Drawing.Color.Black
        Me.LblC_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_14.Location = New System.Drawing.Point(236, 50)
        Me.LblC_14.Name = "LblC_14"
        Me.LblC_14.Size = New System.Drawing.Size(70, 14)
        Me.LblC_14.TabIndex = 24
        Me.LblC_14.Text = "电池2电压"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(236, 75)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 14)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "电池1充电电流"
        Me.Label28.Visible = False
        '
        'LblC_13
        '
        Me.LblC_13.AutoSize = True
        Me.LblC_13.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_13.ForeColor = System.Drawing.Color.Black
        Me.LblC_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_13.Location = New System.Drawing.Point(236, 27)
        Me.LblC_13.Name = "LblC_13"
        Me.LblC_13.Size = New System.Drawing.Size(70, 14)
        Me.LblC_13.TabIndex = 24
        Me.LblC_13.Text = "电池1电压"
        '
        'LblC_11
        '
        Me.LblC_11.AutoSize = True
        Me.LblC_11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_11.ForeColor = System.Drawing.Color.Black
        Me.LblC_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_11.Location = New System.Drawing.Point(6, 27)
        Me.LblC_11.Name = "LblC_11"
        Me.LblC_11.Size = New System.Drawing.Size(77, 14)
        Me.LblC_11.TabIndex = 23
        Me.LblC_11.Text = "发动机转速"
        '
        'LblV_12
        '
        Me.LblV_12.AutoSize = True
        Me.LblV_12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_12.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_12.Location = New System.Drawing.Point(116, 48)
        Me.LblV_12.Name = "LblV_12"
        Me.LblV_12.Size = New System.Drawing.Size(32, 19)
        Me.LblV_12.TabIndex = 1
        Me.LblV_12.Text = "- - -"
        Me.LblV_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_15
        '
        Me.LblV_15.AutoSize = True
        Me.LblV_15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_15.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_15.Location = New System.Drawing.Point(116, 73)
        Me.LblV_15.Name = "LblV_15"
        Me.LblV_15.Size = New System.Drawing.Size(32, 19)
        Me.LblV_15.TabIndex = 1
        Me.LblV_15.Text = "- - -"
        Me.LblV_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_24
        '
        Me.LblC_24.AutoSize = True
        Me.LblC_24.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_24.ForeColor = System.Drawing.Color.Black
        Me.LblC_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_24.Location = New System.Drawing.Point(779, 431)
        Me.LblC_24.Name = "LblC_24"
        Me.LblC_24.Size = New System.Drawing.Size(98, 14)
        Me.LblC_24.TabIndex = 0
        Me.LblC_24.Text = "可编程传感器1"
        Me.LblC_24.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_GensState
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1043, 1058)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_GensState"
        Me.Text = "Frm_GensState"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel_State.ResumeLayout(False)
        Me.Panel_State.PerformLayout()
        CType(Me.Pic_state1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_state2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_state3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_state4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_state5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_state6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Pic_Oil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel_Output.ResumeLayout(False)
        Me.Panel_Output.PerformLayout()
        CType(Me.Pic_Output1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Start, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Pic_Stop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Input.ResumeLayout(False)
        Me.Panel_Input.PerformLayout()
        CType(Me.Pic_Input1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Input10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
