Imports System.IO

''' <summary>
''' The main window: the MDI container the pages open in, with the page tree, the header label,
''' the status strip and the work timer that drives the current controller's main work.
''' </summary>
Public Class Form1
    ''' <summary>The controller whose tree, pages and main work the window serves.</summary>
    Public Controller As Common
    Private Working As Boolean

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Common.Frm_MDI = Me
        Common.TopLable = LblTop
        Common.ProgressBar = ProgressBar1
        Dim first As New APC1700("APC1700")
        ' Before a maximized page adds its own buttons to the menu strip.
        Define_APC1700.ContrConfig.RXml.InitMenu(MenuStrip1, ToolStrip1)
        SelectController(first)
    End Sub

    Public Sub SelectController(ByVal NewController As Common)
        If Common.fr IsNot Nothing Then Common.fr.Close()
        Common.fr = Nothing
        Controller = NewController
        Text = Common.ContrConfigName
        ShowTree("")
    End Sub

    ''' <summary>Builds the tree in the current language and opens the page of the node with Key, else of the first node.</summary>
    Private Sub ShowTree(ByVal Key As String)
        Controller.LoadTree(TreeView1)
        TreeView1.ExpandAll()
        Dim found As TreeNode() = TreeView1.Nodes.Find(Key, True)
        If found.Length > 0 Then
            TreeView1.SelectedNode = found(0)
        ElseIf TreeView1.Nodes.Count > 0 Then
            TreeView1.SelectedNode = TreeView1.Nodes(0)
        End If
        ShowLink()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        Controller.TreeViewEvents(e)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' The exchanges let other events run while they wait, so a tick must not start a second pass.
        If Working Then Exit Sub
        Working = True
        Try
            Controller.MainWork_APC()
        Finally
            Working = False
        End Try
        ShowLink()
    End Sub

    ''' <summary>Opens the link of the settings and starts the main work; False, with the message, when it cannot.</summary>
    Public Function OpenLink() As Boolean
        CloseLink()
        Try
            Select Case Common.ComStyle
                Case 0
                    If Not File.Exists(USB_HID_APC715N.DevicePath) Then Throw New IOException(USB_HID_APC715N.DevicePath)
                Case 1
                    Common.COM.Open()
                Case 2
                    Common.TCPClient = New TCPLink(Frm_Link.TcpHost, Frm_Link.TcpPort)
            End Select
        Catch ex As Exception
            MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Return False
        End Try
        Common.ResetLink()
        Timer1.Start()
        ShowLink()
        Return True
    End Function

    Public Sub CloseLink()
        Timer1.Stop()
        If Common.TCPClient IsNot Nothing Then Common.TCPClient.Close()
        Common.TCPClient = Nothing
        If Common.COM.IsOpen Then Common.COM.Close()
        USB_HID_APC715N.Close()
        ShowLink()
    End Sub

    Private Sub ShowLink()
        LblLink.Text = Info(If(Timer1.Enabled And Not Common.Com_Err, info_Text.已连接, info_Text.未连接))
    End Sub

    Private Sub Menu_APC1700_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_APC1700.Click
        SelectController(New APC1700("APC1700"))
    End Sub

    Private Sub Menu_APC715N_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_APC715N.Click
        SelectController(New Global.APC715N.APC715N("APC715N"))
    End Sub

    Private Sub Menu_Open_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Open.Click
        Using dlg As New OpenFileDialog With {.Filter = "*.hgm|*.hgm"}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            If Not Controller.LoadFile(dlg.FileName) Then
                MsgBox(Info(info_Text.打开文件时出错), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            End If
        End Using
    End Sub

    Private Sub Menu_Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Save.Click
        Using dlg As New SaveFileDialog With {.Filter = "*.hgm|*.hgm", .DefaultExt = "hgm"}
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            If Controller.SaveFile(dlg.FileName) Then
                MsgBox(Info(info_Text.文件保存成功), MsgBoxStyle.Information, Info(info_Text.提示))
            Else
                MsgBox(Info(info_Text.文件类型错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            End If
        End Using
    End Sub

    Private Sub Menu_Print_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Print.Click
        ' The print pages read the settings file that the controller writes for them.
        If Not Controller.SaveFile(Application.StartupPath & "\PrintConfigTemp.hgm") Then Exit Sub
        If TypeOf Controller Is APC1700 Then
            PrintConfig_APC1700.PrintConfig()
        Else
            Global.APC715N.PrintConfig_APC715N.PrintConfig()
        End If
    End Sub

    Private Sub Menu_Exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Exit.Click
        Close()
    End Sub

    Private Sub Menu_Language_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_SimplifiedChinese.Click, Menu_English.Click, Menu_TraditionalChinese.Click
        Common.Language = [Enum].Parse(GetType(Common._Language), DirectCast(sender, ToolStripItem).Name.Substring(5))
        ShowTree(If(TreeView1.SelectedNode Is Nothing, "", TreeView1.SelectedNode.Name))
    End Sub

    Private Sub Menu_Translate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Translate.Click
        ' The language pack page is no node of the trees; it opens in their place, as their pages do.
        If Common.fr IsNot Nothing Then Common.fr.Close()
        Common.fr = If(TypeOf Controller Is APC1700, New Frm_Translate(), CType(New Global.APC715N.Frm_Translate(), Form))
        Common.TopLable.Text = Menu_Translate.Text
        Common.fr.Text = Menu_Translate.Text
        Common.fr.MdiParent = Me
        Common.fr.ControlBox = False
        Common.fr.WindowState = FormWindowState.Maximized
        Common.fr.Show()
    End Sub

    Private Sub Menu_LinkSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_LinkSettings.Click
        Using dlg As New Frm_Link
            dlg.ShowDialog(Me)
        End Using
    End Sub

    Private Sub Menu_Connect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Connect.Click
        If OpenLink() AndAlso MsgBox(Info(info_Text.通讯已连接是否读取配置), MsgBoxStyle.YesNo, Info(info_Text.提示)) = MsgBoxResult.Yes Then
            Common.ComCmd.RConfig = True
        End If
    End Sub

    Private Sub Menu_Disconnect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_Disconnect.Click
        CloseLink()
    End Sub

    Private Sub Menu_ReadConfig_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_ReadConfig.Click
        Common.ComCmd.RConfig = True
    End Sub

    Private Sub Menu_WriteConfig_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Menu_WriteConfig.Click
        ' The page on screen stores its edits first: the confirm box disables and enables it, which
        ' with ReadWriteFlag still True from a read would reload it over them.
        Common.RefreshPage(False)
        If MsgBox(Info(info_Text.确认将配置写入模块_非专业人员请勿操作), MsgBoxStyle.YesNo, Info(info_Text.提示)) = MsgBoxResult.Yes Then
            Common.ComCmd.WConfig = True
        End If
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        CloseLink()
    End Sub
End Class
