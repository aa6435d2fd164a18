Imports APC1700
Imports DALDARA

''' <summary>
''' Drives the APC1700 pages the way the main window does. Each test sets the shared Common fields
''' through Shell, opens a page by node name through Open, and reads that page back from Common.fr.
''' </summary>
Public Class APC1700PagesTests
    ''' <summary>The controller, its tree, and a shown MDI parent as the main window sets them.</summary>
    Private Shared Function Shell(ByRef Tree As TreeView) As APC1700.APC1700
        Dim Ctrl As New APC1700.APC1700("APC1700")
        ' The pages are expected under Common.Frm_MDI, so it must be an MDI container and shown
        ' before any node opens. The label and progress bar are new, so the text checks see only
        ' this test's values.
        Common.Frm_MDI = New Form With {.IsMdiContainer = True}
        Common.Frm_MDI.Show()
        Common.TopLable = New Label
        Common.ProgressBar = New ToolStripProgressBar
        Common.fr = Nothing
        Tree = New TreeView
        Ctrl.LoadTree(Tree)
        Return Ctrl
    End Function

    Private Shared Function Open(ByVal Ctrl As APC1700.APC1700, ByVal Tree As TreeView, ByVal Key As String) As Form
        ' Find searches every level and takes the first match, so a key that no node carries fails
        ' here with an index error. DoEvents lets the page's show and load messages run before its
        ' state is read.
        Ctrl.TreeViewEvents(New TreeViewEventArgs(Tree.Nodes.Find(Key, True)(0)))
        Application.DoEvents()
        Return Common.fr
    End Function

    <Fact>
    Public Sub EveryTreeNodeOpensItsPageInTheMdiParent()
        Dim Tree As TreeView = Nothing
        Dim Ctrl = Shell(Tree)
        Dim Nodes As New List(Of TreeNode)
        ' Walk calls itself through the captured variable, which holds the lambda by the time
        ' Walk(Tree.Nodes) runs. It lists each node before its children.
        Dim Walk As Action(Of TreeNodeCollection) = Sub(c)
                                                        For Each n As TreeNode In c
                                                            Nodes.Add(n)
                                                            Walk(n.Nodes)
                                                        Next
                                                    End Sub
        Walk(Tree.Nodes)
        ' LoadTree builds 51 nodes over all levels, so adding a node to the tree or removing one
        ' changes this count.
        Assert.Equal(51, Nodes.Count)
        For Each n In Nodes
            Dim Page = Open(Ctrl, Tree, n.Name)
            Assert.True(Page.Visible, n.Name)
            Assert.Same(Common.Frm_MDI, Page.MdiParent)
            Assert.Equal(n.Text, Common.TopLable.Text)
        Next
        Dim Monitor = CType(Open(Ctrl, Tree, "Engine Status"), Frm_Monitor)
        Assert.True(Monitor.Timer1.Enabled)
        Common.fr.Close()
        Common.Frm_MDI.Close()
    End Sub

    <Fact>
    Public Sub PageEditsLandInTheirBlockAtTheIndexTheNodeGives()
        Dim Tree As TreeView = Nothing
        Dim Ctrl = Shell(Tree)
        ' The Custom Period 2 row is checked only after the Flexible Sensor 3 page has opened and
        ' closed, and its value is expected in entry 18 of the 1900 block.
        Dim Page = Open(Ctrl, Tree, "Custom Period 2")
        Dim Row = Page.Controls(0).Controls.OfType(Of UserControl.EditConfig_)().First
        Row.CValue = 321
        Page = Open(Ctrl, Tree, "Flexible Sensor 3")
        Page.Controls(0).Controls.OfType(Of TextBox)().First.Text = "Tank"
        Page.Close()
        Assert.Equal(321, CInt(BigConfig_1900.ConfigList(18).IndataValue))
        Assert.Equal("Tank", Config_string.传感器3字符串)
        Common.Frm_MDI.Close()
    End Sub

    <Fact>
    Public Sub EventPageListsTheRecordsTheLogReadGives()
        Using New StandIn()
            Dim Words() As Integer = {1, 0, 1, &H518, &H90F, &H1E0A, 0}
            For i As Integer = 0 To Words.Length - 1
                ' Function 6 writes one word each to registers 10000 to 10006 at address 0, and
                ' each call must get a good reply.
                Assert.True(Common_APC1700.ReadWriteData(0, 6, 10000 + i, Words(i)))
            Next
            Dim Tree As TreeView = Nothing
            Dim Ctrl = Shell(Tree)
            Dim Page = CType(Open(Ctrl, Tree, "Event Log and Module Info"), Frm_Event)
            ' With the event page open, one log read must turn those seven words into a single
            ' list row. Columns 0, 2 and 3 are compared; column 1 is not.
            Assert.True(Common_APC1700.ReadEventlogF())
            Assert.Equal(1, Page.ListView1.Items.Count)
            Assert.Equal({Info(ParaSet_APC1700.info_Text.开停机事件), "2024-05-15", "09:10:30"},
                         {Page.ListView1.Items(0).SubItems(0).Text, Page.ListView1.Items(0).SubItems(2).Text, Page.ListView1.Items(0).SubItems(3).Text})
            Page.Close()
            Common.Frm_MDI.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ClockPageSendsItsGroupThroughTheCalibrationWrite()
        Dim Tree As TreeView = Nothing
        Dim Ctrl = Shell(Tree)
        Dim Rows = Open(Ctrl, Tree, "TimeAdjust").Controls(0).Controls
        Rows.OfType(Of UserControl.EditConfig_)().First.CValue = 24
        ' Zeroed first, so a match after the click comes from the button and not from an earlier
        ' test.
        Common.ComCmd.WriteJZData = 0
        Rows.OfType(Of Button)().First.PerformClick()
        ' The clock group goes out as seven words to JianKongAddr + 71, and the first word is
        ' taken from the first row.
        Assert.Equal(CUInt(Mod_Enum_APC1700.JianKongAddr + 71), Common.ComCmd.WriteJZData)
        Assert.Equal(7, JZDataBuf.Length)
        Assert.Equal(24, CInt(JZDataBuf(0)))
        Common.ComCmd.WriteJZData = 0
        Common.fr.Close()
        Common.Frm_MDI.Close()
    End Sub

    <Fact>
    Public Sub SavedHgmFileLoadsBackValuesAndLabelsAndOtherNamesAreRefused()
        Dim Ctrl As New APC1700.APC1700("APC1700")
        Common.fr = New Form
        Dim Name As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        BigConfig_2300.ConfigList(5).IndataValue = 77
        Config_string.维护5标签 = "Filter"
        ' SaveFile takes only a .hgm name: the .txt call returns False and leaves no file. The
        ' values are cleared between save and load, so the load must restore them.
        Assert.False(Ctrl.SaveFile(Name & ".txt"))
        Assert.False(IO.File.Exists(Name & ".txt"))
        Assert.True(Ctrl.SaveFile(Name & ".hgm"))
        BigConfig_2300.ConfigList(5).IndataValue = 0
        Config_string.维护5标签 = ""
        Assert.True(Ctrl.LoadFile(Name & ".hgm"))
        Assert.Equal(77, CInt(BigConfig_2300.ConfigList(5).IndataValue))
        Assert.Equal("Filter", Config_string.维护5标签)
        IO.File.Delete(Name & ".hgm")
    End Sub
End Class
