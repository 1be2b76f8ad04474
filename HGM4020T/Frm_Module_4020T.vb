' Presents a module settings form that mirrors entries of the shared configuration lists
' BigConfig_2000 and BigConfig_2300 into combo boxes, edit controls, a password text box and check
' boxes. Load fills the combo boxes, applies the interface language and then reads the stored
' values into the controls. Each time the form becomes enabled again, the shared ReadValueFlag
' decides whether controls are refreshed from the configuration or edits are written back, and
' closing the form always writes back. The password box accepts only digits, is capped at 9999,
' and can be shown or masked by clicking the eye picture.
Imports NorleNix.Common
Public Class Frm_Module_4020T
    ''' <summary>
    ''' Holds the only characters TextBox1_KeyPress lets through, apart from backspace.
    ''' </summary>
    Private Const charSet As String = "0123456789" '小键盘只能输入数字字符

    ''' <summary>
    ''' Acts only when the form turns enabled, so disabling it neither reads nor writes.
    ''' </summary>
    Private Sub Frm_Module_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writing on close keeps edits made since the last enable, even if the form is never
    ''' re-enabled.
    ''' </summary>
    Private Sub Frm_Module_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Module_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The combo boxes must be filled before ReadValue, because it checks each stored value
        ' against Items.Count; with empty lists every combo box would show blank.
        AddComboItem(ComboBox1, SDModule_C, SDModule_TW, SDModule_E)
        AddComboItem(ComboBox2, Language_C, Language_TW, Language_E)
        AddComboItem(ComboBox3, T9Select_C, T9Select_TW, T9Select_E)
        Linguister()
        ReadValue()
    End Sub

    Private Sub Frm_Module_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
    End Sub

    Private Sub ReadValue()
        Try
            ' Setting CheckBox1 runs its CheckedChanged handler whenever the value changes, which
            ' enables or disables the password controls to match.
            CheckBox1.Checked = IFWriteContrPassword
            ' SelectedIndex is the stored value itself. A value outside the item list shows as
            ' blank (-1), and WriteValue keeps the stored value.
            ComboBox1.SelectedIndex = If(BigConfig_2000.ConfigList(0).IndataValue < ComboBox1.Items.Count, BigConfig_2000.ConfigList(0).IndataValue, -1)
            ComboBox2.SelectedIndex = If(BigConfig_2000.ConfigList(2).IndataValue < ComboBox2.Items.Count, BigConfig_2000.ConfigList(2).IndataValue, -1)
            ComboBox3.SelectedIndex = If(BigConfig_2000.ConfigList(6).IndataValue < ComboBox3.Items.Count, BigConfig_2000.ConfigList(6).IndataValue, -1)

            EditConfig_1.CValue = BigConfig_2000.ConfigList(1).IndataValue
            ' Pads the password to four digits, for example 42 becomes "0042"; WriteValue reads it
            ' back with Val as 42.
            TextBox1.Text = Format(BigConfig_2000.ConfigList(3).IndataValue, "0000")
            EditConfig_3.CValue = BigConfig_2300.ConfigList(2).IndataValue
            EditConfig_2.CValue = BigConfig_2000.ConfigList(5).IndataValue
            ' Only a stored 1 checks the box; any other value leaves it unchecked.
            CheckBox2.Checked = IIf(BigConfig_2000.ConfigList(4).IndataValue = 1, True, False)
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            ' A blank combo box (index -1) leaves the stored entry unchanged.
            If ComboBox1.SelectedIndex >= 0 Then BigConfig_2000.ConfigList(0).IndataValue = ComboBox1.SelectedIndex
            If ComboBox3.SelectedIndex >= 0 Then BigConfig_2000.ConfigList(6).IndataValue = ComboBox3.SelectedIndex
            If ComboBox2.SelectedIndex >= 0 Then BigConfig_2000.ConfigList(2).IndataValue = ComboBox2.SelectedIndex
            BigConfig_2000.ConfigList(1).IndataValue = EditConfig_1.CValue

            ' Val returns 0 for empty or non-numeric text, so a cleared box stores 0.
            BigConfig_2000.ConfigList(3).IndataValue = Val(TextBox1.Text) '密码
            BigConfig_2300.ConfigList(2).IndataValue = EditConfig_3.CValue
            BigConfig_2000.ConfigList(5).IndataValue = EditConfig_2.CValue
            ' Stores the check box as 1 or 0, matching the test in ReadValue.
            BigConfig_2000.ConfigList(4).IndataValue = IIf(CheckBox2.Checked = True, 1, 0)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Any language other than the two Chinese variants falls through to English, which gets a
    ''' wider Button1 for its longer caption.
    ''' </summary>
    Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            Me.GroupBox6.Text = "模块设置"
            Label1.Text = "模块上电模式"
            EditConfig_1.CName = "模块地址"
            Label3.Text = "语言选择"
            Label2.Text = "T9输入输出选择"
            EditConfig_3.CName = "遥控开门输出时间"
            CheckBox1.Text = "口令设置"
            EditConfig_2.CName = "开机界面延时"
            CheckBox2.Text = "开机界面使能"
            Button1.Text = "设置开机界面图片"
            Button1.Width = 142
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            Me.GroupBox6.Text = "模塊設置"
            Label1.Text = "模塊上電模式"
            EditConfig_1.CName = "模塊地址"
            Label3.Text = "語言選擇"
            Label2.Text = "T9輸入輸出選擇"
            EditConfig_3.CName = "遙控開門輸出時間"
            CheckBox1.Text = "口令設置"
            EditConfig_2.CName = "開機界面延時"
            CheckBox2.Text = "開機界面使能"
            Button1.Text = "設置開機界面圖片"
            Button1.Width = 142
        Else
            Me.GroupBox6.Text = "Module Settings"
            Label1.Text = "Power On Mode"
            EditConfig_1.CName = "Module Address"
            Label3.Text = "Language"
            Label2.Text = "T9 Function Set"
            EditConfig_3.CName = "Door Opening Time"
            CheckBox1.Text = "Password"
            EditConfig_2.CName = "Delay"
            CheckBox2.Text = "Start Interface Enable"
            Button1.Text = "Set Start Interface Picture"
            Button1.Width = 200
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' And binds tighter than Or, so any key that is neither a digit nor backspace is
        ' swallowed.
        If charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack Or e.KeyChar = "%" Or e.KeyChar = "'" Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Catches pasted or typed values above the limit, e.g. "12345" becomes 9999; the resulting
        ' TextChanged sees 9999 and stops there.
        If Val(TextBox1.Text) > 9999 Then
            TextBox1.Text = 9999
        End If
    End Sub

    ''' <summary>
    ''' True while the password is shown in plain text; PictureBox1_Click flips it.
    ''' </summary>
    Private isOpen As Boolean = False

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The password box, its label and the eye picture are usable only while password setting
        ' is on.
        TextBox1.Enabled = CheckBox1.Checked
        Label19.Enabled = CheckBox1.Checked
        PictureBox1.Enabled = CheckBox1.Checked
        If CheckBox1.Checked Then
            PictureBox1.BackColor = TextBox1.BackColor
            ' Keeps the shared flag in step with the check box.
            IFWriteContrPassword = True
        Else
            PictureBox1.BackColor = Me.BackColor
            IFWriteContrPassword = False
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Each click toggles between masked input with "*" and plain text, swapping the eye image
        ' to match.
        If isOpen Then
            isOpen = False
            PictureBox1.Image = My.Resources.闭眼
            TextBox1.PasswordChar = "*"
        Else
            isOpen = True
            PictureBox1.Image = My.Resources.睁眼
            TextBox1.PasswordChar = ""
        End If
    End Sub

    Private Sub PictureBox1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        ' A faint tint with alpha 10 marks the eye picture as clickable under the mouse.
        PictureBox1.BackColor = Color.FromArgb(10, 249, 207, 148)
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        ' Restores the background to the text box colour.
        PictureBox1.BackColor = TextBox1.BackColor
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' GroupBox1 is usable only while the start interface is enabled.
        Me.GroupBox1.Enabled = Me.CheckBox2.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' warnFrmShow stays True only while the modal dialog is open, since ShowDialog blocks
        ' until it closes.
        warnFrmShow = True
        warnFrm.ShowDialog()
        warnFrmShow = False
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
