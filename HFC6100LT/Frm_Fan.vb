''' <summary>
''' The fan words: the five triples (5, 0, 40) that close the table, words 307 to 321. No meaning
''' is given for them, so they show as numbered rows.
''' </summary>
Public Class Frm_Fan
    Private ReadOnly Rows As New List(Of Control)

    Public Sub New()
        InitializeComponent()
        ' Both bounds are inclusive, giving 15 rows, one for each word of the five triples, kept
        ' in word order.
        For n As Integer = 307 To 321
            Rows.Add(AddWordRow(FlowLayoutPanel1, n))
        Next
    End Sub

    ''' <summary>
    ''' Runs only when the page becomes enabled again. ReadValueFlag picks the direction: True loads
    ''' the rows from BigConfig_1000, False stores them into it.
    ''' </summary>
    Private Sub Frm_Fan_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Fan_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Edits are also stored when the page closes, even if it was never disabled again.
        WriteValue()
    End Sub

    Private Sub Frm_Fan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ShowWords(Rows)
        Catch ex As Exception
            ' The error is reported and not rethrown, so the form still loads.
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
        ' The row names are refreshed in every language, and the caption after them.
        NameWords(Rows)
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            GroupBox1.Text = "风机设置"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            GroupBox1.Text = "風機設置"
        Else
            GroupBox1.Text = "Fan"
        End If
    End Sub
End Class
