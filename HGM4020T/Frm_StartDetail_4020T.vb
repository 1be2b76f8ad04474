' Shows and edits one set of device settings held in the shared Define_4020T.BigConfig_2200 and
' BigConfig_2300 config lists, where each screen control is paired with one fixed ConfigList
' entry. Load fills the option combos, reads the stored values into the controls and sets the
' captions for the current language. ReadValue copies list values into the controls and WriteValue
' copies them back, so both must use the same entry for each control. The form writes back when it
' closes, and when it is enabled again Define_4020T.ReadValueFlag decides whether it rereads or
' writes. Changing the cycle choice rebuilds the day or week combo, so the cycle choice must be
' set before that combo's value.
Imports NorleNix

Public Class Frm_StartDetail_4020T
#Region "窗体事件"
    ''' <summary>
    ''' This runs on both enabling and disabling, but acts only when the form becomes enabled again.
    ''' When the shared flag is set it rereads the lists; otherwise it saves the current control
    ''' values into them.
    ''' </summary>
    Private Sub Frm_StartDetail_4020T_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saving on close means edits reach the shared lists even if the form is never enabled again.
    ''' </summary>
    Private Sub Frm_StartDetail_4020T_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_StartDetail_4020T_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combos must be filled before ReadValue runs, because an empty combo shows every
        ' stored SelectedIndex as blank.
        Common_4020T.AddComboItem(ComboBox1, ParaSet_4020T.DaiZai_C, ParaSet_4020T.DaiZai_TW, ParaSet_4020T.DaiZai_E)
        Common_4020T.AddComboItem(ComboBox2, ParaSet_4020T.Cycle_C, ParaSet_4020T.Cycle_TW, ParaSet_4020T.Cycle_E)
        Common_4020T.AddComboItem(ComboBox4, ParaSet_4020T.PileStartStopCondition_C, ParaSet_4020T.PileStartStopCondition_TW, ParaSet_4020T.PileStartStopCondition_E)

        ' The hour and minute items start at 0 and are added in order, so a SelectedIndex is the
        ' hour or minute itself. With any other language these combos stay empty and show blank.
        If Common.Language = Common._Language.简体中文 Then
            ComboBox5.BeginUpdate()
            For i As Integer = 0 To 23
                ComboBox5.Items.Add(i & "时")
            Next
            ComboBox5.EndUpdate()
            ComboBox6.BeginUpdate()
            For i As Integer = 0 To 59
                ComboBox6.Items.Add(i & "分")
            Next
            ComboBox6.EndUpdate()
        ElseIf Common.Language = Common._Language.繁体中文 Then
            ComboBox5.BeginUpdate()
            For i As Integer = 0 To 23
                ComboBox5.Items.Add(i & "時")
            Next
            ComboBox5.EndUpdate()
            ComboBox6.BeginUpdate()
            For i As Integer = 0 To 59
                ComboBox6.Items.Add(i & "分")
            Next
            ComboBox6.EndUpdate()
        ElseIf Common.Language = Common._Language.English Then
            ComboBox5.BeginUpdate()
            For i As Integer = 0 To 23
                ' English items are plain integers. Because the index still equals the value,
                ' ReadValue and WriteValue work the same way for all three languages.
                ComboBox5.Items.Add(i)
            Next
            ComboBox5.EndUpdate()
            ComboBox6.BeginUpdate()
            For i As Integer = 0 To 59
                ComboBox6.Items.Add(i)
            Next
            ComboBox6.EndUpdate()
        End If

        ReadValue()
        ' Linguister only sets captions and changes no values.
        Linguister()
        '读取数值缺陷
        '例如，写入100，第一次读取数值，数值改变为1，屏上显示为0
        '第二次则显示为100了，原因未知，先加上此代码。
        ReadValue()
    End Sub

#End Region

#Region "用户函数"
    ''' <summary>
    ''' Sets captions only. Any language other than the two Chinese ones gets the English captions,
    ''' even though the hour and minute combos are filled for just three languages.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Then
            GroupBox2.Text = "循环开停机"
            EditConfig_1.CName = "循环运行开机时间"
            EditConfig_2.CName = "循环运行停机时间"
            CheckBox1.Text = "定时开机"
            Label1.Text = "带载设置"
            Label2.Text = "循环选择"
            Label3.Text = "开机时刻(日)"
            Label5.Text = "开机时刻(时)"
            Label6.Text = "开机时刻(分)"
            EditConfig_3.CName = "持续运行时间"
            GroupBox3.Text = "市电异常且电池组电压低"
            Label4.Text = "停机条件选择"
            EditConfig_8.CName = "电池组电压上限"
            EditConfig_6.CName = "电池组电压下限"
            EditConfig_7.CName = "电池组充电完成时间"
            EditConfig_12.CName = "电池组最低充电时间"
            EditConfig_11.CName = "负载电流下限"
            EditConfig_9.CName = "负载电流检测延时"
            GroupBox4.Text = "市电异常且机房温度高"
            EditConfig_5.CName = "机房温度上限"
            EditConfig_4.CName = "机房温度下限"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            GroupBox2.Text = "循環開停機"
            EditConfig_1.CName = "循環運行開機時間"
            EditConfig_2.CName = "循環運行停機時間"
            CheckBox1.Text = "定時開機"
            Label1.Text = "帶載設置"
            Label2.Text = "循環選擇"
            Label3.Text = "開機時刻(日)"
            Label5.Text = "開機時刻(時)"
            Label6.Text = "開機時刻(分)"
            EditConfig_3.CName = "持續運行時間"
            GroupBox3.Text = "市電異常且電池組電壓低"
            Label4.Text = "停機條件選擇"
            EditConfig_8.CName = "電池組電壓上限"
            EditConfig_6.CName = "電池組電壓下限"
            EditConfig_7.CName = "電池組充電完成時間"
            EditConfig_12.CName = "電池組最低充電時間"
            EditConfig_11.CName = "負載電流下限"
            EditConfig_9.CName = "負載電流檢測延時"
            GroupBox4.Text = "市電異常且機房溫度高"
            EditConfig_5.CName = "機房溫度上限"
            EditConfig_4.CName = "機房溫度下限"
        Else
            GroupBox2.Text = "Cycle Run Start"
            EditConfig_1.CName = "Cycle Run Time"
            EditConfig_2.CName = "Cycle Stop Time"
            CheckBox1.Text = "Scheduled Run"
            Label1.Text = "Run Mode"
            Label2.Text = "Schedule Period"
            Label3.Text = "Time(Day)"
            Label5.Text = "Time(Hour)"
            Label6.Text = "Time(Minute)"
            EditConfig_3.CName = "Duration"
            GroupBox3.Text = "Mains Abnormal And Pile Low Volt Start"
            Label4.Text = "Stop Condition"
            EditConfig_8.CName = "Pile Volt UpperLimit"
            EditConfig_6.CName = "Pile Volt LowerLimit"
            EditConfig_7.CName = "Charge Finish Time"
            EditConfig_12.CName = "Mininum Charge Time"
            EditConfig_11.CName = "Under Current"
            EditConfig_9.CName = "Under Current Delay"
            GroupBox4.Text = "Mains Abnormal And Room Temp High Start"
            EditConfig_5.CName = "Room Temp UpperLimit"
            EditConfig_4.CName = "Room Temp LowerLimit"
        End If
    End Sub
    ''' <summary>
    ''' Copies each stored entry into its control. A combo entry goes through a bound check: a value
    ''' below the item count becomes the SelectedIndex, and a value at or above it becomes -1 and
    ''' shows blank. For example, a stored hour of 30 against 24 items gives -1.
    ''' </summary>
    Private Sub ReadValue()
        Try
            EditConfig_1.CValue = Define_4020T.BigConfig_2200.ConfigList(4).IndataValue
            EditConfig_2.CValue = Define_4020T.BigConfig_2200.ConfigList(5).IndataValue
            ' Only the value 1 ticks the box; 0 or any other value leaves it clear. When the check
            ' state changes, CheckBox1_CheckedChanged runs, so FlowLayoutPanel1 follows the stored
            ' value.
            CheckBox1.Checked = IIf(Define_4020T.BigConfig_2200.ConfigList(6).IndataValue = 1, True, False)
            ComboBox1.SelectedIndex = If(Define_4020T.BigConfig_2200.ConfigList(7).IndataValue < ComboBox1.Items.Count, Define_4020T.BigConfig_2200.ConfigList(7).IndataValue, -1)
            ' This must come before ComboBox3. A new index fires ComboBox2_SelectedIndexChanged,
            ' which refills ComboBox3 with day or week items and selects item 0, and the next
            ' lines then replace that 0 with the stored value. If the index does not change, no
            ' refill happens and ComboBox3 keeps its current items.
            ComboBox2.SelectedIndex = If(Define_4020T.BigConfig_2200.ConfigList(8).IndataValue < ComboBox2.Items.Count, Define_4020T.BigConfig_2200.ConfigList(8).IndataValue, -1)
            ' Cycle choice 1 uses the week list and entry 10, which holds a zero-based index. The
            ' other choices use entry 9, which holds one more than the index. For example, entry 9
            ' holding 5 selects index 4, and holding 0 gives -1, a blank combo.
            If (ComboBox2.SelectedIndex = 1) Then
                ComboBox3.SelectedIndex = If(Define_4020T.BigConfig_2200.ConfigList(10).IndataValue < ComboBox3.Items.Count, Define_4020T.BigConfig_2200.ConfigList(10).IndataValue, -1)
            Else
                ComboBox3.SelectedIndex = If(Define_4020T.BigConfig_2200.ConfigList(9).IndataValue - 1 < ComboBox3.Items.Count, Define_4020T.BigConfig_2200.ConfigList(9).IndataValue - 1, -1)
            End If
            ComboBox5.SelectedIndex = If(Define_4020T.BigConfig_2200.ConfigList(11).IndataValue < ComboBox5.Items.Count, Define_4020T.BigConfig_2200.ConfigList(11).IndataValue, -1)
            ComboBox6.SelectedIndex = If(Define_4020T.BigConfig_2200.ConfigList(12).IndataValue < ComboBox6.Items.Count, Define_4020T.BigConfig_2200.ConfigList(12).IndataValue, -1)
            EditConfig_3.CValue = Define_4020T.BigConfig_2200.ConfigList(13).IndataValue

            ' The stop condition here, like EditConfig_9 below, comes from BigConfig_2300 rather
            ' than 2200.
            ComboBox4.SelectedIndex = If(Define_4020T.BigConfig_2300.ConfigList(3).IndataValue < ComboBox4.Items.Count, Define_4020T.BigConfig_2300.ConfigList(3).IndataValue, -1)
            EditConfig_8.CValue = Define_4020T.BigConfig_2200.ConfigList(14).IndataValue
            EditConfig_6.CValue = Define_4020T.BigConfig_2200.ConfigList(15).IndataValue
            EditConfig_7.CValue = Define_4020T.BigConfig_2200.ConfigList(16).IndataValue
            ' Entry 18 goes to EditConfig_12 and entry 17 to EditConfig_11, which is out of screen
            ' order. WriteValue keeps the same pairing.
            EditConfig_12.CValue = Define_4020T.BigConfig_2200.ConfigList(18).IndataValue
            EditConfig_11.CValue = Define_4020T.BigConfig_2200.ConfigList(17).IndataValue
            EditConfig_9.CValue = Define_4020T.BigConfig_2300.ConfigList(4).IndataValue

            EditConfig_5.CValue = Define_4020T.BigConfig_2200.ConfigList(19).IndataValue
            EditConfig_4.CValue = Define_4020T.BigConfig_2200.ConfigList(20).IndataValue
        Catch ex As Exception
            ' An out-of-range combo index shows as blank (-1) and does not throw.
            MsgBox(Me.Text + " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub
    ''' <summary>
    ''' There is no Try here. A combo with nothing selected has SelectedIndex -1, and its entry keeps
    ''' the stored value.
    ''' </summary>
    Private Sub WriteValue()
        ' Edit boxes are always written back; only the combo values are guarded against -1.
        Define_4020T.BigConfig_2200.ConfigList(4).IndataValue = EditConfig_1.CValue
        Define_4020T.BigConfig_2200.ConfigList(5).IndataValue = EditConfig_2.CValue
        ' The box is stored as 1 or 0, the values ReadValue turns back into the check state.
        Define_4020T.BigConfig_2200.ConfigList(6).IndataValue = IIf(CheckBox1.Checked = True, 1, 0)
        If ComboBox1.SelectedIndex >= 0 Then Define_4020T.BigConfig_2200.ConfigList(7).IndataValue = ComboBox1.SelectedIndex
        If ComboBox2.SelectedIndex >= 0 Then Define_4020T.BigConfig_2200.ConfigList(8).IndataValue = ComboBox2.SelectedIndex
        ' This uses the same split as ReadValue. A week choice writes its index to entry 10, and
        ' any other choice, including -1, writes the index plus one to entry 9, so day index 4 is
        ' stored as 5. Only the entry for the current choice changes; the other keeps its old
        ' value.
        If (ComboBox2.SelectedIndex = 1) Then
            If ComboBox3.SelectedIndex >= 0 Then Define_4020T.BigConfig_2200.ConfigList(10).IndataValue = ComboBox3.SelectedIndex
        Else
            If ComboBox3.SelectedIndex >= 0 Then Define_4020T.BigConfig_2200.ConfigList(9).IndataValue = ComboBox3.SelectedIndex + 1
        End If
        If ComboBox5.SelectedIndex >= 0 Then Define_4020T.BigConfig_2200.ConfigList(11).IndataValue = ComboBox5.SelectedIndex
        If ComboBox6.SelectedIndex >= 0 Then Define_4020T.BigConfig_2200.ConfigList(12).IndataValue = ComboBox6.SelectedIndex
        Define_4020T.BigConfig_2200.ConfigList(13).IndataValue = EditConfig_3.CValue

        If ComboBox4.SelectedIndex >= 0 Then Define_4020T.BigConfig_2300.ConfigList(3).IndataValue = ComboBox4.SelectedIndex
        Define_4020T.BigConfig_2200.ConfigList(14).IndataValue = EditConfig_8.CValue
        Define_4020T.BigConfig_2200.ConfigList(15).IndataValue = EditConfig_6.CValue
        Define_4020T.BigConfig_2200.ConfigList(16).IndataValue = EditConfig_7.CValue
        Define_4020T.BigConfig_2200.ConfigList(18).IndataValue = EditConfig_12.CValue
        Define_4020T.BigConfig_2200.ConfigList(17).IndataValue = EditConfig_11.CValue
        Define_4020T.BigConfig_2300.ConfigList(4).IndataValue = EditConfig_9.CValue

        Define_4020T.BigConfig_2200.ConfigList(19).IndataValue = EditConfig_5.CValue
        Define_4020T.BigConfig_2200.ConfigList(20).IndataValue = EditConfig_4.CValue


    End Sub


    ''' <summary>
    ''' Rebuilds ComboBox3 whenever the cycle choice changes: choices 0 and 2 load the day list and
    ''' choice 1 loads the week list. Each rebuild resets the selection to the first item, so a user
    ''' who changes the cycle loses the earlier day or week pick. Choice 2 also hides Panel7. A
    ''' SelectedIndex of -1 leaves ComboBox3 and Panel7 as they are.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex = 0 Then
            ComboBox3.Items.Clear()
            Common_4020T.AddComboItem(ComboBox3, ParaSet_4020T.Day_C, ParaSet_4020T.Day_TW, ParaSet_4020T.Day_E)
            ComboBox3.SelectedIndex = 0
            Panel7.Visible = True
        ElseIf ComboBox2.SelectedIndex = 1 Then
            ComboBox3.Items.Clear()
            Common_4020T.AddComboItem(ComboBox3, ParaSet_4020T.Week_C, ParaSet_4020T.Week_TW, ParaSet_4020T.Week_E)
            ComboBox3.SelectedIndex = 0
            Panel7.Visible = True
        ElseIf ComboBox2.SelectedIndex = 2 Then
            ComboBox3.Items.Clear()
            Common_4020T.AddComboItem(ComboBox3, ParaSet_4020T.Day_C, ParaSet_4020T.Day_TW, ParaSet_4020T.Day_E)
            ComboBox3.SelectedIndex = 0
            Panel7.Visible = False
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The panel is usable only while the box is ticked. ReadValue and WriteValue do not check
        ' this state, so the values still move either way.
        FlowLayoutPanel1.Enabled = CheckBox1.Checked
    End Sub

#End Region

End Class
