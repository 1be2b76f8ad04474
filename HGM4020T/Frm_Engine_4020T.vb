''' <summary>
''' Engine: words 0-12 of BigConfig_1200, one row each in Config_1200 order. 起动成功条件 is shown as
''' its raw number.
''' </summary>
Public Class Frm_Engine_4020T

    ''' <summary>
    ''' Thirteen names, indexed like EditConfigs and BigConfig_1200.ConfigList.
    ''' </summary>
    Private Shared ReadOnly Name_TW() As String = {"發動機齒數", "欠速停機閾值", "超速停機閾值", "速度信號丟失延時", "電池電壓過高閾值", "電池電壓過低閾值", "充電失敗電壓差", "起動次數", "起動成功條件", "起動成功時發動機轉速", "起動成功時發電頻率", "起動成功時油壓", "起動成功時油壓延時"}
    Private Shared ReadOnly Name_E() As String = {"Flywheel Teeth", "Under Speed Shutdown", "Over Speed Shutdown", "Loss of Speed Delay", "Battery Over Volt", "Battery Under Volt", "Charge Alt Fail Volt", "Start Attempts", "Crank Disconnect", "Disconnect Speed", "Disconnect Gen Freq", "Disconnect Oil Press", "Disconnect Press Delay"}

    ''' <summary>
    ''' On re-enable, ReadValueFlag sets the direction: True reloads the editors from
    ''' BigConfig_1200, False copies them back into it. Disabling does nothing.
    ''' </summary>
    Private Sub Frm_Engine_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Engine_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Edits are copied back into the shared config on close.
        Call WriteValue()
    End Sub

    Private Sub Frm_Engine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' Editor i maps to ConfigList(i). If the list is shorter, the exception shows a
            ' message, and entries copied before the failure stay copied.
            For i As Integer = 0 To EditConfigs.Length - 1
                EditConfigs(i).CValue = Define_4020T.BigConfig_1200.ConfigList(i).IndataValue
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            For i As Integer = 0 To EditConfigs.Length - 1
                Define_4020T.BigConfig_1200.ConfigList(i).IndataValue = EditConfigs(i).CValue
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_1200 member names.
    ''' </summary>
    Public Sub Linguister()
        ' GetNames returns names sorted by value, so index i matches editor i only if the
        ' Config_1200 values run in that order.
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_1200))
        For i As Integer = 0 To EditConfigs.Length - 1
            EditConfigs(i).CName = NorleNix.SharedFun.GetLanString(i, Name_C, Name_TW, Name_E)
        Next
    End Sub

End Class
