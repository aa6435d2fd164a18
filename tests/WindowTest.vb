''' <summary>
''' The main window against the stand-in, for the tests of the jobs run from it: the window's work
''' timer drives the main work while a test waits in RunUntil, and the dialogs and message boxes
''' that come up meanwhile are closed and counted, or answered with Answer where a test sets it.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected ReadOnly Dev As New StandIn()
    Protected ReadOnly Window As New APC1700.Form1()
    Private WithEvents Closer As New Timer With {.Interval = 100}
    Protected Dialogs As Integer
    Protected Answer As DialogResult = DialogResult.None

    Protected Sub New()
        Window.Show()
        APC1700.Frm_Link.TcpPort = Dev.Port
        Closer.Start()
    End Sub

    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.Modal Then
                Dialogs += 1
                If Answer = DialogResult.None Then f.Close() Else f.DialogResult = Answer
            End If
        Next
    End Sub

    Protected Shared Sub RunUntil(ByVal Done As Func(Of Boolean))
        Dim Deadline As Date = Now.AddSeconds(60)
        While Not Done() AndAlso Now < Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Assert.True(Done())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
        Window.Close()
        Dev.Dispose()
    End Sub
End Class
