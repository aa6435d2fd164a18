' Previews and prints the text file PrintConfigTemp.hgm from the startup folder. PrintConfig
' attaches three handlers to a new PrintDocument and shows a preview dialog. BeginPrint resets the
' page counter and opens the file. PrintPage draws lines in two columns until a page is full or
' the file ends. EndPrint closes the file and, after real printer output, shows a completion
' message. The reader and page number live in module fields, shared across these events.
Imports System
Imports System.Windows.Forms
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Math
Module PrintConfig_APC1700

    Dim printFont As Font
    Dim streamToPrint As StreamReader
    Dim PageNum As Integer
    ''' <summary>
    ''' A single dialog instance is reused for every call, and each call only replaces its Document.
    ''' </summary>
    Dim PrintPreviewDialog1 As New PrintPreviewDialog

    ''' <summary>
    ''' Shows the print preview of PrintConfigTemp.hgm in the startup folder, which the caller
    ''' writes first (the current controller's SaveFile).
    ''' </summary>
    Sub PrintConfig()
        Dim pd As New PrintDocument
        printFont = New Font("Arial", 10)
        ' Each print job, whether a preview render or a real print from the preview, raises
        ' BeginPrint again, so the file is reopened and PageNum restarts at 1.
        AddHandler pd.BeginPrint, AddressOf pd_BeginPrint
        AddHandler pd.EndPrint, AddressOf pd_EndPrint
        AddHandler pd.PrintPage, AddressOf pd_PrintPage
        PrintPreviewDialog1.Document = pd
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub pd_BeginPrint(ByVal sender As Object, ByVal ev As PrintEventArgs)
        PageNum = 0
        streamToPrint = New StreamReader(Application.StartupPath + "\PrintConfigTemp.hgm")
    End Sub

    Private Sub pd_EndPrint(ByVal sender As Object, ByVal ev As PrintEventArgs)
        'Close the StreamReader so that any resources used will be released.
        streamToPrint.Close()
        ' A preview render does not show the completion message; only output to a printer does.
        If ev.PrintAction = PrintAction.PrintToPrinter Then
            If ev.Cancel = False Then
                MsgBox(Info(info_Text.打印完毕), vbInformation, Info(info_Text.提示))
            End If
        End If
    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Dim LinePerPage As Integer = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        ' Text starts 50 hundredths of an inch left of and above the margins. The second column is
        ' placed 350 to the right of this point.
        Dim x As Single = ev.MarginBounds.Left - 50
        Dim y As Single = ev.MarginBounds.Top - 50
        Dim line As String = Nothing
        ' There are two columns per page, each holding the number of rows that fit in the margin
        ' height plus 7. For example, a height of 900 and a font height of 16 give CInt(56.25) =
        ' 56, then 63 rows per column, so 126 lines per page.
        LinePerPage = 2 * (CInt(ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)) + 7)
        PageNum = PageNum + 1
        ' Draw text to the printed page.
        ev.Graphics.DrawString(ContrConfig.Name + " Config", New Font("Arial", 14), _
        Brushes.Black, x, 10, New StringFormat())
        ev.Graphics.DrawString("Page:" + CStr(PageNum), New Font("Arial", 10), _
        Brushes.Black, ev.MarginBounds.Width - 50, 30, New StringFormat())

        While count < LinePerPage
            line = streamToPrint.ReadLine()
            ' A file that ends mid-page stops the loop early, leaving the rest of the page blank.
            If line Is Nothing Then Exit While

            If count < LinePerPage / 2 Then 't文字分成两列
                yPos = y + (count * printFont.GetHeight(ev.Graphics))
                ev.Graphics.DrawString(line, printFont, Brushes.Black, x, yPos, _
                    New StringFormat())
            Else 't第二列文字打印
                yPos = CSng(y + ((count - LinePerPage / 2) * printFont.GetHeight(ev.Graphics)))
                ev.Graphics.DrawString(line, printFont, Brushes.Black, x + 350, yPos, _
                    New StringFormat())
            End If
            count = count + 1
        End While

        ' If more lines exist, print another page.
        If Not (streamToPrint.EndOfStream) Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub

End Module
