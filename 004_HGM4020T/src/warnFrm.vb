''' <summary>
''' Start-screen picture dialog of the Module page: Open picks an image file and shows it; OK
''' marks it loaded (isLoadPictrue) and asks the next configuration write to send it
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
            If Dlg.ShowDialog() = DialogResult.OK Then PictureBox1.Image = Image.FromFile(Dlg.FileName)
        End Using
    End Sub

    Private Sub OKButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OKButton.Click
        isLoadPictrue = PictureBox1.Image IsNot Nothing
        NorleNix.Common.ComCmd.WritePicture = isLoadPictrue
    End Sub
End Class
