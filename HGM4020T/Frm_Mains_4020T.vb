''' <summary>
''' Edits six mains-supply settings held in entries 0 to 5 of
''' Define_4020T.BigConfig_1000.ConfigList. On load the form fills the combo box, sets its captions
''' for the current language, then copies the stored values into the controls with ReadValue;
''' WriteValue copies the controls back into the same entries. Whenever the form becomes enabled,
''' Define_4020T.ReadValueFlag picks which way the copy goes, and closing the form always writes.
''' Entry 0 is the combo index, entries 1 to 4 are the four EditConfig values, and entry 5 is the
''' position of the checked radio button, 0 to 4.
''' </summary>
Public Class Frm_Mains_4020T


    ''' <summary>
    ''' Only the change to enabled does any work; disabling the form neither reads nor writes.
    ''' </summary>
    Private Sub Frm_Mains_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Mains_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Edits are stored on close whatever ReadValueFlag holds.
        Call WriteValue()
    End Sub

    Private Sub Frm_Mains_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The items must exist before ReadValue sets SelectedIndex, or it shows as blank.
        Call Common_4020T.AddComboItem(ComboBox1, ParaSet_4020T.MainsType_C, ParaSet_4020T.MainsType_TW, ParaSet_4020T.MainsType_E)
        ' Linguister only changes captions, so it may run before or after the values are loaded.
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' A stored value outside the combo's item range shows as blank (-1), and WriteValue
            ' keeps the stored value.
            ComboBox1.SelectedIndex = If(Define_4020T.BigConfig_1000.ConfigList(0).IndataValue < ComboBox1.Items.Count, Define_4020T.BigConfig_1000.ConfigList(0).IndataValue, -1)
            ' Entries 1 to 4 map one to one onto EditConfig_1 to EditConfig_4, and WriteValue uses
            ' the same mapping.
            EditConfig_1.CValue = Define_4020T.BigConfig_1000.ConfigList(1).IndataValue
            EditConfig_2.CValue = Define_4020T.BigConfig_1000.ConfigList(2).IndataValue
            EditConfig_3.CValue = Define_4020T.BigConfig_1000.ConfigList(3).IndataValue
            EditConfig_4.CValue = Define_4020T.BigConfig_1000.ConfigList(4).IndataValue
            ' A stored value above 4 matches no case, so whichever button was checked stays
            ' checked, and a later WriteValue stores that button's index instead.
            Select Case Define_4020T.BigConfig_1000.ConfigList(5).IndataValue
                Case 0 : Me.RadioButton1.Checked = True
                Case 1 : Me.RadioButton2.Checked = True
                Case 2 : Me.RadioButton3.Checked = True
                Case 3 : Me.RadioButton4.Checked = True
                Case 4 : Me.RadioButton5.Checked = True
            End Select
        Catch ex As Exception
            ' An exception skips the remaining assignments, so controls after the failing entry
            ' keep whatever they showed before.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            ' Temp starts at 0, so with no button checked entry 5 is written as 0, the same as
            ' RadioButton1.
            Dim Temp As UShort
            If ComboBox1.SelectedIndex >= 0 Then Define_4020T.BigConfig_1000.ConfigList(0).IndataValue = ComboBox1.SelectedIndex
            Define_4020T.BigConfig_1000.ConfigList(1).IndataValue = EditConfig_1.CValue
            Define_4020T.BigConfig_1000.ConfigList(2).IndataValue = EditConfig_2.CValue
            Define_4020T.BigConfig_1000.ConfigList(3).IndataValue = EditConfig_3.CValue
            Define_4020T.BigConfig_1000.ConfigList(4).IndataValue = EditConfig_4.CValue
            ' Button order gives the stored number: for example, RadioButton3 checked stores 2,
            ' which ReadValue turns back into RadioButton3.
            If Me.RadioButton1.Checked Then
                Temp = 0
            ElseIf Me.RadioButton2.Checked Then
                Temp = 1
            ElseIf Me.RadioButton3.Checked Then
                Temp = 2
            ElseIf Me.RadioButton4.Checked Then
                Temp = 3
            ElseIf Me.RadioButton5.Checked Then
                Temp = 4
            End If
            Define_4020T.BigConfig_1000.ConfigList(5).IndataValue = Temp
        Catch ex As Exception
            ' Entries written before the exception keep their new values; later ones keep their
            ' old values.
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Public Sub Linguister()
        ' Simplified and Traditional Chinese each get their own captions; any other language falls
        ' back to English.
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            Me.GroupBox6.Text = "市电"
            Me.Label1.Text = "市电供电系统"
            Me.EditConfig_1.CName = "市电正常延时"
            Me.EditConfig_2.CName = "市电异常延时"
            Me.EditConfig_3.CName = "市电欠压阈值"
            Me.EditConfig_4.CName = "市电过压阈值"
            Me.GroupBox1.Text = "市电有电规则"
            Me.Label2.Text = "A相：必须有电"
            Me.Label3.Text = "A相：可以没电"
            Me.RadioButton1.Text = "B/C相不能缺相"
            Me.RadioButton2.Text = "B/C相可以缺一相"
            Me.RadioButton3.Text = "B/C相可以缺两相"
            Me.RadioButton4.Text = "A/B/C相可以缺一相"
            Me.RadioButton5.Text = "A/B/C相可以缺两相"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            Me.GroupBox6.Text = "市電"
            Me.Label1.Text = "市電供電系統"
            Me.EditConfig_1.CName = "市電正常延時"
            Me.EditConfig_2.CName = "市電异常延時"
            Me.EditConfig_3.CName = "市電欠壓閾值"
            Me.EditConfig_4.CName = "市電過壓閾值"
            Me.GroupBox1.Text = "市電有電規則"
            Me.Label2.Text = "A相：必須有電"
            Me.Label3.Text = "A相：可以沒電"
            Me.RadioButton1.Text = "B/C相不能缺相"
            Me.RadioButton2.Text = "B/C相可以缺一相"
            Me.RadioButton3.Text = "B/C相可以缺兩相"
            Me.RadioButton4.Text = "A/B/C相可以缺一相"
            Me.RadioButton5.Text = "A/B/C相可以缺兩相"
        Else
            Me.GroupBox6.Text = "Mains"
            Me.Label1.Text = "Mains AC System"
            Me.EditConfig_1.CName = "Normal Delay"
            Me.EditConfig_2.CName = "Abnormal Delay"
            Me.EditConfig_3.CName = "Under Voltage"
            Me.EditConfig_4.CName = "Over Voltage"
            Me.GroupBox1.Text = "Mains Have Rules"
            Me.Label2.Text = "A: Must Have"
            Me.Label3.Text = "A: Can Have"
            Me.RadioButton1.Text = "B/C can't lack"
            Me.RadioButton2.Text = "B/C can lack one"
            Me.RadioButton3.Text = "B/C can lack two"
            Me.RadioButton4.Text = "A/B/C can lack one"
            Me.RadioButton5.Text = "A/B/C can lack two"
        End If

    End Sub

End Class
