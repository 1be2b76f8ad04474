' Asks for the password in a dialog. OK compares the typed text numerically with ModPassword; on a
' match it keeps the value in ContrPassword and closes with DialogResult.OK, while a mismatch
' shows a message and leaves the dialog open with the text selected. The eye picture switches the
' text box between masked and plain.
Imports NorleNix.Common

Public Class InPW
    Private isOpen As Boolean = False

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Val compares numbers, so "0012" matches 12 and an empty box counts as 0.
        If Val(ModPassword) <> Val(PasswordTextBox.Text) Then
            MsgBox(Info(info_Text.密码错误或无权操作), MsgBoxStyle.Information, Info(info_Text.提示))
            PasswordTextBox.Focus()
            PasswordTextBox.SelectAll()
        Else

            ContrPassword = CUShort(Val(PasswordTextBox.Text))
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub InPW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        ' The box is cleared on every load, so an earlier entry never shows again.
        PasswordTextBox.Text = ""
    End Sub

    Private Sub Linguister()
        Select Case Language
            Case _Language.简体中文
                PasswordLabel.Text = "输入密码"
                OK.Text = "确定(&O)"
                Cancel.Text = "取消(&C)"
                Me.Text = "输入密码"

            Case _Language.繁体中文
                PasswordLabel.Text = "輸入密碼"
                OK.Text = "確定(&O)"
                Cancel.Text = "取消(&C)"
                Me.Text = "輸入密碼"
            Case Else
                PasswordLabel.Text = "Input Password"
                OK.Text = "Ok(&O)"
                Cancel.Text = "Cancel(&C)"
                Me.Text = "Input Password"
        End Select
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' isOpen True means the text is shown; setting PasswordChar to Nothing turns masking off.
        If isOpen Then
            isOpen = False
            PictureBox1.Image = My.Resources.闭眼
            PasswordTextBox.PasswordChar = "*"
        Else
            isOpen = True
            PictureBox1.Image = My.Resources.睁眼
            PasswordTextBox.PasswordChar = Nothing
        End If
    End Sub
    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.MouseEnter
        ' An alpha of 10 gives only a faint tint over the picture; MouseLeave restores the text
        ' box colour.
        PictureBox1.BackColor = Color.FromArgb(10, 249, 207, 148)
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.BackColor = PasswordTextBox.BackColor
    End Sub


End Class
