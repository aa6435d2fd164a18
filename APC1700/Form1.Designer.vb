<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Menu_Controller = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_APC1700 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_APC715N = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Language = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_SimplifiedChinese = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_English = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_TraditionalChinese = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Sep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Translate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Link = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_LinkSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Connect = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Disconnect = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Config = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_ReadConfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_WriteConfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.LblTop = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.LblLink = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Controller, Me.Menu_File, Me.Menu_Language, Me.Menu_Link, Me.Menu_Config})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        '
        'Menu_Controller
        '
        Me.Menu_Controller.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_APC1700, Me.Menu_APC715N})
        Me.Menu_Controller.Name = "Menu_Controller"
        Me.Menu_Controller.Text = "Controller"
        Me.Menu_APC1700.Name = "Menu_APC1700"
        Me.Menu_APC1700.Text = "APC1700"
        Me.Menu_APC715N.Name = "Menu_APC715N"
        Me.Menu_APC715N.Text = "APC715N"
        '
        'Menu_File
        '
        Me.Menu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Open, Me.Menu_Save, Me.Menu_Sep1, Me.Menu_Print, Me.Menu_Sep2, Me.Menu_Exit})
        Me.Menu_File.Name = "Menu_File"
        Me.Menu_File.Text = "File"
        Me.Menu_Open.Name = "Menu_Open"
        Me.Menu_Open.Text = "Open..."
        Me.Menu_Save.Name = "Menu_Save"
        Me.Menu_Save.Text = "Save..."
        Me.Menu_Sep1.Name = "Menu_Sep1"
        Me.Menu_Print.Name = "Menu_Print"
        Me.Menu_Print.Text = "Print..."
        Me.Menu_Sep2.Name = "Menu_Sep2"
        Me.Menu_Exit.Name = "Menu_Exit"
        Me.Menu_Exit.Text = "Exit"
        '
        'Menu_Language
        '
        Me.Menu_Language.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_SimplifiedChinese, Me.Menu_English, Me.Menu_TraditionalChinese, Me.Menu_Sep3, Me.Menu_Translate})
        Me.Menu_Language.Name = "Menu_Language"
        Me.Menu_Language.Text = "Language"
        Me.Menu_SimplifiedChinese.Name = "Menu_SimplifiedChinese"
        Me.Menu_SimplifiedChinese.Text = "简体中文"
        Me.Menu_English.Name = "Menu_English"
        Me.Menu_English.Text = "English"
        Me.Menu_TraditionalChinese.Name = "Menu_TraditionalChinese"
        Me.Menu_TraditionalChinese.Text = "繁體中文"
        Me.Menu_Sep3.Name = "Menu_Sep3"
        Me.Menu_Translate.Name = "Menu_Translate"
        Me.Menu_Translate.Text = "Language pack"
        '
        'Menu_Link
        '
        Me.Menu_Link.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_LinkSettings, Me.Menu_Connect, Me.Menu_Disconnect})
        Me.Menu_Link.Name = "Menu_Link"
        Me.Menu_Link.Text = "Communication"
        Me.Menu_LinkSettings.Name = "Menu_LinkSettings"
        Me.Menu_LinkSettings.Text = "Settings..."
        Me.Menu_Connect.Name = "Menu_Connect"
        Me.Menu_Connect.Text = "Connect"
        Me.Menu_Disconnect.Name = "Menu_Disconnect"
        Me.Menu_Disconnect.Text = "Disconnect"
        '
        'Menu_Config
        '
        Me.Menu_Config.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_ReadConfig, Me.Menu_WriteConfig})
        Me.Menu_Config.Name = "Menu_Config"
        Me.Menu_Config.Text = "Settings"
        Me.Menu_ReadConfig.Name = "Menu_ReadConfig"
        Me.Menu_ReadConfig.Text = "Read from controller"
        Me.Menu_WriteConfig.Name = "Menu_WriteConfig"
        Me.Menu_WriteConfig.Text = "Write to controller"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Visible = False
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(220, 600)
        '
        'Splitter1
        '
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        '
        'LblTop
        '
        Me.LblTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblTop.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LblTop.Name = "LblTop"
        Me.LblTop.Size = New System.Drawing.Size(1024, 26)
        Me.LblTop.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LblLink, Me.ProgressBar1})
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.LblLink.Name = "LblLink"
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(200, 16)
        Me.ProgressBar1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.LblTop)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "APC"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_Controller As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_APC1700 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_APC715N As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Save As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Sep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Print As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Language As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_SimplifiedChinese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_English As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_TraditionalChinese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Sep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Translate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Link As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_LinkSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Connect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Disconnect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Config As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_ReadConfig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_WriteConfig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents LblTop As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents LblLink As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
