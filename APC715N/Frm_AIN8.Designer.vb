<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_AIN8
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
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LblV_29 = New System.Windows.Forms.Label()
        Me.LblV_28 = New System.Windows.Forms.Label()
        Me.LblV_27 = New System.Windows.Forms.Label()
        Me.LblV_26 = New System.Windows.Forms.Label()
        Me.LblC_29 = New System.Windows.Forms.Label()
        Me.LblV_25 = New System.Windows.Forms.Label()
        Me.LblC_28 = New System.Windows.Forms.Label()
        Me.LblC_24 = New System.Windows.Forms.Label()
        Me.LblC_27 = New System.Windows.Forms.Label()
        Me.LblC_26 = New System.Windows.Forms.Label()
        Me.LblC_25 = New System.Windows.Forms.Label()
        Me.LblV_24 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LblC_30 = New System.Windows.Forms.Label()
        Me.LblC_31 = New System.Windows.Forms.Label()
        Me.LblV_30 = New System.Windows.Forms.Label()
        Me.LblV_31 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 20
        '
        'LblV_29
        '
        Me.LblV_29.AutoSize = True
        Me.LblV_29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_29.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_29.Location = New System.Drawing.Point(209, 198)
        Me.LblV_29.Name = "LblV_29"
        Me.LblV_29.Size = New System.Drawing.Size(32, 19)
        Me.LblV_29.TabIndex = 76
        Me.LblV_29.Text = "- - -"
        Me.LblV_29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_28
        '
        Me.LblV_28.AutoSize = True
        Me.LblV_28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_28.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_28.Location = New System.Drawing.Point(209, 166)
        Me.LblV_28.Name = "LblV_28"
        Me.LblV_28.Size = New System.Drawing.Size(32, 19)
        Me.LblV_28.TabIndex = 75
        Me.LblV_28.Text = "- - -"
        Me.LblV_28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_27
        '
        Me.LblV_27.AutoSize = True
        Me.LblV_27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_27.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_27.Location = New System.Drawing.Point(209, 133)
        Me.LblV_27.Name = "LblV_27"
        Me.LblV_27.Size = New System.Drawing.Size(32, 19)
        Me.LblV_27.TabIndex = 77
        Me.LblV_27.Text = "- - -"
        Me.LblV_27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_26
        '
        Me.LblV_26.AutoSize = True
        Me.LblV_26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_26.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_26.Location = New System.Drawing.Point(209, 101)
        Me.LblV_26.Name = "LblV_26"
        Me.LblV_26.Size = New System.Drawing.Size(32, 19)
        Me.LblV_26.TabIndex = 79
        Me.LblV_26.Text = "- - -"
        Me.LblV_26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_29
        '
        Me.LblC_29.AutoSize = True
        Me.LblC_29.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_29.ForeColor = System.Drawing.Color.Black
        Me.LblC_29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_29.Location = New System.Drawing.Point(36, 201)
        Me.LblC_29.Name = "LblC_29"
        Me.LblC_29.Size = New System.Drawing.Size(98, 14)
        Me.LblC_29.TabIndex = 69
        Me.LblC_29.Text = "可编程传感器6"
        '
        'LblV_25
        '
        Me.LblV_25.AutoSize = True
        Me.LblV_25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_25.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_25.Location = New System.Drawing.Point(209, 69)
        Me.LblV_25.Name = "LblV_25"
        Me.LblV_25.Size = New System.Drawing.Size(32, 19)
        Me.LblV_25.TabIndex = 78
        Me.LblV_25.Text = "- - -"
        Me.LblV_25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC_28
        '
        Me.LblC_28.AutoSize = True
        Me.LblC_28.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_28.ForeColor = System.Drawing.Color.Black
        Me.LblC_28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_28.Location = New System.Drawing.Point(36, 169)
        Me.LblC_28.Name = "LblC_28"
        Me.LblC_28.Size = New System.Drawing.Size(98, 14)
        Me.LblC_28.TabIndex = 68
        Me.LblC_28.Text = "可编程传感器5"
        '
        'LblC_24
        '
        Me.LblC_24.AutoSize = True
        Me.LblC_24.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_24.ForeColor = System.Drawing.Color.Black
        Me.LblC_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_24.Location = New System.Drawing.Point(36, 39)
        Me.LblC_24.Name = "LblC_24"
        Me.LblC_24.Size = New System.Drawing.Size(98, 14)
        Me.LblC_24.TabIndex = 70
        Me.LblC_24.Text = "可编程传感器1"
        '
        'LblC_27
        '
        Me.LblC_27.AutoSize = True
        Me.LblC_27.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_27.ForeColor = System.Drawing.Color.Black
        Me.LblC_27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_27.Location = New System.Drawing.Point(36, 136)
        Me.LblC_27.Name = "LblC_27"
        Me.LblC_27.Size = New System.Drawing.Size(98, 14)
        Me.LblC_27.TabIndex = 71
        Me.LblC_27.Text = "可编程传感器4"
        '
        'LblC_26
        '
        Me.LblC_26.AutoSize = True
        Me.LblC_26.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_26.ForeColor = System.Drawing.Color.Black
        Me.LblC_26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_26.Location = New System.Drawing.Point(36, 104)
        Me.LblC_26.Name = "LblC_26"
        Me.LblC_26.Size = New System.Drawing.Size(98, 14)
        Me.LblC_26.TabIndex = 73
        Me.LblC_26.Text = "可编程传感器3"
        '
        'LblC_25
        '
        Me.LblC_25.AutoSize = True
        Me.LblC_25.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_25.ForeColor = System.Drawing.Color.Black
        Me.LblC_25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_25.Location = New System.Drawing.Point(36, 72)
        Me.LblC_25.Name = "LblC_25"
        Me.LblC_25.Size = New System.Drawing.Size(98, 14)
        Me.LblC_25.TabIndex = 72
        Me.LblC_25.Text = "可编程传感器2"
        '
        'LblV_24
        '
        Me.LblV_24.AutoSize = True
        Me.LblV_24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_24.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_24.Location = New System.Drawing.Point(209, 36)
        Me.LblV_24.Name = "LblV_24"
        Me.LblV_24.Size = New System.Drawing.Size(32, 19)
        Me.LblV_24.TabIndex = 74
        Me.LblV_24.Text = "- - -"
        Me.LblV_24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblC_24)
        Me.GroupBox2.Controls.Add(Me.LblV_31)
        Me.GroupBox2.Controls.Add(Me.LblV_29)
        Me.GroupBox2.Controls.Add(Me.LblV_24)
        Me.GroupBox2.Controls.Add(Me.LblV_30)
        Me.GroupBox2.Controls.Add(Me.LblV_28)
        Me.GroupBox2.Controls.Add(Me.LblC_25)
        Me.GroupBox2.Controls.Add(Me.LblV_27)
        Me.GroupBox2.Controls.Add(Me.LblC_26)
        Me.GroupBox2.Controls.Add(Me.LblV_26)
        Me.GroupBox2.Controls.Add(Me.LblC_27)
        Me.GroupBox2.Controls.Add(Me.LblC_31)
        Me.GroupBox2.Controls.Add(Me.LblC_30)
        Me.GroupBox2.Controls.Add(Me.LblC_29)
        Me.GroupBox2.Controls.Add(Me.LblC_28)
        Me.GroupBox2.Controls.Add(Me.LblV_25)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(3, 10)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 306)
        Me.GroupBox2.TabIndex = 80
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Expansion AIN8"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.FlowLayoutPanel2.Controls.Add(Me.GroupBox2)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(233, 12)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(451, 343)
        Me.FlowLayoutPanel2.TabIndex = 81
        '
        'LblC_30
        '
        Me.LblC_30.AutoSize = True
        Me.LblC_30.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_30.ForeColor = System.Drawing.Color.Black
        Me.LblC_30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_30.Location = New System.Drawing.Point(36, 234)
        Me.LblC_30.Name = "LblC_30"
        Me.LblC_30.Size = New System.Drawing.Size(98, 14)
        Me.LblC_30.TabIndex = 68
        Me.LblC_30.Text = "可编程传感器7"
        '
        'LblC_31
        '
        Me.LblC_31.AutoSize = True
        Me.LblC_31.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.LblC_31.ForeColor = System.Drawing.Color.Black
        Me.LblC_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_31.Location = New System.Drawing.Point(36, 265)
        Me.LblC_31.Name = "LblC_31"
        Me.LblC_31.Size = New System.Drawing.Size(98, 14)
        Me.LblC_31.TabIndex = 69
        Me.LblC_31.Text = "可编程传感器8"
        '
        'LblV_30
        '
        Me.LblV_30.AutoSize = True
        Me.LblV_30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_30.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_30.Location = New System.Drawing.Point(209, 231)
        Me.LblV_30.Name = "LblV_30"
        Me.LblV_30.Size = New System.Drawing.Size(32, 19)
        Me.LblV_30.TabIndex = 75
        Me.LblV_30.Text = "- - -"
        Me.LblV_30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblV_31
        '
        Me.LblV_31.AutoSize = True
        Me.LblV_31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_31.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_31.Location = New System.Drawing.Point(209, 262)
        Me.LblV_31.Name = "LblV_31"
        Me.LblV_31.Size = New System.Drawing.Size(32, 19)
        Me.LblV_31.TabIndex = 76
        Me.LblV_31.Text = "- - -"
        Me.LblV_31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Frm_AIN8
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(889, 601)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Name = "Frm_AIN8"
        Me.Text = "Frm_AIN8"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LblV_29 As System.Windows.Forms.Label
    Friend WithEvents LblV_28 As System.Windows.Forms.Label
    Friend WithEvents LblV_27 As System.Windows.Forms.Label
    Friend WithEvents LblV_26 As System.Windows.Forms.Label
    Friend WithEvents LblC_29 As System.Windows.Forms.Label
    Friend WithEvents LblV_25 As System.Windows.Forms.Label
    Friend WithEvents LblC_28 As System.Windows.Forms.Label
    Friend WithEvents LblC_24 As System.Windows.Forms.Label
    Friend WithEvents LblC_27 As System.Windows.Forms.Label
    Friend WithEvents LblC_26 As System.Windows.Forms.Label
    Friend WithEvents LblC_25 As System.Windows.Forms.Label
    Friend WithEvents LblV_24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LblV_31 As System.Windows.Forms.Label
    Friend WithEvents LblV_30 As System.Windows.Forms.Label
    Friend WithEvents LblC_31 As System.Windows.Forms.Label
    Friend WithEvents LblC_30 As System.Windows.Forms.Label
End Class
