''' <summary>
''' Generator: word 0 of BigConfig_1300 (交流供电模式, the same system list as the mains page) in
''' ComboBox1, words 1-13 in EditConfigs(0-12).
''' </summary>
Public Class Frm_Gens_4020T

    ''' <summary>
    ''' Index 0 captions ComboBox1 (Label1) and index i+1 captions EditConfigs(i), the same offset
    ''' as the words of BigConfig_1300, so these entries must stay in word order.
    ''' </summary>
    Private Shared ReadOnly Name_TW() As String = {"交流供電模式", "發電機極數", "發電過壓停機閾值", "發電過壓停機延時", "發電欠壓停機閾值", "發電欠壓停機延時", "發電超頻停機閾值", "發電超頻停機延時", "發電欠頻停機閾值", "發電欠頻停機延時", "發電過壓警告閾值", "發電欠壓警告閾值", "發電過頻警告閾值", "發電欠頻警告閾值"}
    Private Shared ReadOnly Name_E() As String = {"AC System", "Poles", "Over Volt Shutdown", "Over Volt Delay", "Under Volt Shutdown", "Under Volt Delay", "Over Freq Shutdown", "Over Freq Delay", "Under Freq Shutdown", "Under Freq Delay", "Over Volt Warning", "Under Volt Warning", "Over Freq Warning", "Under Freq Warning"}

    ''' <summary>
    ''' Re-enabling the page moves data one way, chosen by Define_4020T.ReadValueFlag: set reloads
    ''' the controls from BigConfig_1300, clear saves the controls into it.
    ''' </summary>
    Private Sub Frm_Gens_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Gens_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    ''' <summary>
    ''' The list must be filled before ReadValue, which compares the stored word with Items.Count.
    ''' </summary>
    Private Sub Frm_Gens_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Common_4020T.AddComboItem(ComboBox1, ParaSet_4020T.MainsType_C, ParaSet_4020T.MainsType_TW, ParaSet_4020T.MainsType_E)
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' A stored word past the end of the list, such as 4 when there are only 3 items, shows
            ' no selection instead of raising an error.
            ComboBox1.SelectedIndex = If(Define_4020T.BigConfig_1300.ConfigList(0).IndataValue < ComboBox1.Items.Count, Define_4020T.BigConfig_1300.ConfigList(0).IndataValue, -1)
            For i As Integer = 0 To EditConfigs.Length - 1
                EditConfigs(i).CValue = Define_4020T.BigConfig_1300.ConfigList(i + 1).IndataValue
            Next
        Catch ex As Exception
            ' A failure part way, for example ConfigList shorter than EditConfigs plus one, leaves
            ' the controls before it already updated.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            ' With no selection (-1), word 0 keeps its stored value, so an out-of-range word that
            ' ReadValue showed blank is not overwritten.
            If ComboBox1.SelectedIndex >= 0 Then Define_4020T.BigConfig_1300.ConfigList(0).IndataValue = ComboBox1.SelectedIndex
            For i As Integer = 0 To EditConfigs.Length - 1
                Define_4020T.BigConfig_1300.ConfigList(i + 1).IndataValue = EditConfigs(i).CValue
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_1300 member names.
    ''' </summary>
    Public Sub Linguister()
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_1300))
        Label1.Text = NorleNix.SharedFun.GetLanString(0, Name_C, Name_TW, Name_E)
        For i As Integer = 0 To EditConfigs.Length - 1
            EditConfigs(i).CName = NorleNix.SharedFun.GetLanString(i + 1, Name_C, Name_TW, Name_E)
        Next
    End Sub

End Class
