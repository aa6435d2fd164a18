Imports APC715N
Imports DALDARA

''' <summary>
''' xUnit builds a new instance for each test, so every test gets its own MDI form, tree and
''' controller, and Dispose closes the page and the form afterwards.
''' </summary>
Public Class APC715NPagesTests
    Implements IDisposable

    Private ReadOnly Mdi As New Form With {.IsMdiContainer = True}
    Private ReadOnly Tree As New TreeView
    Private Controller As APC715N.APC715N

    Public Sub New()
        Common.Language = Common._Language.SimplifiedChinese
        Common.Frm_MDI = Mdi
        Common.TopLable = New Label
        Common.ProgressBar = New ToolStripProgressBar
        Mdi.Show()
        Controller = New APC715N.APC715N("APC715N")
        Controller.LoadTree(Tree)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Common.fr is shared between tests, so it is closed and cleared here to keep one test's
        ' page out of the next test.
        If Common.fr IsNot Nothing Then Common.fr.Close()
        Common.fr = Nothing
        Mdi.Close()
    End Sub

    Private Sub Open(ByVal Node As TreeNode)
        Controller.TreeViewEvents(New TreeViewEventArgs(Node))
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Yields each node before its children, depth first, over every level of the tree.
    ''' </summary>
    Private Iterator Function AllNodes(ByVal Nodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
        For Each n As TreeNode In Nodes
            Yield n
            For Each c In AllNodes(n.Nodes)
                Yield c
            Next
        Next
    End Function

    <Fact>
    Public Sub EveryNodeOpensItsPageInTheMdiWindow()
        For Each n In AllNodes(Tree.Nodes)
            Open(n)
            ' Each node must leave a visible page in Common.fr whose MDI parent is this test's
            ' form, and the node name is the failure message.
            Assert.True(Common.fr IsNot Nothing AndAlso Common.fr.Visible AndAlso Common.fr.MdiParent Is Mdi, n.Name)
            Assert.Equal(n.Text, Common.TopLable.Text)
        Next
    End Sub

    <Fact>
    Public Sub EditsOnTheThirdSensorPageLandInThatSensorsRegisterAndLabel()
        Open(Tree.Nodes.Find("Flexible Sensor 3", True)(0))
        Dim row = Common.fr.Controls(0).Controls.OfType(Of UserControl.EditConfig_)().First()
        row.CValue = 3
        Common.fr.Controls(0).Controls.OfType(Of TextBox)().First().Text = "Tank"
        Common.fr.Close()
        ' Both edits are read only after the page closes: the row value 3 in the 传感器3类型 entry of
        ' the 1400 block, and the text in the sensor 3 label.
        Assert.Equal(3, CInt(BigConfig_1400.ConfigList(Config_1400.传感器3类型).IndataValue))
        Assert.Equal("Tank", Config_string.传感器3字符串)
    End Sub

    <Fact>
    Public Sub SaveFileAndLoadFileKeepSettingsLabelsAndPlcData()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "apc715n_pages_test.hgm")
        Common.fr = New Form
        BigConfig_1100.ConfigList(Config_1100.发动机额定转速).IndataValue = 1234
        Config_string.传感器2字符串 = "Pump"
        PLC_Count = 2
        PLC_Logic_Data(1, 5) = 7
        PLC_Timer_Data(3) = 4
        PLC_CustomDis_Data(100) = 9
        Assert.True(Controller.SaveFile(file))
        ' A new controller and a cleared logic byte make the checks below depend on what LoadFile
        ' read back.
        Controller = New APC715N.APC715N("APC715N")
        PLC_Logic_Data(1, 5) = 0
        Assert.True(Controller.LoadFile(file))
        Assert.Equal(1234, CInt(BigConfig_1100.ConfigList(Config_1100.发动机额定转速).IndataValue))
        Assert.Equal("Pump", Config_string.传感器2字符串)
        Assert.Equal(2, PLC_Count)
        Assert.Equal(7, CInt(PLC_Logic_Data(1, 5)))
        Assert.Equal(4, CInt(PLC_Timer_Data(3)))
        Assert.Equal(9, CInt(PLC_CustomDis_Data(100)))
        IO.File.Delete(file)
    End Sub
    <Fact>
    Public Sub PlcPageListsTheRowsReadFromTheControllerAndEditsThem()
        Using New StandIn()
            ' One logic row; its first register (after the 1440 of the tables) holds bytes 01 02.
            Assert.True(Common_APC715N.ReadWriteData(0, 6, 40000, 1))
            Assert.True(Common_APC715N.ReadWriteData(0, 6, 40001 + 1440, &H201))
            Open(Tree.Nodes.Find("PLC", True)(0))
            Dim page = CType(Common.fr, Frm_PLC)
            page.BtnRead.PerformClick()
            Assert.Equal("001: 01 02" & String.Concat(Enumerable.Repeat(" 00", 14)), page.ListBox2.Items(0))
            page.ListBox2.SelectedIndex = 0
            page.TextBox1.Text = "07 08"
            ' The edited bytes 07 08 are set into row 0 and Add appends a row, so the count
            ' becomes 2 and byte 1 of row 0 becomes 8.
            page.BtnSet.PerformClick()
            page.BtnAdd.PerformClick()
            Assert.Equal(2, PLC_Count)
            Assert.Equal(8, CInt(PLC_Logic_Data(0, 1)))
        End Using
    End Sub
End Class
