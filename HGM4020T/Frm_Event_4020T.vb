''' <summary>
''' Event log: Button1 asks the cycle to read the EventCount records from EventAddr into
''' EventRecord (ComCmd.ReadEventLog), Button2 to clear them in the module (ComCmd.ClrEventLog,
''' behind the module password). The list shows the records EventRecord holds, again after each
''' read or clear.
''' </summary>
Public Class Frm_Event_4020T

    ''' <summary>Set by either button until the cycle has done its command and the list is refilled.</summary>
    Private Pending As Boolean

    Private Sub Frm_Event_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Call ShowRecords()
        Timer1.Enabled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Pending = True
        NorleNix.Common.ComCmd.ReadEventLog = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Pending = True
        NorleNix.Common.ComCmd.ClrEventLog = True
    End Sub

    ''' <summary>
    ''' The cycle clears ReadEventLog and ClrEventLog when the command is over, done or failed.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Pending And Not (NorleNix.Common.ComCmd.ReadEventLog Or NorleNix.Common.ComCmd.ClrEventLog) Then
            Pending = False
            Call ShowRecords()
        End If
    End Sub

    ''' <summary>
    ''' Lists EventRecord; records with no type are empty slots and are left out.
    ''' </summary>
    Private Sub ShowRecords()
        ListView1.Items.Clear()
        If Define_4020T.EventRecord Is Nothing Then Exit Sub
        For Each R As Define_4020T._EventRecord In Define_4020T.EventRecord
            If R.EventType <> "" Then
                ListView1.Items.Add(CStr(ListView1.Items.Count + 1)).SubItems.AddRange(New String() {R.EventType, R.EventItem, R.EventDate, R.EventTime})
            End If
        Next
    End Sub

    Public Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            Button1.Text = "读取历史记录"
            Button2.Text = "清除历史记录"
            ColumnHeader1.Text = "序号"
            ColumnHeader2.Text = "类型"
            ColumnHeader3.Text = "项目"
            ColumnHeader4.Text = "日期"
            ColumnHeader5.Text = "时间"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            Button1.Text = "讀取歷史記錄"
            Button2.Text = "清除歷史記錄"
            ColumnHeader1.Text = "序號"
            ColumnHeader2.Text = "類型"
            ColumnHeader3.Text = "項目"
            ColumnHeader4.Text = "日期"
            ColumnHeader5.Text = "時間"
        Else
            Button1.Text = "Read Event Log"
            Button2.Text = "Clear Event Log"
            ColumnHeader1.Text = "No."
            ColumnHeader2.Text = "Type"
            ColumnHeader3.Text = "Item"
            ColumnHeader4.Text = "Date"
            ColumnHeader5.Text = "Time"
        End If
    End Sub

End Class
