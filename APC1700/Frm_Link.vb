Imports System.IO.Ports

''' <summary>
''' The link settings: USB, serial port or TCP, the serial port and its baud rate, the module
''' address, the TCP host and port, and the USB device file.
''' </summary>
Public Class Frm_Link
    Inherits Form

    Public Shared TcpHost As String = "127.0.0.1"
    Public Shared TcpPort As Integer = 502

    Private ReadOnly CmbStyle As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
    Private ReadOnly CmbPort As New ComboBox
    Private ReadOnly CmbBaud As New ComboBox
    ''' <summary>
    ''' The 1 to 247 range keeps the CByte conversion on OK within a byte.
    ''' </summary>
    Private ReadOnly NumAddr As New NumericUpDown With {.Minimum = 1, .Maximum = 247}
    Private ReadOnly TxtHost As New TextBox
    Private ReadOnly NumTcpPort As New NumericUpDown With {.Minimum = 1, .Maximum = 65535}
    Private ReadOnly TxtDevice As New TextBox
    ''' <summary>
    ''' DialogResult OK makes the dialog close with OK once this button's Click handler has stored
    ''' the settings.
    ''' </summary>
    Private WithEvents BtnOK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
    Private ReadOnly BtnCancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Communication"
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Size(330, 250)
        CmbStyle.Items.AddRange(New String() {"USB", "RS232/RS485", "TCP/IP"})
        ' The port list is read once, when the dialog is built; a port attached later can still be
        ' typed in, since CmbPort accepts free text.
        CmbPort.Items.AddRange(SerialPort.GetPortNames())
        CmbBaud.Items.AddRange(New String() {"2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Dim rows As New List(Of KeyValuePair(Of String, Control)) From {
            New KeyValuePair(Of String, Control)("Link", CmbStyle),
            New KeyValuePair(Of String, Control)("Serial port", CmbPort),
            New KeyValuePair(Of String, Control)("Baud rate", CmbBaud),
            New KeyValuePair(Of String, Control)("Module address", NumAddr),
            New KeyValuePair(Of String, Control)("TCP host", TxtHost),
            New KeyValuePair(Of String, Control)("TCP port", NumTcpPort),
            New KeyValuePair(Of String, Control)("USB device", TxtDevice)}
        For i As Integer = 0 To rows.Count - 1
            ' Row i has its label at y = 14 + 28·i and its control 4 pixels higher, so row 3
            ' (module address) sits at 98 and 94.
            Controls.Add(New Label With {.Text = rows(i).Key, .Location = New Point(10, 14 + 28 * i), .AutoSize = True})
            rows(i).Value.Location = New Point(120, 10 + 28 * i)
            rows(i).Value.Width = 190
            Controls.Add(rows(i).Value)
        Next
        BtnOK.Location = New Point(150, 212)
        BtnCancel.Location = New Point(235, 212)
        Controls.AddRange(New Control() {BtnOK, BtnCancel})
        AcceptButton = BtnOK
        CancelButton = BtnCancel

        ' Common.ComStyle must be 0 to 2, matching the order USB, serial, TCP; any other value
        ' makes SelectedIndex throw.
        CmbStyle.SelectedIndex = Common.ComStyle
        CmbPort.Text = Common.COM.PortName
        CmbBaud.Text = CStr(Common.COM.BaudRate)
        NumAddr.Value = Common.ModAddr
        TxtHost.Text = TcpHost
        ' TcpPort must lie within 1 to 65535, or setting Value throws.
        NumTcpPort.Value = TcpPort
        TxtDevice.Text = USB_HID_APC715N.DevicePath
    End Sub

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOK.Click
        Common.ComStyle = CmbStyle.SelectedIndex
        ' Port name and baud rate are changed only while the port is closed, so an open link keeps
        ' its settings.
        If Not Common.COM.IsOpen Then
            ' Leaving the port box empty keeps the current port name.
            If CmbPort.Text <> "" Then Common.COM.PortName = CmbPort.Text
            ' Val reads the leading digits, so "19200" gives 19200.
            Common.COM.BaudRate = CInt(Val(CmbBaud.Text))
        End If
        Common.ModAddr = CByte(NumAddr.Value)
        TcpHost = TxtHost.Text
        TcpPort = CInt(NumTcpPort.Value)
        USB_HID_APC715N.DevicePath = TxtDevice.Text
    End Sub
End Class
