''' <summary>
''' Relay outputs: words 0-4 of BigConfig_1900 (开关量输出口1设置 to 5), each a function from the
''' Output_20 list. The HGM4020T page; HFC6100LT's Frm_Output_4020T serves its own block.
''' </summary>
Public Class Frm_Output_4020T

    ''' <summary>
    ''' Nothing happens while the form is being disabled. On enable, ReadValueFlag decides whether
    ''' the boxes are reloaded from BigConfig_1900 or stored into it.
    ''' </summary>
    Private Sub Frm_Output_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Output_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    Private Sub Frm_Output_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every box gets the same function list. The lists are filled before ReadValue so that the
        ' stored indexes can be selected.
        For i As Integer = 0 To ComboBoxes.Length - 1
            Call Common_4020T.AddComboItem(ComboBoxes(i), ParaSet_4020T.Output_20_C, ParaSet_4020T.Output_20_TW, ParaSet_4020T.Output_20_E)
        Next
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            For i As Integer = 0 To ComboBoxes.Length - 1
                ' Box i shows word i, and a function number past the end of the list shows blank.
                ComboBoxes(i).SelectedIndex = If(Define_4020T.BigConfig_1900.ConfigList(i).IndataValue < ComboBoxes(i).Items.Count, Define_4020T.BigConfig_1900.ConfigList(i).IndataValue, -1)
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            For i As Integer = 0 To ComboBoxes.Length - 1
                ' A blank box leaves its word unchanged, so a stored function the list does not
                ' know survives a save.
                If ComboBoxes(i).SelectedIndex >= 0 Then Define_4020T.BigConfig_1900.ConfigList(i).IndataValue = ComboBoxes(i).SelectedIndex
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_1900 member names.
    ''' </summary>
    Public Sub Linguister()
        ' Name_C(i) labels output i, so member order in Config_1900 must match word order.
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_1900))
        For i As Integer = 0 To Labels.Length - 1
            If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
                Labels(i).Text = Name_C(i)
            ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                ' Output index 2 reads "開關量輸出口3設置", because the number shown is 1-based.
                Labels(i).Text = "開關量輸出口" & (i + 1) & "設置"
            Else
                Labels(i).Text = "Output " & (i + 1)
            End If
        Next
    End Sub

End Class
