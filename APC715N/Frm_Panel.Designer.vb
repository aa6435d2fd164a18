<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Panel
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Panel))
        Me.LblC_73 = New System.Windows.Forms.Label
        Me.LblV_73 = New System.Windows.Forms.Label
        Me.LblC_74 = New System.Windows.Forms.Label
        Me.LblV_74 = New System.Windows.Forms.Label
        Me.LblC_71 = New System.Windows.Forms.Label
        Me.LblC_72 = New System.Windows.Forms.Label
        Me.LblV_71 = New System.Windows.Forms.Label
        Me.LblV_72 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Pic_9 = New System.Windows.Forms.PictureBox
        Me.Pic_8 = New System.Windows.Forms.PictureBox
        Me.Pic_7 = New System.Windows.Forms.PictureBox
        Me.Pic_6 = New System.Windows.Forms.PictureBox
        Me.Pic_4 = New System.Windows.Forms.PictureBox
        Me.Pic_5 = New System.Windows.Forms.PictureBox
        Me.Pic_3 = New System.Windows.Forms.PictureBox
        Me.Pic_2 = New System.Windows.Forms.PictureBox
        Me.Pic_1 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Pic_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblC_73
        '
        Me.LblC_73.AutoSize = True
        Me.LblC_73.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_73.ForeColor = System.Drawing.Color.White
        Me.LblC_73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_73.Location = New System.Drawing.Point(82, 63)
        Me.LblC_73.Name = "LblC_73"
        Me.LblC_73.Size = New System.Drawing.Size(35, 14)
        Me.LblC_73.TabIndex = 36
        Me.LblC_73.Text = "延时"
        Me.LblC_73.Visible = False
        '
        'LblV_73
        '
        Me.LblV_73.AutoSize = True
        Me.LblV_73.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_73.ForeColor = System.Drawing.Color.White
        Me.LblV_73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_73.Location = New System.Drawing.Point(145, 59)
        Me.LblV_73.Name = "LblV_73"
        Me.LblV_73.Size = New System.Drawing.Size(32, 19)
        Me.LblV_73.TabIndex = 35
        Me.LblV_73.Text = "- - -"
        Me.LblV_73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_73.Visible = False
        '
        'LblC_74
        '
        Me.LblC_74.AutoSize = True
        Me.LblC_74.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_74.ForeColor = System.Drawing.Color.White
        Me.LblC_74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_74.Location = New System.Drawing.Point(98, 147)
        Me.LblC_74.Name = "LblC_74"
        Me.LblC_74.Size = New System.Drawing.Size(35, 14)
        Me.LblC_74.TabIndex = 34
        Me.LblC_74.Text = "延时"
        Me.LblC_74.Visible = False
        '
        'LblV_74
        '
        Me.LblV_74.AutoSize = True
        Me.LblV_74.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_74.ForeColor = System.Drawing.Color.White
        Me.LblV_74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_74.Location = New System.Drawing.Point(145, 145)
        Me.LblV_74.Name = "LblV_74"
        Me.LblV_74.Size = New System.Drawing.Size(32, 19)
        Me.LblV_74.TabIndex = 33
        Me.LblV_74.Text = "- - -"
        Me.LblV_74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblV_74.Visible = False
        '
        'LblC_71
        '
        Me.LblC_71.AutoSize = True
        Me.LblC_71.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LblC_71.ForeColor = System.Drawing.Color.White
        Me.LblC_71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_71.Location = New System.Drawing.Point(29, 27)
        Me.LblC_71.Name = "LblC_71"
        Me.LblC_71.Size = New System.Drawing.Size(88, 16)
        Me.LblC_71.TabIndex = 31
        Me.LblC_71.Text = "发动机状态"
        '
        'LblC_72
        '
        Me.LblC_72.AutoSize = True
        Me.LblC_72.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LblC_72.ForeColor = System.Drawing.Color.White
        Me.LblC_72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_72.Location = New System.Drawing.Point(29, 110)
        Me.LblC_72.Name = "LblC_72"
        Me.LblC_72.Size = New System.Drawing.Size(104, 16)
        Me.LblC_72.TabIndex = 17
        Me.LblC_72.Text = "远程开机状态"
        '
        'LblV_71
        '
        Me.LblV_71.AutoSize = True
        Me.LblV_71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_71.ForeColor = System.Drawing.Color.White
        Me.LblV_71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_71.Location = New System.Drawing.Point(145, 26)
        Me.LblV_71.Name = "LblV_71"
        Me.LblV_71.Size = New System.Drawing.Size(32, 19)
        Me.LblV_71.TabIndex = 1
        Me.LblV_71.Text = "- - -"
        Me.LblV_71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_72
        '
        Me.LblV_72.AutoSize = True
        Me.LblV_72.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_72.ForeColor = System.Drawing.Color.White
        Me.LblV_72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_72.Location = New System.Drawing.Point(145, 109)
        Me.LblV_72.Name = "LblV_72"
        Me.LblV_72.Size = New System.Drawing.Size(32, 19)
        Me.LblV_72.TabIndex = 1
        Me.LblV_72.Text = "- - -"
        Me.LblV_72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Pic_9)
        Me.Panel1.Controls.Add(Me.Pic_8)
        Me.Panel1.Controls.Add(Me.Pic_7)
        Me.Panel1.Controls.Add(Me.Pic_6)
        Me.Panel1.Controls.Add(Me.Pic_4)
        Me.Panel1.Controls.Add(Me.Pic_5)
        Me.Panel1.Controls.Add(Me.Pic_3)
        Me.Panel1.Controls.Add(Me.Pic_2)
        Me.Panel1.Controls.Add(Me.Pic_1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(25, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(857, 585)
        Me.Panel1.TabIndex = 77
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(648, 197)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 41)
        Me.Label12.TabIndex = 84
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(714, 185)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 62)
        Me.Label11.TabIndex = 84
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(585, 186)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 62)
        Me.Label10.TabIndex = 84
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(628, 263)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 35)
        Me.Label9.TabIndex = 84
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(628, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 39)
        Me.Label8.TabIndex = 84
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(519, 365)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 42)
        Me.Label7.TabIndex = 84
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(292, 365)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 42)
        Me.Label6.TabIndex = 84
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(605, 463)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 49)
        Me.Label5.TabIndex = 84
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(495, 463)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 49)
        Me.Label4.TabIndex = 84
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(383, 463)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 49)
        Me.Label3.TabIndex = 84
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(270, 464)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 49)
        Me.Label2.TabIndex = 84
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(158, 464)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 49)
        Me.Label1.TabIndex = 84
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Blue
        Me.Panel2.Controls.Add(Me.LblC_73)
        Me.Panel2.Controls.Add(Me.LblC_71)
        Me.Panel2.Controls.Add(Me.LblV_73)
        Me.Panel2.Controls.Add(Me.LblV_72)
        Me.Panel2.Controls.Add(Me.LblC_74)
        Me.Panel2.Controls.Add(Me.LblV_71)
        Me.Panel2.Controls.Add(Me.LblV_74)
        Me.Panel2.Controls.Add(Me.LblC_72)
        Me.Panel2.Location = New System.Drawing.Point(225, 120)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(307, 196)
        Me.Panel2.TabIndex = 83
        Me.Panel2.Visible = False
        '
        'Pic_9
        '
        Me.Pic_9.BackColor = System.Drawing.Color.Transparent
        Me.Pic_9.Image = CType(resources.GetObject("Pic_9.Image"), System.Drawing.Image)
        Me.Pic_9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_9.InitialImage = CType(resources.GetObject("Pic_9.InitialImage"), System.Drawing.Image)
        Me.Pic_9.Location = New System.Drawing.Point(148, 267)
        Me.Pic_9.Name = "Pic_9"
        Me.Pic_9.Size = New System.Drawing.Size(16, 16)
        Me.Pic_9.TabIndex = 80
        Me.Pic_9.TabStop = False
        '
        'Pic_8
        '
        Me.Pic_8.BackColor = System.Drawing.Color.Transparent
        Me.Pic_8.Image = CType(resources.GetObject("Pic_8.Image"), System.Drawing.Image)
        Me.Pic_8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_8.InitialImage = CType(resources.GetObject("Pic_8.InitialImage"), System.Drawing.Image)
        Me.Pic_8.Location = New System.Drawing.Point(148, 212)
        Me.Pic_8.Name = "Pic_8"
        Me.Pic_8.Size = New System.Drawing.Size(16, 16)
        Me.Pic_8.TabIndex = 80
        Me.Pic_8.TabStop = False
        '
        'Pic_7
        '
        Me.Pic_7.BackColor = System.Drawing.Color.Transparent
        Me.Pic_7.Image = CType(resources.GetObject("Pic_7.Image"), System.Drawing.Image)
        Me.Pic_7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_7.InitialImage = CType(resources.GetObject("Pic_7.InitialImage"), System.Drawing.Image)
        Me.Pic_7.Location = New System.Drawing.Point(148, 156)
        Me.Pic_7.Name = "Pic_7"
        Me.Pic_7.Size = New System.Drawing.Size(16, 16)
        Me.Pic_7.TabIndex = 80
        Me.Pic_7.TabStop = False
        '
        'Pic_6
        '
        Me.Pic_6.BackColor = System.Drawing.Color.Transparent
        Me.Pic_6.Image = CType(resources.GetObject("Pic_6.Image"), System.Drawing.Image)
        Me.Pic_6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_6.InitialImage = CType(resources.GetObject("Pic_6.InitialImage"), System.Drawing.Image)
        Me.Pic_6.Location = New System.Drawing.Point(533, 417)
        Me.Pic_6.Name = "Pic_6"
        Me.Pic_6.Size = New System.Drawing.Size(16, 16)
        Me.Pic_6.TabIndex = 80
        Me.Pic_6.TabStop = False
        '
        'Pic_4
        '
        Me.Pic_4.BackColor = System.Drawing.Color.Transparent
        Me.Pic_4.Image = CType(resources.GetObject("Pic_4.Image"), System.Drawing.Image)
        Me.Pic_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_4.InitialImage = CType(resources.GetObject("Pic_4.InitialImage"), System.Drawing.Image)
        Me.Pic_4.Location = New System.Drawing.Point(533, 442)
        Me.Pic_4.Name = "Pic_4"
        Me.Pic_4.Size = New System.Drawing.Size(16, 16)
        Me.Pic_4.TabIndex = 81
        Me.Pic_4.TabStop = False
        '
        'Pic_5
        '
        Me.Pic_5.BackColor = System.Drawing.Color.Transparent
        Me.Pic_5.Image = CType(resources.GetObject("Pic_5.Image"), System.Drawing.Image)
        Me.Pic_5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_5.InitialImage = CType(resources.GetObject("Pic_5.InitialImage"), System.Drawing.Image)
        Me.Pic_5.Location = New System.Drawing.Point(308, 417)
        Me.Pic_5.Name = "Pic_5"
        Me.Pic_5.Size = New System.Drawing.Size(16, 16)
        Me.Pic_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic_5.TabIndex = 82
        Me.Pic_5.TabStop = False
        '
        'Pic_3
        '
        Me.Pic_3.BackColor = System.Drawing.Color.Transparent
        Me.Pic_3.Image = CType(resources.GetObject("Pic_3.Image"), System.Drawing.Image)
        Me.Pic_3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_3.InitialImage = CType(resources.GetObject("Pic_3.InitialImage"), System.Drawing.Image)
        Me.Pic_3.Location = New System.Drawing.Point(421, 442)
        Me.Pic_3.Name = "Pic_3"
        Me.Pic_3.Size = New System.Drawing.Size(16, 16)
        Me.Pic_3.TabIndex = 77
        Me.Pic_3.TabStop = False
        '
        'Pic_2
        '
        Me.Pic_2.BackColor = System.Drawing.Color.Transparent
        Me.Pic_2.Image = CType(resources.GetObject("Pic_2.Image"), System.Drawing.Image)
        Me.Pic_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_2.InitialImage = CType(resources.GetObject("Pic_2.InitialImage"), System.Drawing.Image)
        Me.Pic_2.Location = New System.Drawing.Point(308, 442)
        Me.Pic_2.Name = "Pic_2"
        Me.Pic_2.Size = New System.Drawing.Size(16, 16)
        Me.Pic_2.TabIndex = 78
        Me.Pic_2.TabStop = False
        '
        'Pic_1
        '
        Me.Pic_1.BackColor = System.Drawing.Color.Transparent
        Me.Pic_1.Image = CType(resources.GetObject("Pic_1.Image"), System.Drawing.Image)
        Me.Pic_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Pic_1.InitialImage = CType(resources.GetObject("Pic_1.InitialImage"), System.Drawing.Image)
        Me.Pic_1.Location = New System.Drawing.Point(195, 442)
        Me.Pic_1.Name = "Pic_1"
        Me.Pic_1.Size = New System.Drawing.Size(16, 16)
        Me.Pic_1.TabIndex = 79
        Me.Pic_1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.HGM715
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(857, 585)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        '
        'Frm_Panel
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(906, 663)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Panel"
        Me.Text = "Frm_Panel"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Pic_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblC_73 As System.Windows.Forms.Label
    Friend WithEvents LblV_73 As System.Windows.Forms.Label
    Friend WithEvents LblC_74 As System.Windows.Forms.Label
    Friend WithEvents LblV_74 As System.Windows.Forms.Label
    Friend WithEvents LblC_71 As System.Windows.Forms.Label
    Friend WithEvents LblC_72 As System.Windows.Forms.Label
    Friend WithEvents LblV_71 As System.Windows.Forms.Label
    Friend WithEvents LblV_72 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Pic_9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
