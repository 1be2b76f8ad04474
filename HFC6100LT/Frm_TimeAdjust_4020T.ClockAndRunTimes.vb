' Shows the module's clock and twelve run-time counters, and lets the user write new values to
' them. Loading the form turns on monitor reading and starts Timer1, whose ticks redraw the labels
' from the shared Define_4020T.RealTimeData array. Closing the form turns monitor reading off
' again. Every setting goes through WriteWords, which hands a word block and a start register to
' the communication cycle through JZDataBuf and ComCmd.WriteJZData. Only one write can wait at a
' time, so a request made while one is pending is dropped.
Imports NorleNix.Common

Partial Public Class Frm_TimeAdjust_4020T
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button n, FunN_Time and the hour and minute boxes for run time n are matched by their
    ''' position in the arrays built in Timer1_Tick and Button1_Click.
    ''' </summary>
    Public WithEvents Fun6_Time As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Public WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Public WithEvents Fun7_Time As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Public WithEvents Button8 As System.Windows.Forms.Button
    Public WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Public WithEvents Fun8_Time As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Public WithEvents Button9 As System.Windows.Forms.Button
    Public WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Public WithEvents Fun9_Time As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Public WithEvents Button10 As System.Windows.Forms.Button
    Public WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Public WithEvents Fun10_Time As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Public WithEvents Button11 As System.Windows.Forms.Button
    Public WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Public WithEvents Fun11_Time As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Public WithEvents Button12 As System.Windows.Forms.Button
    Public WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Public WithEvents Fun12_Time As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label

  Private Sub Frm_TimeAdjust_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    ' Stops the monitor reads that Load turned on, so they run only while this form is open.
    ComCmd.ReadMonitorData = False
  End Sub
  Private Sub Frm_TimeAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Call Linguister()
    ComCmd.ReadMonitorData = True
    ' Asks the cycle for eleven monitor reads; Timer1_Tick reads words up to 63.
    Define_4020T.ReadModdataCount = 11
    Timer1.Enabled = True
    DateTimePicker1.Value = Now
    DateTimePicker2.Value = Now
  End Sub

  ''' <summary>
  ''' The module's clock (monitor words 57 to 63: year, month, day, weekday, hour, minute, second)
  ''' and the twelve run times (hours, minutes, seconds from word 12), as the Fan Status page reads them.
  ''' </summary>
  Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    Dim D() As UShort = Define_4020T.RealTimeData
    ' Only the last two digits of the year are shown, after a fixed "20", so a stored 31 displays
    ' as 2031-mm-dd. Word 60 holds the weekday and is not displayed.
    Date_Label.Text = "20" & Format(D(57) Mod 100, "00") & "-" & Format(D(58), "00") & "-" & Format(D(59), "00")
    Time_Label.Text = Format(D(61), "00") & ":" & Format(D(62), "00") & ":" & Format(D(63), "00")
    Dim Times() As Label = {Fun1_Time, Fun2_Time, Fun3_Time, Fun4_Time, Fun5_Time, Fun6_Time, Fun7_Time, Fun8_Time, Fun9_Time, Fun10_Time, Fun11_Time, Fun12_Time}
    For n As Integer = 0 To 11
      ' Run time n takes three words starting at 12 + 3n. For example, n = 11 uses words 45, 46
      ' and 47. Hours are not padded, so they can show more than two digits.
      Times(n).Text = D(12 + 3 * n) & ":" & Format(D(13 + 3 * n), "00") & ":" & Format(D(14 + 3 * n), "00")
    Next
  End Sub

  Private Sub TimeSet_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeSet_Command.Click
    ' Takes the date part from the first picker and the time of day from the second.
    SetClock(DateTimePicker1.Value.Date + DateTimePicker2.Value.TimeOfDay)
  End Sub

  Private Sub PCTime_Command_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCTime_Command.Click
    SetClock(Now)
  End Sub

  ''' <summary>Button n sets run time n from its hour and minute boxes, seconds 0.</summary>
  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click
    ' Finds the clicked button's index, 0 to 11. For example, Button3 gives n = 2, which writes
    ' words 18, 19 and 20.
    Dim n As Integer = Array.IndexOf(New Button() {Button1, Button2, Button3, Button4, Button5, Button6, Button7, Button8, Button9, Button10, Button11, Button12}, sender)
    Dim H() As NumericUpDown = {Fun1_h, Fun2_h, Fun3_h, Fun4_h, Fun5_h, Fun6_h, Fun7_h, Fun8_h, Fun9_h, Fun10_h, Fun11_h, Fun12_h}
    Dim M() As NumericUpDown = {Fun1_m, Fun2_m, Fun3_m, Fun4_m, Fun5_m, Fun6_m, Fun7_m, Fun8_m, Fun9_m, Fun10_m, Fun11_m, Fun12_m}
    WriteWords(12 + 3 * n, New UShort() {H(n).Value, M(n).Value, 0})
  End Sub

  ''' <summary>Clears all twelve run times.</summary>
  Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
    ' Writes 36 zeros (indexes 0 to 35), which covers words 12 to 47: twelve run times of three
    ' words each.
    WriteWords(12, New UShort(35) {})
  End Sub

  Private Sub SetClock(ByVal T As Date)
    ' The year is stored minus 2000 (2031 becomes 31). DayOfWeek counts from Sunday as 0, and it
    ' fills word 60 between day and hour.
    WriteWords(57, New UShort() {T.Year - 2000, T.Month, T.Day, T.DayOfWeek, T.Hour, T.Minute, T.Second})
  End Sub

  ''' <summary>Queues Words for the cycle's case 9, which writes them from register Start on. A write still queued is not replaced.</summary>
  Private Sub WriteWords(ByVal Start As Integer, ByVal Words() As UShort)
    ' A nonzero WriteJZData means an earlier block is still queued. Both start registers used
    ' here, 12 and 57, are nonzero, so a queued request is never mistaken for an empty queue.
    If ComCmd.WriteJZData > 0 Then Exit Sub
    ' The buffer is filled before the start register is set, so the cycle never finds a start
    ' register without its data.
    JZDataBuf = Words
    ComCmd.WriteJZData = Start
  End Sub

  Private Sub Linguister()
    ' Each of the three arrays lists the same thirteen texts in the same order, in Simplified
    ' Chinese, Traditional Chinese and English.
    SetLanText(Me, {"日期/时间", "设置模块日期/时间", "设置", "日期", "时间", "与电脑时间同步", "当前模块", "模块日期(yyyy-mm-dd)", "模块时间(hh:mm:ss)", "小时", "分钟", "累计运行时间", "清除全部风机运行时间"},
               {"日期/時間", "設置模塊日期/時間", "設置", "日期", "時間", "與電腦時間同步", "當前模塊", "模塊日期(yyyy-mm-dd)", "模塊時間(hh:mm:ss)", "小時", "分鐘", "累計運行時間", "清除全部風機運行時間"},
               {"Date/Time", "Set Module Date/Time", "Set", "Date", "Time", "Sync with PC Time", "Module", "Module Date(yyyy-mm-dd)", "Module Time(hh:mm:ss)", "Hour", "Minute", "Accumulated Run Time", "Clear All Fan Run Times"})
  End Sub
End Class
