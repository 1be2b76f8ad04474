''' <summary>
''' The module words: the stand-alone words 0 to 2 and the words after the outputs (207 to 211),
''' the inputs (266 to 268) and the PWM groups (290 to 306), shown as numbered rows since no
''' meaning is given for them; and the password, word 269, which the write skips unless the
''' password box is ticked (IFWriteContrPassword).
''' </summary>
Public Class Frm_Module_4020T
    Private ReadOnly Rows As New List(Of Control)

    Public Sub New()
        InitializeComponent()
        For Each n As Integer In New Integer() {0, 1, 2, 207, 208, 209, 210, 211, 266, 267, 268}
            Rows.Add(AddWordRow(FlowLayoutPanel1, n))
        Next
        For n As Integer = 290 To 306
            Rows.Add(AddWordRow(FlowLayoutPanel1, n))
        Next
    End Sub

    Private Sub Frm_Module_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Module_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Module_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            CheckBox1.Checked = IFWriteContrPassword
            EditConfig_1.CValue = BigConfig_1000.ConfigList(269).IndataValue
            ShowWords(Rows)
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            BigConfig_1000.ConfigList(269).IndataValue = EditConfig_1.CValue
            KeepWords(Rows)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>The box decides whether the next configuration write sends the password.</summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        EditConfig_1.Enabled = CheckBox1.Checked
        IFWriteContrPassword = CheckBox1.Checked
    End Sub

    Sub Linguister()
        NameWords(Rows)
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            GroupBox1.Text = "模块设置"
            GroupBox2.Text = "口令"
            CheckBox1.Text = "口令设置"
            EditConfig_1.CName = "模块口令"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            GroupBox1.Text = "模塊設置"
            GroupBox2.Text = "口令"
            CheckBox1.Text = "口令設置"
            EditConfig_1.CName = "模塊口令"
        Else
            GroupBox1.Text = "Module Settings"
            GroupBox2.Text = "Password"
            CheckBox1.Text = "Set Password"
            EditConfig_1.CName = "Module Password"
        End If
    End Sub
End Class
