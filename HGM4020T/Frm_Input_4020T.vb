''' <summary>
''' Digital inputs: BigConfig_1800 holds three words per input n (0-6) at 3n (function, from the
''' Input_20 list), 3n+1 (active type) and 3n+2 (delay). The HGM4020T page; HFC6100LT's
''' Frm_Input_4020T serves its own block.
''' </summary>
Public Class Frm_Input_4020T

    ''' <summary>Active type: 0 when closed, 1 when open.</summary>
    Private Shared ReadOnly Av_C() As String = {"闭合有效", "断开有效"}
    ''' <summary>
    ''' As in Av_C, the index of each text is the active-type word value it selects.
    ''' </summary>
    Private Shared ReadOnly Av_TW() As String = {"閉合有效", "斷開有效"}
    Private Shared ReadOnly Av_E() As String = {"Closed to Active", "Open to Active"}

    ''' <summary>
    ''' As on the generator page, Define_4020T.ReadValueFlag decides whether re-enabling reloads the
    ''' controls from BigConfig_1800 or saves them into it.
    ''' </summary>
    Private Sub Frm_Input_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Input_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    ''' <summary>
    ''' For input i, ComboBoxes(2i) holds the function, ComboBoxes(2i+1) the active type and
    ''' EditConfigs(i) the delay. The lists are filled here, before ReadValue checks word values
    ''' against Items.Count.
    ''' </summary>
    Private Sub Frm_Input_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To EditConfigs.Length - 1
            Call Common_4020T.AddComboItem(ComboBoxes(2 * i), ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E)
            Call Common_4020T.AddComboItem(ComboBoxes(2 * i + 1), Av_C, Av_TW, Av_E)
        Next
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With Define_4020T.BigConfig_1800.ConfigList
                For i As Integer = 0 To EditConfigs.Length - 1
                    ' Input 2 (i = 1) reads words 3, 4 and 5 into ComboBoxes(2), ComboBoxes(3) and
                    ' EditConfigs(1). A word past the end of the list shows no selection.
                    ComboBoxes(2 * i).SelectedIndex = If(.Item(3 * i).IndataValue < ComboBoxes(2 * i).Items.Count, .Item(3 * i).IndataValue, -1)
                    ComboBoxes(2 * i + 1).SelectedIndex = If(.Item(3 * i + 1).IndataValue < ComboBoxes(2 * i + 1).Items.Count, .Item(3 * i + 1).IndataValue, -1)
                    EditConfigs(i).CValue = .Item(3 * i + 2).IndataValue
                Next
            End With
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With Define_4020T.BigConfig_1800.ConfigList
                For i As Integer = 0 To EditConfigs.Length - 1
                    ' An unselected box (-1) leaves its word untouched, while the delay word is
                    ' written back on every pass.
                    If ComboBoxes(2 * i).SelectedIndex >= 0 Then .Item(3 * i).IndataValue = ComboBoxes(2 * i).SelectedIndex
                    If ComboBoxes(2 * i + 1).SelectedIndex >= 0 Then .Item(3 * i + 1).IndataValue = ComboBoxes(2 * i + 1).SelectedIndex
                    .Item(3 * i + 2).IndataValue = EditConfigs(i).CValue
                Next
            End With
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_1800 member names.
    ''' </summary>
    Public Sub Linguister()
        ' The enum names are read three per input, at 3i, 3i+1 and 3i+2, so the enum order must
        ' match the word layout of BigConfig_1800.
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_1800))
        For i As Integer = 0 To EditConfigs.Length - 1
            ' Only simplified Chinese uses the enum names. The other languages build captions from
            ' the input number, so i = 0 gives Input 1, Input 1 Active and Input 1 Delay in
            ' English.
            If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
                Labels(2 * i).Text = Name_C(3 * i)
                Labels(2 * i + 1).Text = Name_C(3 * i + 1)
                EditConfigs(i).CName = Name_C(3 * i + 2)
            ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                Labels(2 * i).Text = "輸入口" & (i + 1) & "設置"
                Labels(2 * i + 1).Text = "輸入口" & (i + 1) & "有效類型"
                EditConfigs(i).CName = "輸入口" & (i + 1) & "輸入延時"
            Else
                Labels(2 * i).Text = "Input " & (i + 1)
                Labels(2 * i + 1).Text = "Input " & (i + 1) & " Active"
                EditConfigs(i).CName = "Input " & (i + 1) & " Delay"
            End If
        Next
    End Sub

End Class
