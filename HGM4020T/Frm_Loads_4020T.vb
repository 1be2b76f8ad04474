' Shows and edits eleven entries of the shared Define_4020T.BigConfig_1400.ConfigList, covering
' current and over-power protection settings. ReadValue copies list items into the numeric editors
' and combo indexes, and WriteValue copies them back using the same index mapping. Load fills the
' combos, sets captions, then reads. When the form is re-enabled, the shared ReadValueFlag chooses
' whether to read or write, and closing always writes. The list order differs from the on-screen
' order, so any change to one method's mapping must be matched in the other.
Imports NorleNix
Public Class Frm_Loads_4020T

    ''' <summary>
    ''' Only the switch to enabled triggers a sync. Disabling the form does nothing.
    ''' </summary>
    Private Sub Frm_Loads_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            If Define_4020T.ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Loads_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Edits are stored on close even if the form is never re-enabled.
        Call WriteValue()
    End Sub

    Private Sub Frm_Loads_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combos are filled before ReadValue, because an empty combo shows every stored
        ' SelectedIndex as blank.
        Common_4020T.AddComboItem(ComboBox1, ParaSet_4020T.Load_Action_C, ParaSet_4020T.Load_Action_TW, ParaSet_4020T.Load_Action_E)
        Common_4020T.AddComboItem(ComboBox3, ParaSet_4020T.DelayType_C, ParaSet_4020T.DelayType_TW, ParaSet_4020T.DelayType_E)
        Common_4020T.AddComboItem(ComboBox2, ParaSet_4020T.Load_Action_C, ParaSet_4020T.Load_Action_TW, ParaSet_4020T.Load_Action_E)
        Call Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With Define_4020T.BigConfig_1400.ConfigList
                ' The mapping is items 3, 5 and 7 for ComboBox1, ComboBox3 and ComboBox2, and
                ' every other item for an EditConfig.
                EditConfig_3.CValue = .Item(0).IndataValue
                EditConfig_4.CValue = .Item(1).IndataValue
                ' An index outside the combo's items shows as blank (-1), and WriteValue keeps the
                ' stored index. Setting it also raises SelectedIndexChanged.
                ComboBox1.SelectedIndex = If(.Item(3).IndataValue < ComboBox1.Items.Count, .Item(3).IndataValue, -1)
                ' EditConfig_5 is set after EditConfig_4. If assigning CValue raises CValueChange,
                ' the percent view is then computed with the new full-load current.
                EditConfig_5.CValue = .Item(2).IndataValue
                ' This raises ComboBox3_SelectedIndexChanged, which picks whether EditConfig_6 or
                ' EditConfig_7 is visible. A blank (-1) leaves visibility unchanged.
                ComboBox3.SelectedIndex = If(.Item(5).IndataValue < ComboBox3.Items.Count, .Item(5).IndataValue, -1)
                EditConfig_7.CValue = .Item(6).IndataValue
                EditConfig_6.CValue = .Item(4).IndataValue
                ComboBox2.SelectedIndex = If(.Item(7).IndataValue < ComboBox2.Items.Count, .Item(7).IndataValue, -1)
                EditConfig_2.CValue = .Item(8).IndataValue
                EditConfig_1.CValue = .Item(9).IndataValue
                EditConfig_9.CValue = .Item(10).IndataValue
            End With
        Catch ex As Exception
            ' An exception, such as a list with fewer than eleven items, stops the remaining
            ' assignments. Controls already set keep their new values.
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With Define_4020T.BigConfig_1400.ConfigList
                .Item(0).IndataValue = EditConfig_3.CValue
                .Item(1).IndataValue = EditConfig_4.CValue
                ' A blank combo skips the write, so a stored index that was out of range on read
                ' survives unchanged.
                If ComboBox1.SelectedIndex >= 0 Then .Item(3).IndataValue = ComboBox1.SelectedIndex
                .Item(2).IndataValue = EditConfig_5.CValue
                If ComboBox3.SelectedIndex >= 0 Then .Item(5).IndataValue = ComboBox3.SelectedIndex
                .Item(6).IndataValue = EditConfig_7.CValue
                .Item(4).IndataValue = EditConfig_6.CValue
                If ComboBox2.SelectedIndex >= 0 Then .Item(7).IndataValue = ComboBox2.SelectedIndex
                .Item(8).IndataValue = EditConfig_2.CValue
                .Item(9).IndataValue = EditConfig_1.CValue
                .Item(10).IndataValue = EditConfig_9.CValue
            End With
        Catch ex As Exception
            ' As in ReadValue, items written before the failure stay written.
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Public Sub Linguister()
        ' Any language other than the two Chinese variants falls through to the English captions.
        If Common.Language = Common._Language.简体中文 Then
            GroupBox6.Text = "电流保护"
            EditConfig_3.CName = "电流互感器变比"
            EditConfig_4.CName = "满载电流"
            GroupBox2.Text = "过流保护"
            Label2.Text = "过流动作"
            EditConfig_5.CName = "过流百分比"
            Label3.Text = "过流延时类型"
            EditConfig_7.CName = "延时倍率"
            EditConfig_6.CName = "过流延时"
            GroupBox1.Text = "过功率保护"
            Label1.Text = "过功率动作"
            EditConfig_2.CName = "过功率阈值"
            EditConfig_1.CName = "过功率返回值"
            EditConfig_9.CName = "过功率延时值"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            GroupBox6.Text = "電流保護"
            EditConfig_3.CName = "電流互感器變比"
            EditConfig_4.CName = "滿載電流"
            GroupBox2.Text = "過流保護"
            Label2.Text = "過流動作"
            EditConfig_5.CName = "過流百分比"
            Label3.Text = "過流延時類型"
            EditConfig_7.CName = "延時倍率"
            EditConfig_6.CName = "過流延時"
            GroupBox1.Text = "過功率保護"
            Label1.Text = "過功率動作"
            EditConfig_2.CName = "過功率閾值"
            EditConfig_1.CName = "過功率返回值"
            EditConfig_9.CName = "過功率延時值"
        Else : GroupBox6.Text = "Current Protection"
            EditConfig_3.CName = "Current Transform"
            EditConfig_4.CName = "Full Load Current"
            GroupBox2.Text = "Over Current Protection"
            Label2.Text = "Over Current Act"
            EditConfig_5.CName = "Over Current Per%"
            Label3.Text = "Over Current Type"
            EditConfig_7.CName = "Multiply"
            EditConfig_6.CName = "Delay"
            GroupBox1.Text = "Over Power Protection"
            Label1.Text = "Over Power Act"
            EditConfig_2.CName = "Set Value"
            EditConfig_1.CName = "Return"
            EditConfig_9.CName = "Delay"
        End If
    End Sub

    Private Sub EditConfig_4_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_4.CValueChange
        ' Shows the percentage plus its ampere equivalent using integer division. For example,
        ' full load 500 and percent 120 give 500*120 = 60000, then \ 100 = 600, so the view reads
        ' "120%(600A)".
        EditConfig_5.CView = EditConfig_5.CValue & "%(" & EditConfig_4.CValue * EditConfig_5.CValue \ 100 & "A)"
    End Sub

    Private Sub EditConfig_5_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_5.CValueChange
        ' Uses the same formula as EditConfig_4's handler, so the view stays correct whichever of
        ' the two values changes.
        EditConfig_5.CView = EditConfig_5.CValue & "%(" & EditConfig_4.CValue * EditConfig_5.CValue \ 100 & "A)"
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Indexes 2 and 3 disable the over-power return editor. Any other index, including -1,
        ' enables it.
        If ComboBox2.SelectedIndex = 2 Or ComboBox2.SelectedIndex = 3 Then
            EditConfig_1.Enabled = False
        Else
            EditConfig_1.Enabled = True
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' Index 0 shows the delay editor and hides the multiplier. Indexes 1 or 2 swap them. Any
        ' other index, including -1, leaves both as they were.
        If ComboBox3.SelectedIndex = 0 Then
            EditConfig_6.Visible = True
            EditConfig_7.Visible = False
        ElseIf ComboBox3.SelectedIndex = 1 Or ComboBox3.SelectedIndex = 2 Then
            EditConfig_6.Visible = False
            EditConfig_7.Visible = True
        End If
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
    End Sub

End Class
