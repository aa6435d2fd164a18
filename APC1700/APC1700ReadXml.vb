' Loads a device description XML that is embedded as an assembly resource and turns its sections
' into UI text and device data. It produces key/value dictionaries for menu and toolbar captions,
' a TreeView that mirrors the element nesting, alarm lists, configuration entries with consecutive
' addresses, and combo-box item arrays. XmlName must be set first, because every other method
' reads the document it loads. The methods share curNode and curNodeList as scratch state.
' GetConfigs also sets the base address and read flag, so ConfigAddr and IfRWValue reflect its
' most recent call.
Imports System.Xml


Public Class APC1700ReadXml

    '设置XML文档名称，该方法不能更改，会自动搜寻DeviceType对应的XML文件。若找不到会用APC715_C.xml
    Public Property XmlName() As String
        Get
            Return _xmlName
        End Get
        Set(ByVal value As String)
            _xmlName = value
            Dim resName As String

            Try
                xmlDoc = New XmlDocument
                ' The resource name is built from the assembly name, the given name and .xml, so a
                ' name X gives AssemblyName.X.xml.
                resName = My.Application.Info.AssemblyName & "." & _xmlName & ".xml"
                xmlDoc.Load(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resName))
            Catch ex As Exception
                ' Any exception during the first load switches to the APC715_C resource. A failure
                ' here is not caught and leaves the setter.
                resName = My.Application.Info.AssemblyName & ".APC715_C.xml"
                xmlDoc.Load(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(resName))
            End Try

        End Set

    End Property
    '返回config的首地址
    Public ReadOnly Property ConfigAddr() As UInt32
        Get
            ' Zero until GetConfigs finds its node, then that node's Addr attribute.
            Return ConfigBasicAddr
        End Get
    End Property
    '是否读取真实数值
    Public ReadOnly Property IfRWValue() As Boolean
        Get
            Return _IfRWValue
        End Get
    End Property

    Public Function GetDictionary(ByVal NodeName As String) As Generic.Dictionary(Of String, String)
        Dim MenuDic As New Generic.Dictionary(Of String, String)
        Dim Node As XmlNode
        If xmlDoc Is Nothing Then
            Return Nothing
        End If

        ' The // prefix matches the first element of that name anywhere in the document.
        curNode = xmlDoc.SelectSingleNode("//" & NodeName)
        If Not curNode Is Nothing Then '检查节点是否存在
            curNodeList = curNode.ChildNodes

            For Each Node In curNodeList
                Recursion(Node, MenuDic)
            Next
        Else
            ' A missing node shows a message and still returns an empty dictionary, while a
            ' missing document returns Nothing.
            MsgBox("Can't Find Node:" & NodeName)
        End If
        Return MenuDic
    End Function

    Private Sub Recursion(ByVal N As XmlNode, ByRef MenuDic As Generic.Dictionary(Of String, String))
        Dim nodes As XmlNodeList, ChildNode As XmlNode
        If N.NodeType = XmlNodeType.Element Then
            ' An element with a Key attribute also needs a Value attribute, and a repeated key
            ' makes Dictionary.Add throw. Children are walked depth-first whether or not the
            ' parent had a Key.
            If Not N.Attributes("Key") Is Nothing Then MenuDic.Add(N.Attributes("Key").Value.Trim, N.Attributes("Value").Value.Trim)
            If N.HasChildNodes Then
                nodes = N.ChildNodes
                For Each ChildNode In nodes
                    Recursion(ChildNode, MenuDic)
                Next
            End If
        End If
    End Sub
    '现实菜单控件管理 多语言
    Public Sub InitMenu(ByVal MenuS As System.Windows.Forms.MenuStrip, ByVal ToolS As System.Windows.Forms.ToolStrip)
        Dim PH As New Generic.Dictionary(Of String, String)
        PH = GetDictionary("Menu")
        If Not PH Is Nothing Then
            Dim menu As ToolStripMenuItem

            For Each menu In MenuS.Items
                ' Each top-level item is treated as a ToolStripMenuItem and looked up by its Name,
                ' so every menu and drop-down name must be a key in the Menu section or Item
                ' throws.
                menu.Text = PH.Item(menu.Name)
                Dim xc As ToolStripItem
                For Each xc In menu.DropDownItems
                    If xc.GetType Is GetType(ToolStripSeparator) Then '分隔线不显示
                    Else
                        xc.Text = PH.Item(xc.Name)
                    End If
                Next

            Next
            Dim tsi As ToolStripItem
            For Each tsi In ToolS.Items
                ' GetType Is compares exact types, so only plain labels, buttons and split buttons
                ' are translated. Buttons reuse the caption as their tooltip.
                If tsi.GetType Is GetType(ToolStripLabel) Then
                    tsi.Text = PH.Item(tsi.Name)
                End If
                If tsi.GetType Is GetType(ToolStripButton) Or tsi.GetType Is GetType(ToolStripSplitButton) Then
                    tsi.Text = PH.Item(tsi.Name)
                    tsi.ToolTipText = PH.Item(tsi.Name)
                End If
            Next
        End If
    End Sub

    Private _xmlName As String
    ''' <summary>
    ''' Stays Nothing until XmlName is set.
    ''' </summary>
    Private xmlDoc As XmlDocument = Nothing
    ''' <summary>
    ''' curNodeList and curNode are overwritten by each lookup and carry nothing useful between
    ''' calls.
    ''' </summary>
    Private curNodeList As XmlNodeList
    Private curNode As XmlNode

    Private ConfigBasicAddr As UInt32 'Config的起始地址
    Private PYAddr As Int64 '设置偏移地址
    Private _IfRWValue As Boolean  '是否需要读取真实数值

    ''' <summary>
    ''' 生成左边的TreeView菜单
    ''' </summary>
    Public Sub InitTreeView(ByVal aTreeView As TreeView)
        Dim MyTreeNode As TreeNode
        Dim LevelNode As XmlNode

        curNode = xmlDoc.SelectSingleNode("//TreeView")
        ' The tree is cleared even when the TreeView section is missing, so the control ends up
        ' empty in that case.
        aTreeView.Nodes.Clear()
        If Not curNode Is Nothing Then
            curNodeList = curNode.ChildNodes
            For Each LevelNode In curNodeList
                If LevelNode.NodeType = XmlNodeType.Element Then
                    ' Every element needs Name, Form and Remark attributes, and Name serves as
                    ' both the caption and configName. Comments and whitespace nodes are skipped.
                    MyTreeNode = New TreeNode(LevelNode.Attributes("Name").Value)
                    NodeTag.frmName = LevelNode.Attributes("Form").Value
                    NodeTag.frmInfo = LevelNode.Attributes("Remark").Value
                    NodeTag.configName = LevelNode.Attributes("Name").Value
                    MyTreeNode.Tag = NodeTag
                    aTreeView.Nodes.Add(MyTreeNode)
                    RecTreeNode(MyTreeNode, LevelNode)
                End If
            Next
        Else
            MsgBox("Can't find XML")
        End If
    End Sub

    Private Sub RecTreeNode(ByVal TNode As TreeNode, ByVal XN As XmlNode)
        Dim nodes As XmlNodeList
        Dim MyTreeNode As TreeNode
        Dim LevelNode As XmlNode

        If XN.HasChildNodes Then
            nodes = XN.ChildNodes
            For Each LevelNode In nodes
                If LevelNode.NodeType = XmlNodeType.Element Then
                    MyTreeNode = New TreeNode(LevelNode.Attributes("Name").Value)
                    NodeTag.frmName = LevelNode.Attributes("Form").Value
                    NodeTag.frmInfo = LevelNode.Attributes("Remark").Value
                    NodeTag.configName = LevelNode.Attributes("Name").Value
                    MyTreeNode.Tag = NodeTag
                    TNode.Nodes.Add(MyTreeNode)
                    ' Recursing with the new tree node keeps the TreeView hierarchy identical to
                    ' the XML nesting.
                    RecTreeNode(MyTreeNode, LevelNode)
                End If
            Next
        End If
    End Sub

    '获取Alarm
    ''' <summary>
    ''' 获取告警实体列表
    ''' </summary>
    Public Function GetAlarms(ByVal NodeName As String) As Generic.List(Of APC1700Alarm)
        Dim Alist As New Generic.List(Of APC1700Alarm)
        Dim Node As XmlNode
        Dim myAlarm As APC1700Alarm

        If xmlDoc Is Nothing Then
            Return Nothing
        End If

        curNode = xmlDoc.SelectSingleNode("//" & NodeName)
        If Not curNode Is Nothing Then '检查节点是否存在
            curNodeList = curNode.ChildNodes
            For Each Node In curNodeList
                If Node.NodeType = XmlNodeType.Element Then
                    myAlarm = New APC1700Alarm
                    myAlarm.AlarmName = Node.Attributes("Name").Value
                    ' Val reads only a leading number, so a non-numeric Type gives 0.
                    myAlarm.AlarmType = Val(Node.Attributes("Type").Value)
                    Alist.Add(myAlarm)
                End If
            Next
            Return Alist
        Else
            ' Unlike GetDictionary, a missing node yields Nothing rather than an empty result.
            Return Nothing
        End If

    End Function

    '获取Config
    ''' <summary>
    ''' 获取Config列表
    ''' </summary>
    Public Function GetConfigs(ByVal NodeName As String) As Generic.List(Of APC1700Config)
        Dim Clist As New Generic.List(Of APC1700Config)
        Dim Node As XmlNode
        If xmlDoc Is Nothing Then
            Return Nothing
        End If

        curNode = xmlDoc.SelectSingleNode("//" & NodeName)
        If Not curNode Is Nothing Then '检查节点是否存在
            ConfigBasicAddr = CLng(curNode.Attributes("Addr").Value) '设置基地址
            ' ReadValue is upper-cased before comparing, so yes or Yes also count as true, and any
            ' other text gives False.
            _IfRWValue = IIf(curNode.Attributes("ReadValue").Value.ToUpper = "YES", True, False)
            ' The offset restarts on every call, so addresses are numbered only within this
            ' section.
            PYAddr = 0
            curNodeList = curNode.ChildNodes

            For Each Node In curNodeList
                RecConfig(Node, Clist)
            Next
        Else
            Return Nothing
        End If

        Return Clist

    End Function

    Private Sub RecConfig(ByVal N As XmlNode, ByRef Clist As Generic.List(Of APC1700Config))
        Dim nodes As XmlNodeList, ChildNode As XmlNode
        Dim myConfig As APC1700Config
        If N.NodeType = XmlNodeType.Element Then
            ' Only elements with an Index attribute become entries. The Index value itself is
            ' unused, and order comes from the depth-first walk.
            If Not N.Attributes("Index") Is Nothing Then
                myConfig = New APC1700Config
                myConfig.Name = N.Attributes("Name").Value
                ' The same Value string fills all three copies, so a fresh list has no pending
                ' changes.
                myConfig.InitValue = N.Attributes("Value").Value
                myConfig.ModValue = N.Attributes("Value").Value
                myConfig.IndataValue = N.Attributes("Value").Value
                ' With Addr 200 and three indexed elements, the entries get 200, 201 and 202 in
                ' document order, a parent before its children.
                myConfig.Address = CLng(ConfigBasicAddr) + PYAddr
                PYAddr = PYAddr + 1
                Clist.Add(myConfig)
            End If
            If N.HasChildNodes Then
                nodes = N.ChildNodes
                For Each ChildNode In nodes
                    RecConfig(ChildNode, Clist)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' 获取对应XML中节点的内容数组
    ''' </summary>
    Public Function GetParaArr(ByVal NodeName As String) As String()
        If xmlDoc Is Nothing Then
            Return Nothing
        End If
        Dim myNode As XmlNode = xmlDoc.SelectSingleNode("//ComboBoxItem")
        ' The lookup is relative to the first ComboBoxItem element, so a NodeName found only
        ' elsewhere in the document is not matched.
        curNode = myNode.SelectSingleNode(".//" & NodeName)

        If Not curNode Is Nothing Then
            curNodeList = curNode.ChildNodes

            ' The array is first sized by all child nodes, comments and whitespace included, then
            ' trimmed to the elements read. With 3 elements and 1 comment the length is 3.
            Dim ParaStr(curNodeList.Count - 1) As String
            Dim index As Integer = 0
            Dim Node As XmlNode
            For Each Node In curNodeList
                If Node.NodeType = XmlNodeType.Element Then
                    ParaStr(index) = Node.InnerText
                    index = index + 1
                End If
            Next
            ' When no child is an element, index stays 0 and the ReDim to -1 leaves an empty array
            ' rather than Nothing.
            ReDim Preserve ParaStr(index - 1)
            Return ParaStr
        Else
            Return Nothing
        End If

    End Function
End Class
