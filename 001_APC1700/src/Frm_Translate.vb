''' <summary>
''' Language pack page.
''' </summary>
Partial Public Class Frm_Translate
    Inherits Form
    Friend WithEvents Button2 As New Button
End Class
