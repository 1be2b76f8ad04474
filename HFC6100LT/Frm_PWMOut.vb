''' <summary>
''' One PWM output's 5-word group (n, 0, 40, 100, 90): PWM PWMNumber (1 to 4) starts at word
''' 270 + 5 × (PWMNumber − 1). No meaning is given for the words, so they show as numbered rows.
''' </summary>
Public Class Frm_PWMOut
    Private ReadOnly Rows As New List(Of Control)
    ' Taken once when the page is made, since TreeViewEvents sets PWMNumber just before.
    Private ReadOnly PWM As Integer = PWMNumber

    Public Sub New()
        InitializeComponent()
        For n As Integer = 270 + 5 * (PWM - 1) To 274 + 5 * (PWM - 1)
            Rows.Add(AddWordRow(FlowLayoutPanel1, n))
        Next
    End Sub

    Private Sub Frm_PWMOut_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_PWMOut_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_PWMOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ShowWords(Rows)
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            KeepWords(Rows)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Sub Linguister()
        NameWords(Rows)
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            GroupBox1.Text = "PWM输出" & PWM
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            GroupBox1.Text = "PWM輸出" & PWM
        Else
            GroupBox1.Text = "PWM Output " & PWM
        End If
    End Sub
End Class
