Imports NorleNix.Common

Partial Public Class Frm_TimeAdjust_4020T
    Inherits System.Windows.Forms.Form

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
    ' This runs however the form is closed, and it clears the read flag that Load sets. ComCmd is
    ' used without an instance, so leaving the flag True would keep it set after this screen is
    ' gone.
    ComCmd.ReadMonitorData = False
  End Sub
  Private Sub Frm_TimeAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Linguister is called before polling starts, so the labels are set before any live data
    ' arrives.
    Call Linguister()
    ' The flag and the count below must be set before Timer1 starts, and must be undone in
    ' FormClosed.
    ComCmd.ReadMonitorData = True
    Define_4020T.ReadModdataCount = 11
    ' The timer is enabled only after the read flag and count are set, so its first tick already
    ' sees both values.
    Timer1.Enabled = True
    ' Now is local time. Both pickers start at the moment the form loads, not at any stored
    ' schedule value.
    DateTimePicker1.Value = Now
    DateTimePicker2.Value = Now
  End Sub

  Private Sub Linguister()
    SetLanText(Me, {"日期/时间", "设置模块日期/时间", "设置", "日期", "时间", "与电脑时间同步", "当前模块", "模块日期(yyyy-mm-dd)", "模块时间(hh:mm:ss)", "小时", "分钟", "累计运行时间", "清除全部风机运行时间"},
               {"日期/時間", "設置模塊日期/時間", "設置", "日期", "時間", "與電腦時間同步", "當前模塊", "模塊日期(yyyy-mm-dd)", "模塊時間(hh:mm:ss)", "小時", "分鐘", "累計運行時間", "清除全部風機運行時間"},
               {"Date/Time", "Set Module Date/Time", "Set", "Date", "Time", "Sync with PC Time", "Module", "Module Date(yyyy-mm-dd)", "Module Time(hh:mm:ss)", "Hour", "Minute", "Accumulated Run Time", "Clear All Fan Run Times"})
  End Sub
End Class
