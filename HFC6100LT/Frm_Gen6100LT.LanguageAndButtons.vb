' Localizes the captions and tooltips of Frm_Gen6100LT into simplified Chinese, traditional
' Chinese or English, and turns clicks on picture-box buttons into remote-control command codes.
' Every language choice reads the shared Common.Language value at the moment it runs. Linguister's
' captions therefore change only when it is called again, while tooltips pick up a change on the
' next hover. Bit-driven helpers turn a status byte into alarm texts, switch images or LED images,
' and JudgeVisible shows or hides a group of controls by an index. Click handlers write
' Common.ComCmd.RemoteControl and, for the output rows, Common.RemoteControlValue; the hover,
' press and release handlers only repaint the button background.
Imports NorleNix
Imports NorleNix.SharedFun
Imports NorleNix.Common
Imports NorleNix.Common.GlobalVar
Imports NorleNix.Common.AllArry
Imports System.IO.Ports
Imports System.IO.File
Partial Public Class Frm_Gen6100LT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GroupBox9 and the five labels below get the module information captions (date, time,
    ''' software version, hardware version, issue date), which Linguister rewrites for the current
    ''' language.
    ''' </summary>
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox16 gets the output caption; Label42, Label21, Label22, Label23 and Label49 are
    ''' captioned outputs 1 to 5, so label numbers do not follow port order.
    ''' </summary>
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox13 and Label43 both receive the alarm caption.
    ''' </summary>
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox1 gets the sensor caption. Label1, Label7, Label9, Label11 and Label17 name the
    ''' temperatures of sensors 1 to 5, and Label34, Label32, Label30, Label28 and Label25 name
    ''' their resistances. Label19, Label26 and Label35 to Label39 are captioned outputs 6 to 12.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox3 holds the other-information captions: Label75 battery voltage, Label73 LCD
    ''' temperature, Label74 MCU temperature.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    ''' <summary>
    ''' These picture boxes act as buttons, and WithEvents is what lets the Handles clauses below
    ''' attach their Click and mouse handlers. PictureBox45 to PictureBox61 send command codes 19 to
    ''' 27 together with the value &amp;HFF00.
    ''' </summary>
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox65, 67, 69 and 71 send the odd codes 33, 35, 37 and 39 with the value &amp;HFF00.
    ''' </summary>
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox73, 75, 77 and 79 send the even codes 34, 36, 38 and 40, so PictureBox65 pairs
    ''' with PictureBox73 as codes 33 and 34.
    ''' </summary>
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox81 to PictureBox103 reuse codes 17 to 28 but send the value 0, which is the only
    ''' difference from the output buttons that share those codes.
    ''' </summary>
    Friend WithEvents PictureBox103 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox101 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox99 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox97 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox95 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox91 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox89 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox87 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox85 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox83 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Shows the four picture boxes and the label together when Index is 1 through 5 and hides all
    ''' five otherwise. For example, Index 3 shows them, while 0 or 6 hides them; as a UShort, Index
    ''' cannot be negative. The Try swallows any exception, so if one argument is Nothing, the
    ''' controls set before it keep their new visibility and the rest keep their old one, with no
    ''' error raised.
    ''' </summary>
    Private Sub JudgeVisible(ByVal Index As UShort, ByVal Pic1 As PictureBox, ByVal Pic2 As PictureBox, ByVal Pic3 As PictureBox, ByVal Pic4 As PictureBox, ByVal Lab1 As Label)
        Try
            If Index > 0 And Index < 6 Then
                Pic1.Visible = True
                Pic2.Visible = True
                Pic3.Visible = True
                Pic4.Visible = True
                Lab1.Visible = True
            Else
                Pic1.Visible = False
                Pic2.Visible = False
                Pic3.Visible = False
                Pic4.Visible = False
                Lab1.Visible = False
            End If
        Catch ex As Exception
        End Try
    End Sub
#Region "Fun_报警查询子程序"
    ''' <summary>
    ''' Appends one localized alarm text to StrList for each index in startID..endID where
    ''' SharedFun.BitByteN(DataB, i) is true. The list is only appended to, never cleared, so
    ''' callers can collect texts from several bytes into one list. Str_C, Str_TW and Str_E are
    ''' indexed directly by the bit index, so each must have an element at every index up to endID.
    ''' </summary>
    Private Sub GetAlarmStr(ByRef StrList As List(Of String), ByVal DataB As Byte, ByVal startID As Byte, _
                                            ByVal endID As Byte, ByVal Str_C() As String, _
                                            ByVal Str_TW() As String, ByVal Str_E() As String)
        ' Both bounds are inclusive, and a startID above endID runs zero times and leaves the list
        ' unchanged. Example: with startID 0 and endID 7, if BitByteN is true only for 1 and 4,
        ' the list gains the entries at 1 and then 4, in ascending order.
        For i As Byte = startID To endID
            If SharedFun.BitByteN(DataB, i) Then
                ' The language is checked for each matching bit, and any value other than the two
                ' Chinese ones selects the English array.
                If Common.Language = Common._Language.简体中文 Then
                    StrList.Add(Str_C(i))
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    StrList.Add(Str_TW(i))
                Else
                    StrList.Add(Str_E(i))
                End If
            End If
        Next
    End Sub
#End Region
#Region "Fun_多国语言"
    ''' <summary>
    ''' Rewrites every caption on the form for Common.Language. Each of the three branches sets the
    ''' same set of controls, so switching languages leaves no caption in the previous language.
    ''' Captions change only when this runs, so it must be called again after Common.Language
    ''' changes.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Then
            Me.GroupBox1.Text = "传感器"
            Me.Label1.Text = "传感器1温度"
            Me.Label7.Text = "传感器2温度"
            Me.Label9.Text = "传感器3温度"
            Me.Label11.Text = "传感器4温度"
            Me.Label17.Text = "传感器5温度"
            Me.Label34.Text = "传感器1电阻值"
            Me.Label32.Text = "传感器2电阻值"
            Me.Label30.Text = "传感器3电阻值"
            Me.Label28.Text = "传感器4电阻值"
            Me.Label25.Text = "传感器5电阻值"

            ' GroupBox4 gets the state caption and GroupBox17 the input caption. The input labels
            ' are not numbered in port order: Label56 is input 1, Label66 input 2, Label3 input 6
            ' and Label86 input 18, so locate a port by its text, not by the label's number.
            Me.GroupBox16.Text = "输出口"
            Me.GroupBox4.Text = "状态"
            Me.GroupBox17.Text = "输入口"
            Me.Label56.Text = "输入口1"
            Me.Label66.Text = "输入口2"
            Me.Label55.Text = "输入口3"
            Me.Label54.Text = "输入口4"
            Me.Label50.Text = "输入口5"
            Me.Label3.Text = "输入口6"
            Me.Label4.Text = "输入口7"
            Me.Label67.Text = "输入口8"
            Me.Label72.Text = "输入口9"
            Me.Label76.Text = "输入口10"
            Me.Label77.Text = "输入口11"
            Me.Label78.Text = "输入口12"
            Me.Label79.Text = "输入口13"
            Me.Label80.Text = "输入口14"
            Me.Label81.Text = "输入口15"
            Me.Label82.Text = "输入口16"
            Me.Label83.Text = "输入口17"
            Me.Label86.Text = "输入口18"

            Me.Label42.Text = "输出口1"
            Me.Label21.Text = "输出口2"
            Me.Label22.Text = "输出口3"
            Me.Label23.Text = "输出口4"
            Me.Label49.Text = "输出口5"
            Me.Label19.Text = "输出口6"
            Me.Label26.Text = "输出口7"
            Me.Label35.Text = "输出口8"
            Me.Label36.Text = "输出口9"
            Me.Label37.Text = "输出口10"
            Me.Label38.Text = "输出口11"
            Me.Label39.Text = "输出口12"

            ' The module information labels are captioned in the order date, time, software
            ' version, hardware version, issue date, matching the declarations of GroupBox9's
            ' labels.
            Me.GroupBox9.Text = "模块信息"
            Me.Label117.Text = "模块日期"
            Me.Label119.Text = "模块时间"
            Me.Label12.Text = "软件版本"
            Me.Label13.Text = "硬件版本"
            Me.Label14.Text = "发布日期"

            ' GroupBox2 gets the PWM output caption; this is its only use here.
            Me.GroupBox2.Text = "PWM输出"
            Me.GroupBox3.Text = "其他信息"
            Me.Label75.Text = "电池电压"
            Me.Label73.Text = "LCD温度"
            Me.Label74.Text = "单片机温度"

            Me.GroupBox13.Text = "报警"
            Me.Label43.Text = "报警"

        ElseIf Common.Language = Common._Language.繁体中文 Then
            Me.GroupBox1.Text = "傳感器"
            Me.Label1.Text = "傳感器1溫度"
            Me.Label7.Text = "傳感器2溫度"
            Me.Label9.Text = "傳感器3溫度"
            Me.Label11.Text = "傳感器4溫度"
            Me.Label17.Text = "傳感器5溫度"
            Me.Label34.Text = "傳感器1電阻值"
            Me.Label32.Text = "傳感器2電阻值"
            Me.Label30.Text = "傳感器3電阻值"
            Me.Label28.Text = "傳感器4電阻值"
            Me.Label25.Text = "傳感器5電阻值"

            Me.GroupBox16.Text = "輸出口"
            Me.GroupBox4.Text = "狀態"
            Me.GroupBox17.Text = "輸入口"
            Me.Label56.Text = "輸入口1"
            Me.Label66.Text = "輸入口2"
            Me.Label55.Text = "輸入口3"
            Me.Label54.Text = "輸入口4"
            Me.Label50.Text = "輸入口5"
            Me.Label3.Text = "輸入口6"
            Me.Label4.Text = "輸入口7"
            Me.Label67.Text = "輸入口8"
            Me.Label72.Text = "输入口9"
            Me.Label76.Text = "輸入口10"
            Me.Label77.Text = "輸入口11"
            Me.Label78.Text = "輸入口12"
            Me.Label79.Text = "輸入口13"
            Me.Label80.Text = "輸入口14"
            Me.Label81.Text = "輸入口15"
            Me.Label82.Text = "輸入口16"
            Me.Label83.Text = "輸入口17"
            Me.Label86.Text = "輸入口18"


            Me.Label42.Text = "輸出口1"
            Me.Label21.Text = "輸出口2"
            Me.Label22.Text = "輸出口3"
            Me.Label23.Text = "輸出口4"
            Me.Label49.Text = "輸出口5"
            Me.Label19.Text = "輸出口6"
            Me.Label26.Text = "輸出口7"
            Me.Label35.Text = "輸出口8"
            Me.Label36.Text = "輸出口9"
            Me.Label37.Text = "輸出口10"
            Me.Label38.Text = "輸出口11"
            Me.Label39.Text = "輸出口12"

            Me.GroupBox9.Text = "模塊信息"
            Me.Label117.Text = "模塊日期"
            Me.Label119.Text = "模塊時間"
            Me.Label12.Text = "軟件版本"
            Me.Label13.Text = "硬件版本"
            Me.Label14.Text = "發佈日期"

            Me.GroupBox2.Text = "PWM輸出"
            Me.GroupBox3.Text = "其他信息"
            Me.Label75.Text = "電池電壓"
            Me.Label73.Text = "LCD溫度"
            Me.Label74.Text = "單片機溫度"

            Me.GroupBox13.Text = "報警"
            Me.Label43.Text = "報警"
        Else
            Me.GroupBox1.Text = "Sensor"
            Me.Label1.Text = "Sensor1 Temp."
            Me.Label7.Text = "Sensor2 Temp."
            Me.Label9.Text = "Sensor3 Temp."
            Me.Label11.Text = "Sensor4 Temp."
            Me.Label17.Text = "Sensor5 Temp."
            Me.Label34.Text = "Sensor1 Res"
            Me.Label32.Text = "Sensor2 Res"
            Me.Label30.Text = "Sensor3 Res"
            Me.Label28.Text = "Sensor4 Res"
            Me.Label25.Text = "Sensor5 Res"

            Me.GroupBox16.Text = "Output"
            Me.GroupBox4.Text = "State"
            Me.GroupBox17.Text = "Input"
            Me.Label56.Text = "Input1"
            Me.Label66.Text = "Input2"
            Me.Label55.Text = "Input3"
            Me.Label54.Text = "Input4"
            Me.Label50.Text = "Input5"
            Me.Label3.Text = "Input6"
            Me.Label4.Text = "Input7"
            Me.Label67.Text = "Input8"
            Me.Label72.Text = "Input9"
            Me.Label76.Text = "Input10"
            Me.Label77.Text = "Input11"
            Me.Label78.Text = "Input12"
            Me.Label79.Text = "Input13"
            Me.Label80.Text = "Input14"
            Me.Label81.Text = "Input15"
            Me.Label82.Text = "Input16"
            Me.Label83.Text = "Input17"
            Me.Label86.Text = "Input18"

            Me.Label42.Text = "Output1"
            Me.Label21.Text = "Output2"
            Me.Label22.Text = "Output3"
            Me.Label23.Text = "Output4"
            Me.Label49.Text = "Output5"
            Me.Label19.Text = "Output6"
            Me.Label26.Text = "Output7"
            Me.Label35.Text = "Output8"
            Me.Label36.Text = "Output9"
            Me.Label37.Text = "Output10"
            Me.Label38.Text = "Output11"
            Me.Label39.Text = "Output12"

            Me.GroupBox9.Text = "Module Info"
            Me.Label117.Text = "Date"
            Me.Label119.Text = "Time"
            Me.Label12.Text = "Software Version"
            Me.Label13.Text = "Hardware Version"
            Me.Label14.Text = "Module Issue Date"

            Me.GroupBox2.Text = "PWM Output"
            Me.GroupBox3.Text = "Other"
            Me.Label75.Text = "Battery voltage"
            Me.Label73.Text = "LCD Temp."
            Me.Label74.Text = "MCU Temp."

            Me.GroupBox13.Text = "Alarm"
            Me.Label43.Text = "Alarm"
        End If
    End Sub
#End Region

#Region "Fun_Set Picture"
    ''' <summary>
    ''' Shows the 开关_合 image when SharedFun.BitByteN(Bit, N) is true and 开关_断 when false, so each
    ''' call refreshes one input box from one bit.
    ''' </summary>
    Private Sub SetInputPic(ByVal Bit As Byte, ByVal N As Byte, ByVal Pbox As PictureBox)
        If SharedFun.BitByteN(Bit, N) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub
    ''' <summary>
    ''' Same test with the two images swapped, so an identical bit value shows the opposite picture
    ''' from SetInputPic; callers choose per input which sense to use.
    ''' </summary>
    Private Sub SetInputPicReversal(ByVal Bit As Byte, ByVal N As Byte, ByVal Pbox As PictureBox)
        If SharedFun.BitByteN(Bit, N) Then
            Pbox.Image = My.Resources.开关_断
        Else
            Pbox.Image = My.Resources.开关_合
        End If
    End Sub
    ''' <summary>
    ''' Output boxes show LED亮 when the bit test is true and Green_Ulight when false.
    ''' </summary>
    Private Sub SetOutputPic(ByVal Bit As Byte, ByVal N As Byte, ByVal Pbox As PictureBox)
        If SharedFun.BitByteN(Bit, N) Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub
#End Region
#Region "Fun_2 Label按钮"

    '自动
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' PictureBox8 sets command code 4 and PictureBox7 sets code 5. Neither touches
        ' RemoteControlValue, so that field keeps whatever the last output click stored.
        ComCmd.RemoteControl = 4
    End Sub
    '手动
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ComCmd.RemoteControl = 5
    End Sub
    ''' <summary>
    ''' Shared hover handler for PictureBox8 and PictureBox7: applies a translucent tint with alpha
    ''' 50, shows the hand cursor and sets a localized tooltip.
    ''' </summary>
    Private Sub PictureBox8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter, PictureBox7.MouseEnter
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        pic.BackColor = System.Drawing.Color.FromArgb(50, 172, 0, 247)
        pic.Cursor = Cursors.Hand
        ' Comparing Name values is how one handler tells its senders apart; Case Else leaves the
        ' tooltip as it was.
        Select Case pic.Name
            Case PictureBox8.Name
                SetTip(pic, "自动", "自動", "Auto")
            Case PictureBox7.Name
                SetTip(pic, "手动", "手動", "Manual")
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Picks one of the three strings by Common.Language, defaulting to English, and registers it
    ''' with ToolTip1. Because the hover handlers call it on each entry, a tooltip always reflects
    ''' the language in effect at hover time.
    ''' </summary>
    Private Sub SetTip(ByRef pic As PictureBox, ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String)
        If Common.Language = Common._Language.简体中文 Then
            ToolTip1.SetToolTip(pic, str_C)
        ElseIf Common.Language = Common._Language.繁体中文 Then
            ToolTip1.SetToolTip(pic, str_TW)
        Else
            ToolTip1.SetToolTip(pic, str_E)
        End If
    End Sub
    ''' <summary>
    ''' While the button is pressed, the tint deepens to alpha 100.
    ''' </summary>
    Private Sub PictureBox8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseDown, PictureBox7.MouseDown
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        pic.BackColor = System.Drawing.Color.FromArgb(100, 172, 0, 247)
    End Sub

    ''' <summary>
    ''' Leaving the button clears the tint entirely.
    ''' </summary>
    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave, PictureBox7.MouseLeave
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        pic.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Release returns to the hover tint of alpha 50, since the pointer is still over the box. A
    ''' full press therefore goes 50 on enter, 100 on down, 50 on up, and transparent on leave.
    ''' </summary>
    Private Sub PictureBox8_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseUp, PictureBox7.MouseUp
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        pic.BackColor = System.Drawing.Color.FromArgb(50, 172, 0, 247)
    End Sub
    ''' <summary>
    ''' Handles the output and speed buttons. It stores a command code in
    ''' Common.ComCmd.RemoteControl, then sets Common.RemoteControlValue to &amp;HFF00.
    ''' </summary>
    Private Sub PictureBox42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.Click, PictureBox43.Click, PictureBox45.Click, PictureBox47.Click, _
            PictureBox49.Click, PictureBox51.Click, PictureBox53.Click, PictureBox55.Click, PictureBox57.Click, PictureBox59.Click, PictureBox61.Click, _
            PictureBox63.Click, PictureBox65.Click, PictureBox67.Click, PictureBox69.Click, PictureBox71.Click, PictureBox73.Click, PictureBox75.Click, PictureBox77.Click, PictureBox79.Click
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        ' PictureBox42, 43 and 45 through 63 map in order to the consecutive codes 17 to 28; for
        ' example, PictureBox42 gives 17 and PictureBox63 gives 28.
        Select Case pic.Name
            Case PictureBox42.Name
                Common.ComCmd.RemoteControl = 17
            Case PictureBox43.Name
                Common.ComCmd.RemoteControl = 18
            Case PictureBox45.Name
                Common.ComCmd.RemoteControl = 19
            Case PictureBox47.Name
                Common.ComCmd.RemoteControl = 20
            Case PictureBox49.Name
                Common.ComCmd.RemoteControl = 21
            Case PictureBox51.Name
                Common.ComCmd.RemoteControl = 22
            Case PictureBox53.Name
                Common.ComCmd.RemoteControl = 23
            Case PictureBox55.Name
                Common.ComCmd.RemoteControl = 24
            Case PictureBox57.Name
                Common.ComCmd.RemoteControl = 25
            Case PictureBox59.Name
                Common.ComCmd.RemoteControl = 26
            Case PictureBox61.Name
                Common.ComCmd.RemoteControl = 27
            Case PictureBox63.Name
                Common.ComCmd.RemoteControl = 28


            ' The two speed groups interleave: PictureBox65 to 71 take the odd codes 33 to 39, and
            ' PictureBox73 to 79 take the even codes 34 to 40.
            Case PictureBox65.Name
                Common.ComCmd.RemoteControl = 33
            Case PictureBox67.Name
                Common.ComCmd.RemoteControl = 35
            Case PictureBox69.Name
                Common.ComCmd.RemoteControl = 37
            Case PictureBox71.Name
                Common.ComCmd.RemoteControl = 39

            Case PictureBox73.Name
                Common.ComCmd.RemoteControl = 34
            Case PictureBox75.Name
                Common.ComCmd.RemoteControl = 36
            Case PictureBox77.Name
                Common.ComCmd.RemoteControl = 38
            Case PictureBox79.Name
                Common.ComCmd.RemoteControl = 40
            Case Else
        End Select
        ' This runs after the Select even when Case Else matched. An unlisted sender would
        ' therefore change only the value and leave the previous code in place.
        Common.RemoteControlValue = &HFF00
    End Sub
    ''' <summary>
    ''' Handles the off buttons, which reuse codes 17 to 28 in the same order as the output row.
    ''' PictureBox81 and PictureBox42 both store 17 and differ only in the value written afterwards.
    ''' </summary>
    Private Sub PictureBox81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox81.Click, PictureBox83.Click, PictureBox85.Click, PictureBox87.Click, _
            PictureBox89.Click, PictureBox91.Click, PictureBox93.Click, PictureBox95.Click, PictureBox97.Click, PictureBox99.Click, PictureBox101.Click, PictureBox103.Click
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        Select Case pic.Name
            Case PictureBox81.Name
                Common.ComCmd.RemoteControl = 17
            Case PictureBox83.Name
                Common.ComCmd.RemoteControl = 18
            Case PictureBox85.Name
                Common.ComCmd.RemoteControl = 19
            Case PictureBox87.Name
                Common.ComCmd.RemoteControl = 20
            Case PictureBox89.Name
                Common.ComCmd.RemoteControl = 21
            Case PictureBox91.Name
                Common.ComCmd.RemoteControl = 22
            Case PictureBox93.Name
                Common.ComCmd.RemoteControl = 23
            Case PictureBox95.Name
                Common.ComCmd.RemoteControl = 24
            Case PictureBox97.Name
                Common.ComCmd.RemoteControl = 25
            Case PictureBox99.Name
                Common.ComCmd.RemoteControl = 26
            Case PictureBox101.Name
                Common.ComCmd.RemoteControl = 27
            Case PictureBox103.Name
                Common.ComCmd.RemoteControl = 28
            Case Else
        End Select
        ' Zero here against &HFF00 in the output handler is what separates an off command from an
        ' on command for the same code.
        Common.RemoteControlValue = 0
    End Sub
    ''' <summary>
    ''' One hover handler covers all 32 output, speed and off boxes. It gives them the same alpha 50
    ''' tint and hand cursor as the mode buttons, then chooses the tooltip by group.
    ''' </summary>
    Private Sub PictureBox42_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.MouseEnter, PictureBox43.MouseEnter, PictureBox45.MouseEnter, PictureBox47.MouseEnter, _
            PictureBox49.MouseEnter, PictureBox51.MouseEnter, PictureBox53.MouseEnter, PictureBox55.MouseEnter, PictureBox57.MouseEnter, PictureBox59.MouseEnter, PictureBox61.MouseEnter, _
            PictureBox63.MouseEnter, PictureBox65.MouseEnter, PictureBox67.MouseEnter, PictureBox69.MouseEnter, PictureBox71.MouseEnter, PictureBox73.MouseEnter, PictureBox75.MouseEnter, _
            PictureBox77.MouseEnter, PictureBox79.MouseEnter, _
            PictureBox81.MouseEnter, PictureBox83.MouseEnter, PictureBox85.MouseEnter, PictureBox87.MouseEnter, _
            PictureBox89.MouseEnter, PictureBox91.MouseEnter, PictureBox93.MouseEnter, PictureBox95.MouseEnter, PictureBox97.MouseEnter, PictureBox99.MouseEnter, PictureBox101.MouseEnter, PictureBox103.MouseEnter
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        pic.BackColor = System.Drawing.Color.FromArgb(50, 172, 0, 247)
        pic.Cursor = Cursors.Hand
        ' Tooltip groups follow the click mapping: the boxes sending 17 to 28 with &HFF00 get the
        ' output text, their value-0 counterparts get the off text, and the odd-code and even-code
        ' speed groups each get their own text.
        Select Case pic.Name
            Case PictureBox42.Name, PictureBox43.Name, PictureBox45.Name, PictureBox47.Name, _
            PictureBox49.Name, PictureBox51.Name, PictureBox53.Name, PictureBox55.Name, PictureBox57.Name, PictureBox59.Name, PictureBox61.Name, PictureBox63.Name
                SetTip(pic, "输出", "輸出", "Output")
            Case PictureBox81.Name, PictureBox83.Name, PictureBox85.Name, PictureBox87.Name, _
            PictureBox89.Name, PictureBox91.Name, PictureBox93.Name, PictureBox95.Name, PictureBox97.Name, PictureBox99.Name, PictureBox101.Name, PictureBox103.Name
                SetTip(pic, "关闭", "關閉", "Off")
            Case PictureBox65.Name, PictureBox67.Name, PictureBox69.Name, PictureBox71.Name
                SetTip(pic, "加速", "加速", "Decelerate")
            Case PictureBox73.Name, PictureBox75.Name, PictureBox77.Name, PictureBox79.Name
                SetTip(pic, "减速", "減速", "Accelerate")
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' Pressed state for the same 32 boxes, with the tint at alpha 100, as for the mode buttons.
    ''' </summary>
    Private Sub PictureBox42_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox42.MouseDown, PictureBox43.MouseDown, PictureBox45.MouseDown, PictureBox47.MouseDown, _
            PictureBox49.MouseDown, PictureBox51.MouseDown, PictureBox53.MouseDown, PictureBox55.MouseDown, PictureBox57.MouseDown, PictureBox59.MouseDown, PictureBox61.MouseDown, _
            PictureBox63.MouseDown, PictureBox65.MouseDown, PictureBox67.MouseDown, PictureBox69.MouseDown, PictureBox71.MouseDown, PictureBox73.MouseDown, PictureBox75.MouseDown, PictureBox77.MouseDown, PictureBox79.MouseDown, _
            PictureBox81.MouseDown, PictureBox83.MouseDown, PictureBox85.MouseDown, PictureBox87.MouseDown, _
            PictureBox89.MouseDown, PictureBox91.MouseDown, PictureBox93.MouseDown, PictureBox95.MouseDown, PictureBox97.MouseDown, PictureBox99.MouseDown, PictureBox101.MouseDown, PictureBox103.MouseDown
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        pic.BackColor = System.Drawing.Color.FromArgb(100, 172, 0, 247)
    End Sub

    ''' <summary>
    ''' Clears the tint when the pointer leaves; the hand cursor set on enter is left on the box.
    ''' </summary>
    Private Sub PictureBox42_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox42.MouseLeave, PictureBox43.MouseLeave, PictureBox45.MouseLeave, PictureBox47.MouseLeave, _
            PictureBox49.MouseLeave, PictureBox51.MouseLeave, PictureBox53.MouseLeave, PictureBox55.MouseLeave, PictureBox57.MouseLeave, PictureBox59.MouseLeave, PictureBox61.MouseLeave, _
            PictureBox63.MouseLeave, PictureBox65.MouseLeave, PictureBox67.MouseLeave, PictureBox69.MouseLeave, PictureBox71.MouseLeave, PictureBox73.MouseLeave, PictureBox75.MouseLeave, PictureBox77.MouseLeave, PictureBox79.MouseLeave, _
            PictureBox81.MouseLeave, PictureBox83.MouseLeave, PictureBox85.MouseLeave, PictureBox87.MouseLeave, _
            PictureBox89.MouseLeave, PictureBox91.MouseLeave, PictureBox93.MouseLeave, PictureBox95.MouseLeave, PictureBox97.MouseLeave, PictureBox99.MouseLeave, PictureBox101.MouseLeave, PictureBox103.MouseLeave
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        pic.BackColor = Color.Transparent

    End Sub

    ''' <summary>
    ''' Restores the alpha 50 hover tint on release so the box still looks hovered until the pointer
    ''' leaves.
    ''' </summary>
    Private Sub PictureBox42_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox42.MouseUp, PictureBox43.MouseUp, PictureBox45.MouseUp, PictureBox47.MouseUp, _
            PictureBox49.MouseUp, PictureBox51.MouseUp, PictureBox53.MouseUp, PictureBox55.MouseUp, PictureBox57.MouseUp, PictureBox59.MouseUp, PictureBox61.MouseUp, _
            PictureBox63.MouseUp, PictureBox65.MouseUp, PictureBox67.MouseUp, PictureBox69.MouseUp, PictureBox71.MouseUp, PictureBox73.MouseUp, PictureBox75.MouseUp, PictureBox77.MouseUp, PictureBox79.MouseUp, _
            PictureBox81.MouseUp, PictureBox83.MouseUp, PictureBox85.MouseUp, PictureBox87.MouseUp, _
            PictureBox89.MouseUp, PictureBox91.MouseUp, PictureBox93.MouseUp, PictureBox95.MouseUp, PictureBox97.MouseUp, PictureBox99.MouseUp, PictureBox101.MouseUp, PictureBox103.MouseUp
        Dim pic As PictureBox
        pic = CType(sender, PictureBox)
        pic.BackColor = System.Drawing.Color.FromArgb(50, 172, 0, 247)
    End Sub
#End Region
End Class
