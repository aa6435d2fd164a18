''' <summary>
''' One item placed in a cell of a DefinePage_HGM6100N grid: its picture and text. It can be dragged
''' to another cell, and deleted with the close button shown while the pointer is over it.
''' </summary>
Public Class DefineRow_HGM6100N
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents PictureBox1 As New PictureBox With {.Location = New Point(2, 10), .Size = New Size(24, 24), .SizeMode = PictureBoxSizeMode.Zoom}
    Friend WithEvents Label1 As New Label With {.Location = New Point(30, 14), .AutoSize = True}
    Friend WithEvents PicDelete As New PictureBox With {.Size = New Size(16, 16), .Visible = False, .SizeMode = PictureBoxSizeMode.Zoom}

    Public NodeType As Enum_NodeType1
    ''' <summary>The number stored in the layout word for this item (the tree node's Name).</summary>
    Public NodeIndex As Integer
    Public ParentPage As DefinePage_HGM6100N
    ''' <summary>
    ''' Marks the system drag-size box around the press point; Rectangle.Empty means no drag is
    ''' pending.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle

    Public Sub New()
        Controls.AddRange(New Control() {PictureBox1, Label1, PicDelete})
        Size = New Size(205, 40)
        ' Docking fills the grid cell, so the 205x40 size only holds until the row is placed in a
        ' cell.
        Dock = DockStyle.Fill
        BorderStyle = BorderStyle.FixedSingle
        PicDelete.Image = My.Resources.关闭红
    End Sub

    Public Sub New(ByVal NodeType As Enum_NodeType1)
        ' Runs the parameterless constructor first so the child controls exist before the node
        ' type is set.
        Me.New()
        Me.NodeType = NodeType
    End Sub

    Public Property DispalyText As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value
        End Set
    End Property

    Public Sub SetButtonVisible(ByVal isShow As Boolean)
        ' Recomputed on each call so the close button follows the current width, with a 4-pixel
        ' right margin; at width 205 its Left is 185.
        PicDelete.Left = Width - PicDelete.Width - 4
        PicDelete.Visible = isShow
    End Sub

    ''' <summary>Removes the row from its cell.</summary>
    Public Sub DeleteMe()
        ' Clears the shared hover row so later hovers do not act on a removed row.
        If UserPageDefine_HGM6100N.CurrentRow Is Me Then UserPageDefine_HGM6100N.CurrentRow = Nothing
        If Parent IsNot Nothing Then Parent.Controls.Remove(Me)
    End Sub

    Private Sub Row_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter, Label1.MouseEnter, PictureBox1.MouseEnter
        ' Only one row shows its close button at a time: the previously hovered row hides its
        ' button.
        If UserPageDefine_HGM6100N.CurrentRow IsNot Nothing AndAlso UserPageDefine_HGM6100N.CurrentRow IsNot Me Then UserPageDefine_HGM6100N.CurrentRow.SetButtonVisible(False)
        UserPageDefine_HGM6100N.CurrentRow = Me
        SetButtonVisible(True)
    End Sub

    Private Sub PicDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicDelete.Click
        DeleteMe()
    End Sub

    Private Sub Row_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, Label1.MouseDown, PictureBox1.MouseDown
        Dim dragSize As Size = SystemInformation.DragSize
        ' With a 4x4 drag size, a press at (50,20) gives the box (48,18,4,4); coordinates belong
        ' to whichever child raised the event.
        dragBoxFromMouseDown = New Rectangle(New Point(e.X - dragSize.Width \ 2, e.Y - dragSize.Height \ 2), dragSize)
    End Sub

    Private Sub Row_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, Label1.MouseUp, PictureBox1.MouseUp
        ' Releasing the button cancels any pending drag.
        dragBoxFromMouseDown = Rectangle.Empty
    End Sub

    Private Sub Row_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, Label1.MouseMove, PictureBox1.MouseMove
        ' A drag starts only once the left button is held and the pointer leaves the box.
        If (e.Button And MouseButtons.Left) = MouseButtons.Left AndAlso dragBoxFromMouseDown <> Rectangle.Empty AndAlso Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
            ' Reset first so a single press starts at most one drag.
            dragBoxFromMouseDown = Rectangle.Empty
            DoDragDrop(Me, DragDropEffects.Move)
        End If
    End Sub
End Class
