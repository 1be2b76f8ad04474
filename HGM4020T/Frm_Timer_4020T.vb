''' <summary>
''' Timers: words 0-11 of BigConfig_1100, one row each in Config_1100 order; 保留 (12) has no row.
''' </summary>
Public Class Frm_Timer_4020T

    ''' <summary>
    ''' Twelve captions per language in Config_1100 order. Index i names the row EditConfigs(i), and
    ''' there is no entry for 保留.
    ''' </summary>
    Private Shared ReadOnly Name_TW() As String = {"開機延時", "停機延時", "預熱時間", "起動時間", "起動間隔時間", "安全運行時間", "開機怠速時間", "高速暖機時間", "高速散熱時間", "停機怠速時間", "得電停機時間", "等待停穩時間"}
    Private Shared ReadOnly Name_E() As String = {"Start Delay", "Stop Delay", "Preheat Time", "Cranking Time", "Crank Rest Time", "Safety On Time", "Start Idle Time", "Warming Up Time", "Cooling Time", "Stop Idle Time", "ETS Hold Time", "Wait Stop Time"}

    ''' <summary>
    ''' On re-enable, ReadValueFlag chooses between loading the rows from BigConfig_1100 and storing
    ''' them back. Disabling does nothing.
    ''' </summary>
    Private Sub Frm_Timer_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Timer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    Private Sub Frm_Timer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' The loop bound comes from EditConfigs, not ConfigList, so row i always pairs with
            ' word i. A word past the last row, such as 保留 at 12, is neither shown nor written.
            For i As Integer = 0 To EditConfigs.Length - 1
                EditConfigs(i).CValue = Define_4020T.BigConfig_1100.ConfigList(i).IndataValue
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            For i As Integer = 0 To EditConfigs.Length - 1
                Define_4020T.BigConfig_1100.ConfigList(i).IndataValue = EditConfigs(i).CValue
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_1100 member names.
    ''' </summary>
    Public Sub Linguister()
        ' GetNames returns every Config_1100 member in declaration order, 总数 included. Only the
        ' first EditConfigs.Length names reach GetLanString, and the same index i selects from
        ' Name_TW and Name_E.
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_1100))
        For i As Integer = 0 To EditConfigs.Length - 1
            EditConfigs(i).CName = NorleNix.SharedFun.GetLanString(i, Name_C, Name_TW, Name_E)
        Next
    End Sub

End Class
