''' <summary>The language pack page.</summary>
Partial Public Class Frm_Translate
    Inherits System.Windows.Forms.Form
    Friend WithEvents Button2 As New Button
End Class
