''' <summary>
''' Start-screen picture dialog of the Module page: Open picks an image file and shows it; OK
''' marks it loaded (isLoadPicture) and asks the next configuration write to send it
''' (ComCmd.WritePicture).
''' </summary>
Public Class warnFrm
    Inherits System.Windows.Forms.Form

    Private WithEvents PictureBox1 As New PictureBox With {.Location = New Point(10, 10), .Size = New Size(256, 128), .BorderStyle = BorderStyle.FixedSingle, .SizeMode = PictureBoxSizeMode.Zoom}
    Private WithEvents OpenButton As New Button With {.Text = "...", .Location = New Point(10, 146), .Size = New Size(75, 25)}
    Private WithEvents OKButton As New Button With {.Text = "OK", .Location = New Point(110, 146), .Size = New Size(75, 25), .DialogResult = DialogResult.OK}
    Private WithEvents CancelButton1 As New Button With {.Text = "Cancel", .Location = New Point(191, 146), .Size = New Size(75, 25), .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Picture"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(276, 181)
        Controls.AddRange({PictureBox1, OpenButton, OKButton, CancelButton1})
    End Sub

    Private Sub OpenButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenButton.Click
        Using Dlg As New OpenFileDialog With {.Filter = "Image|*.bmp;*.png;*.jpg;*.gif"}
            If Dlg.ShowDialog() <> DialogResult.OK Then Return
            ' A file that is no readable image is refused; the picture chosen before stays.
            Try
                PictureBox1.Image = Image.FromFile(Dlg.FileName)
            Catch ex As Exception
                MsgBox(Info(info_Text.文件错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            End Try
        End Using
    End Sub

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OKButton.Click
        isLoadPicture = PictureBox1.Image IsNot Nothing
        If isLoadPicture Then Call MakePictureData(PictureBox1.Image)
        NorleNix.Common.ComCmd.WritePicture = isLoadPicture
    End Sub

    ''' <summary>Start screen size in dots, and the register its words are written from.</summary>
    Private Const PictureWidth As Integer = 128, PictureHeight As Integer = 64, PictureStart As UShort = 20000

    ''' <summary>
    ''' PictureData for WritePicture: the picture scaled to the start screen, one bit a dot (dark =
    ''' 1), 16 dots a word with the leftmost in the high bit, row by row from the top.
    ''' </summary>
    Private Sub MakePictureData(ByVal Picture As Image)
        Using Dots As New Bitmap(PictureWidth, PictureHeight), G As Graphics = Graphics.FromImage(Dots)
            G.Clear(Color.White)
            G.DrawImage(Picture, 0, 0, PictureWidth, PictureHeight)
            PictureData = New UShort(PictureWidth * PictureHeight \ 16 - 1) {}
            For y As Integer = 0 To PictureHeight - 1
                For x As Integer = 0 To PictureWidth - 1
                    If Dots.GetPixel(x, y).GetBrightness() < 0.5 Then
                        PictureData((y * PictureWidth + x) \ 16) = PictureData((y * PictureWidth + x) \ 16) Or (&H8000US >> (x Mod 16))
                    End If
                Next
            Next
        End Using
        PictureAddr = PictureStart
    End Sub
End Class
