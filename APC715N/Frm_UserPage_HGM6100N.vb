' Edits the user-defined display pages of an HGM6100N controller configuration by drag and drop.
' Each page's layout is stored as five 16-bit words in UserPageData, which GetValue and SetValue
' copy to and from BigConfig_1200.ConfigList. ReadValue decodes those words into
' DefinePage_HGM6100N controls whose DefineRow_HGM6100N rows are built from TreeView1 nodes, and
' DataToArray encodes a panel back into words. The form reads on Load and whenever it is
' re-enabled with ReadWriteFlag set, and it writes back when closing or when re-enabled without
' that flag. Button2 and Button3 load and save the same words as a .upg text file, one number per
' line.
Imports APC.Common

Public Class Frm_UserPage_HGM6100N
    ''' <summary>
    ''' Drag-threshold box centred on the last press in the tree. Rectangle.Empty means no press is
    ''' pending, and ItemDrag starts a drag only while this is set.
    ''' </summary>
    Dim dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Screen working-area origin captured when a drag starts. QueryContinueDrag subtracts it from
    ''' the pointer position before comparing with the form bounds.
    ''' </summary>
    Dim screenOffset As Point
    Dim dragNode As TreeNode

    Dim isLoad As Boolean = False
    ''' <summary>
    ''' Theme names for ComboBox1 in simplified Chinese, traditional Chinese and English, passed
    ''' together to AddComboItem. Whatever is chosen, the read and write paths here work on index 1
    ''' and FlowLayoutPanel2.
    ''' </summary>
    Public UserPageSelect_C() As String = {"出厂默认主题", "OEM工厂主题", "终端用户主题"} 'HGM6100N
    Public UserPageSelect_TW() As String = {"出廠默認主題", "OEM工廠主題", "終端用戶主題"} 'HGM6100N
    Public UserPageSelect_E() As String = {"Default Theme", "OEM Plant Theme", "Terminal User Theme"}

    Public Sub New()
        InitializeComponent()
        ' MouseDown is connected here rather than through Handles. ItemDrag never finds a
        ' non-empty drag box unless this handler is attached.
        AddHandler TreeView1.MouseDown, AddressOf TreeView1_MouseDown
    End Sub

    ''' <summary>
    ''' Acts only when the form becomes enabled. With ReadWriteFlag set, the layout is rebuilt from
    ''' the configuration; otherwise the shown panel is packed back into it.
    ''' </summary>
    Private Sub Frm_UserPage_HGM6100N_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadWriteFlag Then
                ' Setting index 1 just before the Select means only the FlowLayoutPanel2 branch is
                ' taken here.
                Me.ComboBox1.SelectedIndex = 1
                Select Case Me.ComboBox1.SelectedIndex
                    Case 0
                        ReadValue(Me.FlowLayoutPanel1, 0)
                    Case 1
                        ReadValue(Me.FlowLayoutPanel2, 1)
                    Case 2
                        ReadValue(Me.FlowLayoutPanel3, 2)
                End Select
                ' Timer1 fires once after this read to fill the two hidden panels, then switches
                ' itself off.
                Me.Timer1.Enabled = True
            Else
                WriteValue()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stores the layout while the pages are still in their panel: under Mono a closed MDI child
    ''' is disposed, and its panels emptied, before FormClosed is raised.
    ''' </summary>
    Private Sub Frm_UserPage_HGM6100N_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub
    ''' <summary>
    ''' Sets captions for Language 0 (simplified Chinese), 2 (traditional Chinese) or any other
    ''' value (English), builds the node tree, then does the same first read as EnabledChanged.
    ''' LoadTreeview must run before ReadValue, because ReadValue looks up each stored index by node
    ''' name in TreeView1.
    ''' </summary>
    Private Sub Frm_UserPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.FlowLayoutPanel1.Enabled = False

        ' Panels 2 and 3 are moved onto panel 1's left edge so the three stack in one place, and
        ' switching themes only toggles their visibility.
        Me.FlowLayoutPanel2.Left = Me.FlowLayoutPanel1.Left
        Me.FlowLayoutPanel3.Left = Me.FlowLayoutPanel1.Left

        If Language = 0 Then
            Me.Label1.Text = "主题选择"
            Me.Button1.Text = " 恢复默认值"
            Me.Label3.Text = "备注：自定义主题功能只适用于HGM6110CAN、HGM6120CAN"
        ElseIf Language = 2 Then
            Me.Label1.Text = "主題選擇"
            Me.Button1.Text = " 恢復默認值"
            Me.Label3.Text = "備注：自定義主題功能只適用於HGM6110CAN、HGM6120CAN"
        Else
            Me.Label1.Text = "Select Theme"
            Me.Button1.Text = " Default Reset"
            Me.Label3.Text = "Remark：Custom theme is only suitable for HGM6110CAN and HGM6120CAN."
        End If

        AddComboItem(ComboBox1, UserPageSelect_C, UserPageSelect_TW, UserPageSelect_E, Nothing, Nothing)

        Call LoadTreeview()
        Me.ComboBox1.SelectedIndex = 1
        Select Case Me.ComboBox1.SelectedIndex
            Case 0
                ReadValue(Me.FlowLayoutPanel1, 0)
            Case 1
                ReadValue(Me.FlowLayoutPanel2, 1)
            Case 2
                ReadValue(Me.FlowLayoutPanel3, 2)
        End Select
        Me.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills UserPageData from two separate blocks of ConfigList: the first five words from
    ''' StartIndex onward and the rest from StartIndex1 onward. With (14, 20), entries 0 to 4 come
    ''' from config 14 to 18, entry 5 from config 20, entry 6 from 21, and so on. Config 19 is
    ''' skipped and is read by ReadValue as a separate flag.
    ''' </summary>
    Private Sub GetValue(ByVal StartIndex As Integer, ByVal StartIndex1 As Integer)
        Dim i As Integer
        ' The list must hold at least StartIndex1 + UserPageData.Length - 5 items, or the second
        ' loop runs past the end of this array.
        Dim tempValue() As APC715NConfig = BigConfig_1200.ConfigList.ToArray
        For i = 0 To 4
            UserPageData(i) = tempValue(StartIndex + i).IndataValue
        Next
        For i = 5 To UserPageData.Length - 1
            UserPageData(i) = tempValue(StartIndex1 + i - 5).IndataValue
        Next
    End Sub
    ''' <summary>
    ''' Inverse of GetValue with the same index mapping, so both must be given the same pair of
    ''' start indexes for a read and a write to land on the same entries.
    ''' </summary>
    Private Sub SetValue(ByVal StartIndex As Integer, ByVal StartIndex1 As Integer)
        Dim i As Integer
        For i = 0 To 4
            BigConfig_1200.ConfigList(i + StartIndex).IndataValue = UserPageData(i)
        Next
        For i = 5 To UserPageData.Length - 1
            BigConfig_1200.ConfigList(i - 5 + StartIndex1).IndataValue = UserPageData(i)
        Next
    End Sub

    ''' <summary>
    ''' Shorthands for FlowLayoutPanel2 with id 1. FormClosing and EnabledChanged use the WriteValue
    ''' one.
    ''' </summary>
    Private Sub ReadValue()
        ReadValue(Me.FlowLayoutPanel2, 1)
    End Sub
    Private Sub WriteValue()
        WriteValue(Me.FlowLayoutPanel2, 1)
    End Sub

    ''' <summary>
    ''' Decodes UserPageData into a fresh list of pages and swaps that list into FLP. Each page is
    ''' five words. A word's high byte is the node index shown in column 0 and its low byte the one
    ''' in column 1, with 0 meaning an empty cell. With openFile True, the array is used as already
    ''' filled instead of being refreshed from the configuration. SelectId is not read.
    ''' </summary>
    Private Sub ReadValue(ByRef FLP As FlowLayoutPanel, ByVal SelectId As Byte, Optional ByVal openFile As Boolean = False)
        Dim count As Integer
        Dim isFullView As Boolean
        Dim deleteInx As Integer
        If openFile = False Then
            GetValue(14, 20)
        End If

        '----------------------------------------------------------
        Dim FLP_List As List(Of DefinePage_HGM6100N) = New List(Of DefinePage_HGM6100N)
        Dim TempDefinePage As DefinePage_HGM6100N
        Dim DefineRow As DefineRow_HGM6100N
        Dim NewNode As TreeNode
        ' X walks page starts 0, 5, 10 and so on. For example, with PageCount 4 the starts are 0,
        ' 5, 10 and 15, covering words 0 to 19.
        For X As Integer = 0 To UserPageDefine_HGM6100N.PageCount * 5 - 1 Step 5
            isFullView = True
            ' Scans from this page's first word to the end of the page area. If everything left is
            ' zero, the rest of the layout is empty.
            For deleteInx = X To UserPageDefine_HGM6100N.PageCount * 5 - 1
                If UserPageData(deleteInx) <> 0 Then
                    isFullView = False
                    Exit For
                End If
            Next
            ' Trailing empty pages collapse into one blank page built with the argument 1, which
            ' is added only while the list is below PageCount, and decoding stops there. So words
            ' 0 to 4 filled and 5 to 19 zero give one decoded page plus one blank page; an
            ' all-zero array gives only the blank page.
            If isFullView Then
                If FLP_List.Count < UserPageDefine_HGM6100N.PageCount Then
                    TempDefinePage = New DefinePage_HGM6100N(1)
                    FLP_List.Add(TempDefinePage)
                    ' A blank page at the second position is hidden under the same config 19 rule
                    ' used for a decoded page below.
                    If X = 5 And Define_APC715N.BigConfig_1200.ConfigList(19).IndataValue = 0 Then '第0个状态量选择为否时隐藏
                        TempDefinePage.Visible = False
                    End If
                End If
                Exit For
            End If
            ' A page start with data: a page is built and its kind is decided from the first word.
            TempDefinePage = New DefinePage_HGM6100N
            ' A high byte of 254 or 255 marks a whole-page entry, and its other four words are
            ' ignored. DataToArray writes these as &HFE00 and &HFF00.
            If (UserPageData(X) >> 8) = 254 Then
                TempDefinePage.PageType = Enum_PageType1.FullPage_UserPage
                FLP_List.Add(TempDefinePage)
                Continue For
            ElseIf (UserPageData(X) >> 8) = 255 Then
                TempDefinePage.PageType = Enum_PageType1.FullPage_Alarm
                FLP_List.Add(TempDefinePage)
                Continue For
            End If
            TempDefinePage.PageType = Enum_PageType1.NormalPage
            For count2 As Integer = 0 To 4
                ' Left cell. Shifting splits the word: 775 gives high byte 3 and low byte 7, so
                ' node "3" goes in column 0 and node "7" in column 1.
                If ((UserPageData(X + count2) >> 8) <> 0) Then
                    DefineRow = New DefineRow_HGM6100N
                    ' Find matches node Name, which LoadTreeview sets to the index as text. An
                    ' index with no node gives an empty array, and the (0) index then throws
                    ' before FLP has been touched.
                    NewNode = Me.TreeView1.Nodes.Find((UserPageData(X + count2) >> 8), True)(0)
                    DefineRow.NodeType = NewNode.Tag
                    DefineRow.DispalyText = NewNode.Text
                    DefineRow.NodeIndex = Val(NewNode.Name)
                    DefineRow.PictureBox1.Image = Me.ImageList1.Images(NewNode.ImageIndex)
                    DefineRow.ParentPage = TempDefinePage
                    ' SetStatusRow may change NodeType, so it must run before the column span is
                    ' chosen from it.
                    SetStatusRow(DefineRow)
                    ' HalfRow kinds take both columns and FullRow kinds take one. Other kinds keep
                    ' the table's default span.
                    Select Case DefineRow.NodeType
                        Case Enum_NodeType1.HalfRow, Enum_NodeType1.HalfRow_Bar, Enum_NodeType1.HalfRow_Str
                            TempDefinePage.TableLayoutPanel1.SetColumnSpan(DefineRow, 2)
                        Case Enum_NodeType1.FullRow_Str, Enum_NodeType1.FullRow_Bar, Enum_NodeType1.FullRow_Led
                            TempDefinePage.TableLayoutPanel1.SetColumnSpan(DefineRow, 1)
                    End Select
                    TempDefinePage.TableLayoutPanel1.Controls.Add(DefineRow, 0, count2)
                End If
                ' Right cell, decoded the same way from the low byte.
                If (UserPageData(X + count2) And 255) <> 0 Then
                    DefineRow = New DefineRow_HGM6100N
                    NewNode = Me.TreeView1.Nodes.Find((UserPageData(X + count2) And 255), True)(0)
                    DefineRow.NodeType = NewNode.Tag
                    DefineRow.DispalyText = NewNode.Text
                    DefineRow.NodeIndex = Val(NewNode.Name)
                    DefineRow.PictureBox1.Image = Me.ImageList1.Images(NewNode.ImageIndex)

                    DefineRow.ParentPage = TempDefinePage
                    SetStatusRow(DefineRow)
                    Select Case DefineRow.NodeType
                        Case Enum_NodeType1.HalfRow, Enum_NodeType1.HalfRow_Bar, Enum_NodeType1.HalfRow_Str
                            TempDefinePage.TableLayoutPanel1.SetColumnSpan(DefineRow, 2)
                        Case Enum_NodeType1.FullRow_Str, Enum_NodeType1.FullRow_Bar, Enum_NodeType1.FullRow_Led
                            TempDefinePage.TableLayoutPanel1.SetColumnSpan(DefineRow, 1)
                    End Select
                    TempDefinePage.TableLayoutPanel1.Controls.Add(DefineRow, 1, count2)
                End If
            Next
            FLP_List.Add(TempDefinePage)
            ' The second page (X = 5) is hidden when config entry 19 is 0. It stays in the panel,
            ' so DataToArray still encodes it.
            If X = 5 And Define_APC715N.BigConfig_1200.ConfigList(19).IndataValue = 0 Then '第0个状态量选择为否时隐藏
                TempDefinePage.Visible = False
            End If
        Next

        '----------------------------------------------------------
        Dim oldControls(FLP.Controls.Count - 1) As Control
        ' The old pages are copied out and the panel cleared before disposing, so disposal never
        ' runs while FLP.Controls itself is being enumerated.
        FLP.Controls.CopyTo(oldControls, 0)
        FLP.Controls.Clear()
        For Each oldControl As Control In oldControls
            DisposePage(oldControl)
        Next
        ' Layout is suspended while the new pages are added, so FLP arranges them once, and
        ' SetPageID works on the final order.
        FLP.SuspendLayout()
        FLP.Controls.AddRange(FLP_List.ToArray)
        SetPageID(FLP)
        FLP.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Releases each row's picture before the page. The image is first detached from its
    ''' PictureBox, then disposed, and finally the page itself is disposed. Controls that are not
    ''' DefinePage_HGM6100N are just disposed.
    ''' </summary>
    Private Sub DisposePage(ByVal page As Control)
        Dim TempDefinePage As DefinePage_HGM6100N = TryCast(page, DefinePage_HGM6100N)
        If TempDefinePage IsNot Nothing Then
            For Each rowControl As Control In TempDefinePage.TableLayoutPanel1.Controls
                Dim DefineRow As DefineRow_HGM6100N = TryCast(rowControl, DefineRow_HGM6100N)
                If DefineRow IsNot Nothing AndAlso DefineRow.PictureBox1.Image IsNot Nothing Then
                    Dim rowImage As Image = DefineRow.PictureBox1.Image
                    DefineRow.PictureBox1.Image = Nothing
                    rowImage.Dispose()
                End If
            Next
        End If
        page.Dispose()
    End Sub

#Region "保存"
    ''' <summary>
    ''' Packs FLP into UserPageDefine_HGM6100N.UserPageData. For SelectID 1 or 2, it then copies the
    ''' words into config entries 14 to 18 and 20 onward through SetValue. Any other SelectID only
    ''' packs the array and leaves the configuration unchanged.
    ''' </summary>
    Public Sub WriteValue(ByRef FLP As FlowLayoutPanel, ByVal SelectID As Integer)
        DataToArray(FLP)
        If SelectID = 1 Then
            SetValue(14, 20)
        ElseIf SelectID = 2 Then
            SetValue(14, 20)
        End If

    End Sub

    ''' <summary>
    ''' Encodes the pages of FLP in display order, the inverse of ReadValue. The array is cleared
    ''' first, so every word not written here ends up 0, including pages after the last one and the
    ''' four spare words of a whole-page entry. The typed For Each takes each control in FLP as a
    ''' DefinePage_HGM6100N.
    ''' </summary>
    Public Sub DataToArray(ByRef FLP As FlowLayoutPanel)
        Array.Clear(UserPageDefine_HGM6100N.UserPageData, 0, UserPageDefine_HGM6100N.UserPageData.Length)
        Dim LeftID As UShort
        Dim RightID As UShort
        Dim Inx As Integer = 0
        Dim isFullRow As Boolean = False
        Dim TempDefinePage As DefinePage_HGM6100N
        Dim DefineRow As DefineRow_HGM6100N

        Dim page_index As Integer = 0

        For Each TempDefinePage In FLP.Controls
            If TempDefinePage.PageType = Enum_PageType1.FullPage_Alarm Then
                ' Whole-page entries use one marker word and skip the other four. &HFF00 has high
                ' byte 255 (alarm page) and &HFE00 has high byte 254 (user page).
                UserPageDefine_HGM6100N.UserPageData(Inx) = &HFF00&
                Inx += 5
            ElseIf TempDefinePage.PageType = Enum_PageType1.FullPage_UserPage Then
                UserPageDefine_HGM6100N.UserPageData(Inx) = &HFE00US
                Inx += 5
            ElseIf TempDefinePage.PageType = Enum_PageType1.NormalPage Then
                ' A normal page yields exactly five words, one per table row, so page starts stay
                ' on multiples of 5 as ReadValue expects.
                For I As Integer = 0 To 4
                    LeftID = 0 : RightID = 0 : isFullRow = False

                    ' An empty cell encodes as 0, which ReadValue reads back as no row.
                    If TempDefinePage.TableLayoutPanel1.GetControlFromPosition(0, I) Is Nothing Then
                        LeftID = 0
                    Else
                        DefineRow = TempDefinePage.TableLayoutPanel1.GetControlFromPosition(0, I)
                        LeftID = DefineRow.NodeIndex
                        ' A HalfRow kind in column 0 spans both columns, so column 1 is not read
                        ' and RightID stays 0.
                        Select Case DefineRow.NodeType
                            Case Enum_NodeType1.HalfRow, Enum_NodeType1.HalfRow_Bar, Enum_NodeType1.HalfRow_Str
                                isFullRow = True
                        End Select
                    End If

                    If Not isFullRow Then
                        If TempDefinePage.TableLayoutPanel1.GetControlFromPosition(1, I) Is Nothing Then
                            RightID = 0
                        Else
                            DefineRow = TempDefinePage.TableLayoutPanel1.GetControlFromPosition(1, I)
                            RightID = DefineRow.NodeIndex
                        End If
                    End If
                    ' For example, node 6 on the left with nothing on the right gives (6 << 8) + 0
                    ' = 1536, and node 3 with node 7 gives 775.
                    UserPageDefine_HGM6100N.UserPageData(Inx) = (LeftID << 8) + RightID
                    Inx += 1
                Next
            End If
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Entering or leaving FlowLayoutPanel1 hides the buttons of the page and the row recorded as
    ''' current in UserPageDefine_HGM6100N.
    ''' </summary>
    Private Sub FlowLayoutPanel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel1.MouseEnter
        If UserPageDefine_HGM6100N.CurrentPage IsNot Nothing Then UserPageDefine_HGM6100N.CurrentPage.SetButtonVisible(False)
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
    End Sub

    Private Sub FlowLayoutPanel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlowLayoutPanel1.MouseLeave
        If UserPageDefine_HGM6100N.CurrentPage IsNot Nothing Then UserPageDefine_HGM6100N.CurrentPage.SetButtonVisible(False)
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
    End Sub

#Region "treeview控件遍历所有节点"
    ''' <summary>
    ''' Accepts only a DefineRow_HGM6100N payload and prefers Copy over Move when the source allows
    ''' both. Anything else gets no drop effect.
    ''' </summary>
    Private Sub TreeView1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeView1.DragEnter
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) = False Then
            e.Effect = DragDropEffects.None
        Else
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag carrying a new DefineRow_HGM6100N built from the dragged node the same way
    ''' ReadValue builds rows, so a drop target receives a ready row. It proceeds only for a
    ''' left-button drag of a TreeNode after MouseDown has set the drag box.
    ''' </summary>
    Private Sub TreeView1_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeView1.ItemDrag
        'Set the drag node and initiate the DragDrop
        If e.Item.GetType IsNot GetType(TreeNode) Then Exit Sub
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            If dragBoxFromMouseDown <> Rectangle.Empty Then
                Try
                Catch
                Finally
                    ' The offset is stored before DoDragDrop because QueryContinueDrag reads it
                    ' during the drag.
                    screenOffset = SystemInformation.WorkingArea.Location
                    Dim TempNode As TreeNode = CType(e.Item, TreeNode)
                    ' Nodes tagged NoDragMove cannot be dragged. The nodes built by LoadTreeview
                    ' are all HalfRow_Str.
                    If TempNode.Tag <> Enum_NodeType1.NoDragMove Then
                        Dim DefineRow As DefineRow_HGM6100N = New DefineRow_HGM6100N(TempNode.Tag)
                        DefineRow.DispalyText = TempNode.Text
                        DefineRow.NodeIndex = Val(TempNode.Name)
                        DefineRow.PictureBox1.Image = Me.ImageList1.Images(TempNode.ImageIndex)
                        Me.SetStatusRow(DefineRow)
                        ' DoDragDrop returns only when the drag ends. Only Copy is offered, so the
                        ' tree keeps its node.
                        Dim dropEffect As DragDropEffects = DoDragDrop(DefineRow, DragDropEffects.Copy)
                        If dropEffect = DragDropEffects.None Then
                        End If
                    End If
                End Try
            End If
        End If
    End Sub

    Private Sub TreeView1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseMove

    End Sub

    Private Sub TreeView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Arms the drag of the node under the pointer; ItemDrag then starts it.
        dragNode = TreeView1.GetNodeAt(e.X, e.Y)
        ' The box is SystemInformation.DragSize centred on the press. For example, a 4 by 4 size
        ' at (50, 20) gives a box starting at (48, 18).
        Dim dragSize As Size = SystemInformation.DragSize
        dragBoxFromMouseDown = New Rectangle(New Point(e.X - dragSize.Width \ 2, e.Y - dragSize.Height \ 2), dragSize)
    End Sub

    Private Sub TreeView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseUp
        ' Releasing the button clears the box, so an ItemDrag without a fresh press does nothing.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub
#End Region
    ''' <summary>
    ''' Cancels the drag as soon as the pointer, shifted by screenOffset, goes past any side of the
    ''' form's desktop bounds, so a row cannot be dropped outside this form.
    ''' </summary>
    Private Sub TreeView1_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles TreeView1.QueryContinueDrag
        Dim parentForm As Form = Me.TreeView1.FindForm()
        If Control.MousePosition.X - screenOffset.X < parentForm.DesktopBounds.Left Or _
           Control.MousePosition.X - screenOffset.X > parentForm.DesktopBounds.Right Or _
           Control.MousePosition.Y - screenOffset.Y < parentForm.DesktopBounds.Top Or _
           Control.MousePosition.Y - screenOffset.Y > parentForm.DesktopBounds.Bottom Then
            e.Action = DragAction.Cancel
        End If
    End Sub
#Region "读取预定义"
    ''' <summary>
    ''' Rebuilds the node list in the current Language with nodes named "1" to "43". The name is the
    ''' index stored in the page words, so all three language lists must keep the same numbering for
    ''' saved layouts to decode. The texts carry sample readings that appear on the rows.
    ''' </summary>
    Private Sub LoadTreeview()
        Me.TreeView1.Nodes.Clear()
        ' BeginUpdate and EndUpdate keep the tree from repainting after each of the 43 additions.
        Me.TreeView1.BeginUpdate()
        If Language = 0 Then
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "1", "发动机转速 1500rpm ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "2", "变速箱转速  1500rpm ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "3", "电池1电压  27.6V ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "4", "电池2电压  27.6V ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "5", "充电机电压  27.6V ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "6", "发动机温度  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "7", "发动机油压  600kPa ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "8", "燃油位  60% ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "9", "出水压力  1000kPa ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "10", "进水压力  1000kPa ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "11", "管网压力  1000kPa ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "12", "水泵流量  50m³/h ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "13", "水泵扬程  50m ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "14", "可编程传感器1  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "15", "可编程传感器2  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "16", "可编程传感器3  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "17", "可编程传感器4  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "18", "可编程传感器5  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "19", "可编程传感器6  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "20", "可编程传感器7  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "21", "可编程传感器8  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "22", "可编程传感器9  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "23", "可编程传感器10  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "24", "AIN8传感器1  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "25", "AIN8传感器2  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "26", "AIN8传感器3  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "27", "AIN8传感器4  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "28", "AIN8传感器5  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "29", "AIN8传感器6  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "30", "AIN8传感器7  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "31", "AIN8传感器8  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "32", "本次流量  500m³ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "33", "累计流量  1000m³ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "34", "累计开机次数  5 ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "35", "累计开机时间  500h ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "36", "累计开机A次数  5 ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "37", "累计开机A时间  500h ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "38", "累计开机B次数  5 ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "39", "累计开机B时间  500h ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "40", "停机模式  待机 ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "41", "未带载   ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "42", "电池1充电电流  0.00A")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "43", "电池2充电电流  0.00A")

        ElseIf Language = 2 Then
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "1", "發動機轉速 1500rpm ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "2", "變速箱轉速  1500rpm ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "3", "電池1電壓  27.6V ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "4", "電池2電壓  27.6V ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "5", "充電機電壓  27.6V ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "6", "發動機溫度  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "7", "發動機油壓  600kPa ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "8", "燃油位  60% ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "9", "出水壓力  1000kPa ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "10", "進水壓力  1000kPa ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "11", "管網壓力  1000kPa ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "12", "水泵流量  50L/s ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "13", "水泵揚程  50m ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "14", "可編程傳感器1  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "15", "可編程傳感器2  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "16", "可編程傳感器3  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "17", "可編程傳感器4  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "18", "可編程傳感器5  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "19", "可編程傳感器6  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "20", "可編程傳感器7  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "21", "可編程傳感器8  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "22", "可編程傳感器9  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "23", "可編程傳感器10  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "24", "AIN8傳感器1  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "25", "AIN8傳感器2  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "26", "AIN8傳感器3  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "27", "AIN8傳感器4  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "28", "AIN8傳感器5  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "29", "AIN8傳感器6  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "30", "AIN8傳感器7  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "31", "AIN8傳感器8  60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "32", "本次流量  500m³ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "33", "累計流量  1000m³ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "34", "累計開機次數  5 ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "35", "累計開機時間  500h ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "36", "累計開機A次數  5 ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "37", "累計開機A時間  500h ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "38", "累計開機B次數  5 ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "39", "累計開機B時間  500h ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "40", "停機模式  待機 ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "41", "未帶載   ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "42", "電池1充電電流  0.00A")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "43", "電池2充電電流  0.00A")

        Else
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "1", "Engine Speed 1500rpm")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "2", "Gearbox Speed 1500rpm")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "3", "Battery Volt.1 27.6V")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "4", "Battery Volt. 2 27.6V")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "5", "Charger Voltage 27.6V")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "6", "Engine Temp.  60℃")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "7", "Engine OilPress 600kPa")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "8", "Fuel Level 60%")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "9", "Outlet Press 1000kPa")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "10", "Inlet Press 1000kPa")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "11", "Pipe Press 1000kPa")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "12", "Pump Flow 50m³/h")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "13", "Pump Head 50m")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "14", "Sensor 1 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "15", "Sensor 2 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "16", "Sensor 3 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "17", "Sensor 4 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "18", "Sensor 5 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "19", "Sensor 6 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "20", "Sensor 7 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "21", "Sensor 8 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "22", "Sensor 9 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "23", "Sensor 10 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "24", "AIN8 1 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "25", "AIN8 2 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "26", "AIN8 3 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "27", "AIN8 4 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "28", "AIN8 5 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "29", "AIN8 6 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "30", "AIN8 7 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "31", "AIN8 8 60℃ ")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "32", "StartUp Flow 500m³")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "33", "Total Flow 1000m³")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "34", "Acc. Start Times 5")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "35", "Acc. Start Time 500h")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "36", "User A Start Times 5")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "37", "User A Start Time 500h")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "38", "User B Start Times 5")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "39", "User B Start Time 500h")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "40", "Stop Mode At Rest")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "41", "Off Load")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "42", "Battery Current 1 0.00A")
            AddNode(TreeView1.Nodes, 0, Enum_NodeType1.HalfRow_Str, "43", "Battery Current 2 0.00A")
        End If

        Me.TreeView1.EndUpdate()
    End Sub
    ''' <summary>
    ''' Creates a node whose Name carries the index and whose Tag carries the row kind read by
    ''' ReadValue and ItemDrag. The same image index is used for the normal and the selected image.
    ''' </summary>
    Private Sub AddNode(ByRef FNode As TreeNodeCollection, ByVal ImageIndex As Integer, ByVal NodeType As Enum_NodeType1, ByVal strName As String, ByVal strText As String)
        Dim TempNode As New TreeNode(strText, ImageIndex, ImageIndex)
        TempNode.Name = strName
        TempNode.Tag = NodeType
        FNode.Add(TempNode)
    End Sub
    ''' <summary>
    ''' Turns a StatusRow into a FullRow_Str with a fixed caption in the current Language. Other
    ''' kinds pass through unchanged.
    ''' </summary>
    Private Sub SetStatusRow(ByRef tempDefineRow As DefineRow_HGM6100N)
        If tempDefineRow.NodeType = Enum_NodeType1.StatusRow Then
            If Language = 0 Then
                tempDefineRow.DispalyText = "停机模式              "
            ElseIf Language = 2 Then
                tempDefineRow.DispalyText = "停機模式              "
            Else
                tempDefineRow.DispalyText = "Stop mode             "
            End If
            tempDefineRow.NodeType = Enum_NodeType1.FullRow_Str
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Whatever index is chosen, all three buttons are shown and only FlowLayoutPanel2 is visible.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Me.Button1.Visible = True
        Me.Button2.Visible = True
        Me.Button3.Visible = True
        Me.FlowLayoutPanel1.Visible = False
        Me.FlowLayoutPanel2.Visible = True
        Me.FlowLayoutPanel3.Visible = False

    End Sub

    ''' <summary>
    ''' Loads a .upg text file into UserPageDefine_HGM6100N.UserPageData and rebuilds the shown
    ''' panel from it. The array is cleared first, so a short file leaves the remaining words at 0.
    ''' Reading stops at end of file or when the array is full, and extra values are ignored.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim fn As Integer
        Dim openf As New OpenFileDialog
        Dim path As String = ""
        Dim ii As UInt16 = 0
        Dim jj As UInt16 = 0
        Dim s As String = ""
        Try
            With openf
                .Filter = "UPG(*.upg)|*.upg"
                If .ShowDialog(Me) = DialogResult.OK Then
                    Dim l As String = .FileName
                    fn = FreeFile()
                    FileOpen(fn, l, OpenMode.Input)
                    Array.Clear(UserPageDefine_HGM6100N.UserPageData, 0, UserPageDefine_HGM6100N.UserPageData.Length)
                    Do Until EOF(fn)
                        Input(fn, s)
                        ' Val turns each field into a number. Text that does not begin with a
                        ' number gives 0, which decodes as an empty cell.
                        UserPageDefine_HGM6100N.UserPageData(ii) = Val(s)
                        ii += 1
                        If ii >= UserPageDefine_HGM6100N.UserPageData.Length Then
                            Exit Do
                        End If
                    Loop
                    ' ReadValue gets openFile True so that GetValue does not overwrite the loaded
                    ' words with the configuration. Index 0 rebuilds nothing. The configuration
                    ' changes only when WriteValue later packs the panel.
                    If Me.ComboBox1.SelectedIndex = 1 Then
                        ReadValue(Me.FlowLayoutPanel2, 1, True)
                    ElseIf Me.ComboBox1.SelectedIndex = 2 Then
                        ReadValue(Me.FlowLayoutPanel3, 2, True)
                    End If
                End If
            End With
        Catch ex As Exception
            ' Any failure while reading, including an unknown node index in ReadValue, ends here
            ' with a message. FileClose still runs in Finally.
            MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.打开文件时出错), MsgBoxStyle.Exclamation, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.保存))
        Finally
            FileClose(fn)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current layout as a .upg file. It packs the shown panel, then writes every word of
    ''' UserPageData as decimal text on its own line, the format Button2 reads back.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim savef As New SaveFileDialog
        Dim i As Integer
        Dim fn As Integer
        i = 0 : fn = 0
        With savef
            .FileName = ""
            .Filter = "UPG(*.upg)|*.upg"
            If .ShowDialog = DialogResult.OK Then
                Try
                    ' Names shorter than five characters, or not ending in .upg in any letter
                    ' case, abort without a message. For "a.upg" the length is 5, and Mid$ from
                    ' position 2 takes ".upg".
                    If Len(.FileName) < 5 Then
                        Exit Sub
                    End If
                    If LCase(Mid$(.FileName, Len(.FileName) - 3, 4)) <> ".upg" Then
                        Exit Sub
                    End If
                    ' Index 1 packs FlowLayoutPanel2 and index 2 packs FlowLayoutPanel3. Index 0
                    ' packs nothing and writes the array as it currently stands.
                    Select Case Me.ComboBox1.SelectedIndex - 1
                        Case 0
                            DataToArray(Me.FlowLayoutPanel2)
                        Case 1
                            DataToArray(Me.FlowLayoutPanel3)

                    End Select

                    fn = FreeFile() '   文件打开动作

                    FileOpen(fn, savef.FileName, OpenMode.Output)
                    For i = 0 To UserPageDefine_HGM6100N.UserPageData.Length - 1
                        ' Print with an added vbCrLf puts each value on its own line, for Input in
                        ' Button2 to read back.
                        Print(fn, CStr(UserPageDefine_HGM6100N.UserPageData(i)) & vbCrLf)
                    Next
                    MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.文件保存成功), MsgBoxStyle.Exclamation, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.保存))
                Catch ex As Exception
                    MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.错误))
                Finally
                    FileClose(fn) '   文件关闭动作
                End Try
            End If
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' One-shot deferred read. It fills the two panels other than the one for the current index,
    ''' all from the same configuration words, then disables the timer so the read happens once per
    ''' start.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Select Case Me.ComboBox1.SelectedIndex
            Case 0
                Call ReadValue(Me.FlowLayoutPanel2, 1)
                Call ReadValue(Me.FlowLayoutPanel3, 2)
            Case 1
                Call ReadValue(Me.FlowLayoutPanel1, 0)
                Call ReadValue(Me.FlowLayoutPanel3, 2)
            Case 2
                Call ReadValue(Me.FlowLayoutPanel1, 0)
                Call ReadValue(Me.FlowLayoutPanel2, 1)
        End Select
        Me.Timer1.Enabled = False

    End Sub

    ''' <summary>
    ''' Entering the form, the tree, the group box or Panel1 hides the buttons of the current row
    ''' and page.
    ''' </summary>
    Private Sub Frm_UserPage_HGM6100N_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter, TreeView1.MouseEnter, GroupBox1.MouseEnter, Panel1.MouseEnter
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        If UserPageDefine_HGM6100N.CurrentPage IsNot Nothing Then UserPageDefine_HGM6100N.CurrentPage.SetButtonVisible(False)
    End Sub

    ''' <summary>
    ''' Keeps the form scrolled to its left edge after every resize.
    ''' </summary>
    Private Sub Frm_UserPage_HGM6100N_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.HorizontalScroll.Value = 0
    End Sub

    ''' <summary>
    ''' Centres Panel1 when the form is wider than it, otherwise pins it 10 pixels from the left.
    ''' The division gives a Double that is rounded on assignment: a width of 1001 with an 800 panel
    ''' gives 100.5, stored as 100 under banker's rounding.
    ''' </summary>
    Private Sub Frm_UserPage_HGM6100N_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If Me.Width > Panel1.Width Then
            Me.HorizontalScroll.Value = 0
            Panel1.Left = (Me.Width - Panel1.Width) / 2
        Else
            Me.HorizontalScroll.Value = 0
            Panel1.Left = 10
        End If
    End Sub

End Class
