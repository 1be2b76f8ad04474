''' <summary>
''' Scheduled not run: words 0-6 of BigConfig_2100. CheckBox1 is 不开机使能设置 (0), ComboBox1
''' 不开机循环选择 (1), ComboBox2 不开机日 (2, from 1) or, in week mode, 不开机周 (3, from 0), as on the
''' Auto Start 2 page; EditConfigs(0-2) are words 4-6.
''' </summary>
Public Class Frm_Stop_4020T

    ''' <summary>
    ''' Nothing happens when the form is disabled. On re-enable, Define_4020T.ReadValueFlag picks
    ''' the direction: True refreshes the controls from BigConfig_2100, False stores the controls
    ''' back into it.
    ''' </summary>
    Private Sub Frm_Stop_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing stores the controls, so edits made on this page reach ConfigList even when no later
    ''' enable follows.
    ''' </summary>
    Private Sub Frm_Stop_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    Private Sub Frm_Stop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ComboBox1 is filled before ReadValue runs, because ReadValue's range check compares the
        ' stored word with ComboBox1.Items.Count.
        Call Common_4020T.AddComboItem(ComboBox1, ParaSet_4020T.Cycle_C, ParaSet_4020T.Cycle_TW, ParaSet_4020T.Cycle_E)
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With Define_4020T.BigConfig_2100.ConfigList
                ' Only the value 1 shows as checked. A stored 2 shows unchecked, and the next
                ' WriteValue turns it into 0.
                CheckBox1.Checked = (.Item(0).IndataValue = 1)
                ' Setting ComboBox1 refills ComboBox2, so it comes first.
                ComboBox1.SelectedIndex = If(.Item(1).IndataValue < ComboBox1.Items.Count, .Item(1).IndataValue, -1)
                ' Week mode reads word 3 as a 0-based index. The other modes read word 2, which
                ' counts from 1, so day 15 gives index 14. An out-of-range value or a stored 0
                ' gives -1, which leaves the box blank.
                If ComboBox1.SelectedIndex = 1 Then
                    ComboBox2.SelectedIndex = If(.Item(3).IndataValue < ComboBox2.Items.Count, .Item(3).IndataValue, -1)
                Else
                    ComboBox2.SelectedIndex = If(.Item(2).IndataValue - 1 < ComboBox2.Items.Count, .Item(2).IndataValue - 1, -1)
                End If
                ' Words 4 to 6 go to rows 0 to 2, which Linguister captions as hour, minute and
                ' duration.
                For i As Integer = 0 To 2
                    EditConfigs(i).CValue = .Item(4 + i).IndataValue
                Next
            End With
        Catch ex As Exception
            ' The Try covers the whole transfer. An exception part way through leaves the controls
            ' set so far in place, skips the rest, and only the message box reports it.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With Define_4020T.BigConfig_2100.ConfigList
                .Item(0).IndataValue = IIf(CheckBox1.Checked, 1, 0)
                ' A blank box (-1) leaves the stored word as it was instead of writing -1.
                If ComboBox1.SelectedIndex >= 0 Then .Item(1).IndataValue = ComboBox1.SelectedIndex
                ' Only the word for the current mode is written, and the other keeps its old
                ' value. Week index 3 stores 3 in word 3, while day index 14 stores 15 in word 2.
                If ComboBox1.SelectedIndex = 1 Then
                    If ComboBox2.SelectedIndex >= 0 Then .Item(3).IndataValue = ComboBox2.SelectedIndex
                Else
                    If ComboBox2.SelectedIndex >= 0 Then .Item(2).IndataValue = ComboBox2.SelectedIndex + 1
                End If
                For i As Integer = 0 To 2
                    .Item(4 + i).IndataValue = EditConfigs(i).CValue
                Next
            End With
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Week mode (1) lists the week days, the others the days of the month; daily (2) hides the row.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each period change refills ComboBox2 and resets it to the first item. For this reason
        ' ReadValue sets ComboBox2 only after ComboBox1.
        If ComboBox1.SelectedIndex = 1 Then
            Call Common_4020T.AddComboItem(ComboBox2, ParaSet_4020T.Week_C, ParaSet_4020T.Week_TW, ParaSet_4020T.Week_E)
        Else
            Call Common_4020T.AddComboItem(ComboBox2, ParaSet_4020T.Day_C, ParaSet_4020T.Day_TW, ParaSet_4020T.Day_E)
        End If
        ComboBox2.SelectedIndex = 0
        Panel2.Visible = (ComboBox1.SelectedIndex <> 2)
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_2100 member names.
    ''' </summary>
    Public Sub Linguister()
        ' Name_C follows Config_2100 order, so Name_C(3) is 不开机周. Mid is 1-based, and from
        ' character 4 it yields 周, so Label2 reads 不开机日/周.
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_2100))
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            CheckBox1.Text = Name_C(0)
            Label1.Text = Name_C(1)
            Label2.Text = Name_C(2) & "/" & Mid(Name_C(3), 4)
            For i As Integer = 0 To 2
                EditConfigs(i).CName = Name_C(4 + i)
            Next
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            ' The Traditional Chinese and English captions are literals, so they do not follow a
            ' renamed enum member.
            CheckBox1.Text = "不開機使能設置"
            Label1.Text = "不開機循環選擇"
            Label2.Text = "不開機日/周"
            EditConfigs(0).CName = "不開機時"
            EditConfigs(1).CName = "不開機分"
            EditConfigs(2).CName = "不開機持續時間"
        Else
            CheckBox1.Text = "Inhibit Auto Start"
            Label1.Text = "Schedule Period"
            Label2.Text = "Day/Week"
            EditConfigs(0).CName = "Hour"
            EditConfigs(1).CName = "Minute"
            EditConfigs(2).CName = "Duration"
        End If
    End Sub

End Class
