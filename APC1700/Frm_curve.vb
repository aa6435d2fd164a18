''' <summary>
''' Sensor curve view: Curve_Caption as its title and the points of DisCurve joined by lines. Tag 0
''' opens it for viewing.
''' </summary>
Public Class Frm_curve
    Inherits Form

    Private Sub Frm_curve_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Text = Curve_Caption
    End Sub

    Private Sub Frm_curve_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If DisCurve.Points IsNot Nothing AndAlso DisCurve.Points.Length > 1 Then
            e.Graphics.DrawLines(Pens.Blue, DisCurve.Points)
        End If
    End Sub
End Class
