''' <summary>
''' Module settings: the Config_1200 block. Its places 16 to 20 (modem and machine lock) are also on
''' Frm_Lock.
''' </summary>
Public Class Frm_Module
    Inherits Frm_RegisterPage

    Protected Overrides Sub DeclareRows()
        AddRows(BigConfig_1200, 0, 38)
        Rows.Controls.Add(BtnPicture)
    End Sub

    Friend WithEvents BtnPicture As New Button With {.Text = "Boot picture...", .AutoSize = True}

    ''' <summary>Loads the 128×64 boot picture; the next write of the settings sends it.</summary>
    Private Sub BtnPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPicture.Click
        If PicDefine.ChoosePicture(Me, PicDefine.PicData1700) Then ComCmd.WritePicture = True
    End Sub
End Class
