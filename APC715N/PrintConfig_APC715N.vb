' Previews a configuration text file for printing by wiring three PrintDocument events to shared
' module state: the reader, the font and the page counter. The start handler opens the file and
' resets the counter. The page handler draws lines until the page is full or the file runs out.
' The end handler closes the reader and reports a finished printer run.
Imports System.Drawing.Printing
Public Module PrintConfig_APC715N
    ' The PrintPreviewDialog used to display the file content.
    Private PrintPreviewDialog1 As New PrintPreviewDialog()
    Private printFont As Font
    Private streamToPrint As System.IO.StreamReader
    Private PageNum As Integer


    ''' <summary>Shows the print preview of StartupPath\PrintConfigTemp.hgm, two columns a page.</summary>
    Public Sub PrintConfig()
        printFont = New Font("Arial", 9)
        Dim pd As New PrintDocument
        AddHandler pd.BeginPrint, AddressOf pd_BeginPrint
        AddHandler pd.PrintPage, AddressOf pd_PrintPage
        AddHandler pd.EndPrint, AddressOf pd_EndPrint
        PrintPreviewDialog1.Document = pd
        PrintPreviewDialog1.ShowDialog()
    End Sub
    ''' <summary>
    ''' Raised at the start of each run, including a print started from the preview window, so each
    ''' run reopens the file and numbers its pages from 1.
    ''' </summary>
    Private Sub pd_BeginPrint(ByVal sender As Object, ByVal ev As PrintEventArgs)
        ' Start at the beginning of the text.
        PageNum = 0
        ' Set up the file.
        streamToPrint = New System.IO.StreamReader _
           (Application.StartupPath & "\PrintConfigTemp.hgm")

    End Sub

    Private Sub pd_EndPrint(ByVal sender As Object, ByVal ev As PrintEventArgs)
        streamToPrint.Close()
        ' Building the preview also raises EndPrint, so the message appears only after a printer
        ' run that was not cancelled.
        If ev.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter Then
            If ev.Cancel = False Then
                MsgBox(APC715NFunction.Info_615(info_Text.打印完毕), MsgBoxStyle.Information, APC715NFunction.Info_615(info_Text.提示))
            End If
        End If
    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Dim linesPerPage As Integer = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = ev.MarginBounds.Left - 50
        Dim topMargin As Single = ev.MarginBounds.Top - 50
        Dim line As String = Nothing

        ' Calculate the number of lines per page.
        linesPerPage = 2 * (CInt(ev.MarginBounds.Height / _
           printFont.GetHeight(ev.Graphics)) + 7)

        ' Print each line of the file.
        PageNum += 1
        ev.Graphics.DrawString(ContrConfig.Name + " Config", New Font("Arial", 14), _
              Brushes.Black, leftMargin, 10, _
              New StringFormat())
        ev.Graphics.DrawString("Page:" & PageNum, New Font("Arial", 10), _
              Brushes.Black, ev.MarginBounds.Width - 50, 30, _
              New StringFormat())

        Do While count < linesPerPage
            line = streamToPrint.ReadLine()
            If line Is Nothing Then
                Exit Do
            End If
            ' In that example, lines from count 67 onward go 350 units to the right, starting
            ' again at the top row.
            If count < linesPerPage / 2 Then
                yPos = topMargin + (count * printFont.GetHeight(ev.Graphics))
                ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                leftMargin, yPos, New StringFormat())
            Else
                yPos = topMargin + (count - linesPerPage / 2) * _
                   printFont.GetHeight(ev.Graphics)
                ev.Graphics.DrawString(line, printFont, Brushes.Black, _
                leftMargin + 350, yPos, New StringFormat())
            End If

            count += 1
        Loop

        ' If more lines exist, print another page.
        If Not (streamToPrint.EndOfStream) Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub
End Module
