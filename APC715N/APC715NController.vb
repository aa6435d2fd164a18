''' <summary>The controller model whose settings are shown and printed.</summary>
Public Class APC715NController
    Public Property Name As String

    Public Sub New(ByVal ControlName As String)
        Name = ControlName
    End Sub
End Class
