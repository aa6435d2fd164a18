' Edits one page of a page-layout designer. Each instance sits in a FlowLayoutPanel beside its
' sibling pages, and PageType makes it a grid page holding rows in a five-by-two TableLayoutPanel,
' a full alarm page, a full user page, or the trailing add-page placeholder. Pages are reordered
' by dragging the move icon, which passes the page itself as drag data, and DefineRow_HGM6100N
' rows are dropped into grid cells. State shared across pages lives in UserPageDefine_HGM6100N:
' CurrentPage is the page whose buttons show, CurrentRow has its buttons hidden when a page is
' entered, and PageCount bounds the panel's control count, placeholder included. Each handler that
' reorders, adds or removes pages ends with ModSub.SetPageID on the panel.
Option Explicit On
Imports APC.Common

Public Class DefinePage_HGM6100N

    ''' <summary>
    ''' Drag threshold centred on the point where the move icon was pressed. Rectangle.Empty means
    ''' no drag is armed; MouseMove starts a drag only once the pointer leaves this box with the
    ''' left button held.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Working-area origin recorded as each page drag starts and read back in QueryContinueDrag.
    ''' </summary>
    Private screenOffset As Point

    ''' <summary>
    ''' Backing field; assign through PageType, because only the setter rebuilds grid state and
    ''' panel visibility.
    ''' </summary>
    Private _PageType As Enum_PageType1
    <ComponentModel.Description("节点显示类型")> _
    Public Property PageType() As Enum_PageType1
        Get
            Return _PageType
        End Get
        Set(ByVal value As Enum_PageType1)
            _PageType = value
            Select Case _PageType
                Case Enum_PageType1.NormalPage
                    TableLayoutPanel1.Enabled = True
                    PnlAlarm.Visible = False
                    PnlUserpage.Visible = False
                    PicNewPage.Visible = False

                    ' Any Language value other than the two Chinese ones falls through to the
                    ' English text.
                    If Language = _Language.SimplifiedChinese Then
                        Label7.Text = "正常运行"
                    ElseIf Language = _Language.TraditionalChinese Then
                        Label7.Text = "正常運行"
                    Else
                        Label7.Text = "Normal Running"
                    End If
                Case Enum_PageType1.NewPage
                    TableLayoutPanel1.Controls.Clear()
                    TableLayoutPanel1.Enabled = False
                    PnlAlarm.Visible = False
                    PnlUserpage.Visible = False
                    ' DefinePage_DragEnter refuses page drops onto a placeholder, and
                    ' SetButtonVisible never shows its buttons.
                    PicNewPage.Visible = True
                Case Enum_PageType1.FullPage_Alarm
                    TableLayoutPanel1.Controls.Clear()
                    TableLayoutPanel1.Enabled = False
                    PnlAlarm.Visible = True
                    PnlUserpage.Visible = False
                    PicNewPage.Visible = False

                    If Language = _Language.SimplifiedChinese Then
                        Label1.Text = "无停机报警"
                        Label2.Text = "无警告报警"
                        Label7.Text = "正常运行"
                    ElseIf Language = _Language.TraditionalChinese Then
                        Label1.Text = "無停機報警"
                        Label2.Text = "無警告報警"
                    Else
                        Label1.Text = "No shutdown alarm"
                        Label2.Text = "No warn"
                        Label7.Text = "Normal Running"
                    End If
                Case Enum_PageType1.FullPage_UserPage
                    TableLayoutPanel1.Controls.Clear()
                    TableLayoutPanel1.Enabled = False
                    PnlAlarm.Visible = False
                    PnlUserpage.Visible = True
                    PicNewPage.Visible = False
            End Select

        End Set
    End Property

    ''' <summary>
    ''' This constructor leaves _PageType at its default without running the setter. The move icon's
    ''' MouseDown handler has no Handles clause, so both constructors wire it with AddHandler.
    ''' </summary>
    Sub New()
        ' 此调用对设计器是必要的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

        AddHandler PictureBox2.MouseDown, AddressOf PictureBox2_MouseDown
    End Sub

    ''' <summary>
    ''' The parameter shadows the field of the same name, so the assignment below goes through the
    ''' PageType setter with the argument.
    ''' </summary>
    Sub New(ByVal _PageType As Enum_PageType1)

        ' 此调用对设计器是必要的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.PageType = _PageType
        ' Without this wiring dragBoxFromMouseDown is never set and PictureBox2_MouseMove never
        ' starts a drag.
        AddHandler PictureBox2.MouseDown, AddressOf PictureBox2_MouseDown
    End Sub

    ''' <summary>
    ''' PictureBox3 is the delete icon: red while hovered or after release, grey when pressed or
    ''' left.
    ''' </summary>
    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox3.Image = My.Resources.关闭红
    End Sub

    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.Image = My.Resources.关闭红
        ' Entering the icon hides the current row's buttons, as entering the page itself does.
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.Image = My.Resources.movered
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.move
    End Sub

    Public Sub SetButtonVisible(Optional ByVal isShow As Boolean = False)
        ' The insert buttons appear only if another page fits. That means fewer than PageCount
        ' pages, or exactly PageCount pages with the placeholder last, since inserting removes the
        ' placeholder. The move and close icons show on every page but the placeholder. With isShow
        ' False, or on a placeholder, all four buttons are hidden.
        If isShow = True And Me.PageType <> Enum_PageType1.NewPage Then
            PictureBox2.Visible = True
            PictureBox3.Visible = True
            ' Counts include the placeholder. With PageCount 4, three controls leave room; four
            ' leave room only when the control at index 3, the last, is a placeholder. Me.Parent
            ' must be set when this is called with True.
            If Me.Parent.Controls.Count < UserPageDefine_HGM6100N.PageCount Then
                PicLeftNew.Visible = True
                PicRightNew.Visible = True
            ElseIf Me.Parent.Controls.Count = UserPageDefine_HGM6100N.PageCount Then
                If CType(Me.Parent.Controls.Item(UserPageDefine_HGM6100N.PageCount - 1), DefinePage_HGM6100N).PageType = Enum_PageType1.NewPage Then
                    PicLeftNew.Visible = True
                    PicRightNew.Visible = True
                End If
            End If
        Else
            PictureBox2.Visible = False
            PictureBox3.Visible = False
            PicLeftNew.Visible = False
            PicRightNew.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps one shared CurrentPage. The first page entered just becomes current; entering a
    ''' different page first hides the old page's buttons and both full-page close icons.
    ''' Re-entering the current page only recomputes its buttons, so the insert buttons follow the
    ''' current page count.
    ''' </summary>
    Public Sub MouseEnter_Define()
        If UserPageDefine_HGM6100N.CurrentPage Is Nothing Then
            UserPageDefine_HGM6100N.CurrentPage = Me
        ElseIf UserPageDefine_HGM6100N.CurrentPage IsNot Me Then
            ' With no argument isShow is False, so all four buttons of the page being left are
            ' hidden.
            UserPageDefine_HGM6100N.CurrentPage.SetButtonVisible()

            UserPageDefine_HGM6100N.CurrentPage.PictureBox4.Visible = False
            UserPageDefine_HGM6100N.CurrentPage.PictureBox1.Visible = False
            UserPageDefine_HGM6100N.CurrentPage = Me
        End If
        Me.SetButtonVisible(True)
    End Sub

    ''' <summary>
    ''' Reorders sibling pages when a page is dropped on this page or a listed child: the dragged
    ''' page lands right after this page if the drop hits its right half, right before it otherwise.
    ''' </summary>
    Private Sub DefinePage_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop, PictureBox2.DragDrop, PictureBox3.DragDrop, PicNewPage.DragDrop, Panel1.DragDrop, PnlAlarm.DragDrop, Label2.DragDrop, Label1.DragDrop, PnlUserpage.DragDrop
        If e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) = True Then
            Dim Node As DefinePage_HGM6100N

            Node = CType(e.Data.GetData(GetType(DefinePage_HGM6100N)), DefinePage_HGM6100N)

            If Node Is Me Then
                Exit Sub
            End If

            Dim FLP As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel) '存放TN的DF容器
            ' MousePosition is in screen coordinates; converting it to this page's client space
            ' tells which half was hit.
            Dim P As Point = Me.PointToClient(MousePosition)

            If P.X > Me.Width / 2 Then
                ' SetChildIndex moves the page and shifts the others, so a page coming from the
                ' left takes this page's own index. With A, B, C, D at 0 to 3, dropping A on C's
                ' right half gives SetChildIndex(A, 2) and B, C, A, D.
                If FLP.Controls.IndexOf(Node) < FLP.Controls.IndexOf(Me) Then '原有DF在目标项左侧
                    FLP.Controls.SetChildIndex(Node, FLP.Controls.IndexOf(Me)) '放到目标位置
                Else
                    FLP.Controls.SetChildIndex(Node, FLP.Controls.IndexOf(Me) + 1) '放到目标右侧
                End If
            Else
                If FLP.Controls.IndexOf(Node) < FLP.Controls.IndexOf(Me) Then '原有DF在目标项左侧
                    ' From the left, this page's index still counts the dragged page, so minus one
                    ' lands just before it: A on C's left half gives SetChildIndex(A, 1) and B, A,
                    ' C, D.
                    FLP.Controls.SetChildIndex(Node, FLP.Controls.IndexOf(Me) - 1) '放到目标左侧
                Else
                    FLP.Controls.SetChildIndex(Node, FLP.Controls.IndexOf(Me)) '放到目标位置
                End If
            End If
            ' Called after every change to page order or count.
            Call ModSub.SetPageID(FLP)
        End If
    End Sub

    ''' <summary>
    ''' Accepts only page drags, never onto a placeholder. Copy wins when allowed, else Move; drags
    ''' started in PictureBox2_MouseMove offer only Move.
    ''' </summary>
    Private Sub DefinePage_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter, PictureBox2.DragEnter, PictureBox3.DragEnter, PicNewPage.DragEnter, Panel1.DragEnter, PnlAlarm.DragEnter, Label2.DragEnter, Label1.DragEnter, PnlUserpage.DragEnter
        If e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) = True Then
            Dim Node As DefinePage_HGM6100N

            Node = CType(e.Data.GetData(GetType(DefinePage_HGM6100N)), DefinePage_HGM6100N)
            If Me.PageType = Enum_PageType1.NewPage Then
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
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Makes this the current page and shows its buttons, then hides the current row's buttons.
    ''' </summary>
    Private Sub DefinePage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Call MouseEnter_Define()
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
    End Sub

    ''' <summary>
    ''' Leaving hides only the full-page close icons; the move, delete and insert buttons stay until
    ''' another page becomes current.
    ''' </summary>
    Private Sub DefinePage_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing Then UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        PictureBox4.Visible = False
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Places a dragged row in the grid cell under the drop point, or reorders pages when a page is
    ''' dropped over the grid.
    ''' </summary>
    Private Sub TableLayoutPanel1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel1.DragDrop
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) = True Then
            Dim RowNode As DefineRow_HGM6100N
            Dim PageRowIndex As Integer
            Dim PageColumnIndex As Integer

            RowNode = CType(e.Data.GetData(GetType(DefineRow_HGM6100N)), DefineRow_HGM6100N)
            ' Full-page row types turn this page into an alarm or user page instead of taking a
            ' cell; the setter clears the grid and the row itself is not added.
            If RowNode.NodeType = Enum_NodeType1.FullPage_Alarm Then
                PageType = Enum_PageType1.FullPage_Alarm
                Return
            ElseIf RowNode.NodeType = Enum_NodeType1.FullPage_UserPage Then
                PageType = Enum_PageType1.FullPage_UserPage
                Return
            End If

            ' e.X and e.Y are screen coordinates. Integer division by the first row's height and
            ' first column's width assumes equal rows and columns: with row height 40, client Y 95
            ' gives 95 \ 40 = 2, the third row.
            PageRowIndex = CInt(TableLayoutPanel1.PointToClient(New Point(e.X, e.Y)).Y \ CLng(TableLayoutPanel1.RowStyles(0).Height))
            PageColumnIndex = CInt(TableLayoutPanel1.PointToClient(New Point(e.X, e.Y)).X \ CLng(TableLayoutPanel1.ColumnStyles(0).Width))

            ' Only rows 0 to 4 and columns 0 to 1 are used; drops beyond them are ignored.
            If PageRowIndex > 4 Or PageColumnIndex > 1 Then
                Exit Sub
            End If

            If TableLayoutPanel1.GetControlFromPosition(PageColumnIndex, PageRowIndex) IsNot Nothing Then
                Exit Sub
            End If

            Select Case RowNode.NodeType
                ' Single-field rows take the whole line: any row in either cell of that line is
                ' deleted, the new row spans both columns and is anchored at column 0, whichever
                ' column was hit.
                Case Enum_NodeType1.TwoOneField, Enum_NodeType1.ThreeOneField, Enum_NodeType1.FourOneField
                    If TableLayoutPanel1.GetControlFromPosition(0, PageRowIndex) IsNot Nothing Then
                        CType(TableLayoutPanel1.GetControlFromPosition(0, PageRowIndex), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If TableLayoutPanel1.GetControlFromPosition(1, PageRowIndex) IsNot Nothing Then
                        CType(TableLayoutPanel1.GetControlFromPosition(1, PageRowIndex), DefineRow_HGM6100N).DeleteMe()
                    End If
                    If TableLayoutPanel1.GetColumnSpan(RowNode) <> 2 Then
                        TableLayoutPanel1.SetColumnSpan(RowNode, 2)
                    End If
                    PageColumnIndex = 0
                Case Enum_NodeType1.TwoTowField, Enum_NodeType1.ThreeTowField, Enum_NodeType1.FiveTowField
                    ' Two-field rows occupy one cell, resetting any span of 2 from earlier
                    ' placement.
                    TableLayoutPanel1.SetColumnSpan(RowNode, 1)
            End Select
            If e.Effect = DragDropEffects.Move Then
                ' A move detaches the row from its old container first; RowNode.Parent must not be
                ' Nothing here.
                RowNode.Parent.Controls.Remove(RowNode)
            ElseIf e.Effect = DragDropEffects.Copy Then

            End If

            ' The cell is set before Add so the table places the row there rather than in the next
            ' free cell.
            TableLayoutPanel1.SetCellPosition(RowNode, New TableLayoutPanelCellPosition(PageColumnIndex, PageRowIndex))
            TableLayoutPanel1.Controls.Add(RowNode)
            ' The row keeps a reference to the page it now belongs to.
            RowNode.ParentPage = Me

        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) = True Then
            Dim Node As DefinePage_HGM6100N

            Node = CType(e.Data.GetData(GetType(DefinePage_HGM6100N)), DefinePage_HGM6100N)

            If Node Is Me Then
                Exit Sub
            End If

            Dim FLP As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel) '存放TN的DF容器
            Dim P As Point = Me.PointToClient(MousePosition)

            If P.X > Me.Width / 2 Then
                If FLP.Controls.IndexOf(Node) < FLP.Controls.IndexOf(Me) Then '原有DF在目标项左侧
                    FLP.Controls.SetChildIndex(Node, FLP.Controls.IndexOf(Me)) '放到目标位置
                Else
                    FLP.Controls.SetChildIndex(Node, FLP.Controls.IndexOf(Me) + 1) '放到目标右侧
                End If
            Else
                If FLP.Controls.IndexOf(Node) < FLP.Controls.IndexOf(Me) Then '原有DF在目标项左侧
                    FLP.Controls.SetChildIndex(Node, FLP.Controls.IndexOf(Me) - 1) '放到目标左侧
                Else
                    FLP.Controls.SetChildIndex(Node, FLP.Controls.IndexOf(Me)) '放到目标位置
                End If
            End If
            Call ModSub.SetPageID(FLP)
        End If

    End Sub

    ''' <summary>
    ''' Re-raises the page's own MouseEnter when the pointer enters Panel1 or the grid, so
    ''' DefinePage_MouseEnter runs although a child got the event.
    ''' </summary>
    Private Sub Panel1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseEnter, TableLayoutPanel1.MouseEnter
        MyBase.OnMouseEnter(e)
    End Sub

    ''' <summary>
    ''' Forwards Panel1's MouseLeave to the page's handler, which hides the close icons and the
    ''' current row's buttons.
    ''' </summary>
    Private Sub Panel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.MouseLeave
        MyBase.OnMouseLeave(e)
    End Sub

    ''' <summary>
    ''' Deletes this page after confirmation; Cancel changes nothing. If removal leaves the panel
    ''' one short of PageCount with a real page last, a placeholder is appended so a page can be
    ''' added again.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim result As MsgBoxResult

        result = MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.确定删除吗), vbOKCancel + vbInformation, APC715NFunction.Info_615(ParaSet_APC715N.info_Text.警告))

        If result = MsgBoxResult.Cancel Then
        Else
            Dim FLP As FlowLayoutPanel '存放TN的FLP容器 

            FLP = CType(Me.Parent, FlowLayoutPanel)

            FLP.Controls.Remove(Me)

            ' With PageCount 4: four real pages, one deleted, leave three controls; index 2 is
            ' last and not a placeholder, so a placeholder becomes the fourth. If a placeholder
            ' was already last, none is added.
            If FLP.Controls.Count = UserPageDefine_HGM6100N.PageCount - 1 Then
                If CType(FLP.Controls.Item(UserPageDefine_HGM6100N.PageCount - 2), DefinePage_HGM6100N).PageType <> Enum_PageType1.NewPage Then
                    Dim NewPage As DefinePage_HGM6100N = New DefinePage_HGM6100N()
                    NewPage.PageType = Enum_PageType1.NewPage
                    FLP.Controls.Add(NewPage)
                End If
            End If
            Call ModSub.SetPageID(FLP)
        End If
    End Sub

    ''' <summary>
    ''' Accepts row and page drags over the grid with the same Copy-then-Move preference as
    ''' DefinePage_DragEnter.
    ''' </summary>
    Private Sub TableLayoutPanel1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TableLayoutPanel1.DragEnter
        If e.Data.GetDataPresent(GetType(DefineRow_HGM6100N)) = True Then
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            Else

                If (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                    e.Effect = DragDropEffects.Move
                Else
                    e.Effect = DragDropEffects.None
                End If
            End If
        ElseIf e.Data.GetDataPresent(GetType(DefinePage_HGM6100N)) = True Then
            Dim Node As DefinePage_HGM6100N

            Node = CType(e.Data.GetData(GetType(DefinePage_HGM6100N)), DefinePage_HGM6100N)
            ' A dragged placeholder returns without setting any effect.
            If Node.PageType = Enum_PageType1.NewPage Then
                Exit Sub
            End If
            If (e.AllowedEffect And DragDropEffects.Copy) = DragDropEffects.Copy Then
                e.Effect = DragDropEffects.Copy
            ElseIf (e.AllowedEffect And DragDropEffects.Move) = DragDropEffects.Move Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub PicNewPage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicNewPage.MouseEnter
        PicNewPage.Image = My.Resources.加页2
    End Sub

    Private Sub PicNewPage_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicNewPage.MouseLeave
        PicNewPage.Image = My.Resources.加页1
    End Sub

    Private Sub PicNewPage_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicNewPage.MouseDown
        PicNewPage.Image = My.Resources.加页1
    End Sub

    Private Sub PicNewPage_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicNewPage.MouseUp
        PicNewPage.Image = My.Resources.加页2
    End Sub

    ''' <summary>
    ''' Closes the alarm layout and returns to an empty grid page.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        PnlAlarm.Visible = False
        PageType = Enum_PageType1.NormalPage
    End Sub

    ''' <summary>
    ''' Shared by both full-page close icons; sender.Image is late-bound, so this file cannot
    ''' compile under Option Strict On.
    ''' </summary>
    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDown, PictureBox1.MouseDown
        sender.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter, PictureBox1.MouseEnter
        sender.Image = My.Resources.关闭红
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave, PictureBox1.MouseLeave
        sender.Image = My.Resources.关闭灰
    End Sub

    Private Sub PictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseUp, PictureBox1.MouseUp
        sender.Image = My.Resources.关闭红
    End Sub

    ''' <summary>
    ''' Re-raises the page's MouseEnter, then shows the alarm close icon; the page's MouseLeave or a
    ''' change of current page hides it again.
    ''' </summary>
    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter, Label1.MouseEnter, PnlAlarm.MouseEnter
        MyBase.OnMouseEnter(e)
        PictureBox4.Visible = True
    End Sub

    ''' <summary>
    ''' Closes the user-page layout and returns to an empty grid page.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        PnlUserpage.Visible = False
        PageType = Enum_PageType1.NormalPage
    End Sub

    Private Sub PnlUserpage_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PnlUserpage.MouseEnter
        MyBase.OnMouseEnter(e)
        PictureBox1.Visible = True
    End Sub

    Private Sub DefinePage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Lets the move icon accept drops, since it is among the controls DefinePage_DragDrop
        ' handles.
        PictureBox2.AllowDrop = True
    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = System.Windows.Forms.MouseButtons.Left AndAlso dragBoxFromMouseDown <> Rectangle.Empty AndAlso Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
            Dim dropEffect As DragDropEffects
            Try
            Catch
            Finally
                screenOffset = SystemInformation.WorkingArea.Location
                ' DoDragDrop blocks until the drop completes or is cancelled. The page itself is
                ' the data, read back in the drop handlers with GetType(DefinePage_HGM6100N).
                dropEffect = Me.DoDragDrop(Me, DragDropEffects.Move)
                If dropEffect = DragDropEffects.None Then
                End If
            End Try
        End If
    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Arms the drag: it starts once the pointer leaves this box with the button held.
        Dim dragSize As Size = SystemInformation.DragSize
        ' If DragSize were 4 by 4 and the press at 10, 10, the box would span 8, 8 to 12, 12.
        dragBoxFromMouseDown = New Rectangle(New Point(e.X - dragSize.Width \ 2, e.Y - dragSize.Height \ 2), dragSize)
    End Sub

    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub PictureBox2_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles PictureBox2.QueryContinueDrag

        Dim f As Form = PictureBox2.FindForm()

        If ((MousePosition.X - screenOffset.X) < f.DesktopBounds.Left) Or ((MousePosition.X - screenOffset.X) > f.DesktopBounds.Right) Or ((MousePosition.Y - screenOffset.Y) < f.DesktopBounds.Top) Or ((MousePosition.Y - screenOffset.Y) > f.DesktopBounds.Bottom) Then
        End If

    End Sub

    ''' <summary>
    ''' Object.Equals is True when both are Nothing or the same reference and False when only one is
    ''' Nothing; otherwise Node1.Equals(Node2) decides.
    ''' </summary>
    Public Shared Operator =(ByVal Node1 As DefinePage_HGM6100N, ByVal Node2 As DefinePage_HGM6100N) As Boolean
        Return Object.Equals(Node1, Node2)
    End Operator

    Public Shared Operator <>(ByVal Node1 As DefinePage_HGM6100N, ByVal Node2 As DefinePage_HGM6100N) As Boolean
        Return (Not Object.Equals(Node1, Node2))
    End Operator

    ''' <summary>
    ''' Inserts a new grid page right before this one. At PageCount the trailing placeholder is
    ''' removed to make room; with no placeholder the click does nothing.
    ''' </summary>
    Private Sub PicLeftNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeftNew.Click

        Dim FLP As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel)

        If FLP.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim DF As DefinePage_HGM6100N
            DF = CType(FLP.Controls.Item(FLP.Controls.Count - 1), DefinePage_HGM6100N)
            If DF.PageType = Enum_PageType1.NewPage Then
                FLP.Controls.Remove(DF)
            Else
                Exit Sub
            End If
        End If
        Dim Index As Integer
        Index = FLP.Controls.IndexOf(Me)
        ' IndexOf gives -1 if this page is no longer in the panel; the insert then falls back to
        ' the front.
        If Index < 0 Then
            Index = 0
        End If
        Dim NewPage As DefinePage_HGM6100N = New DefinePage_HGM6100N()
        NewPage.PageType = Enum_PageType1.NormalPage
        FLP.Controls.Add(NewPage)
        ' Add puts the page last, then SetChildIndex moves it to this page's index, pushing this
        ' page right. With PageCount 4 and A, B, C, placeholder, clicking on B gives A, new, B, C.
        FLP.Controls.SetChildIndex(NewPage, Index)
        Call ModSub.SetPageID(FLP)

        ' Once the panel is full with no placeholder, this page's insert buttons hide at once
        ' instead of at the next mouse entry.
        If FLP.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim DF As DefinePage_HGM6100N
            DF = CType(FLP.Controls.Item(FLP.Controls.Count - 1), DefinePage_HGM6100N)
            If DF.PageType = Enum_PageType1.NewPage Then
            Else
                PicLeftNew.Visible = False
                PicRightNew.Visible = False
            End If
        Else
        End If
    End Sub


    ''' <summary>
    ''' Like PicLeftNew_Click, but the new page goes right after this one: for A, B, C, placeholder
    ''' with PageCount 4, clicking on C gives A, B, C, new and hides the insert buttons.
    ''' </summary>
    Private Sub PicRightNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicRightNew.Click

        Dim FLP As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel)

        If FLP.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim DF As DefinePage_HGM6100N
            DF = CType(FLP.Controls.Item(FLP.Controls.Count - 1), DefinePage_HGM6100N)
            If DF.PageType = Enum_PageType1.NewPage Then
                FLP.Controls.Remove(DF)
            Else
                Exit Sub
            End If
        End If
        Dim Index As Integer
        Index = FLP.Controls.IndexOf(Me) + 1
        If Index < 0 Then
            Index = 0
        End If
        Dim NewPage As DefinePage_HGM6100N = New DefinePage_HGM6100N()
        NewPage.PageType = Enum_PageType1.NormalPage
        FLP.Controls.Add(NewPage)
        FLP.Controls.SetChildIndex(NewPage, Index)
        Call ModSub.SetPageID(FLP)
        If FLP.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Dim DF As DefinePage_HGM6100N
            DF = CType(FLP.Controls.Item(FLP.Controls.Count - 1), DefinePage_HGM6100N)
            If DF.PageType = Enum_PageType1.NewPage Then
            Else
                PicLeftNew.Visible = False
                PicRightNew.Visible = False
            End If
        Else
        End If

    End Sub

    Private Sub PicLeftNew_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeftNew.MouseDown
        PicLeftNew.Image = My.Resources.LeftNew
    End Sub

    Private Sub PicLeftNew_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeftNew.MouseEnter
        PicLeftNew.Image = My.Resources.LeftNewRed
    End Sub

    Private Sub PicLeftNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicLeftNew.MouseLeave
        PicLeftNew.Image = My.Resources.LeftNew
    End Sub

    Private Sub PicLeftNew_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicLeftNew.MouseUp
        PicLeftNew.Image = My.Resources.LeftNewRed
    End Sub

    Private Sub PicRightNew_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicRightNew.MouseDown
        PicRightNew.Image = My.Resources.RightNew
    End Sub

    Private Sub PicRightNew_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicRightNew.MouseEnter
        PicRightNew.Image = My.Resources.RightNewRed
    End Sub

    Private Sub PicRightNew_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicRightNew.MouseLeave
        PicRightNew.Image = My.Resources.RightNew
    End Sub

    Private Sub PicRightNew_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicRightNew.MouseUp
        PicRightNew.Image = My.Resources.RightNewRed
    End Sub

    ''' <summary>
    ''' Below PageCount a new grid page goes just before the placeholder, which stays last; at
    ''' PageCount the placeholder itself becomes a grid page. With PageCount 4, A, placeholder
    ''' becomes A, new, placeholder, and A, B, C, placeholder becomes four grid pages.
    ''' </summary>
    Private Sub PicNewPage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicNewPage.Click

        Dim FLP As FlowLayoutPanel = CType(Me.Parent, FlowLayoutPanel)
        If FLP.Controls.Count >= UserPageDefine_HGM6100N.PageCount Then
            Me.PageType = Enum_PageType1.NormalPage
        Else
            Dim NewPage As DefinePage_HGM6100N = New DefinePage_HGM6100N()
            NewPage.PageType = Enum_PageType1.NormalPage
            FLP.Controls.Add(NewPage)
            FLP.Controls.SetChildIndex(NewPage, FLP.Controls.IndexOf(Me))
        End If

        Call ModSub.SetPageID(FLP)
    End Sub

End Class
