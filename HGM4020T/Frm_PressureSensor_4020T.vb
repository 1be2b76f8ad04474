''' <summary>
''' Oil pressure sensor: words 0-22 of BigConfig_1600 (layout in the comment on Config_1600), one
''' row each; 类型, 曲线 and 开路动作 are shown as their raw numbers.
''' </summary>
Public Class Frm_PressureSensor_4020T

    ''' <summary>
    ''' These tables cover only rows 0-6, in word order. The later rows get names built in
    ''' Linguister.
    ''' </summary>
    Private Shared ReadOnly Name_TW() As String = {"油壓傳感器類型", "油壓傳感器曲線", "油壓傳感器開路動作", "油壓過高停機值", "油壓過低停機值", "油壓過高警告值", "油壓過低警告值"}
    Private Shared ReadOnly Name_E() As String = {"Sensor Type", "Curve", "Open Circuit Action", "High Shutdown", "Low Shutdown", "High Warning", "Low Warning"}

    ''' <summary>
    ''' Nothing happens while the form is being disabled. On enable, ReadValueFlag picks between
    ''' reloading the rows and storing them.
    ''' </summary>
    Private Sub Frm_PressureSensor_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_PressureSensor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    Private Sub Frm_PressureSensor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            For i As Integer = 0 To EditConfigs.Length - 1
                ' Row i maps straight to word i with no lookup table, so the rows on the form must
                ' stay in word order.
                EditConfigs(i).CValue = Define_4020T.BigConfig_1600.ConfigList(i).IndataValue
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            For i As Integer = 0 To EditConfigs.Length - 1
                ' Every row is written back, including the raw type, curve and open-circuit
                ' numbers.
                Define_4020T.BigConfig_1600.ConfigList(i).IndataValue = EditConfigs(i).CValue
            Next
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_1600 member names; points X/Y n follow the first
    ''' seven rows.
    ''' </summary>
    Public Sub Linguister()
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_1600))
        For i As Integer = 0 To EditConfigs.Length - 1
            If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
                EditConfigs(i).CName = Name_C(i)
            ElseIf i < 7 Then
                ' Rows 0-6 take their caption from GetLanString, given the row index and the three
                ' tables.
                EditConfigs(i).CName = NorleNix.SharedFun.GetLanString(i, Name_C, Name_TW, Name_E)
            ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                ' Rows 7-14 are the X values of points 1-8 and rows 15-22 the Y values. Row 16
                ' gives (9 Mod 8) + 1 = 2 and shows "Point 2 Y (Pressure)".
                EditConfigs(i).CName = "油壓第" & ((i - 7) Mod 8 + 1) & "個點" & IIf(i < 15, "X電阻", "Y值")
            Else
                EditConfigs(i).CName = "Point " & ((i - 7) Mod 8 + 1) & IIf(i < 15, " X (Resistance)", " Y (Pressure)")
            End If
        Next
    End Sub

End Class
