''' <summary>
''' Shows a live status panel over a background image, with clickable labels that send remote
''' commands. On load it sets the captions for the current language and re-parents the labels and
''' indicator pictures onto PictureBox1, then starts Timer1. Each tick either greys the panel out
''' when the shared communication error flags are set, or refreshes the status text, delay readouts
''' and indicator images from Define_APC715N.RealTimeData and BitData. A label click only writes a
''' code into DALDARA.Common.ComCmd.RemoteControl for other code to act on. Closing the form stops
''' the timer.
''' </summary>
Public Class Frm_Panel
    Private Sub Frm_Panel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stopping the timer first keeps a late tick from writing to controls while the form is
        ' being torn down.
        Me.Timer1.Enabled = False
    End Sub

    Private Sub Frm_Panel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The captions are set only here, so a language change after load does not relabel them,
        ' although the tick still switches the status texts.
        Call Linguister()
        ' Re-parenting onto PictureBox1 draws these controls over the image, and their Location is
        ' then measured from the picture's corner rather than the form's.
        Me.PictureBox1.Controls.Add(Panel2)
        Me.PictureBox1.Controls.Add(Me.Label1)
        Me.PictureBox1.Controls.Add(Me.Label2)
        Me.PictureBox1.Controls.Add(Me.Label3)
        Me.PictureBox1.Controls.Add(Me.Label4)
        Me.PictureBox1.Controls.Add(Me.Label5)
        Me.PictureBox1.Controls.Add(Me.Label6)
        Me.PictureBox1.Controls.Add(Me.Label7)
        Me.PictureBox1.Controls.Add(Me.Label8)
        Me.PictureBox1.Controls.Add(Me.Label9)
        Me.PictureBox1.Controls.Add(Me.Label10)
        Me.PictureBox1.Controls.Add(Me.Label11)
        Me.PictureBox1.Controls.Add(Me.Label12)
        Me.PictureBox1.Controls.Add(Me.Pic_1)
        Me.PictureBox1.Controls.Add(Me.Pic_2)
        Me.PictureBox1.Controls.Add(Me.Pic_3)
        Me.PictureBox1.Controls.Add(Me.Pic_4)
        Me.PictureBox1.Controls.Add(Me.Pic_5)
        Me.PictureBox1.Controls.Add(Me.Pic_6)
        Me.PictureBox1.Controls.Add(Me.Pic_7)
        Me.PictureBox1.Controls.Add(Me.Pic_8)
        Me.PictureBox1.Controls.Add(Me.Pic_9)
        ' The timer is enabled last, so the first tick already sees localized captions and
        ' re-parented controls.
        Me.Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' When either error flag is set, Panel1 no longer accepts clicks, Panel2 is hidden, and
        ' all nine pictures are reset to one image until communication recovers.
        If DALDARA.Common.ComData_Err Or DALDARA.Common.Com_Err Then
            Panel1.Enabled = False
            Panel2.Visible = False
            Pic_1.Image = My.Resources.Green_Ulight
            Pic_2.Image = My.Resources.Green_Ulight
            Pic_3.Image = My.Resources.Green_Ulight
            Pic_4.Image = My.Resources.Green_Ulight
            Pic_5.Image = My.Resources.Green_Ulight
            Pic_6.Image = My.Resources.Green_Ulight
            Pic_7.Image = My.Resources.Green_Ulight
            Pic_8.Image = My.Resources.Green_Ulight
            Pic_9.Image = My.Resources.Green_Ulight

        Else

            Panel1.Enabled = True
            Panel2.Visible = True
            ' RealTimeData(142) is looked up in the state table for the current language, checked
            ' on every tick.
            If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
                LblV_71.Text = ParaSet_APC715N.GensState_C(Define_APC715N.RealTimeData(142))
            ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
                LblV_71.Text = ParaSet_APC715N.GensState_TW(Define_APC715N.RealTimeData(142))
            Else
                LblV_71.Text = ParaSet_APC715N.GensState_E(Define_APC715N.RealTimeData(142))
            End If

            ' Codes 0, 2, 8, 10 and 16 always hide the delay pair, whatever RealTimeData(143)
            ' holds. Any other code shows the pair only when 143 is non-zero.
            Select Case Define_APC715N.RealTimeData(142)
                Case 0, 2, 8, 10, 16
                    LblC_73.Visible = False
                    LblV_73.Visible = False
                Case Else
                    If Define_APC715N.RealTimeData(143) = 0 Then
                        LblC_73.Visible = False
                        LblV_73.Visible = False
                    Else
                        LblC_73.Visible = True
                        LblV_73.Visible = True
                    End If
                    ' The text is refreshed even while the pair is hidden, so it is already
                    ' current when the pair reappears.
                    LblV_73.Text = CUInt(Define_APC715N.RealTimeData(143)) & " s"
            End Select


            If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
                LblV_72.Text = ParaSet_APC715N.RemoteStartState_C(Define_APC715N.RealTimeData(144))
            ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
                LblV_72.Text = ParaSet_APC715N.RemoteStartState_TW(Define_APC715N.RealTimeData(144))
            Else
                LblV_72.Text = ParaSet_APC715N.RemoteStartState_E(Define_APC715N.RealTimeData(144))
            End If

            ' The remote-start delay is shown only for a non-zero state in RealTimeData(144) and a
            ' non-zero whole result from dividing RealTimeData(145) by 10.
            Select Case Define_APC715N.RealTimeData(144)
                Case 0
                    LblC_74.Visible = False
                    LblV_74.Visible = False
                Case Else
                    ' Integer division truncates, so raw values 0 through 9 give 0 and hide the
                    ' pair. For example, 37 gives 3 and shows "3 s".
                    If (Define_APC715N.RealTimeData(145) \ 10) = 0 Then
                        LblC_74.Visible = False
                        LblV_74.Visible = False
                    Else
                        LblC_74.Visible = True
                        LblV_74.Visible = True
                    End If
                    LblV_74.Text = (Define_APC715N.RealTimeData(145) \ 10) & " s"
            End Select


            ' Each call hands BitData(0) and a fixed index to Common_APC715N.LedDisplayN1 for one
            ' picture. Pic_1, Pic_2 and Pic_3 use 11, 9 and 10; Pic_6, Pic_7 and Pic_8 use 13, 0
            ' and 2. Pic_4, Pic_5 and Pic_9 are not updated here.
            Common_APC715N.LedDisplayN1(Pic_1, Define_APC715N.BitData(0), 11)
            Common_APC715N.LedDisplayN1(Pic_2, Define_APC715N.BitData(0), 9)
            Common_APC715N.LedDisplayN1(Pic_3, Define_APC715N.BitData(0), 10)

            Common_APC715N.LedDisplayN1(Pic_6, Define_APC715N.BitData(0), 13)
            Common_APC715N.LedDisplayN1(Pic_7, Define_APC715N.BitData(0), 0)
            Common_APC715N.LedDisplayN1(Pic_8, Define_APC715N.BitData(0), 2)
        End If
    End Sub

    ''' <summary>
    ''' All twelve labels share this handler and the leave handler, so they show a hand cursor only
    ''' while the mouse is over them.
    ''' </summary>
    Private Sub Label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter, Label5.MouseEnter, Label6.MouseEnter, Label7.MouseEnter, Label8.MouseEnter, Label9.MouseEnter, Label10.MouseEnter, Label11.MouseEnter, Label12.MouseEnter
        Dim lblENT As Label = sender
        lblENT.Cursor = Cursors.Hand
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave, Label5.MouseLeave, Label6.MouseLeave, Label7.MouseLeave, Label8.MouseLeave, Label9.MouseLeave, Label10.MouseLeave, Label11.MouseLeave, Label12.MouseLeave
        Dim lblLDR As Label = sender
        lblLDR.Cursor = Cursors.Default
    End Sub

    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
   Handles Label1.Click, Label2.Click, Label3.Click, Label4.Click, Label5.Click, Label6.Click, Label7.Click, Label8.Click, Label9.Click, Label10.Click, Label11.Click, Label12.Click
        ' The sender is matched by Name against each label. Label6 and Label7 match no case, so
        ' clicking them leaves RemoteControl unchanged.
        Dim lblL As Label = sender
        Select Case lblL.Name
            Case Label1.Name
                ' The form only stores the command code; sending it is left to whatever reads
                ' ComCmd.
                DALDARA.Common.ComCmd.RemoteControl = 2
            Case Label2.Name
                DALDARA.Common.ComCmd.RemoteControl = 4
            Case Label3.Name
                DALDARA.Common.ComCmd.RemoteControl = 5
            Case Label4.Name
                DALDARA.Common.ComCmd.RemoteControl = 13
            Case Label5.Name
                DALDARA.Common.ComCmd.RemoteControl = 1
            Case Label8.Name
                DALDARA.Common.ComCmd.RemoteControl = 8
            Case Label9.Name
                DALDARA.Common.ComCmd.RemoteControl = 9
            Case Label10.Name
                DALDARA.Common.ComCmd.RemoteControl = 10
            Case Label11.Name
                DALDARA.Common.ComCmd.RemoteControl = 11
            Case Label12.Name
                DALDARA.Common.ComCmd.RemoteControl = 12
        End Select
    End Sub

    ''' <summary>
    ''' Any language other than the two Chinese variants falls through to English.
    ''' </summary>
    Private Sub Linguister()
        If DALDARA.Common.Language = DALDARA.Common._Language.SimplifiedChinese Then
            Me.LblC_71.Text = "发动机状态"
            Me.LblC_72.Text = "远程开机状态"
            Me.LblC_73.Text = "延时"
            Me.LblC_74.Text = "延时"
        ElseIf DALDARA.Common.Language = DALDARA.Common._Language.TraditionalChinese Then
            Me.LblC_71.Text = "發動機狀態"
            Me.LblC_72.Text = "遠程開機狀態"
            Me.LblC_73.Text = "延時"
            Me.LblC_74.Text = "延時"
        Else
            Me.LblC_71.Text = "Engine Status"
            Me.LblC_72.Text = "Remote Start"
            Me.LblC_73.Text = "Delay"
            Me.LblC_74.Text = "Delay"
        End If
    End Sub
End Class
