''' <summary>
''' Event log and module info page.
''' </summary>
Partial Public Class Frm_Event
    Inherits Form
    Friend WithEvents Button1 As New Button
End Class
