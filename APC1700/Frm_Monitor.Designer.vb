<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Monitor
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Alarm5 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_55 As System.Windows.Forms.Label
    Friend WithEvents LblC_55 As System.Windows.Forms.Label
    Friend WithEvents LblV_54 As System.Windows.Forms.Label
    Friend WithEvents LblC_54 As System.Windows.Forms.Label
    Friend WithEvents LblC_53 As System.Windows.Forms.Label
    Friend WithEvents LblC_51 As System.Windows.Forms.Label
    Friend WithEvents LblC_52 As System.Windows.Forms.Label
    Friend WithEvents LblV_53 As System.Windows.Forms.Label
    Friend WithEvents LblV_51 As System.Windows.Forms.Label
    Friend WithEvents LblV_52 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_102 As System.Windows.Forms.Label
    Friend WithEvents LblV_102 As System.Windows.Forms.Label
    Friend WithEvents LblC_101 As System.Windows.Forms.Label
    Friend WithEvents LblV_101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_42 As System.Windows.Forms.Button
    Friend WithEvents Btn_32 As System.Windows.Forms.Button
    Friend WithEvents Btn_22 As System.Windows.Forms.Button
    Friend WithEvents LblC_Start As System.Windows.Forms.Label
    Friend WithEvents Btn_12 As System.Windows.Forms.Button
    Friend WithEvents Pic_Start As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_41 As System.Windows.Forms.Button
    Friend WithEvents Btn_31 As System.Windows.Forms.Button
    Friend WithEvents Btn_21 As System.Windows.Forms.Button
    Friend WithEvents Btn_11 As System.Windows.Forms.Button
    Friend WithEvents Panel_Output As System.Windows.Forms.Panel
    Friend WithEvents Pic_Output1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output4 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_84 As System.Windows.Forms.Label
    Friend WithEvents LblC_83 As System.Windows.Forms.Label
    Friend WithEvents LblC_81 As System.Windows.Forms.Label
    Friend WithEvents LblC_82 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Stop As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents Pic_Input1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input5 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_45 As System.Windows.Forms.Label
    Friend WithEvents LblC_44 As System.Windows.Forms.Label
    Friend WithEvents LblC_43 As System.Windows.Forms.Label
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents LblC_411 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_1203 As System.Windows.Forms.Label
    Friend WithEvents LblV_1210 As System.Windows.Forms.Label
    Friend WithEvents LblV_1209 As System.Windows.Forms.Label
    Friend WithEvents LblV_1208 As System.Windows.Forms.Label
    Friend WithEvents LblV_1207 As System.Windows.Forms.Label
    Friend WithEvents LblV_1206 As System.Windows.Forms.Label
    Friend WithEvents LblV_1205 As System.Windows.Forms.Label
    Friend WithEvents LblV_1204 As System.Windows.Forms.Label
    Friend WithEvents LblV_1201 As System.Windows.Forms.Label
    Friend WithEvents LblC_1202 As System.Windows.Forms.Label
    Friend WithEvents LblC_1210 As System.Windows.Forms.Label
    Friend WithEvents LblC_1209 As System.Windows.Forms.Label
    Friend WithEvents LblC_1208 As System.Windows.Forms.Label
    Friend WithEvents LblC_1207 As System.Windows.Forms.Label
    Friend WithEvents LblC_1206 As System.Windows.Forms.Label
    Friend WithEvents LblC_1205 As System.Windows.Forms.Label
    Friend WithEvents LblC_1204 As System.Windows.Forms.Label
    Friend WithEvents LblC_1201 As System.Windows.Forms.Label
    Friend WithEvents LblV_1202 As System.Windows.Forms.Label
    Friend WithEvents LblV_1203 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_113 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblC_112 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblC_111 As System.Windows.Forms.Label
    Friend WithEvents LblV_112 As System.Windows.Forms.Label
    Friend WithEvents LblV_111 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents LblV_26 As System.Windows.Forms.Label
    Friend WithEvents LblC_26 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents LblV_25 As System.Windows.Forms.Label
    Friend WithEvents LblC_25 As System.Windows.Forms.Label
    Friend WithEvents PanelLblC_24 As System.Windows.Forms.Panel
    Friend WithEvents LblV_24 As System.Windows.Forms.Label
    Friend WithEvents LblC_24 As System.Windows.Forms.Label
    Friend WithEvents PanelLblC_23 As System.Windows.Forms.Panel
    Friend WithEvents LblC_23 As System.Windows.Forms.Label
    Friend WithEvents LblV_23 As System.Windows.Forms.Label
    Friend WithEvents PanelLblC_22 As System.Windows.Forms.Panel
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents PanelLblC_21 As System.Windows.Forms.Panel
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents LblV_21 As System.Windows.Forms.Label
    Friend WithEvents PanelLblC_20 As System.Windows.Forms.Panel
    Friend WithEvents LblC_20 As System.Windows.Forms.Label
    Friend WithEvents LblV_20 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents LblC_64 As System.Windows.Forms.Label
    Friend WithEvents LblV_64 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LblC_63 As System.Windows.Forms.Label
    Friend WithEvents LblV_63 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents LblC_62 As System.Windows.Forms.Label
    Friend WithEvents LblV_62 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LblC_61 As System.Windows.Forms.Label
    Friend WithEvents LblV_61 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LblC_60 As System.Windows.Forms.Label
    Friend WithEvents LblV_60 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_13 As System.Windows.Forms.Label
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents LblC_12 As System.Windows.Forms.Label
    Friend WithEvents LblC_13 As System.Windows.Forms.Label
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Monitor))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Lbl_Alarm4 = New System.Windows.Forms.Label()
        Me.Lbl_Alarm5 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Lbl_Alarm1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LblV_55 = New System.Windows.Forms.Label()
        Me.LblC_55 = New System.Windows.Forms.Label()
        Me.LblV_54 = New System.Windows.Forms.Label()
        Me.LblC_54 = New System.Windows.Forms.Label()
        Me.LblC_53 = New System.Windows.Forms.Label()
        Me.LblC_51 = New System.Windows.Forms.Label()
        Me.LblC_52 = New System.Windows.Forms.Label()
        Me.LblV_53 = New System.Windows.Forms.Label()
        Me.LblV_51 = New System.Windows.Forms.Label()
        Me.LblV_52 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.LblC_102 = New System.Windows.Forms.Label()
        Me.LblV_102 = New System.Windows.Forms.Label()
        Me.LblC_101 = New System.Windows.Forms.Label()
        Me.LblV_101 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Btn_42 = New System.Windows.Forms.Button()
        Me.Btn_32 = New System.Windows.Forms.Button()
        Me.Btn_22 = New System.Windows.Forms.Button()
        Me.LblC_Start = New System.Windows.Forms.Label()
        Me.Btn_12 = New System.Windows.Forms.Button()
        Me.Pic_Start = New System.Windows.Forms.PictureBox()
        Me.Btn_41 = New System.Windows.Forms.Button()
        Me.Btn_31 = New System.Windows.Forms.Button()
        Me.Btn_21 = New System.Windows.Forms.Button()
        Me.Btn_11 = New System.Windows.Forms.Button()
        Me.Panel_Output = New System.Windows.Forms.Panel()
        Me.Pic_Output1 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output2 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output3 = New System.Windows.Forms.PictureBox()
        Me.Pic_Output4 = New System.Windows.Forms.PictureBox()
        Me.LblC_84 = New System.Windows.Forms.Label()
        Me.LblC_83 = New System.Windows.Forms.Label()
        Me.LblC_81 = New System.Windows.Forms.Label()
        Me.LblC_82 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Pic_Stop = New System.Windows.Forms.PictureBox()
        Me.Panel_Input = New System.Windows.Forms.Panel()
        Me.Pic_Input1 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input2 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input3 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input4 = New System.Windows.Forms.PictureBox()
        Me.Pic_Input5 = New System.Windows.Forms.PictureBox()
        Me.LblC_45 = New System.Windows.Forms.Label()
        Me.LblC_44 = New System.Windows.Forms.Label()
        Me.LblC_43 = New System.Windows.Forms.Label()
        Me.LblC_41 = New System.Windows.Forms.Label()
        Me.LblC_42 = New System.Windows.Forms.Label()
        Me.LblC_411 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.LblC_1203 = New System.Windows.Forms.Label()
        Me.LblV_1210 = New System.Windows.Forms.Label()
        Me.LblV_1209 = New System.Windows.Forms.Label()
        Me.LblV_1208 = New System.Windows.Forms.Label()
        Me.LblV_1207 = New System.Windows.Forms.Label()
        Me.LblV_1206 = New System.Windows.Forms.Label()
        Me.LblV_1205 = New System.Windows.Forms.Label()
        Me.LblV_1204 = New System.Windows.Forms.Label()
        Me.LblV_1201 = New System.Windows.Forms.Label()
        Me.LblC_1202 = New System.Windows.Forms.Label()
        Me.LblC_1210 = New System.Windows.Forms.Label()
        Me.LblC_1209 = New System.Windows.Forms.Label()
        Me.LblC_1208 = New System.Windows.Forms.Label()
        Me.LblC_1207 = New System.Windows.Forms.Label()
        Me.LblC_1206 = New System.Windows.Forms.Label()
        Me.LblC_1205 = New System.Windows.Forms.Label()
        Me.LblC_1204 = New System.Windows.Forms.Label()
        Me.LblC_1201 = New System.Windows.Forms.Label()
        Me.LblV_1202 = New System.Windows.Forms.Label()
        Me.LblV_1203 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.LblV_113 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblC_112 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblC_111 = New System.Windows.Forms.Label()
        Me.LblV_112 = New System.Windows.Forms.Label()
        Me.LblV_111 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.LblV_26 = New System.Windows.Forms.Label()
        Me.LblC_26 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.LblV_25 = New System.Windows.Forms.Label()
        Me.LblC_25 = New System.Windows.Forms.Label()
        Me.PanelLblC_24 = New System.Windows.Forms.Panel()
        Me.LblV_24 = New System.Windows.Forms.Label()
        Me.LblC_24 = New System.Windows.Forms.Label()
        Me.PanelLblC_23 = New System.Windows.Forms.Panel()
        Me.LblC_23 = New System.Windows.Forms.Label()
        Me.LblV_23 = New System.Windows.Forms.Label()
        Me.PanelLblC_22 = New System.Windows.Forms.Panel()
        Me.LblC_22 = New System.Windows.Forms.Label()
        Me.LblV_22 = New System.Windows.Forms.Label()
        Me.PanelLblC_21 = New System.Windows.Forms.Panel()
        Me.LblC_21 = New System.Windows.Forms.Label()
        Me.LblV_21 = New System.Windows.Forms.Label()
        Me.PanelLblC_20 = New System.Windows.Forms.Panel()
        Me.LblC_20 = New System.Windows.Forms.Label()
        Me.LblV_20 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.LblC_64 = New System.Windows.Forms.Label()
        Me.LblV_64 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LblC_63 = New System.Windows.Forms.Label()
        Me.LblV_63 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.LblC_62 = New System.Windows.Forms.Label()
        Me.LblV_62 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.LblC_61 = New System.Windows.Forms.Label()
        Me.LblV_61 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LblC_60 = New System.Windows.Forms.Label()
        Me.LblV_60 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblV_13 = New System.Windows.Forms.Label()
        Me.LblV_11 = New System.Windows.Forms.Label()
        Me.LblC_12 = New System.Windows.Forms.Label()
        Me.LblC_13 = New System.Windows.Forms.Label()
        Me.LblC_11 = New System.Windows.Forms.Label()
        Me.LblV_12 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Pic_Start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Output.SuspendLayout()
        CType(Me.Pic_Output1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Output4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Pic_Stop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Input.SuspendLayout()
        CType(Me.Pic_Input1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Input5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.PanelLblC_24.SuspendLayout()
        Me.PanelLblC_23.SuspendLayout()
        Me.PanelLblC_22.SuspendLayout()
        Me.PanelLblC_21.SuspendLayout()
        Me.PanelLblC_20.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.GroupBox15)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.GroupBox11)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1007, 768)
        Me.Panel1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Controls.Add(Me.PictureBox14)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Location = New System.Drawing.Point(443, 652)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(461, 101)
        Me.Panel2.TabIndex = 86
        '
        'PictureBox4
        '
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(201, 11)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 12)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 22
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(205, 32)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(68, 50)
        Me.PictureBox3.TabIndex = 21
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._auto
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(201, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(72, 57)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 20
        Me.PictureBox2.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox8.Location = New System.Drawing.Point(348, 11)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 12)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 19
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox6.Location = New System.Drawing.Point(60, 11)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(20, 12)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 18
        Me.PictureBox6.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox14.Location = New System.Drawing.Point(67, 32)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(68, 50)
        Me.PictureBox14.TabIndex = 17
        Me.PictureBox14.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox10.Location = New System.Drawing.Point(355, 32)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(68, 50)
        Me.PictureBox10.TabIndex = 13
        Me.PictureBox10.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._stop
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(353, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 57)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Open
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(65, 29)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(72, 57)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox15.Controls.Add(Me.ListBox5)
        Me.GroupBox15.Controls.Add(Me.ListBox1)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm4)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm5)
        Me.GroupBox15.Controls.Add(Me.ListBox4)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm1)
        Me.GroupBox15.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Location = New System.Drawing.Point(443, 488)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(305, 157)
        Me.GroupBox15.TabIndex = 85
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "报警"
        '
        'ListBox5
        '
        Me.ListBox5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.HorizontalScrollbar = True
        Me.ListBox5.ItemHeight = 14
        Me.ListBox5.Location = New System.Drawing.Point(302, 46)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(148, 102)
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
        Me.ListBox1.Size = New System.Drawing.Size(148, 102)
        Me.ListBox1.TabIndex = 12
        Me.ListBox1.Visible = False
        '
        'Lbl_Alarm4
        '
        Me.Lbl_Alarm4.BackColor = System.Drawing.Color.Yellow
        Me.Lbl_Alarm4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm4.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Alarm4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm4.Location = New System.Drawing.Point(153, 17)
        Me.Lbl_Alarm4.Name = "Lbl_Alarm4"
        Me.Lbl_Alarm4.Size = New System.Drawing.Size(148, 26)
        Me.Lbl_Alarm4.TabIndex = 9
        Me.Lbl_Alarm4.Text = "警告"
        Me.Lbl_Alarm4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm4.Visible = False
        '
        'Lbl_Alarm5
        '
        Me.Lbl_Alarm5.BackColor = System.Drawing.Color.LimeGreen
        Me.Lbl_Alarm5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_Alarm5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Alarm5.ForeColor = System.Drawing.Color.White
        Me.Lbl_Alarm5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Lbl_Alarm5.Location = New System.Drawing.Point(302, 17)
        Me.Lbl_Alarm5.Name = "Lbl_Alarm5"
        Me.Lbl_Alarm5.Size = New System.Drawing.Size(148, 26)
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
        Me.ListBox4.Location = New System.Drawing.Point(153, 46)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(148, 102)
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
        Me.Lbl_Alarm1.Size = New System.Drawing.Size(148, 26)
        Me.Lbl_Alarm1.TabIndex = 2
        Me.Lbl_Alarm1.Text = "停机报警"
        Me.Lbl_Alarm1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Lbl_Alarm1.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox5.Controls.Add(Me.LblV_55)
        Me.GroupBox5.Controls.Add(Me.LblC_55)
        Me.GroupBox5.Controls.Add(Me.LblV_54)
        Me.GroupBox5.Controls.Add(Me.LblC_54)
        Me.GroupBox5.Controls.Add(Me.LblC_53)
        Me.GroupBox5.Controls.Add(Me.LblC_51)
        Me.GroupBox5.Controls.Add(Me.LblC_52)
        Me.GroupBox5.Controls.Add(Me.LblV_53)
        Me.GroupBox5.Controls.Add(Me.LblV_51)
        Me.GroupBox5.Controls.Add(Me.LblV_52)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(704, 217)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(243, 152)
        Me.GroupBox5.TabIndex = 83
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "运行"
        '
        'LblV_55
        '
        Me.LblV_55.AutoSize = True
        Me.LblV_55.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_55.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_55.Location = New System.Drawing.Point(128, 117)
        Me.LblV_55.Name = "LblV_55"
        Me.LblV_55.Size = New System.Drawing.Size(32, 19)
        Me.LblV_55.TabIndex = 14
        Me.LblV_55.Text = "- - -"
        Me.LblV_55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_55
        '
        Me.LblC_55.AutoSize = True
        Me.LblC_55.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_55.ForeColor = System.Drawing.Color.Black
        Me.LblC_55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_55.Location = New System.Drawing.Point(11, 120)
        Me.LblC_55.Name = "LblC_55"
        Me.LblC_55.Size = New System.Drawing.Size(63, 14)
        Me.LblC_55.TabIndex = 13
        Me.LblC_55.Text = "累计流量"
        '
        'LblV_54
        '
        Me.LblV_54.AutoSize = True
        Me.LblV_54.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_54.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_54.Location = New System.Drawing.Point(128, 95)
        Me.LblV_54.Name = "LblV_54"
        Me.LblV_54.Size = New System.Drawing.Size(32, 19)
        Me.LblV_54.TabIndex = 12
        Me.LblV_54.Text = "- - -"
        Me.LblV_54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_54
        '
        Me.LblC_54.AutoSize = True
        Me.LblC_54.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_54.ForeColor = System.Drawing.Color.Black
        Me.LblC_54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_54.Location = New System.Drawing.Point(11, 98)
        Me.LblC_54.Name = "LblC_54"
        Me.LblC_54.Size = New System.Drawing.Size(63, 14)
        Me.LblC_54.TabIndex = 11
        Me.LblC_54.Text = "本次流量"
        '
        'LblC_53
        '
        Me.LblC_53.AutoSize = True
        Me.LblC_53.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_53.ForeColor = System.Drawing.Color.Black
        Me.LblC_53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_53.Location = New System.Drawing.Point(11, 75)
        Me.LblC_53.Name = "LblC_53"
        Me.LblC_53.Size = New System.Drawing.Size(63, 14)
        Me.LblC_53.TabIndex = 10
        Me.LblC_53.Text = "累计次数"
        '
        'LblC_51
        '
        Me.LblC_51.AutoSize = True
        Me.LblC_51.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_51.ForeColor = System.Drawing.Color.Black
        Me.LblC_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_51.Location = New System.Drawing.Point(11, 27)
        Me.LblC_51.Name = "LblC_51"
        Me.LblC_51.Size = New System.Drawing.Size(63, 14)
        Me.LblC_51.TabIndex = 9
        Me.LblC_51.Text = "本次运行"
        '
        'LblC_52
        '
        Me.LblC_52.AutoSize = True
        Me.LblC_52.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_52.ForeColor = System.Drawing.Color.Black
        Me.LblC_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_52.Location = New System.Drawing.Point(11, 51)
        Me.LblC_52.Name = "LblC_52"
        Me.LblC_52.Size = New System.Drawing.Size(63, 14)
        Me.LblC_52.TabIndex = 9
        Me.LblC_52.Text = "累计运行"
        '
        'LblV_53
        '
        Me.LblV_53.AutoSize = True
        Me.LblV_53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_53.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_53.Location = New System.Drawing.Point(128, 70)
        Me.LblV_53.Name = "LblV_53"
        Me.LblV_53.Size = New System.Drawing.Size(32, 19)
        Me.LblV_53.TabIndex = 8
        Me.LblV_53.Text = "- - -"
        Me.LblV_53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_51
        '
        Me.LblV_51.AutoSize = True
        Me.LblV_51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_51.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_51.Location = New System.Drawing.Point(128, 24)
        Me.LblV_51.Name = "LblV_51"
        Me.LblV_51.Size = New System.Drawing.Size(32, 19)
        Me.LblV_51.TabIndex = 1
        Me.LblV_51.Text = "- - -"
        Me.LblV_51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_52
        '
        Me.LblV_52.AutoSize = True
        Me.LblV_52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_52.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_52.Location = New System.Drawing.Point(128, 47)
        Me.LblV_52.Name = "LblV_52"
        Me.LblV_52.Size = New System.Drawing.Size(32, 19)
        Me.LblV_52.TabIndex = 1
        Me.LblV_52.Text = "- - -"
        Me.LblV_52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox10.Controls.Add(Me.LblC_102)
        Me.GroupBox10.Controls.Add(Me.LblV_102)
        Me.GroupBox10.Controls.Add(Me.LblC_101)
        Me.GroupBox10.Controls.Add(Me.LblV_101)
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(706, 385)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(241, 97)
        Me.GroupBox10.TabIndex = 84
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "模块日期和时间"
        Me.GroupBox10.Visible = False
        '
        'LblC_102
        '
        Me.LblC_102.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblC_102.ForeColor = System.Drawing.Color.Black
        Me.LblC_102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_102.Location = New System.Drawing.Point(12, 62)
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
        Me.LblV_102.Location = New System.Drawing.Point(61, 60)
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
        Me.LblC_101.Location = New System.Drawing.Point(11, 35)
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
        Me.LblV_101.Location = New System.Drawing.Point(61, 32)
        Me.LblV_101.Name = "LblV_101"
        Me.LblV_101.Size = New System.Drawing.Size(114, 19)
        Me.LblV_101.TabIndex = 27
        Me.LblV_101.Text = "XX-XX-XX"
        Me.LblV_101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox8.Controls.Add(Me.Btn_42)
        Me.GroupBox8.Controls.Add(Me.Btn_32)
        Me.GroupBox8.Controls.Add(Me.Btn_22)
        Me.GroupBox8.Controls.Add(Me.LblC_Start)
        Me.GroupBox8.Controls.Add(Me.Btn_12)
        Me.GroupBox8.Controls.Add(Me.Pic_Start)
        Me.GroupBox8.Controls.Add(Me.Btn_41)
        Me.GroupBox8.Controls.Add(Me.Btn_31)
        Me.GroupBox8.Controls.Add(Me.Btn_21)
        Me.GroupBox8.Controls.Add(Me.Btn_11)
        Me.GroupBox8.Controls.Add(Me.Panel_Output)
        Me.GroupBox8.Controls.Add(Me.LblC_84)
        Me.GroupBox8.Controls.Add(Me.LblC_83)
        Me.GroupBox8.Controls.Add(Me.LblC_81)
        Me.GroupBox8.Controls.Add(Me.LblC_82)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(704, 14)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(243, 199)
        Me.GroupBox8.TabIndex = 82
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "输出口"
        '
        'Btn_42
        '
        Me.Btn_42.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_42.ForeColor = System.Drawing.Color.Black
        Me.Btn_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_42.Location = New System.Drawing.Point(173, 98)
        Me.Btn_42.Name = "Btn_42"
        Me.Btn_42.Size = New System.Drawing.Size(38, 20)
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
        Me.Btn_32.Location = New System.Drawing.Point(173, 75)
        Me.Btn_32.Name = "Btn_32"
        Me.Btn_32.Size = New System.Drawing.Size(38, 20)
        Me.Btn_32.TabIndex = 43
        Me.Btn_32.Text = "不输出"
        Me.Btn_32.UseVisualStyleBackColor = True
        Me.Btn_32.Visible = False
        '
        'Btn_22
        '
        Me.Btn_22.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_22.ForeColor = System.Drawing.Color.Black
        Me.Btn_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_22.Location = New System.Drawing.Point(173, 52)
        Me.Btn_22.Name = "Btn_22"
        Me.Btn_22.Size = New System.Drawing.Size(38, 20)
        Me.Btn_22.TabIndex = 43
        Me.Btn_22.Text = "不输出"
        Me.Btn_22.UseVisualStyleBackColor = True
        Me.Btn_22.Visible = False
        '
        'LblC_Start
        '
        Me.LblC_Start.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_Start.ForeColor = System.Drawing.Color.Black
        Me.LblC_Start.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_Start.Location = New System.Drawing.Point(9, 169)
        Me.LblC_Start.Name = "LblC_Start"
        Me.LblC_Start.Size = New System.Drawing.Size(191, 16)
        Me.LblC_Start.TabIndex = 72
        Me.LblC_Start.Text = "起动继电器输出"
        '
        'Btn_12
        '
        Me.Btn_12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_12.ForeColor = System.Drawing.Color.Black
        Me.Btn_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_12.Location = New System.Drawing.Point(173, 29)
        Me.Btn_12.Name = "Btn_12"
        Me.Btn_12.Size = New System.Drawing.Size(38, 20)
        Me.Btn_12.TabIndex = 43
        Me.Btn_12.Text = "不输出"
        Me.Btn_12.UseVisualStyleBackColor = True
        Me.Btn_12.Visible = False
        '
        'Pic_Start
        '
        Me.Pic_Start.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Start.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Start.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Start.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Start.Location = New System.Drawing.Point(218, 172)
        Me.Pic_Start.Name = "Pic_Start"
        Me.Pic_Start.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Start.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Start.TabIndex = 73
        Me.Pic_Start.TabStop = False
        '
        'Btn_41
        '
        Me.Btn_41.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Btn_41.ForeColor = System.Drawing.Color.Black
        Me.Btn_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_41.Location = New System.Drawing.Point(136, 98)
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
        Me.Btn_31.Location = New System.Drawing.Point(136, 75)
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
        Me.Btn_21.Location = New System.Drawing.Point(136, 52)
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
        Me.Btn_11.Location = New System.Drawing.Point(136, 29)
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
        Me.Panel_Output.Location = New System.Drawing.Point(215, 24)
        Me.Panel_Output.Name = "Panel_Output"
        Me.Panel_Output.Size = New System.Drawing.Size(21, 142)
        Me.Panel_Output.TabIndex = 26
        '
        'Pic_Output1
        '
        Me.Pic_Output1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Output1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Output1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Output1.Image = My.Resources.Resources.Green_Ulight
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
        Me.Pic_Output2.Image = My.Resources.Resources.Green_Ulight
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
        Me.Pic_Output3.Image = My.Resources.Resources.Green_Ulight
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
        Me.Pic_Output4.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Output4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_Output4.Location = New System.Drawing.Point(3, 76)
        Me.Pic_Output4.Name = "Pic_Output4"
        Me.Pic_Output4.Size = New System.Drawing.Size(16, 16)
        Me.Pic_Output4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_Output4.TabIndex = 26
        Me.Pic_Output4.TabStop = False
        '
        'LblC_84
        '
        Me.LblC_84.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_84.ForeColor = System.Drawing.Color.Black
        Me.LblC_84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_84.Location = New System.Drawing.Point(8, 100)
        Me.LblC_84.Name = "LblC_84"
        Me.LblC_84.Size = New System.Drawing.Size(203, 16)
        Me.LblC_84.TabIndex = 21
        Me.LblC_84.Text = "输出口 4"
        '
        'LblC_83
        '
        Me.LblC_83.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_83.ForeColor = System.Drawing.Color.Black
        Me.LblC_83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_83.Location = New System.Drawing.Point(8, 77)
        Me.LblC_83.Name = "LblC_83"
        Me.LblC_83.Size = New System.Drawing.Size(203, 16)
        Me.LblC_83.TabIndex = 19
        Me.LblC_83.Text = "输出口 3"
        '
        'LblC_81
        '
        Me.LblC_81.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_81.ForeColor = System.Drawing.Color.Black
        Me.LblC_81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_81.Location = New System.Drawing.Point(8, 31)
        Me.LblC_81.Name = "LblC_81"
        Me.LblC_81.Size = New System.Drawing.Size(203, 16)
        Me.LblC_81.TabIndex = 17
        Me.LblC_81.Text = "输出口 1"
        '
        'LblC_82
        '
        Me.LblC_82.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_82.ForeColor = System.Drawing.Color.Black
        Me.LblC_82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_82.Location = New System.Drawing.Point(8, 54)
        Me.LblC_82.Name = "LblC_82"
        Me.LblC_82.Size = New System.Drawing.Size(203, 16)
        Me.LblC_82.TabIndex = 17
        Me.LblC_82.Text = "输出口 2"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox4.Controls.Add(Me.Pic_Stop)
        Me.GroupBox4.Controls.Add(Me.Panel_Input)
        Me.GroupBox4.Controls.Add(Me.LblC_45)
        Me.GroupBox4.Controls.Add(Me.LblC_44)
        Me.GroupBox4.Controls.Add(Me.LblC_43)
        Me.GroupBox4.Controls.Add(Me.LblC_41)
        Me.GroupBox4.Controls.Add(Me.LblC_42)
        Me.GroupBox4.Controls.Add(Me.LblC_411)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(443, 314)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(255, 164)
        Me.GroupBox4.TabIndex = 81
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
        Me.Pic_Stop.Location = New System.Drawing.Point(210, 132)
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
        Me.Panel_Input.Location = New System.Drawing.Point(212, 12)
        Me.Panel_Input.Name = "Panel_Input"
        Me.Panel_Input.Size = New System.Drawing.Size(36, 118)
        Me.Panel_Input.TabIndex = 26
        '
        'Pic_Input1
        '
        Me.Pic_Input1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_Input1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Pic_Input1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Input1.Image = My.Resources.Resources.开关_断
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
        'LblC_45
        '
        Me.LblC_45.AutoSize = True
        Me.LblC_45.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_45.ForeColor = System.Drawing.Color.Black
        Me.LblC_45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_45.Location = New System.Drawing.Point(9, 112)
        Me.LblC_45.Name = "LblC_45"
        Me.LblC_45.Size = New System.Drawing.Size(63, 14)
        Me.LblC_45.TabIndex = 19
        Me.LblC_45.Text = "输入口 5"
        '
        'LblC_44
        '
        Me.LblC_44.AutoSize = True
        Me.LblC_44.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_44.ForeColor = System.Drawing.Color.Black
        Me.LblC_44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_44.Location = New System.Drawing.Point(9, 89)
        Me.LblC_44.Name = "LblC_44"
        Me.LblC_44.Size = New System.Drawing.Size(63, 14)
        Me.LblC_44.TabIndex = 17
        Me.LblC_44.Text = "输入口 4"
        '
        'LblC_43
        '
        Me.LblC_43.AutoSize = True
        Me.LblC_43.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_43.ForeColor = System.Drawing.Color.Black
        Me.LblC_43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_43.Location = New System.Drawing.Point(9, 66)
        Me.LblC_43.Name = "LblC_43"
        Me.LblC_43.Size = New System.Drawing.Size(63, 14)
        Me.LblC_43.TabIndex = 15
        Me.LblC_43.Text = "输入口 3"
        '
        'LblC_41
        '
        Me.LblC_41.AutoSize = True
        Me.LblC_41.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_41.ForeColor = System.Drawing.Color.Black
        Me.LblC_41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_41.Location = New System.Drawing.Point(9, 20)
        Me.LblC_41.Name = "LblC_41"
        Me.LblC_41.Size = New System.Drawing.Size(63, 14)
        Me.LblC_41.TabIndex = 13
        Me.LblC_41.Text = "输入口 1"
        '
        'LblC_42
        '
        Me.LblC_42.AutoSize = True
        Me.LblC_42.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_42.ForeColor = System.Drawing.Color.Black
        Me.LblC_42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_42.Location = New System.Drawing.Point(9, 43)
        Me.LblC_42.Name = "LblC_42"
        Me.LblC_42.Size = New System.Drawing.Size(63, 14)
        Me.LblC_42.TabIndex = 0
        Me.LblC_42.Text = "输入口 2"
        '
        'LblC_411
        '
        Me.LblC_411.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_411.ForeColor = System.Drawing.Color.Black
        Me.LblC_411.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_411.Location = New System.Drawing.Point(8, 134)
        Me.LblC_411.Name = "LblC_411"
        Me.LblC_411.Size = New System.Drawing.Size(150, 16)
        Me.LblC_411.TabIndex = 58
        Me.LblC_411.Text = "紧急停机"
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox12.Controls.Add(Me.LblC_1203)
        Me.GroupBox12.Controls.Add(Me.LblV_1210)
        Me.GroupBox12.Controls.Add(Me.LblV_1209)
        Me.GroupBox12.Controls.Add(Me.LblV_1208)
        Me.GroupBox12.Controls.Add(Me.LblV_1207)
        Me.GroupBox12.Controls.Add(Me.LblV_1206)
        Me.GroupBox12.Controls.Add(Me.LblV_1205)
        Me.GroupBox12.Controls.Add(Me.LblV_1204)
        Me.GroupBox12.Controls.Add(Me.LblV_1201)
        Me.GroupBox12.Controls.Add(Me.LblC_1202)
        Me.GroupBox12.Controls.Add(Me.LblC_1210)
        Me.GroupBox12.Controls.Add(Me.LblC_1209)
        Me.GroupBox12.Controls.Add(Me.LblC_1208)
        Me.GroupBox12.Controls.Add(Me.LblC_1207)
        Me.GroupBox12.Controls.Add(Me.LblC_1206)
        Me.GroupBox12.Controls.Add(Me.LblC_1205)
        Me.GroupBox12.Controls.Add(Me.LblC_1204)
        Me.GroupBox12.Controls.Add(Me.LblC_1201)
        Me.GroupBox12.Controls.Add(Me.LblV_1202)
        Me.GroupBox12.Controls.Add(Me.LblV_1203)
        Me.GroupBox12.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(443, 14)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(255, 271)
        Me.GroupBox12.TabIndex = 80
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "维护倒计时"
        '
        'LblC_1203
        '
        Me.LblC_1203.AutoSize = True
        Me.LblC_1203.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1203.ForeColor = System.Drawing.Color.Black
        Me.LblC_1203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1203.Location = New System.Drawing.Point(9, 73)
        Me.LblC_1203.Name = "LblC_1203"
        Me.LblC_1203.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1203.TabIndex = 25
        Me.LblC_1203.Text = "维护3"
        '
        'LblV_1210
        '
        Me.LblV_1210.AutoSize = True
        Me.LblV_1210.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1210.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1210.Location = New System.Drawing.Point(158, 238)
        Me.LblV_1210.Name = "LblV_1210"
        Me.LblV_1210.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1210.TabIndex = 1
        Me.LblV_1210.Text = "- - -"
        Me.LblV_1210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1209
        '
        Me.LblV_1209.AutoSize = True
        Me.LblV_1209.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1209.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1209.Location = New System.Drawing.Point(158, 214)
        Me.LblV_1209.Name = "LblV_1209"
        Me.LblV_1209.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1209.TabIndex = 1
        Me.LblV_1209.Text = "- - -"
        Me.LblV_1209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1208
        '
        Me.LblV_1208.AutoSize = True
        Me.LblV_1208.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1208.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1208.Location = New System.Drawing.Point(158, 190)
        Me.LblV_1208.Name = "LblV_1208"
        Me.LblV_1208.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1208.TabIndex = 1
        Me.LblV_1208.Text = "- - -"
        Me.LblV_1208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1207
        '
        Me.LblV_1207.AutoSize = True
        Me.LblV_1207.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1207.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1207.Location = New System.Drawing.Point(158, 166)
        Me.LblV_1207.Name = "LblV_1207"
        Me.LblV_1207.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1207.TabIndex = 1
        Me.LblV_1207.Text = "- - -"
        Me.LblV_1207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1206
        '
        Me.LblV_1206.AutoSize = True
        Me.LblV_1206.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1206.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1206.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1206.Location = New System.Drawing.Point(158, 142)
        Me.LblV_1206.Name = "LblV_1206"
        Me.LblV_1206.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1206.TabIndex = 1
        Me.LblV_1206.Text = "- - -"
        Me.LblV_1206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1205
        '
        Me.LblV_1205.AutoSize = True
        Me.LblV_1205.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1205.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1205.Location = New System.Drawing.Point(158, 118)
        Me.LblV_1205.Name = "LblV_1205"
        Me.LblV_1205.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1205.TabIndex = 1
        Me.LblV_1205.Text = "- - -"
        Me.LblV_1205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1204
        '
        Me.LblV_1204.AutoSize = True
        Me.LblV_1204.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1204.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1204.Location = New System.Drawing.Point(158, 94)
        Me.LblV_1204.Name = "LblV_1204"
        Me.LblV_1204.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1204.TabIndex = 1
        Me.LblV_1204.Text = "- - -"
        Me.LblV_1204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1201
        '
        Me.LblV_1201.AutoSize = True
        Me.LblV_1201.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1201.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1201.Location = New System.Drawing.Point(158, 22)
        Me.LblV_1201.Name = "LblV_1201"
        Me.LblV_1201.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1201.TabIndex = 1
        Me.LblV_1201.Text = "- - -"
        Me.LblV_1201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_1202
        '
        Me.LblC_1202.AutoSize = True
        Me.LblC_1202.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1202.ForeColor = System.Drawing.Color.Black
        Me.LblC_1202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1202.Location = New System.Drawing.Point(9, 49)
        Me.LblC_1202.Name = "LblC_1202"
        Me.LblC_1202.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1202.TabIndex = 25
        Me.LblC_1202.Text = "维护2"
        '
        'LblC_1210
        '
        Me.LblC_1210.AutoSize = True
        Me.LblC_1210.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1210.ForeColor = System.Drawing.Color.Black
        Me.LblC_1210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1210.Location = New System.Drawing.Point(9, 239)
        Me.LblC_1210.Name = "LblC_1210"
        Me.LblC_1210.Size = New System.Drawing.Size(49, 14)
        Me.LblC_1210.TabIndex = 24
        Me.LblC_1210.Text = "维护10"
        '
        'LblC_1209
        '
        Me.LblC_1209.AutoSize = True
        Me.LblC_1209.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1209.ForeColor = System.Drawing.Color.Black
        Me.LblC_1209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1209.Location = New System.Drawing.Point(9, 214)
        Me.LblC_1209.Name = "LblC_1209"
        Me.LblC_1209.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1209.TabIndex = 24
        Me.LblC_1209.Text = "维护9"
        '
        'LblC_1208
        '
        Me.LblC_1208.AutoSize = True
        Me.LblC_1208.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1208.ForeColor = System.Drawing.Color.Black
        Me.LblC_1208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1208.Location = New System.Drawing.Point(9, 189)
        Me.LblC_1208.Name = "LblC_1208"
        Me.LblC_1208.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1208.TabIndex = 24
        Me.LblC_1208.Text = "维护8"
        '
        'LblC_1207
        '
        Me.LblC_1207.AutoSize = True
        Me.LblC_1207.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1207.ForeColor = System.Drawing.Color.Black
        Me.LblC_1207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1207.Location = New System.Drawing.Point(9, 166)
        Me.LblC_1207.Name = "LblC_1207"
        Me.LblC_1207.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1207.TabIndex = 24
        Me.LblC_1207.Text = "维护7"
        '
        'LblC_1206
        '
        Me.LblC_1206.AutoSize = True
        Me.LblC_1206.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1206.ForeColor = System.Drawing.Color.Black
        Me.LblC_1206.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1206.Location = New System.Drawing.Point(9, 143)
        Me.LblC_1206.Name = "LblC_1206"
        Me.LblC_1206.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1206.TabIndex = 24
        Me.LblC_1206.Text = "维护6"
        '
        'LblC_1205
        '
        Me.LblC_1205.AutoSize = True
        Me.LblC_1205.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1205.ForeColor = System.Drawing.Color.Black
        Me.LblC_1205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1205.Location = New System.Drawing.Point(9, 119)
        Me.LblC_1205.Name = "LblC_1205"
        Me.LblC_1205.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1205.TabIndex = 24
        Me.LblC_1205.Text = "维护5"
        '
        'LblC_1204
        '
        Me.LblC_1204.AutoSize = True
        Me.LblC_1204.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1204.ForeColor = System.Drawing.Color.Black
        Me.LblC_1204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1204.Location = New System.Drawing.Point(9, 96)
        Me.LblC_1204.Name = "LblC_1204"
        Me.LblC_1204.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1204.TabIndex = 24
        Me.LblC_1204.Text = "维护4"
        '
        'LblC_1201
        '
        Me.LblC_1201.AutoSize = True
        Me.LblC_1201.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_1201.ForeColor = System.Drawing.Color.Black
        Me.LblC_1201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_1201.Location = New System.Drawing.Point(9, 25)
        Me.LblC_1201.Name = "LblC_1201"
        Me.LblC_1201.Size = New System.Drawing.Size(42, 14)
        Me.LblC_1201.TabIndex = 23
        Me.LblC_1201.Text = "维护1"
        '
        'LblV_1202
        '
        Me.LblV_1202.AutoSize = True
        Me.LblV_1202.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1202.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1202.Location = New System.Drawing.Point(158, 46)
        Me.LblV_1202.Name = "LblV_1202"
        Me.LblV_1202.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1202.TabIndex = 1
        Me.LblV_1202.Text = "- - -"
        Me.LblV_1202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_1203
        '
        Me.LblV_1203.AutoSize = True
        Me.LblV_1203.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_1203.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_1203.Location = New System.Drawing.Point(158, 70)
        Me.LblV_1203.Name = "LblV_1203"
        Me.LblV_1203.Size = New System.Drawing.Size(32, 19)
        Me.LblV_1203.TabIndex = 1
        Me.LblV_1203.Text = "- - -"
        Me.LblV_1203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox11.Controls.Add(Me.LblV_113)
        Me.GroupBox11.Controls.Add(Me.Label2)
        Me.GroupBox11.Controls.Add(Me.LblC_112)
        Me.GroupBox11.Controls.Add(Me.Label1)
        Me.GroupBox11.Controls.Add(Me.LblC_111)
        Me.GroupBox11.Controls.Add(Me.LblV_112)
        Me.GroupBox11.Controls.Add(Me.LblV_111)
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(22, 543)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(396, 152)
        Me.GroupBox11.TabIndex = 78
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "发动机状态及延时"
        '
        'LblV_113
        '
        Me.LblV_113.AutoSize = True
        Me.LblV_113.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_113.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_113.Location = New System.Drawing.Point(186, 88)
        Me.LblV_113.Name = "LblV_113"
        Me.LblV_113.Size = New System.Drawing.Size(25, 15)
        Me.LblV_113.TabIndex = 12
        Me.LblV_113.Text = "- - -"
        Me.LblV_113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(13, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "远程状态"
        '
        'LblC_112
        '
        Me.LblC_112.AutoSize = True
        Me.LblC_112.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_112.ForeColor = System.Drawing.Color.Black
        Me.LblC_112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_112.Location = New System.Drawing.Point(13, 57)
        Me.LblC_112.Name = "LblC_112"
        Me.LblC_112.Size = New System.Drawing.Size(35, 14)
        Me.LblC_112.TabIndex = 10
        Me.LblC_112.Text = "延时"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(13, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 14)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "发动机故障"
        Me.Label1.Visible = False
        '
        'LblC_111
        '
        Me.LblC_111.AutoSize = True
        Me.LblC_111.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_111.ForeColor = System.Drawing.Color.Black
        Me.LblC_111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_111.Location = New System.Drawing.Point(11, 28)
        Me.LblC_111.Name = "LblC_111"
        Me.LblC_111.Size = New System.Drawing.Size(77, 14)
        Me.LblC_111.TabIndex = 9
        Me.LblC_111.Text = "发动机状态"
        '
        'LblV_112
        '
        Me.LblV_112.AutoSize = True
        Me.LblV_112.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_112.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_112.Location = New System.Drawing.Point(184, 57)
        Me.LblV_112.Name = "LblV_112"
        Me.LblV_112.Size = New System.Drawing.Size(25, 15)
        Me.LblV_112.TabIndex = 8
        Me.LblV_112.Text = "- - -"
        Me.LblV_112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_111
        '
        Me.LblV_111.AutoSize = True
        Me.LblV_111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_111.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_111.Location = New System.Drawing.Point(184, 30)
        Me.LblV_111.Name = "LblV_111"
        Me.LblV_111.Size = New System.Drawing.Size(25, 15)
        Me.LblV_111.TabIndex = 1
        Me.LblV_111.Text = "- - -"
        Me.LblV_111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.Controls.Add(Me.Panel9)
        Me.GroupBox2.Controls.Add(Me.Panel8)
        Me.GroupBox2.Controls.Add(Me.PanelLblC_24)
        Me.GroupBox2.Controls.Add(Me.PanelLblC_23)
        Me.GroupBox2.Controls.Add(Me.PanelLblC_22)
        Me.GroupBox2.Controls.Add(Me.PanelLblC_21)
        Me.GroupBox2.Controls.Add(Me.PanelLblC_20)
        Me.GroupBox2.Controls.Add(Me.Panel7)
        Me.GroupBox2.Controls.Add(Me.Panel6)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(22, 125)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(396, 412)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "传感器信息"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.LblV_26)
        Me.Panel9.Controls.Add(Me.LblC_26)
        Me.Panel9.Location = New System.Drawing.Point(9, 205)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(379, 28)
        Me.Panel9.TabIndex = 7
        '
        'LblV_26
        '
        Me.LblV_26.AutoSize = True
        Me.LblV_26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_26.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_26.Location = New System.Drawing.Point(156, 4)
        Me.LblV_26.Name = "LblV_26"
        Me.LblV_26.Size = New System.Drawing.Size(32, 19)
        Me.LblV_26.TabIndex = 1
        Me.LblV_26.Text = "- - -"
        Me.LblV_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_26
        '
        Me.LblC_26.AutoSize = True
        Me.LblC_26.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_26.ForeColor = System.Drawing.Color.Black
        Me.LblC_26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_26.Location = New System.Drawing.Point(3, 4)
        Me.LblC_26.Name = "LblC_26"
        Me.LblC_26.Size = New System.Drawing.Size(35, 14)
        Me.LblC_26.TabIndex = 0
        Me.LblC_26.Text = "扬程"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.LblV_25)
        Me.Panel8.Controls.Add(Me.LblC_25)
        Me.Panel8.Location = New System.Drawing.Point(9, 176)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(379, 28)
        Me.Panel8.TabIndex = 6
        '
        'LblV_25
        '
        Me.LblV_25.AutoSize = True
        Me.LblV_25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_25.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_25.Location = New System.Drawing.Point(156, 4)
        Me.LblV_25.Name = "LblV_25"
        Me.LblV_25.Size = New System.Drawing.Size(32, 19)
        Me.LblV_25.TabIndex = 1
        Me.LblV_25.Text = "- - -"
        Me.LblV_25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_25
        '
        Me.LblC_25.AutoSize = True
        Me.LblC_25.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_25.ForeColor = System.Drawing.Color.Black
        Me.LblC_25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_25.Location = New System.Drawing.Point(3, 4)
        Me.LblC_25.Name = "LblC_25"
        Me.LblC_25.Size = New System.Drawing.Size(35, 14)
        Me.LblC_25.TabIndex = 0
        Me.LblC_25.Text = "流量"
        '
        'PanelLblC_24
        '
        Me.PanelLblC_24.Controls.Add(Me.LblV_24)
        Me.PanelLblC_24.Controls.Add(Me.LblC_24)
        Me.PanelLblC_24.Location = New System.Drawing.Point(10, 135)
        Me.PanelLblC_24.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.PanelLblC_24.Name = "PanelLblC_24"
        Me.PanelLblC_24.Size = New System.Drawing.Size(379, 41)
        Me.PanelLblC_24.TabIndex = 0
        '
        'LblV_24
        '
        Me.LblV_24.AutoSize = True
        Me.LblV_24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_24.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_24.Location = New System.Drawing.Point(156, 10)
        Me.LblV_24.Name = "LblV_24"
        Me.LblV_24.Size = New System.Drawing.Size(32, 19)
        Me.LblV_24.TabIndex = 1
        Me.LblV_24.Text = "- - -"
        Me.LblV_24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_24
        '
        Me.LblC_24.AutoSize = True
        Me.LblC_24.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_24.ForeColor = System.Drawing.Color.Black
        Me.LblC_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_24.Location = New System.Drawing.Point(3, 10)
        Me.LblC_24.Name = "LblC_24"
        Me.LblC_24.Size = New System.Drawing.Size(63, 14)
        Me.LblC_24.TabIndex = 0
        Me.LblC_24.Text = "管网压力"
        '
        'PanelLblC_23
        '
        Me.PanelLblC_23.Controls.Add(Me.LblC_23)
        Me.PanelLblC_23.Controls.Add(Me.LblV_23)
        Me.PanelLblC_23.Location = New System.Drawing.Point(10, 95)
        Me.PanelLblC_23.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.PanelLblC_23.Name = "PanelLblC_23"
        Me.PanelLblC_23.Size = New System.Drawing.Size(379, 40)
        Me.PanelLblC_23.TabIndex = 0
        '
        'LblC_23
        '
        Me.LblC_23.AutoSize = True
        Me.LblC_23.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_23.ForeColor = System.Drawing.Color.Black
        Me.LblC_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_23.Location = New System.Drawing.Point(3, 14)
        Me.LblC_23.Name = "LblC_23"
        Me.LblC_23.Size = New System.Drawing.Size(105, 14)
        Me.LblC_23.TabIndex = 0
        Me.LblC_23.Text = "排气压力传感器"
        '
        'LblV_23
        '
        Me.LblV_23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_23.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_23.Location = New System.Drawing.Point(156, 2)
        Me.LblV_23.Name = "LblV_23"
        Me.LblV_23.Size = New System.Drawing.Size(221, 36)
        Me.LblV_23.TabIndex = 1
        Me.LblV_23.Text = "- - -"
        Me.LblV_23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelLblC_22
        '
        Me.PanelLblC_22.Controls.Add(Me.LblC_22)
        Me.PanelLblC_22.Controls.Add(Me.LblV_22)
        Me.PanelLblC_22.Location = New System.Drawing.Point(10, 70)
        Me.PanelLblC_22.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.PanelLblC_22.Name = "PanelLblC_22"
        Me.PanelLblC_22.Size = New System.Drawing.Size(379, 25)
        Me.PanelLblC_22.TabIndex = 0
        '
        'LblC_22
        '
        Me.LblC_22.AutoSize = True
        Me.LblC_22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_22.ForeColor = System.Drawing.Color.Black
        Me.LblC_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_22.Location = New System.Drawing.Point(3, 6)
        Me.LblC_22.Name = "LblC_22"
        Me.LblC_22.Size = New System.Drawing.Size(91, 14)
        Me.LblC_22.TabIndex = 0
        Me.LblC_22.Text = "燃油位传感器"
        '
        'LblV_22
        '
        Me.LblV_22.AutoSize = True
        Me.LblV_22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_22.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_22.Location = New System.Drawing.Point(156, 3)
        Me.LblV_22.Name = "LblV_22"
        Me.LblV_22.Size = New System.Drawing.Size(32, 19)
        Me.LblV_22.TabIndex = 1
        Me.LblV_22.Text = "- - -"
        Me.LblV_22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelLblC_21
        '
        Me.PanelLblC_21.Controls.Add(Me.LblC_21)
        Me.PanelLblC_21.Controls.Add(Me.LblV_21)
        Me.PanelLblC_21.Location = New System.Drawing.Point(10, 45)
        Me.PanelLblC_21.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.PanelLblC_21.Name = "PanelLblC_21"
        Me.PanelLblC_21.Size = New System.Drawing.Size(379, 25)
        Me.PanelLblC_21.TabIndex = 0
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_21.ForeColor = System.Drawing.Color.Black
        Me.LblC_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_21.Location = New System.Drawing.Point(2, 6)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Size = New System.Drawing.Size(77, 14)
        Me.LblC_21.TabIndex = 0
        Me.LblC_21.Text = "油压传感器"
        '
        'LblV_21
        '
        Me.LblV_21.AutoSize = True
        Me.LblV_21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_21.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_21.Location = New System.Drawing.Point(156, 3)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.Size = New System.Drawing.Size(32, 19)
        Me.LblV_21.TabIndex = 1
        Me.LblV_21.Text = "- - -"
        Me.LblV_21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelLblC_20
        '
        Me.PanelLblC_20.Controls.Add(Me.LblC_20)
        Me.PanelLblC_20.Controls.Add(Me.LblV_20)
        Me.PanelLblC_20.Location = New System.Drawing.Point(10, 20)
        Me.PanelLblC_20.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.PanelLblC_20.Name = "PanelLblC_20"
        Me.PanelLblC_20.Size = New System.Drawing.Size(379, 25)
        Me.PanelLblC_20.TabIndex = 0
        '
        'LblC_20
        '
        Me.LblC_20.AutoSize = True
        Me.LblC_20.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_20.ForeColor = System.Drawing.Color.Black
        Me.LblC_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_20.Location = New System.Drawing.Point(2, 6)
        Me.LblC_20.Name = "LblC_20"
        Me.LblC_20.Size = New System.Drawing.Size(77, 14)
        Me.LblC_20.TabIndex = 0
        Me.LblC_20.Text = "温度传感器"
        '
        'LblV_20
        '
        Me.LblV_20.AutoSize = True
        Me.LblV_20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_20.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_20.Location = New System.Drawing.Point(156, 3)
        Me.LblV_20.Name = "LblV_20"
        Me.LblV_20.Size = New System.Drawing.Size(32, 19)
        Me.LblV_20.TabIndex = 1
        Me.LblV_20.Text = "- - -"
        Me.LblV_20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.LblC_64)
        Me.Panel7.Controls.Add(Me.LblV_64)
        Me.Panel7.Location = New System.Drawing.Point(10, 369)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(379, 30)
        Me.Panel7.TabIndex = 5
        '
        'LblC_64
        '
        Me.LblC_64.AutoSize = True
        Me.LblC_64.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_64.ForeColor = System.Drawing.Color.Black
        Me.LblC_64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_64.Location = New System.Drawing.Point(3, 6)
        Me.LblC_64.Name = "LblC_64"
        Me.LblC_64.Size = New System.Drawing.Size(56, 14)
        Me.LblC_64.TabIndex = 0
        Me.LblC_64.Text = "可编程1"
        '
        'LblV_64
        '
        Me.LblV_64.AutoSize = True
        Me.LblV_64.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_64.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_64.Location = New System.Drawing.Point(158, 4)
        Me.LblV_64.Name = "LblV_64"
        Me.LblV_64.Size = New System.Drawing.Size(32, 19)
        Me.LblV_64.TabIndex = 1
        Me.LblV_64.Text = "- - -"
        Me.LblV_64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.LblC_63)
        Me.Panel6.Controls.Add(Me.LblV_63)
        Me.Panel6.Location = New System.Drawing.Point(10, 339)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(379, 30)
        Me.Panel6.TabIndex = 4
        '
        'LblC_63
        '
        Me.LblC_63.AutoSize = True
        Me.LblC_63.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_63.ForeColor = System.Drawing.Color.Black
        Me.LblC_63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_63.Location = New System.Drawing.Point(3, 6)
        Me.LblC_63.Name = "LblC_63"
        Me.LblC_63.Size = New System.Drawing.Size(56, 14)
        Me.LblC_63.TabIndex = 0
        Me.LblC_63.Text = "可编程1"
        '
        'LblV_63
        '
        Me.LblV_63.AutoSize = True
        Me.LblV_63.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_63.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_63.Location = New System.Drawing.Point(158, 4)
        Me.LblV_63.Name = "LblV_63"
        Me.LblV_63.Size = New System.Drawing.Size(32, 19)
        Me.LblV_63.TabIndex = 1
        Me.LblV_63.Text = "- - -"
        Me.LblV_63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.LblC_62)
        Me.Panel5.Controls.Add(Me.LblV_62)
        Me.Panel5.Location = New System.Drawing.Point(10, 309)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(379, 30)
        Me.Panel5.TabIndex = 3
        '
        'LblC_62
        '
        Me.LblC_62.AutoSize = True
        Me.LblC_62.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_62.ForeColor = System.Drawing.Color.Black
        Me.LblC_62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_62.Location = New System.Drawing.Point(3, 6)
        Me.LblC_62.Name = "LblC_62"
        Me.LblC_62.Size = New System.Drawing.Size(56, 14)
        Me.LblC_62.TabIndex = 0
        Me.LblC_62.Text = "可编程1"
        '
        'LblV_62
        '
        Me.LblV_62.AutoSize = True
        Me.LblV_62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_62.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_62.Location = New System.Drawing.Point(158, 4)
        Me.LblV_62.Name = "LblV_62"
        Me.LblV_62.Size = New System.Drawing.Size(32, 19)
        Me.LblV_62.TabIndex = 1
        Me.LblV_62.Text = "- - -"
        Me.LblV_62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.LblC_61)
        Me.Panel4.Controls.Add(Me.LblV_61)
        Me.Panel4.Location = New System.Drawing.Point(10, 279)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(379, 30)
        Me.Panel4.TabIndex = 2
        '
        'LblC_61
        '
        Me.LblC_61.AutoSize = True
        Me.LblC_61.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_61.ForeColor = System.Drawing.Color.Black
        Me.LblC_61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_61.Location = New System.Drawing.Point(3, 6)
        Me.LblC_61.Name = "LblC_61"
        Me.LblC_61.Size = New System.Drawing.Size(56, 14)
        Me.LblC_61.TabIndex = 0
        Me.LblC_61.Text = "可编程1"
        '
        'LblV_61
        '
        Me.LblV_61.AutoSize = True
        Me.LblV_61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_61.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_61.Location = New System.Drawing.Point(158, 4)
        Me.LblV_61.Name = "LblV_61"
        Me.LblV_61.Size = New System.Drawing.Size(32, 19)
        Me.LblV_61.TabIndex = 1
        Me.LblV_61.Text = "- - -"
        Me.LblV_61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.LblC_60)
        Me.Panel3.Controls.Add(Me.LblV_60)
        Me.Panel3.Location = New System.Drawing.Point(10, 249)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(379, 30)
        Me.Panel3.TabIndex = 1
        '
        'LblC_60
        '
        Me.LblC_60.AutoSize = True
        Me.LblC_60.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_60.ForeColor = System.Drawing.Color.Black
        Me.LblC_60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_60.Location = New System.Drawing.Point(3, 6)
        Me.LblC_60.Name = "LblC_60"
        Me.LblC_60.Size = New System.Drawing.Size(56, 14)
        Me.LblC_60.TabIndex = 0
        Me.LblC_60.Text = "可编程1"
        '
        'LblV_60
        '
        Me.LblV_60.AutoSize = True
        Me.LblV_60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_60.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_60.Location = New System.Drawing.Point(158, 4)
        Me.LblV_60.Name = "LblV_60"
        Me.LblV_60.Size = New System.Drawing.Size(32, 19)
        Me.LblV_60.TabIndex = 1
        Me.LblV_60.Text = "- - -"
        Me.LblV_60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.LblV_13)
        Me.GroupBox1.Controls.Add(Me.LblV_11)
        Me.GroupBox1.Controls.Add(Me.LblC_12)
        Me.GroupBox1.Controls.Add(Me.LblC_13)
        Me.GroupBox1.Controls.Add(Me.LblC_11)
        Me.GroupBox1.Controls.Add(Me.LblV_12)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(22, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(396, 107)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "发动机信息"
        '
        'LblV_13
        '
        Me.LblV_13.AutoSize = True
        Me.LblV_13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_13.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_13.Location = New System.Drawing.Point(172, 59)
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
        Me.LblV_11.Location = New System.Drawing.Point(171, 27)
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
        Me.LblC_12.Location = New System.Drawing.Point(252, 30)
        Me.LblC_12.Name = "LblC_12"
        Me.LblC_12.Size = New System.Drawing.Size(77, 14)
        Me.LblC_12.TabIndex = 25
        Me.LblC_12.Text = "充电机电压"
        Me.LblC_12.Visible = False
        '
        'LblC_13
        '
        Me.LblC_13.AutoSize = True
        Me.LblC_13.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_13.ForeColor = System.Drawing.Color.Black
        Me.LblC_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_13.Location = New System.Drawing.Point(7, 60)
        Me.LblC_13.Name = "LblC_13"
        Me.LblC_13.Size = New System.Drawing.Size(63, 14)
        Me.LblC_13.TabIndex = 24
        Me.LblC_13.Text = "电池电压"
        '
        'LblC_11
        '
        Me.LblC_11.AutoSize = True
        Me.LblC_11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_11.ForeColor = System.Drawing.Color.Black
        Me.LblC_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_11.Location = New System.Drawing.Point(6, 30)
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
        Me.LblV_12.Location = New System.Drawing.Point(251, 49)
        Me.LblV_12.Name = "LblV_12"
        Me.LblV_12.Size = New System.Drawing.Size(32, 19)
        Me.LblV_12.TabIndex = 1
        Me.LblV_12.Text = "- - -"
        Me.LblV_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_12.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_Monitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1007, 768)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Monitor"
        Me.Text = "Frm_Monitor"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.Pic_Start, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Output.ResumeLayout(False)
        Me.Panel_Output.PerformLayout()
        CType(Me.Pic_Output1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Output4, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.PanelLblC_24.ResumeLayout(False)
        Me.PanelLblC_24.PerformLayout()
        Me.PanelLblC_23.ResumeLayout(False)
        Me.PanelLblC_23.PerformLayout()
        Me.PanelLblC_22.ResumeLayout(False)
        Me.PanelLblC_22.PerformLayout()
        Me.PanelLblC_21.ResumeLayout(False)
        Me.PanelLblC_21.PerformLayout()
        Me.PanelLblC_20.ResumeLayout(False)
        Me.PanelLblC_20.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
