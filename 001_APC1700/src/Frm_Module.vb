''' <summary>
''' Module settings: the Config_1200 block. Its places 16 to 20 (modem and machine lock) are also on
''' Frm_Lock.
''' </summary>
Public Class Frm_Module
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1200, 0, 38)
    End Sub
End Class
