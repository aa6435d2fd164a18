Imports DALDARA

Public Class LinkTests
    <Fact>
    Public Sub LinkIsTakenAsBrokenOnlyAfterElevenFailedPassesInARow()
        ' ResetLink starts the failure count at zero. With ComData_Err set, ten passes leave
        ' Com_Err clear, the eleventh sets it, and one good pass clears it again.
        Dim c As Common = New TestController()
        Common.ResetLink()
        Common.ComData_Err = True
        For i = 1 To 10
            c.MainWork_APC()
        Next
        Assert.False(Common.Com_Err)
        c.MainWork_APC()
        Assert.True(Common.Com_Err)
        Common.ComData_Err = False
        c.MainWork_APC()
        Assert.False(Common.Com_Err)
    End Sub

    Private Class TestController
        Inherits Common
    End Class
End Class
