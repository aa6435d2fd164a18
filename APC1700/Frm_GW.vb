''' <summary>
''' Pipe pressure: Config_1300 from its source selector at 368 to the end of the block.
''' </summary>
Public Class Frm_GW
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1300, 368, 374)
    End Sub
End Class
