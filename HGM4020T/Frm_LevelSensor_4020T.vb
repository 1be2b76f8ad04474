''' <summary>
''' Fuel level sensor: words 23-49 of BigConfig_1600 (layout in the comment on Config_1600).
''' EditConfigs(j) is word Words(j); CheckBox1 is word 48. 类型, 曲线 and 开路动作 are shown as their
''' raw numbers.
''' </summary>
Public Class Frm_LevelSensor_4020T

    ''' <summary>
    ''' Position j in this table is row j of EditConfigs in ReadValue, WriteValue and Linguister, so
    ''' the table must hold at least as many entries as EditConfigs. Word 48 is left out because
    ''' CheckBox1 carries it.
    ''' </summary>
    Private Shared ReadOnly Words() As Integer = {23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36, 37, 38, 39, 40, 41, 42, 43, 44, 45, 46, 47, 49}
    ''' <summary>
    ''' Rows 0-6 reach these names with i and rows 23-25 with i - 16, so row 25 (word 49) reads
    ''' index 9. The order must follow Words.
    ''' </summary>
    Private Shared ReadOnly Name_TW() As String = {"液位傳感器類型", "液位傳感器曲線", "液位傳感器開路動作", "液位過高停機值", "液位過低停機值", "液位過高警告值", "液位過低警告值", "燃油泵關閾值", "燃油泵開閾值", "油箱容積"}
    Private Shared ReadOnly Name_E() As String = {"Sensor Type", "Curve", "Open Circuit Action", "High Shutdown", "Low Shutdown", "High Warning", "Low Warning", "Fuel Pump Off", "Fuel Pump On", "Tank Volume"}

    ''' <summary>
    ''' Nothing happens while the form is being disabled. On enable, ReadValueFlag picks between
    ''' reloading the rows from BigConfig_1600 and storing the page's values into it.
    ''' </summary>
    Private Sub Frm_LevelSensor_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_LevelSensor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing stores the current values, so edits made since the last enable are kept.
        Call WriteValue()
    End Sub

    Private Sub Frm_LevelSensor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            For i As Integer = 0 To EditConfigs.Length - 1
                EditConfigs(i).CValue = Define_4020T.BigConfig_1600.ConfigList(Words(i)).IndataValue
            Next
            ' Only a stored 1 ticks the box. Any other value shows unticked, and WriteValue then
            ' stores 0.
            CheckBox1.Checked = (Define_4020T.BigConfig_1600.ConfigList(48).IndataValue = 1)
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            For i As Integer = 0 To EditConfigs.Length - 1
                Define_4020T.BigConfig_1600.ConfigList(Words(i)).IndataValue = EditConfigs(i).CValue
            Next
            Define_4020T.BigConfig_1600.ConfigList(48).IndataValue = IIf(CheckBox1.Checked, 1, 0)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_1600 member names; Name_TW/Name_E hold rows 0-6
    ''' and 23-25, points X/Y n are built.
    ''' </summary>
    Public Sub Linguister()
        ' Name_C is indexed by word number. That matches only while the enum's members, in value
        ' order, run from 0 without gaps.
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_1600))
        For i As Integer = 0 To EditConfigs.Length - 1
            If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
                EditConfigs(i).CName = Name_C(Words(i))
            ElseIf i >= 7 And i < 23 Then
                If NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                    EditConfigs(i).CName = "液位第" & ((i - 7) Mod 8 + 1) & "個點" & IIf(i < 15, "X電阻", "Y值")
                Else
                    EditConfigs(i).CName = "Point " & ((i - 7) Mod 8 + 1) & IIf(i < 15, " X (Resistance)", " Y (Level)")
                End If
            ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                ' For row 23 the index is 23 - 16 = 7, the first name after the seven sensor rows.
                EditConfigs(i).CName = Name_TW(IIf(i < 7, i, i - 16))
            Else
                EditConfigs(i).CName = Name_E(IIf(i < 7, i, i - 16))
            End If
        Next
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            ' Enum member 48 names the checkbox, the same word it stores.
            CheckBox1.Text = Name_C(48)
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            CheckBox1.Text = "油箱容積使能"
        Else
            CheckBox1.Text = "Tank Volume Enable"
        End If
    End Sub

End Class
