''' <summary>Module settings: Config_1200 up to the controller description, whose text is a label.</summary>
Public Class Frm_Module
    Inherits Frm_ConfigPage

    Public Sub New()
        MyBase.New(Define_APC715N.BigConfig_1200, GetType(Config_1200), 0, Span(0, Config_1200.控制器描述1))
        AddLabels("控制器描述1")
        Panel1.Controls.Add(BtnPicture)
    End Sub

    Friend WithEvents BtnPicture As New Button With {.Text = "Boot picture...", .AutoSize = True}

    ''' <summary>Loads the 240×128 boot picture; the next write of the settings sends it.</summary>
    Private Sub BtnPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPicture.Click
        If PicDefine.ChoosePicture(Me, PicDefine.PicData) Then ComCmd.WritePicture = True
    End Sub
End Class
