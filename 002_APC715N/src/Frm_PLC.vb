''' <summary>The PLC logic editor page; opened through its default instance.</summary>
Partial Public Class Frm_PLC
    Inherits System.Windows.Forms.Form
    Friend WithEvents ListBox2 As New ListBox
End Class
