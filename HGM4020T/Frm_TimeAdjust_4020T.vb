''' <summary>
''' Date/time and accumulation: shows the module's clock (Monitor 控制器时间年-秒, AdjustDateTime
''' order from AddrAdjustDateTime) and accumulated values, and sets them through JZDataBuf and
''' ComCmd.WriteJZData, which the cycle's case 9 writes word by word from that start register.
''' Years count from 2000; split totals are 高位 × 10000 + 低位, as the status page shows them. The
''' HGM4020T page; HFC6100LT's Frm_TimeAdjust_4020T serves its own registers.
''' </summary>
Public Class Frm_TimeAdjust_4020T

    Private Sub Frm_TimeAdjust_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        NorleNix.Common.ComCmd.ReadMonitorData = False
    End Sub

    Private Sub Frm_TimeAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        DateTimePicker1.Value = Now
        DateTimePicker2.Value = Now
        NorleNix.Common.ComCmd.ReadMonitorData = True
        Timer1.Enabled = True
        Call Timer1_Tick(Nothing, Nothing)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If NorleNix.Common.ComData_Err Then
            Label2.Text = "- - -"
            Label4.Text = "- - -"
            Label6.Text = "- - -"
            Label8.Text = "- - -"
            Exit Sub
        End If
        Dim D() As UInt16 = Define_4020T.RealTimeData
        Dim T As Integer = Mod_Enum_4020T.AddrAdjustDateTime
        Label2.Text = "20" & Format(D(T) Mod 100, "00") & "-" & Format(D(T + 1), "00") & "-" & Format(D(T + 2), "00") & " (" & D(T + 3) & ") " & Format(D(T + 4), "00") & ":" & Format(D(T + 5), "00") & ":" & Format(D(T + 6), "00")
        Label4.Text = CLng(D(Mod_Enum_4020T.Monitor.油机运行累计小时高位)) * 10000 + D(Mod_Enum_4020T.Monitor.油机运行累计小时低位) & " h " & D(Mod_Enum_4020T.Monitor.油机运行累计分钟) & " min " & D(Mod_Enum_4020T.Monitor.油机运行累计秒种) & " s"
        Label6.Text = CLng(D(Mod_Enum_4020T.Monitor.累计开机次数高位)) * 10000 + D(Mod_Enum_4020T.Monitor.累计开机次数低位)
        Label8.Text = CLng(D(Mod_Enum_4020T.Monitor.累计电能高位)) * 10000 + D(Mod_Enum_4020T.Monitor.累计电能低位) & " kWh"
    End Sub

    ''' <summary>Sets the module's clock from the pickers.</summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call SetClock(DateTimePicker1.Value.Date + DateTimePicker2.Value.TimeOfDay)
    End Sub

    ''' <summary>Sets the module's clock from the PC's clock.</summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Call SetClock(Now)
    End Sub

    ''' <summary>Running time: hours and minutes from the boxes, seconds 0.</summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim H As Long = NumericUpDown1.Value
        Call WriteWords(Mod_Enum_4020T.Monitor.油机运行累计小时高位, New Long() {H \ 10000, H Mod 10000, NumericUpDown2.Value, 0})
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim N As Long = NumericUpDown3.Value
        Call WriteWords(Mod_Enum_4020T.Monitor.累计开机次数高位, New Long() {N \ 10000, N Mod 10000})
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim N As Long = NumericUpDown4.Value
        Call WriteWords(Mod_Enum_4020T.Monitor.累计电能高位, New Long() {N \ 10000, N Mod 10000})
    End Sub

    ''' <summary>The seven clock words in AdjustDateTime order.</summary>
    Private Sub SetClock(ByVal T As Date)
        Call WriteWords(Mod_Enum_4020T.AddrAdjustDateTime, New Long() {T.Year - 2000, T.Month, T.Day, T.DayOfWeek, T.Hour, T.Minute, T.Second})
    End Sub

    ''' <summary>
    ''' Queues Words for registers Start, Start + 1, ... A write still queued is not replaced.
    ''' </summary>
    Private Sub WriteWords(ByVal Start As Integer, ByVal Words() As Long)
        If NorleNix.Common.ComCmd.WriteJZData > 0 Then Exit Sub
        Define_4020T.JZDataBuf = Words
        NorleNix.Common.ComCmd.WriteJZData = Start
    End Sub

    Public Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            GroupBox1.Text = "日期/时间"
            Label1.Text = "控制器时间"
            Button1.Text = "设置时间"
            Button2.Text = "设为电脑时间"
            GroupBox2.Text = "累计数据"
            Label3.Text = "累计运行时间"
            Label5.Text = "累计开机次数"
            Label7.Text = "累计电能"
            Button3.Text = "设置运行时间(时/分)"
            Button4.Text = "设置开机次数"
            Button5.Text = "设置电能(kWh)"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            GroupBox1.Text = "日期/時間"
            Label1.Text = "控制器時間"
            Button1.Text = "設置時間"
            Button2.Text = "設為電腦時間"
            GroupBox2.Text = "累計數據"
            Label3.Text = "累計運行時間"
            Label5.Text = "累計開機次數"
            Label7.Text = "累計電能"
            Button3.Text = "設置運行時間(時/分)"
            Button4.Text = "設置開機次數"
            Button5.Text = "設置電能(kWh)"
        Else
            GroupBox1.Text = "Date/Time"
            Label1.Text = "Controller Time"
            Button1.Text = "Set Time"
            Button2.Text = "Set PC Time"
            GroupBox2.Text = "Accumulation"
            Label3.Text = "Running Time"
            Label5.Text = "Start Count"
            Label7.Text = "Energy"
            Button3.Text = "Set Run Time (h/min)"
            Button4.Text = "Set Start Count"
            Button5.Text = "Set Energy (kWh)"
        End If
    End Sub

End Class
