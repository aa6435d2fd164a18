''' <summary>
''' The main window: the MDI container the pages open in, with the page tree, the header label,
''' the status strip and the work timer.
''' </summary>
Public Class Form1
    Inherits Form
End Class
