Namespace Global.UserControl

    ''' <summary>
    ''' Numeric edit row of the settings pages: caption, value box, optional slider, view text, unit
    ''' and range. CValue is the raw register value; the box shows CValue / CNTScale with CNumPoint
    ''' decimals.
    ''' </summary>
    Public Class EditConfig_
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Number shows only the value box; TrackBar also shows the slider after it, which moves
        ''' the text labels to the right.
        ''' </summary>
        Public Enum CVType
            Number
            TrackBar
        End Enum

        ''' <summary>
        ''' Raised only when CValue really changes, whether it is set by code, typed into the box or
        ''' moved on the slider.
        ''' </summary>
        Public Event CValueChange(ByVal sender As Object, ByVal e As EventArgs)

        Private ReadOnly LblName As New Label With {.AutoSize = True, .Location = New Point(0, 4)}
        Private ReadOnly NumValue As New NumericUpDown With {.Width = 80, .Location = New Point(130, 0)}
        Private ReadOnly Track As New TrackBar With {.Width = 160, .TickStyle = TickStyle.None, .AutoSize = False, .Height = 22, .Visible = False}
        Private ReadOnly LblView As New Label With {.AutoSize = True}
        Private ReadOnly LblUnit As New Label With {.AutoSize = True}
        Private ReadOnly LblRange As New Label With {.AutoSize = True}
        Private _CValue As Long
        ''' <summary>
        ''' Divisor between the raw value and the box; the setter turns 0 into 1, so ShowValue never
        ''' divides by zero.
        ''' </summary>
        Private _CNTScale As Long = 1
        Private _CNumRightMove As Long
        Private _CRangeRightMove As Long
        Private _CViewStyle As CVType
        ''' <summary>
        ''' True while ShowValue writes both controls, so their ValueChanged handlers do not feed
        ''' the shown value, which is scaled and clamped, back into CValue.
        ''' </summary>
        Private Updating As Boolean

        Public Sub New()
            Controls.AddRange(New Control() {LblName, NumValue, Track, LblView, LblUnit, LblRange})
            Height = 26
            Width = 520
            AddHandler NumValue.ValueChanged, AddressOf NumValue_ValueChanged
            AddHandler Track.ValueChanged, AddressOf Track_ValueChanged
            LayoutRow()
        End Sub

        Public Property CValue As Long
            Get
                Return _CValue
            End Get
            Set(ByVal value As Long)
                ' Equal values return early with no redraw and no event, which also ends the round
                ' trip when a handler writes back the value it just read.
                If _CValue = value Then Exit Property
                _CValue = value
                ' CValue itself is not clamped; only the box and the slider are, so a raw value
                ' outside their ranges is kept as given while they show the nearest limit.
                ShowValue()
                RaiseEvent CValueChange(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property CName As String
            Get
                Return LblName.Text
            End Get
            Set(ByVal value As String)
                LblName.Text = value
            End Set
        End Property

        Public Property CView As String
            Get
                Return LblView.Text
            End Get
            Set(ByVal value As String)
                LblView.Text = value
            End Set
        End Property

        Public Property CUnit As String
            Get
                Return LblUnit.Text
            End Get
            Set(ByVal value As String)
                LblUnit.Text = value
                LayoutRow()
            End Set
        End Property

        Public Property CRange As String
            Get
                Return LblRange.Text
            End Get
            Set(ByVal value As String)
                LblRange.Text = value
                LayoutRow()
            End Set
        End Property

        Public Property CNTScale As Long
            Get
                Return _CNTScale
            End Get
            Set(ByVal value As Long)
                _CNTScale = If(value = 0, 1, value)
                ShowValue()
            End Set
        End Property

        Public Property CNumIncrement As Double
            Get
                Return NumValue.Increment
            End Get
            Set(ByVal value As Double)
                NumValue.Increment = CDec(value)
            End Set
        End Property

        Public Property CNumPoint As Double
            Get
                Return NumValue.DecimalPlaces
            End Get
            Set(ByVal value As Double)
                NumValue.DecimalPlaces = CInt(value)
            End Set
        End Property

        Public Property CNumMax As Double
            Get
                Return NumValue.Maximum
            End Get
            Set(ByVal value As Double)
                ' NumericUpDown pulls its own value inside a new maximum and raises ValueChanged
                ' while Updating is not set, so lowering the maximum below the shown value can
                ' change CValue before ShowValue redraws.
                NumValue.Maximum = CDec(value)
                ShowValue()
            End Set
        End Property

        Public Property CNumMin As Double
            Get
                Return NumValue.Minimum
            End Get
            Set(ByVal value As Double)
                NumValue.Minimum = CDec(value)
                ShowValue()
            End Set
        End Property

        Public Property CTrackMax As Double
            Get
                Return Track.Maximum
            End Get
            Set(ByVal value As Double)
                ' CInt rounds the Double to the nearest integer, with halves going to the even
                ' number.
                Track.Maximum = CInt(value)
                ShowValue()
            End Set
        End Property

        Public Property CTrackMin As Double
            Get
                Return Track.Minimum
            End Get
            Set(ByVal value As Double)
                Track.Minimum = CInt(value)
                ShowValue()
            End Set
        End Property

        ''' <summary>Moves the value box right of its place by this many pixels.</summary>
        Public Property CNumRightMove As Long
            Get
                Return _CNumRightMove
            End Get
            Set(ByVal value As Long)
                _CNumRightMove = value
                LayoutRow()
            End Set
        End Property

        ''' <summary>Moves the range text right of its place by this many pixels.</summary>
        Public Property CRangeRightMove As Long
            Get
                Return _CRangeRightMove
            End Get
            Set(ByVal value As Long)
                _CRangeRightMove = value
                LayoutRow()
            End Set
        End Property

        Public Property CViewStyle As CVType
            Get
                Return _CViewStyle
            End Get
            Set(ByVal value As CVType)
                _CViewStyle = value
                ' Slider visibility decides the layout, so LayoutRow must run after it is set.
                Track.Visible = (value = CVType.TrackBar)
                LayoutRow()
            End Set
        End Property

        Private Sub LayoutRow()
            ' Worked layout with no shifts: the box is at 130 with width 80, so x = 214. Without
            ' the slider, the view text sits at 214, the unit at 284 and the range at 314. With
            ' the 160-pixel slider at 214, x becomes 378 and the three labels move to 378, 448 and
            ' 478.
            NumValue.Left = CInt(130 + _CNumRightMove)
            Dim x As Integer = NumValue.Right + 4
            If Track.Visible Then
                Track.Location = New Point(x, 2)
                x = Track.Right + 4
            End If
            LblView.Location = New Point(x, 4)
            ' Unit and range sit at fixed offsets of 70 and 100 from the view text's left edge,
            ' whatever its width.
            LblUnit.Location = New Point(x + 70, 4)
            LblRange.Location = New Point(CInt(x + 100 + _CRangeRightMove), 4)
        End Sub

        Private Sub ShowValue()
            Updating = True
            ' Clamps before assigning, because NumericUpDown rejects a value outside Minimum to
            ' Maximum with an exception. For example, a raw 1234 with scale 10 shows 123.4 when
            ' CNumPoint is 1.
            NumValue.Value = Math.Max(NumValue.Minimum, Math.Min(NumValue.Maximum, CDec(_CValue) / _CNTScale))
            ' The slider gets the raw value, unscaled and clamped to its range; the clamp also
            ' keeps the Long within Integer before CInt.
            Track.Value = CInt(Math.Max(Track.Minimum, Math.Min(Track.Maximum, _CValue)))
            Updating = False
        End Sub

        Private Sub NumValue_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Updating Then Exit Sub
            ' Scales back to raw and rounds, so 123.4 with scale 10 becomes 1234; each step of the
            ' box therefore changes CValue by Increment times the scale.
            CValue = CLng(NumValue.Value * _CNTScale)
        End Sub

        Private Sub Track_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Updating Then Exit Sub
            ' Slider positions are raw values, so no scaling is needed here.
            CValue = Track.Value
        End Sub
    End Class
End Namespace
