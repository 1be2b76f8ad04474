''' <summary>
''' Start condition 1: words 0-3 of BigConfig_2200; Frm_StartDetail_4020T (start condition 2)
''' holds words 4-20. EditConfigs(0) is 开机条件选择 (0), CheckBox1 允许同时带载标志 (1),
''' EditConfigs(1-2) ATS1/ATS2发电合闸选择 (2-3); those three are shown as their raw numbers.
''' </summary>
Public Class Frm_AutoStart_4020T

    ''' <summary>
    ''' Maps each EditConfigs index to its BigConfig_2200 word: EditConfigs(0) to word 0, (1) to
    ''' word 2 and (2) to word 3. Word 1 belongs to CheckBox1 and is handled on its own.
    ''' </summary>
    Private Shared ReadOnly Words() As Integer = {0, 2, 3}

    Private Sub Frm_AutoStart_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' Each time the form is re-enabled, ReadValueFlag sets the direction: True reloads the
        ' controls from BigConfig_2200, and False saves the controls into it.
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_AutoStart_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form always saves the current edits back into the shared BigConfig_2200.
        Call WriteValue()
    End Sub

    Private Sub Frm_AutoStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            For i As Integer = 0 To EditConfigs.Length - 1
                EditConfigs(i).CValue = Define_4020T.BigConfig_2200.ConfigList(Words(i)).IndataValue
            Next
            ' The box is checked only when word 1 is exactly 1. Any other value shows it
            ' unchecked, and WriteValue then stores 0.
            CheckBox1.Checked = (Define_4020T.BigConfig_2200.ConfigList(1).IndataValue = 1)
        Catch ex As Exception
            ' If a read fails partway, controls filled before the failure keep their new values.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            For i As Integer = 0 To EditConfigs.Length - 1
                Define_4020T.BigConfig_2200.ConfigList(Words(i)).IndataValue = EditConfigs(i).CValue
            Next
            Define_4020T.BigConfig_2200.ConfigList(1).IndataValue = IIf(CheckBox1.Checked, 1, 0)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_2200 member names.
    ''' </summary>
    Public Sub Linguister()
        ' Name_C(0..3) must be declared in the same order as words 0-3 for these captions to match
        ' their fields.
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_2200))
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            EditConfigs(0).CName = Name_C(0)
            CheckBox1.Text = Name_C(1)
            EditConfigs(1).CName = Name_C(2)
            EditConfigs(2).CName = Name_C(3)
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            EditConfigs(0).CName = "開機條件選擇"
            CheckBox1.Text = "允許同時帶載"
            EditConfigs(1).CName = "ATS1發電合閘選擇"
            EditConfigs(2).CName = "ATS2發電合閘選擇"
        Else
            EditConfigs(0).CName = "Start Conditions"
            CheckBox1.Text = "Allow Loading Together"
            EditConfigs(1).CName = "ATS1 Gen Close Select"
            EditConfigs(2).CName = "ATS2 Gen Close Select"
        End If
    End Sub

End Class
