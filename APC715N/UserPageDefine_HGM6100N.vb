''' <summary>
''' Shared state of the user-page editor: the page and row under the pointer, and the layout words.
''' Each page takes five words, one per grid row (left cell in the high byte, right cell in the low
''' byte); Frm_UserPage_HGM6100N maps them to Config_1200 items 14 to 18 and 20 onward.
''' </summary>
Public Module UserPageDefine_HGM6100N
    Public CurrentRow As DefineRow_HGM6100N
    Public CurrentPage As DefinePage_HGM6100N
    Public Const PageCount As Integer = 2
    Public UserPageData(PageCount * 5 - 1) As UInt16
End Module

Public Module ModSub
    ''' <summary>Numbers the pages of a page strip 1, 2 … in their order.</summary>
    Public Sub SetPageID(ByVal FLP As FlowLayoutPanel)
        For i = 0 To FLP.Controls.Count - 1
            CType(FLP.Controls(i), DefinePage_HGM6100N).LblID.Text = CStr(i + 1)
        Next
    End Sub
End Module

''' <summary>What a page of the strip shows; NewPage is the add-page placeholder.</summary>
Public Enum Enum_PageType1
    NormalPage = 0
    NewPage = 1
    FullPage_Alarm
    FullPage_UserPage
End Enum

''' <summary>
''' Kinds of row. HalfRow types fill a whole grid row, FullRow types one cell; the One/Tow field
''' types are the same two widths; the FullPage types turn a page into a whole-page view; StatusRow
''' becomes a FullRow_Str; NoDragMove nodes cannot be dragged.
''' </summary>
Public Enum Enum_NodeType1
    HalfRow
    HalfRow_Bar
    HalfRow_Str
    FullRow_Str
    FullRow_Bar
    FullRow_Led
    TwoOneField
    ThreeOneField
    FourOneField
    TwoTowField
    ThreeTowField
    FiveTowField
    FullPage_Alarm
    FullPage_UserPage
    StatusRow
    NoDragMove
End Enum
