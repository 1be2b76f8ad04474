' Shows a generator controller's status. Load translates the captions, sets ComCmd.ReadMonitorData
' and starts Timer1, and FormClosed clears that flag again. Captions come from Linguister's three
' parallel language tables. Load then copies some translated captions into InputStr, OutputStr and
' the three alarm-group names, so Linguister must run before those copies. Bit-decoding helpers
' turn status bytes into switch or lamp pictures and collect the names of set alarm bits into the
' shutdown, trip and warning lists.
Imports NorleNix.Common
Partial Public Class Frm_GenStatus_4020T
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Drives the periodic refresh: Load enables it and also calls its handler once so the form
    ''' does not start empty.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label

    ''' <summary>
    ''' These are upper bounds, so InputStr holds seven names (indexes 0 to 6) and OutputStr holds
    ''' five (0 to 4). Load fills them from the translated input and output labels.
    ''' </summary>
    Dim InputStr(6) As String
    Dim OutputStr(4) As String
    ''' <summary>
    ''' Group captions as Linguister translated them, kept from Load onward.
    ''' </summary>
    Dim LabelShutdown As String
    Dim LabelTrip As String
    Dim LabelAlarm As String
    Private Sub Frm_GenStatus_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Undoes the flag Load sets, so it does not stay on after this form closes.
        ComCmd.ReadMonitorData = False
    End Sub

    Private Sub Frm_GenStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This call must come first, because the copies below read Label texts and those texts are
        ' only in the current language after Linguister has set them.
        Call Linguister()
        ComCmd.ReadMonitorData = True
        ReadModdataCount = 11 '显示状态时每秒依次读取5-18模块的控制数据
        '输入状态
        InputStr(0) = Label56.Text
        InputStr(1) = Label66.Text
        InputStr(2) = Label55.Text
        InputStr(3) = Label54.Text
        InputStr(4) = Label50.Text
        InputStr(5) = Label3.Text
        InputStr(6) = Label4.Text


        ' Label42 is index 32 of Linguister's tables, so in English OutputStr(0) becomes "Output
        ' 1". Label37, the crank relay caption at index 31, is not copied.
        OutputStr(0) = Label42.Text
        OutputStr(1) = Label21.Text
        OutputStr(2) = Label22.Text
        OutputStr(3) = Label23.Text
        OutputStr(4) = Label49.Text

        LabelShutdown = Label43.Text
        LabelTrip = Label6.Text
        LabelAlarm = Label46.Text

        ' The direct call fills the display at once instead of waiting one timer interval, with
        ' sender and e passed as Nothing.
        Timer1.Enabled = True
        Call Timer1_Tick(Nothing, Nothing)


    End Sub

    ''' <summary>The trip list only shows the active trips: a click leaves no entry selected.</summary>
    Private Sub ListBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.Click
        ListBox2.ClearSelected()
    End Sub

    ''' <summary>Active alarm texts of this tick: shutdowns, trips and warnings.</summary>
    Private ShutDownList As New List(Of String)
    Private TripList As New List(Of String)
    Private AlarmList As New List(Of String)

    ''' <summary>
    ''' Adds the text of each set bit startID..endID of DataB, in the current language. ByteNo (the
    ''' coil byte, or -1) is not needed: the tables name every bit.
    ''' </summary>
    Private Sub GetAlarmStr(ByVal StrList As List(Of String), ByVal DataB As Byte, ByVal startID As Byte, ByVal endID As Byte, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String, ByVal ByteNo As Integer)
        ' i serves as both the bit number and the table index, so each table needs at least endID
        ' + 1 entries. If startID exceeds endID the loop does nothing. Example: DataB with bits 1
        ' and 3 set, startID 0 and endID 3 adds entries 1 and 3 in that order.
        For i As Integer = startID To endID
            ' Names are only appended here, so entries from earlier calls stay in StrList.
            If NorleNix.SharedFun.BitByteN(DataB, i) Then StrList.Add(NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E))
        Next
    End Sub

    ''' <summary>Closed switch when bit N of Bit is set, open otherwise.</summary>
    Private Sub SetInputPic(ByVal Bit As Byte, ByVal N As Byte, ByVal Pbox As PictureBox)
        Pbox.Image = If(NorleNix.SharedFun.BitByteN(Bit, N), My.Resources.开关_合, My.Resources.开关_断)
    End Sub

    ''' <summary>Lit lamp when bit N of Bit is set, unlit otherwise.</summary>
    Private Sub SetOutputPic(ByVal Bit As Byte, ByVal N As Byte, ByVal Pbox As PictureBox)
        Pbox.Image = If(NorleNix.SharedFun.BitByteN(Bit, N), My.Resources.LED亮, My.Resources.Green_Ulight)
    End Sub

    ''' <summary>Captions in the current language; Load then keeps the input, output and list names.</summary>
    Private Sub Linguister()
        ' The captions array and the three string arrays are parallel: item i of each belongs to
        ' the same control. Each holds 50 items, grouped box by box with each GroupBox followed by
        ' its labels.
        Dim Captions() As Control = {GroupBox4, Label12, Label13, Label14, Label16, Label17, Label29, Label31, Label18, Label25,
            GroupBox6, Label19, Label26, Label27, Label28, Label38, Label84, Label85, Label5, Label39, Label40, Label41,
            GroupBox1, Label56, Label66, Label55, Label54, Label50, Label3, Label4,
            GroupBox2, Label37, Label42, Label21, Label22, Label23, Label49,
            GroupBox3, Label44, Label47, Label51, Label52, Label53, Label57, Label58, Label59,
            GroupBox5, Label43, Label6, Label46}
        Dim Str_C() As String = {"发动机", "转速", "电池电压", "充电机D+电压", "油压", "燃油位", "可编程1", "可编程2", "电池组电压", "温度",
            "状态", "机组", "自动", "ATS1", "ATS2", "市电", "自动", "手动", "停机", "市电过压", "市电欠压", "市电缺相",
            "输入口", "输入口1", "输入口2", "输入口3", "输入口4", "输入口5", "输入口6", "输入口7",
            "输出口", "起动继电器", "输出口1", "输出口2", "输出口3", "输出口4", "输出口5",
            "累计及版本", "累计运行", "累计开机次数", "维护", "日期", "时间", "软件版本", "硬件版本", "发布日期",
            "报警", "停机报警", "跳闸报警", "警告报警"}
        Dim Str_TW() As String = {"發動機", "轉速", "電池電壓", "充電機D+電壓", "油壓", "燃油位", "可編程1", "可編程2", "電池組電壓", "溫度",
            "狀態", "機組", "自動", "ATS1", "ATS2", "市電", "自動", "手動", "停機", "市電過壓", "市電欠壓", "市電缺相",
            "輸入口", "輸入口1", "輸入口2", "輸入口3", "輸入口4", "輸入口5", "輸入口6", "輸入口7",
            "輸出口", "起動繼電器", "輸出口1", "輸出口2", "輸出口3", "輸出口4", "輸出口5",
            "累計及版本", "累計運行", "累計開機次數", "維護", "日期", "時間", "軟件版本", "硬件版本", "發佈日期",
            "報警", "停機報警", "跳閘報警", "警告報警"}
        Dim Str_E() As String = {"Engine", "Speed", "Battery Voltage", "Charger D+ Voltage", "Oil Pressure", "Fuel Level", "Aux. Sensor1", "Aux. Sensor2", "Battery Pile Voltage", "Temperature",
            "Status", "Genset", "Auto Run", "ATS1", "ATS2", "Mains", "Auto", "Manual", "Stop", "Mains Over Volt", "Mains Under Volt", "Mains Phase Loss",
            "Inputs", "Input 1", "Input 2", "Input 3", "Input 4", "Input 5", "Input 6", "Input 7",
            "Outputs", "Crank Relay", "Output 1", "Output 2", "Output 3", "Output 4", "Output 5",
            "Totals and Versions", "Run Time", "Starts", "Maintenance", "Date", "Time", "Software Version", "Hardware Version", "Release Date",
            "Alarms", "Shutdown", "Trip", "Warning"}
        ' The loop follows Captions.Length, so a control added to Captions needs a string at the
        ' same index in all three tables. Shifting one entry mislabels every later control.
        ' Example: index 31 is Label37, which gets "Crank Relay" in English.
        For i As Integer = 0 To Captions.Length - 1
            Captions(i).Text = NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E)
        Next
    End Sub
End Class
