<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PLC_CustomDis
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_PLC_CustomDis))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.UC_PLC_CustomDis10 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis9 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis8 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis7 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis6 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis5 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis4 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis3 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis2 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis1 = New Global.APC715N.UC_PLC_CustomDis()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.UC_PLC_CustomDis11 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis12 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis13 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis14 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis15 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis16 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis17 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis18 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis19 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis20 = New Global.APC715N.UC_PLC_CustomDis()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.UC_PLC_CustomDis21 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis22 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis23 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis24 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis25 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis26 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis27 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis28 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis29 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis30 = New Global.APC715N.UC_PLC_CustomDis()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.UC_PLC_CustomDis31 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis32 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis33 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis34 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis35 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis36 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis37 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis38 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis39 = New Global.APC715N.UC_PLC_CustomDis()
        Me.UC_PLC_CustomDis40 = New Global.APC715N.UC_PLC_CustomDis()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.ItemSize = New System.Drawing.Size(114, 22)
        Me.TabControl1.Location = New System.Drawing.Point(0, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(746, 649)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis10)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis9)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis8)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis7)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis6)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis5)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis4)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis3)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis2)
        Me.TabPage1.Controls.Add(Me.UC_PLC_CustomDis1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(738, 619)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Custom Display 1-10"
        '
        'UC_PLC_CustomDis10
        '
        Me.UC_PLC_CustomDis10.FunName = "Custom Display 10"
        Me.UC_PLC_CustomDis10.Location = New System.Drawing.Point(7, 553)
        Me.UC_PLC_CustomDis10.Name = "UC_PLC_CustomDis10"
        Me.UC_PLC_CustomDis10.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis10.TabIndex = 19
        '
        'UC_PLC_CustomDis9
        '
        Me.UC_PLC_CustomDis9.FunName = "Custom Display 9"
        Me.UC_PLC_CustomDis9.Location = New System.Drawing.Point(7, 492)
        Me.UC_PLC_CustomDis9.Name = "UC_PLC_CustomDis9"
        Me.UC_PLC_CustomDis9.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis9.TabIndex = 18
        '
        'UC_PLC_CustomDis8
        '
        Me.UC_PLC_CustomDis8.FunName = "Custom Display 8"
        Me.UC_PLC_CustomDis8.Location = New System.Drawing.Point(7, 431)
        Me.UC_PLC_CustomDis8.Name = "UC_PLC_CustomDis8"
        Me.UC_PLC_CustomDis8.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis8.TabIndex = 17
        '
        'UC_PLC_CustomDis7
        '
        Me.UC_PLC_CustomDis7.FunName = "Custom Display 7"
        Me.UC_PLC_CustomDis7.Location = New System.Drawing.Point(7, 370)
        Me.UC_PLC_CustomDis7.Name = "UC_PLC_CustomDis7"
        Me.UC_PLC_CustomDis7.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis7.TabIndex = 16
        '
        'UC_PLC_CustomDis6
        '
        Me.UC_PLC_CustomDis6.FunName = "Custom Display 6"
        Me.UC_PLC_CustomDis6.Location = New System.Drawing.Point(7, 309)
        Me.UC_PLC_CustomDis6.Name = "UC_PLC_CustomDis6"
        Me.UC_PLC_CustomDis6.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis6.TabIndex = 15
        '
        'UC_PLC_CustomDis5
        '
        Me.UC_PLC_CustomDis5.FunName = "Custom Display 5"
        Me.UC_PLC_CustomDis5.Location = New System.Drawing.Point(7, 248)
        Me.UC_PLC_CustomDis5.Name = "UC_PLC_CustomDis5"
        Me.UC_PLC_CustomDis5.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis5.TabIndex = 14
        '
        'UC_PLC_CustomDis4
        '
        Me.UC_PLC_CustomDis4.FunName = "Custom Display 4"
        Me.UC_PLC_CustomDis4.Location = New System.Drawing.Point(7, 187)
        Me.UC_PLC_CustomDis4.Name = "UC_PLC_CustomDis4"
        Me.UC_PLC_CustomDis4.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis4.TabIndex = 13
        '
        'UC_PLC_CustomDis3
        '
        Me.UC_PLC_CustomDis3.FunName = "Custom Display 3"
        Me.UC_PLC_CustomDis3.Location = New System.Drawing.Point(7, 126)
        Me.UC_PLC_CustomDis3.Name = "UC_PLC_CustomDis3"
        Me.UC_PLC_CustomDis3.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis3.TabIndex = 12
        '
        'UC_PLC_CustomDis2
        '
        Me.UC_PLC_CustomDis2.FunName = "Custom Display 2"
        Me.UC_PLC_CustomDis2.Location = New System.Drawing.Point(7, 65)
        Me.UC_PLC_CustomDis2.Name = "UC_PLC_CustomDis2"
        Me.UC_PLC_CustomDis2.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis2.TabIndex = 11
        '
        'UC_PLC_CustomDis1
        '
        Me.UC_PLC_CustomDis1.FunName = "Custom Display 1"
        Me.UC_PLC_CustomDis1.Location = New System.Drawing.Point(7, 4)
        Me.UC_PLC_CustomDis1.Name = "UC_PLC_CustomDis1"
        Me.UC_PLC_CustomDis1.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis1.TabIndex = 10
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis11)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis12)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis13)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis14)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis15)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis16)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis17)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis18)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis19)
        Me.TabPage2.Controls.Add(Me.UC_PLC_CustomDis20)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(738, 619)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Custom Display 11-20"
        '
        'UC_PLC_CustomDis11
        '
        Me.UC_PLC_CustomDis11.FunName = "Custom Display 10"
        Me.UC_PLC_CustomDis11.Location = New System.Drawing.Point(7, 553)
        Me.UC_PLC_CustomDis11.Name = "UC_PLC_CustomDis11"
        Me.UC_PLC_CustomDis11.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis11.TabIndex = 29
        '
        'UC_PLC_CustomDis12
        '
        Me.UC_PLC_CustomDis12.FunName = "Custom Display 9"
        Me.UC_PLC_CustomDis12.Location = New System.Drawing.Point(7, 492)
        Me.UC_PLC_CustomDis12.Name = "UC_PLC_CustomDis12"
        Me.UC_PLC_CustomDis12.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis12.TabIndex = 28
        '
        'UC_PLC_CustomDis13
        '
        Me.UC_PLC_CustomDis13.FunName = "Custom Display 8"
        Me.UC_PLC_CustomDis13.Location = New System.Drawing.Point(7, 431)
        Me.UC_PLC_CustomDis13.Name = "UC_PLC_CustomDis13"
        Me.UC_PLC_CustomDis13.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis13.TabIndex = 27
        '
        'UC_PLC_CustomDis14
        '
        Me.UC_PLC_CustomDis14.FunName = "Custom Display 7"
        Me.UC_PLC_CustomDis14.Location = New System.Drawing.Point(7, 370)
        Me.UC_PLC_CustomDis14.Name = "UC_PLC_CustomDis14"
        Me.UC_PLC_CustomDis14.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis14.TabIndex = 26
        '
        'UC_PLC_CustomDis15
        '
        Me.UC_PLC_CustomDis15.FunName = "Custom Display 6"
        Me.UC_PLC_CustomDis15.Location = New System.Drawing.Point(7, 309)
        Me.UC_PLC_CustomDis15.Name = "UC_PLC_CustomDis15"
        Me.UC_PLC_CustomDis15.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis15.TabIndex = 25
        '
        'UC_PLC_CustomDis16
        '
        Me.UC_PLC_CustomDis16.FunName = "Custom Display 5"
        Me.UC_PLC_CustomDis16.Location = New System.Drawing.Point(7, 248)
        Me.UC_PLC_CustomDis16.Name = "UC_PLC_CustomDis16"
        Me.UC_PLC_CustomDis16.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis16.TabIndex = 24
        '
        'UC_PLC_CustomDis17
        '
        Me.UC_PLC_CustomDis17.FunName = "Custom Display 4"
        Me.UC_PLC_CustomDis17.Location = New System.Drawing.Point(7, 187)
        Me.UC_PLC_CustomDis17.Name = "UC_PLC_CustomDis17"
        Me.UC_PLC_CustomDis17.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis17.TabIndex = 23
        '
        'UC_PLC_CustomDis18
        '
        Me.UC_PLC_CustomDis18.FunName = "Custom Display 3"
        Me.UC_PLC_CustomDis18.Location = New System.Drawing.Point(7, 126)
        Me.UC_PLC_CustomDis18.Name = "UC_PLC_CustomDis18"
        Me.UC_PLC_CustomDis18.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis18.TabIndex = 22
        '
        'UC_PLC_CustomDis19
        '
        Me.UC_PLC_CustomDis19.FunName = "Custom Display 2"
        Me.UC_PLC_CustomDis19.Location = New System.Drawing.Point(7, 65)
        Me.UC_PLC_CustomDis19.Name = "UC_PLC_CustomDis19"
        Me.UC_PLC_CustomDis19.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis19.TabIndex = 21
        '
        'UC_PLC_CustomDis20
        '
        Me.UC_PLC_CustomDis20.FunName = "Custom Display 1"
        Me.UC_PLC_CustomDis20.Location = New System.Drawing.Point(7, 4)
        Me.UC_PLC_CustomDis20.Name = "UC_PLC_CustomDis20"
        Me.UC_PLC_CustomDis20.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis20.TabIndex = 20
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis21)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis22)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis23)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis24)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis25)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis26)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis27)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis28)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis29)
        Me.TabPage3.Controls.Add(Me.UC_PLC_CustomDis30)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(738, 619)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Custom Display 21-30"
        '
        'UC_PLC_CustomDis21
        '
        Me.UC_PLC_CustomDis21.FunName = "Custom Display 10"
        Me.UC_PLC_CustomDis21.Location = New System.Drawing.Point(7, 553)
        Me.UC_PLC_CustomDis21.Name = "UC_PLC_CustomDis21"
        Me.UC_PLC_CustomDis21.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis21.TabIndex = 29
        '
        'UC_PLC_CustomDis22
        '
        Me.UC_PLC_CustomDis22.FunName = "Custom Display 9"
        Me.UC_PLC_CustomDis22.Location = New System.Drawing.Point(7, 492)
        Me.UC_PLC_CustomDis22.Name = "UC_PLC_CustomDis22"
        Me.UC_PLC_CustomDis22.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis22.TabIndex = 28
        '
        'UC_PLC_CustomDis23
        '
        Me.UC_PLC_CustomDis23.FunName = "Custom Display 8"
        Me.UC_PLC_CustomDis23.Location = New System.Drawing.Point(7, 431)
        Me.UC_PLC_CustomDis23.Name = "UC_PLC_CustomDis23"
        Me.UC_PLC_CustomDis23.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis23.TabIndex = 27
        '
        'UC_PLC_CustomDis24
        '
        Me.UC_PLC_CustomDis24.FunName = "Custom Display 7"
        Me.UC_PLC_CustomDis24.Location = New System.Drawing.Point(7, 370)
        Me.UC_PLC_CustomDis24.Name = "UC_PLC_CustomDis24"
        Me.UC_PLC_CustomDis24.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis24.TabIndex = 26
        '
        'UC_PLC_CustomDis25
        '
        Me.UC_PLC_CustomDis25.FunName = "Custom Display 6"
        Me.UC_PLC_CustomDis25.Location = New System.Drawing.Point(7, 309)
        Me.UC_PLC_CustomDis25.Name = "UC_PLC_CustomDis25"
        Me.UC_PLC_CustomDis25.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis25.TabIndex = 25
        '
        'UC_PLC_CustomDis26
        '
        Me.UC_PLC_CustomDis26.FunName = "Custom Display 5"
        Me.UC_PLC_CustomDis26.Location = New System.Drawing.Point(7, 248)
        Me.UC_PLC_CustomDis26.Name = "UC_PLC_CustomDis26"
        Me.UC_PLC_CustomDis26.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis26.TabIndex = 24
        '
        'UC_PLC_CustomDis27
        '
        Me.UC_PLC_CustomDis27.FunName = "Custom Display 4"
        Me.UC_PLC_CustomDis27.Location = New System.Drawing.Point(7, 187)
        Me.UC_PLC_CustomDis27.Name = "UC_PLC_CustomDis27"
        Me.UC_PLC_CustomDis27.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis27.TabIndex = 23
        '
        'UC_PLC_CustomDis28
        '
        Me.UC_PLC_CustomDis28.FunName = "Custom Display 3"
        Me.UC_PLC_CustomDis28.Location = New System.Drawing.Point(7, 126)
        Me.UC_PLC_CustomDis28.Name = "UC_PLC_CustomDis28"
        Me.UC_PLC_CustomDis28.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis28.TabIndex = 22
        '
        'UC_PLC_CustomDis29
        '
        Me.UC_PLC_CustomDis29.FunName = "Custom Display 2"
        Me.UC_PLC_CustomDis29.Location = New System.Drawing.Point(7, 65)
        Me.UC_PLC_CustomDis29.Name = "UC_PLC_CustomDis29"
        Me.UC_PLC_CustomDis29.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis29.TabIndex = 21
        '
        'UC_PLC_CustomDis30
        '
        Me.UC_PLC_CustomDis30.FunName = "Custom Display 1"
        Me.UC_PLC_CustomDis30.Location = New System.Drawing.Point(7, 4)
        Me.UC_PLC_CustomDis30.Name = "UC_PLC_CustomDis30"
        Me.UC_PLC_CustomDis30.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis30.TabIndex = 20
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis31)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis32)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis33)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis34)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis35)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis36)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis37)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis38)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis39)
        Me.TabPage4.Controls.Add(Me.UC_PLC_CustomDis40)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(738, 619)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Custom Display 31-40"
        '
        'UC_PLC_CustomDis31
        '
        Me.UC_PLC_CustomDis31.FunName = "Custom Display 10"
        Me.UC_PLC_CustomDis31.Location = New System.Drawing.Point(7, 553)
        Me.UC_PLC_CustomDis31.Name = "UC_PLC_CustomDis31"
        Me.UC_PLC_CustomDis31.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis31.TabIndex = 29
        '
        'UC_PLC_CustomDis32
        '
        Me.UC_PLC_CustomDis32.FunName = "Custom Display 9"
        Me.UC_PLC_CustomDis32.Location = New System.Drawing.Point(7, 492)
        Me.UC_PLC_CustomDis32.Name = "UC_PLC_CustomDis32"
        Me.UC_PLC_CustomDis32.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis32.TabIndex = 28
        '
        'UC_PLC_CustomDis33
        '
        Me.UC_PLC_CustomDis33.FunName = "Custom Display 8"
        Me.UC_PLC_CustomDis33.Location = New System.Drawing.Point(7, 431)
        Me.UC_PLC_CustomDis33.Name = "UC_PLC_CustomDis33"
        Me.UC_PLC_CustomDis33.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis33.TabIndex = 27
        '
        'UC_PLC_CustomDis34
        '
        Me.UC_PLC_CustomDis34.FunName = "Custom Display 7"
        Me.UC_PLC_CustomDis34.Location = New System.Drawing.Point(7, 370)
        Me.UC_PLC_CustomDis34.Name = "UC_PLC_CustomDis34"
        Me.UC_PLC_CustomDis34.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis34.TabIndex = 26
        '
        'UC_PLC_CustomDis35
        '
        Me.UC_PLC_CustomDis35.FunName = "Custom Display 6"
        Me.UC_PLC_CustomDis35.Location = New System.Drawing.Point(7, 309)
        Me.UC_PLC_CustomDis35.Name = "UC_PLC_CustomDis35"
        Me.UC_PLC_CustomDis35.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis35.TabIndex = 25
        '
        'UC_PLC_CustomDis36
        '
        Me.UC_PLC_CustomDis36.FunName = "Custom Display 5"
        Me.UC_PLC_CustomDis36.Location = New System.Drawing.Point(7, 248)
        Me.UC_PLC_CustomDis36.Name = "UC_PLC_CustomDis36"
        Me.UC_PLC_CustomDis36.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis36.TabIndex = 24
        '
        'UC_PLC_CustomDis37
        '
        Me.UC_PLC_CustomDis37.FunName = "Custom Display 4"
        Me.UC_PLC_CustomDis37.Location = New System.Drawing.Point(7, 187)
        Me.UC_PLC_CustomDis37.Name = "UC_PLC_CustomDis37"
        Me.UC_PLC_CustomDis37.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis37.TabIndex = 23
        '
        'UC_PLC_CustomDis38
        '
        Me.UC_PLC_CustomDis38.FunName = "Custom Display 3"
        Me.UC_PLC_CustomDis38.Location = New System.Drawing.Point(7, 126)
        Me.UC_PLC_CustomDis38.Name = "UC_PLC_CustomDis38"
        Me.UC_PLC_CustomDis38.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis38.TabIndex = 22
        '
        'UC_PLC_CustomDis39
        '
        Me.UC_PLC_CustomDis39.FunName = "Custom Display 2"
        Me.UC_PLC_CustomDis39.Location = New System.Drawing.Point(7, 65)
        Me.UC_PLC_CustomDis39.Name = "UC_PLC_CustomDis39"
        Me.UC_PLC_CustomDis39.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis39.TabIndex = 21
        '
        'UC_PLC_CustomDis40
        '
        Me.UC_PLC_CustomDis40.FunName = "Custom Display 1"
        Me.UC_PLC_CustomDis40.Location = New System.Drawing.Point(7, 4)
        Me.UC_PLC_CustomDis40.Name = "UC_PLC_CustomDis40"
        Me.UC_PLC_CustomDis40.Size = New System.Drawing.Size(724, 61)
        Me.UC_PLC_CustomDis40.TabIndex = 20
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(279, 657)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(85, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(386, 657)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(85, 30)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Frm_PLC_CustomDis
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(746, 692)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(762, 731)
        Me.Name = "Frm_PLC_CustomDis"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Custom Display"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents UC_PLC_CustomDis21 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis22 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis23 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis24 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis25 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis26 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis27 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis28 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis29 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis30 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis31 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis32 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis33 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis34 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis35 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis36 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis37 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis38 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis39 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis40 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis10 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis9 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis8 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis7 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis6 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis5 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis4 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis3 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis2 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis1 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis11 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis12 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis13 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis14 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis15 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis16 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis17 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis18 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis19 As Global.APC715N.UC_PLC_CustomDis
    Friend WithEvents UC_PLC_CustomDis20 As Global.APC715N.UC_PLC_CustomDis
End Class
