Public Class PicDefine
    ''' <summary>
    ''' Bounds are upper indices, so 16 by 240 bytes; 16 bytes of 8 bits match picHeight 128, and
    ''' 240 matches picWidth.
    ''' </summary>
    Public Shared PicData(15, 239) As Byte
    ''' <summary>
    ''' Same layout: 8 bytes of 8 bits give 64, with 128 matching picWidth1700.
    ''' </summary>
    Public Shared PicData1700(7, 127) As Byte '图片数据,128*64

    Public Shared isLoadPicture As Boolean
    Public Shared selectPic As Bitmap
    Public Shared Font1 As Font
    Public Shared Font2 As Font
    Public Shared Font3 As Font
    Public Shared Font4 As Font
    Public Shared Font5 As Font
    '警告窗口显示状态
    Public Shared warnFrmShow As Boolean

    Public Shared warnFrm As Form
    Public Shared warnFrm1700 As Form

    Public Const picWidth As Integer = 240
    Public Const picHeight As Integer = 128

    Public Const picWidth1700 As Integer = 128
    Public Const picHeight1700 As Integer = 64

    Public Shared userPagePic As Bitmap '用户页面示例图

    ''' <summary>
    ''' Takes Pic as the boot picture: scaled to the columns of Data and its pages of 8 rows, a dark
    ''' pixel sets its bit, the top row of a page in bit 0.
    ''' </summary>
    Public Shared Sub LoadPicture(ByVal Pic As Image, ByVal Data(,) As Byte)
        Dim Width As Integer = Data.GetLength(1)
        selectPic = New Bitmap(Pic, Width, Data.GetLength(0) * 8)
        For Page As Integer = 0 To Data.GetLength(0) - 1
            For X As Integer = 0 To Width - 1
                Dim Bits As Byte = 0
                For Bit As Integer = 0 To 7
                    If selectPic.GetPixel(X, Page * 8 + Bit).GetBrightness() < 0.5 Then Bits = Bits Or CByte(1 << Bit)
                Next
                Data(Page, X) = Bits
            Next
        Next
        isLoadPicture = True
    End Sub

    ''' <summary>Asks for a picture file and loads it into Data; False when none is chosen.</summary>
    Public Shared Function ChoosePicture(ByVal Owner As Form, ByVal Data(,) As Byte) As Boolean
        Using Dlg As New OpenFileDialog With {.Filter = "*.bmp;*.png;*.jpg|*.bmp;*.png;*.jpg"}
            If Dlg.ShowDialog(Owner) <> DialogResult.OK Then Return False
            Using Pic As Image = Image.FromFile(Dlg.FileName)
                LoadPicture(Pic, Data)
            End Using
        End Using
        Return True
    End Function
End Class
