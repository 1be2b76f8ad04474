''' <summary>
''' The twelve outputs, words 183 to 206 in pairs: output i's type (the Output_20 list, as the
''' status page names it) is word 183 + 2 × (i − 1); the second word of the pair has no meaning
''' given, so it shows as a numbered row.
''' </summary>
Public Class Frm_Output_4020T
    Private ReadOnly Rows As New List(Of Control)
    Private ReadOnly Captions(11) As Label
    Private ReadOnly Types(11) As ComboBox

    Public Sub New()
        InitializeComponent()
        For i As Integer = 0 To 11
            Types(i) = AddComboRow(FlowLayoutPanel1, 183 + 2 * i, Captions(i))
            Rows.Add(Types(i))
            Rows.Add(AddWordRow(FlowLayoutPanel1, 184 + 2 * i))
        Next
    End Sub

    Private Sub Frm_Output_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Output_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    ''' <summary>The selections get their items before ReadValue sets SelectedIndex.</summary>
    Private Sub Frm_Output_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each cb As ComboBox In Types
            AddComboItem(cb, Output_20_C, Output_20_TW, Output_20_E)
        Next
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
        Dim Caption As String
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            GroupBox1.Text = "可编程输出口设置"
            Caption = "输出口"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            GroupBox1.Text = "可編程輸出口設置"
            Caption = "輸出口"
        Else
            GroupBox1.Text = "Relay Outputs"
            Caption = "Output"
        End If
        For i As Integer = 0 To 11
            Captions(i).Text = Caption & (i + 1)
        Next
    End Sub
End Class
