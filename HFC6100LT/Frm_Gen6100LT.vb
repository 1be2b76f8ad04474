' Shows the controller's live status. Timer1 is started on load and repaints labels and lamp
' pictures on every tick. Values come from the shared arrays RealTimeData (whole words) and
' RealTimeByteData (bit-packed bytes), and names come from BigConfig_1000 config entries. Load
' sets the shared ReadMonitorData flag before the timer starts, and FormClosed clears it again.
' While the shared ComData_Err flag is set, every tick blanks the readings and lamps instead of
' refreshing them. Otherwise it also rebuilds the shutdown alarm list shown in ListBox1.
Imports HFC6100LT.Define_4020T
Imports HFC6100LT.ParaSet_4020T
Partial Public Class Frm_Gen6100LT
    Inherits Form

    ''' <summary>
    ''' The whole repaint is redone on every tick, with no memory of the previous tick except the
    ''' alarm list contents and the header colour. Both branches write the same labels and pictures,
    ''' so a display stays consistent when ComData_Err flips either way.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' On a communication error each reading label gets the "- - -" placeholder. The name
        ' labels and Panel2/Panel3 are not touched, so they keep whatever the last good tick set.
        If NorleNix.Common.ComData_Err Then
            Label2.Text = "- - -"
            Label6.Text = "- - -"
            Label8.Text = "- - -"
            Label10.Text = "- - -"
            Label16.Text = "- - -"
            Label33.Text = "- - -"
            Label31.Text = "- - -"
            Label29.Text = "- - -"
            Label27.Text = "- - -"
            Label18.Text = "- - -"
            Label40.Text = "- - -"
            Label41.Text = "- - -"
            Label44.Text = "- - -"
            Label45.Text = "- - -"
            Label46.Text = "- - -"
            Label47.Text = "- - -"
            Label48.Text = "- - -"
            Label51.Text = "- - -"
            Label52.Text = "- - -"
            Label53.Text = "- - -"
            Label57.Text = "- - -"
            Label58.Text = "- - -"
            Label118.Text = "- - -"
            Label120.Text = "- - -"
            Label15.Text = "- - -"
            Label20.Text = "- - -"
            Label24.Text = "- - -"
            Label59.Text = "- - -"
            Label60.Text = "- - -"
            Label61.Text = "- - -"
            Label62.Text = "- - -"
            Label71.Text = "- - -"
            Label70.Text = "- - -"
            Label69.Text = "- - -"
            ' The alarm header and list are hidden so shutdowns from before the error are not left
            ' on screen.
            Label43.Visible = False
            ListBox1.Visible = False
            PictureBox14.Image = My.Resources.Green_Ulight
            PictureBox15.Image = My.Resources.Green_Ulight
            PictureBox16.Image = My.Resources.Green_Ulight
            PictureBox17.Image = My.Resources.Green_Ulight
            PictureBox5.Image = My.Resources.Green_Ulight
            PictureBox6.Image = My.Resources.Green_Ulight
            PictureBox9.Image = My.Resources.Green_Ulight
            PictureBox10.Image = My.Resources.Green_Ulight
            PictureBox13.Image = My.Resources.Green_Ulight
            PictureBox18.Image = My.Resources.Green_Ulight
            PictureBox19.Image = My.Resources.Green_Ulight
            PictureBox20.Image = My.Resources.Green_Ulight
            ' Input lamps fall back to the 开关_断 image, while the output lamp groups above and
            ' below fall back to Green_Ulight.
            PictureBox1.Image = My.Resources.开关_断
            PictureBox2.Image = My.Resources.开关_断
            PictureBox3.Image = My.Resources.开关_断
            PictureBox4.Image = My.Resources.开关_断
            PictureBox41.Image = My.Resources.开关_断
            PictureBox11.Image = My.Resources.开关_断
            PictureBox12.Image = My.Resources.开关_断
            PictureBox21.Image = My.Resources.开关_断
            PictureBox22.Image = My.Resources.开关_断
            PictureBox23.Image = My.Resources.开关_断
            PictureBox24.Image = My.Resources.开关_断
            PictureBox25.Image = My.Resources.开关_断
            PictureBox26.Image = My.Resources.开关_断
            PictureBox27.Image = My.Resources.开关_断
            PictureBox28.Image = My.Resources.开关_断
            PictureBox29.Image = My.Resources.开关_断
            PictureBox30.Image = My.Resources.开关_断
            PictureBox31.Image = My.Resources.开关_断
            PictureBox32.Image = My.Resources.Green_Ulight
            PictureBox33.Image = My.Resources.Green_Ulight
            PictureBox34.Image = My.Resources.Green_Ulight
            PictureBox35.Image = My.Resources.Green_Ulight
            ' Both status LEDs go gray here, but the panels they control in the normal branch keep
            ' their last visibility.
            PictureBox38.Image = My.Resources.Led_Q_gray
            PictureBox37.Image = My.Resources.Led_Q_gray

        Else

            ' Temperatures come from the even words 0 to 8 through GetTempValue, all with the same
            ' second argument 1.
            Label2.Text = NorleNix.SharedFun.GetTempValue(RealTimeData(0), 1)
            Label6.Text = NorleNix.SharedFun.GetTempValue(RealTimeData(2), 1)
            Label8.Text = NorleNix.SharedFun.GetTempValue(RealTimeData(4), 1)
            Label10.Text = NorleNix.SharedFun.GetTempValue(RealTimeData(6), 1)
            Label16.Text = NorleNix.SharedFun.GetTempValue(RealTimeData(8), 1)

            ' The odd words 1, 3, 5 and 7 are shown through GetMonitorValue, which the file uses
            ' for the other non-temperature readings too.
            Label33.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(1), 1)
            Label31.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(3), 1)
            Label29.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(5), 1)
            Label27.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(7), 1)

            Label18.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(9), 1)
            ' Twelve labels each join three consecutive words from 12 to 47 with colons and no
            ' zero padding. For example, the values 5, 3 and 9 show as "5:3:9". These are the same
            ' labels that JudgeVisible receives further down, in the same order.
            Label40.Text = RealTimeData(12) & ":" & RealTimeData(13) & ":" & RealTimeData(14)
            Label41.Text = RealTimeData(15) & ":" & RealTimeData(16) & ":" & RealTimeData(17)
            Label44.Text = RealTimeData(18) & ":" & RealTimeData(19) & ":" & RealTimeData(20)
            Label45.Text = RealTimeData(21) & ":" & RealTimeData(22) & ":" & RealTimeData(23)
            Label46.Text = RealTimeData(24) & ":" & RealTimeData(25) & ":" & RealTimeData(26)
            Label47.Text = RealTimeData(27) & ":" & RealTimeData(28) & ":" & RealTimeData(29)
            Label48.Text = RealTimeData(30) & ":" & RealTimeData(31) & ":" & RealTimeData(32)
            Label51.Text = RealTimeData(33) & ":" & RealTimeData(34) & ":" & RealTimeData(35)
            Label52.Text = RealTimeData(36) & ":" & RealTimeData(37) & ":" & RealTimeData(38)
            Label53.Text = RealTimeData(39) & ":" & RealTimeData(40) & ":" & RealTimeData(41)
            Label57.Text = RealTimeData(42) & ":" & RealTimeData(43) & ":" & RealTimeData(44)
            Label58.Text = RealTimeData(45) & ":" & RealTimeData(46) & ":" & RealTimeData(47)
            ' For each date part, Right keeps the last two characters of the word, Val turns them
            ' into a number, and "00" pads it to two digits. So 2023 becomes "23" and 7 becomes
            ' "07", giving for example "2023-07-15". Word 60 is appended unformatted in
            ' parentheses.
            Label118.Text = "20" + Format(Val(Microsoft.VisualBasic.Right(RealTimeData(57), 2)), "00") + "-" + Format(Val(Microsoft.VisualBasic.Right(RealTimeData(58), 2)), "00") + "-" + Format(Val(Microsoft.VisualBasic.Right(RealTimeData(59), 2)), "00") + "(" & RealTimeData(60) & ")"
            ' The clock uses the same two-digit trimming as the date, applied to words 61, 62 and
            ' 63.
            Label120.Text = Format(Val(Microsoft.VisualBasic.Right(RealTimeData(61), 2)), "00") + ":" + Format(Val(Microsoft.VisualBasic.Right(RealTimeData(62), 2)), "00") + ":" + Format(Val(Microsoft.VisualBasic.Right(RealTimeData(63), 2)), "00")

            ' Words 52 and 53 hold tenths, so 245 is shown as "V 24.5".
            Label15.Text = "V " & Format(RealTimeData(52) / 10, "0.0")
            Label20.Text = "V " & Format(RealTimeData(53) / 10, "0.0")
            ' This is a second date built the same way from words 64 to 66, but with no
            ' parenthesised part.
            Label24.Text = "20" + Format(Val(Microsoft.VisualBasic.Right(RealTimeData(64), 2)), "00") + "-" + Format(Val(Microsoft.VisualBasic.Right(RealTimeData(65), 2)), "00") + "-" + Format(Val(Microsoft.VisualBasic.Right(RealTimeData(66), 2)), "00")
            ' Words 48 to 51 pass -1 as the second argument rather than 1, and a percent sign is
            ' appended.
            Label59.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(48), -1) & "%"
            Label60.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(49), -1) & "%"
            Label61.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(50), -1) & "%"
            Label62.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(51), -1) & "%"

            ' Words 10, 55 and 56 get unit suffixes, and word 55 is the only one of the three
            ' passed -1.
            Label71.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(10), 1) & " V"
            Label70.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(55), -1) & " °C"
            Label69.Text = NorleNix.SharedFun.GetMonitorValue(RealTimeData(56), 1) & " °C"

            '输出
            SetOutputPic(RealTimeByteData(11), 0, PictureBox14)
            ' Each call pairs one bit of a status byte with one picture box. Byte 11 bits 0 to 7
            ' and byte 12 bits 0 to 3 cover the first twelve output lamps, in picture order.
            SetOutputPic(RealTimeByteData(11), 1, PictureBox15)
            SetOutputPic(RealTimeByteData(11), 2, PictureBox16)
            SetOutputPic(RealTimeByteData(11), 3, PictureBox17)
            SetOutputPic(RealTimeByteData(11), 4, PictureBox5)
            SetOutputPic(RealTimeByteData(11), 5, PictureBox6)
            SetOutputPic(RealTimeByteData(11), 6, PictureBox9)
            SetOutputPic(RealTimeByteData(11), 7, PictureBox10)
            SetOutputPic(RealTimeByteData(12), 0, PictureBox13)
            SetOutputPic(RealTimeByteData(12), 1, PictureBox18)
            SetOutputPic(RealTimeByteData(12), 2, PictureBox19)
            SetOutputPic(RealTimeByteData(12), 3, PictureBox20)
            'input1-8
            '输入  低8位
            SetInputPic(RealTimeByteData(8), 0, PictureBox1)
            ' The input lamps take eighteen bits in all: byte 8 bits 0 to 7, byte 9 bits 0 to 7,
            ' then byte 10 bits 0 and 1. Bits 2 to 7 of byte 10 are not shown.
            SetInputPic(RealTimeByteData(8), 1, PictureBox2)
            SetInputPic(RealTimeByteData(8), 2, PictureBox3)
            SetInputPic(RealTimeByteData(8), 3, PictureBox4)
            SetInputPic(RealTimeByteData(8), 4, PictureBox41)
            SetInputPic(RealTimeByteData(8), 5, PictureBox11)
            SetInputPic(RealTimeByteData(8), 6, PictureBox12)
            SetInputPic(RealTimeByteData(8), 7, PictureBox21)
            ' input9-16
            SetInputPic(RealTimeByteData(9), 0, PictureBox22)
            SetInputPic(RealTimeByteData(9), 1, PictureBox23)
            SetInputPic(RealTimeByteData(9), 2, PictureBox24)
            SetInputPic(RealTimeByteData(9), 3, PictureBox25)
            SetInputPic(RealTimeByteData(9), 4, PictureBox26)
            SetInputPic(RealTimeByteData(9), 5, PictureBox27)
            SetInputPic(RealTimeByteData(9), 6, PictureBox28)
            SetInputPic(RealTimeByteData(9), 7, PictureBox29)
            'input17-18
            SetInputPic(RealTimeByteData(10), 0, PictureBox30)
            SetInputPic(RealTimeByteData(10), 1, PictureBox31)

            ' The upper four bits of byte 12 drive the second lamp group, PictureBox32 to 35,
            ' which the error branch also resets to Green_Ulight.
            SetOutputPic(RealTimeByteData(12), 4, PictureBox32)
            SetOutputPic(RealTimeByteData(12), 5, PictureBox33)
            SetOutputPic(RealTimeByteData(12), 6, PictureBox34)
            SetOutputPic(RealTimeByteData(12), 7, PictureBox35)

            ' The twelve output names come from config entries 183 to 205 in steps of two.
            ' GetLanString picks a text from the three Output_20 string sets using the entry's
            ' ModValue. The same twelve entries feed JudgeVisible below.
            Label42.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(183).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label21.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(185).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label22.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(187).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label23.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(189).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label49.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(191).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label19.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(193).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label26.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(195).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label35.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(197).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label36.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(199).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label37.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(201).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label38.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(203).ModValue, Output_20_C, Output_20_TW, Output_20_E)
            Label39.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(205).ModValue, Output_20_C, Output_20_TW, Output_20_E)


            ' The input names use config entries 212 to 260 in steps of three, one per input lamp.
            Label56.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(212).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label66.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(215).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label55.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(218).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label54.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(221).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label50.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(224).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label3.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(227).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label4.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(230).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label67.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(233).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label72.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(236).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label76.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(239).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label77.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(242).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label78.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(245).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label79.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(248).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label80.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(251).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label81.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(254).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label82.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(257).ModValue, Input_20_C, Input_20_TW, Input_20_E)
            Label83.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(260).ModValue, Input_20_C, Input_20_TW, Input_20_E)

            ' Entry 263 continues the step of three and gives the eighteenth input name.
            Label86.Text = NorleNix.SharedFun.GetLanString(BigConfig_1000.ConfigList(263).ModValue, Input_20_C, Input_20_TW, Input_20_E)

            ' Bit 1 of byte 7 lights PictureBox38. The bit 0 block below runs afterwards and
            ' always sets Panel2 and Panel3 itself, so their final visibility on each tick follows
            ' bit 0.
            If NorleNix.SharedFun.BitByteN(RealTimeByteData(7), 1) Then
                PictureBox38.Image = My.Resources.Led_Q_red
                Panel2.Visible = False
                Panel3.Visible = False
            Else
                PictureBox38.Image = My.Resources.Led_Q_gray
            End If
            ' Bit 0 of byte 7 lights PictureBox37 and shows both panels, and a clear bit hides
            ' them.
            If NorleNix.SharedFun.BitByteN(RealTimeByteData(7), 0) Then
                PictureBox37.Image = My.Resources.Led_Q_red
                Panel2.Visible = True
                Panel3.Visible = True
            Else
                PictureBox37.Image = My.Resources.Led_Q_gray
                Panel2.Visible = False
                Panel3.Visible = False
            End If
            '-------add警告信息列表-----------------------------------
            ShutDownList.Clear()
            ' The list was emptied just above, so it holds only the current tick's shutdowns. Each
            ' call gets one byte, a first and last bit, and three string sets: byte 1 bits 0 to 7,
            ' byte 2 bits 0 to 1, byte 4 bits 0 to 1, byte 5 bits 0 to 7, and byte 6 bits 0 to 3.
            ' Byte 3 is not read here.
            GetAlarmStr(ShutDownList, RealTimeByteData(1), 0, 7, ShutDown1_C, ShutDown1_TW, ShutDown1_E)
            GetAlarmStr(ShutDownList, RealTimeByteData(2), 0, 1, ShutDown2_C, ShutDown2_TW, ShutDown2_E)
            GetAlarmStr(ShutDownList, RealTimeByteData(4), 0, 1, ShutDown3_C, ShutDown3_TW, ShutDown3_E)
            GetAlarmStr(ShutDownList, RealTimeByteData(5), 0, 7, ShutDown4_C, ShutDown4_TW, ShutDown4_E)
            GetAlarmStr(ShutDownList, RealTimeByteData(6), 0, 3, ShutDown5_C, ShutDown5_TW, ShutDown5_E)

            ' With no shutdowns both the header and the list are hidden, and the header keeps
            ' whatever colours it last had.
            If ShutDownList.Count = 0 Then
                Label43.Visible = False
                ListBox1.Visible = False
            Else
                Dim i As Int32 = 0
                Label43.Visible = True
                ListBox1.Visible = True
                ' The list box is refilled only when the count changes or an entry's text differs,
                ' so an unchanged alarm set is not rewritten every tick. After a refill the
                ' remaining comparisons find equal texts, so the loop does not refill again.
                If ShutDownList.Count <> ListBox1.Items.Count Then
                    ListBox1.Items.Clear()
                    ListBox1.Items.AddRange(ShutDownList.ToArray())
                Else
                    For i = 0 To ShutDownList.Count - 1
                        If ShutDownList(i) <> ListBox1.Items(i).ToString Then
                            ListBox1.Items.Clear()
                            ListBox1.Items.AddRange(ShutDownList.ToArray())
                        End If
                    Next
                End If
                ' The header shows the LabelShutdown text followed by the count, for example "(3)"
                ' for three active shutdowns.
                Label43.Text = LabelShutdown & "(" & ShutDownList.Count & ")"
                ' The colours swap on each tick while any shutdown is active, so the header blinks
                ' red and white with a period of two timer intervals.
                If Label43.BackColor = Color.Red Then
                    Label43.BackColor = Color.White
                    Label43.ForeColor = Color.Red
                Else
                    Label43.BackColor = Color.Red
                    Label43.ForeColor = Color.White
                End If

            End If
            ' Each call passes one output's config value, four picture boxes and that output's
            ' timer label. The twelve rows match config entries 183 to 205 to Label40 through
            ' Label58 in the same order as the name and timer labels above.
            JudgeVisible(BigConfig_1000.ConfigList(183).ModValue, Me.PictureBox39, Me.PictureBox42, Me.PictureBox82, Me.PictureBox81, Me.Label40)
            JudgeVisible(BigConfig_1000.ConfigList(185).ModValue, Me.PictureBox44, Me.PictureBox43, Me.PictureBox84, Me.PictureBox83, Me.Label41)
            JudgeVisible(BigConfig_1000.ConfigList(187).ModValue, Me.PictureBox46, Me.PictureBox45, Me.PictureBox86, Me.PictureBox85, Me.Label44)
            JudgeVisible(BigConfig_1000.ConfigList(189).ModValue, Me.PictureBox48, Me.PictureBox47, Me.PictureBox88, Me.PictureBox87, Me.Label45)
            JudgeVisible(BigConfig_1000.ConfigList(191).ModValue, Me.PictureBox50, Me.PictureBox49, Me.PictureBox90, Me.PictureBox89, Me.Label46)
            JudgeVisible(BigConfig_1000.ConfigList(193).ModValue, Me.PictureBox52, Me.PictureBox51, Me.PictureBox92, Me.PictureBox91, Me.Label47)

            JudgeVisible(BigConfig_1000.ConfigList(195).ModValue, Me.PictureBox54, Me.PictureBox53, Me.PictureBox94, Me.PictureBox93, Me.Label48)
            JudgeVisible(BigConfig_1000.ConfigList(197).ModValue, Me.PictureBox56, Me.PictureBox55, Me.PictureBox96, Me.PictureBox95, Me.Label51)
            JudgeVisible(BigConfig_1000.ConfigList(199).ModValue, Me.PictureBox58, Me.PictureBox57, Me.PictureBox98, Me.PictureBox97, Me.Label52)
            JudgeVisible(BigConfig_1000.ConfigList(201).ModValue, Me.PictureBox60, Me.PictureBox59, Me.PictureBox100, Me.PictureBox99, Me.Label53)
            JudgeVisible(BigConfig_1000.ConfigList(203).ModValue, Me.PictureBox62, Me.PictureBox61, Me.PictureBox102, Me.PictureBox101, Me.Label57)
            JudgeVisible(BigConfig_1000.ConfigList(205).ModValue, Me.PictureBox64, Me.PictureBox63, Me.PictureBox104, Me.PictureBox103, Me.Label58)


        End If
    End Sub

    ''' <summary>As on the date/time page: the cycle reads the monitor words while the page is open.</summary>
    Private Sub Frm_Gen6100LT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Language texts are applied before polling and the timer start, so the first tick already
        ' draws the names in the selected language.
        Linguister()
        ' The clickable boxes lie on the button pictures; the designer put several under them.
        For Each Pic As PictureBox In New PictureBox() {PictureBox42, PictureBox43, PictureBox45, PictureBox47, PictureBox49, PictureBox51, PictureBox53, PictureBox55, PictureBox57, PictureBox59, PictureBox61, PictureBox63,
                PictureBox65, PictureBox67, PictureBox69, PictureBox71, PictureBox73, PictureBox75, PictureBox77, PictureBox79,
                PictureBox81, PictureBox83, PictureBox85, PictureBox87, PictureBox89, PictureBox91, PictureBox93, PictureBox95, PictureBox97, PictureBox99, PictureBox101, PictureBox103}
            Pic.BringToFront()
        Next
        ' The flag is set before the timer is enabled, so the shared arrays can begin filling by
        ' the time ticks start repainting from them.
        NorleNix.Common.ComCmd.ReadMonitorData = True
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Clearing the flag when the form closes turns monitor-word reading off again, pairing with
    ''' the set in Load.
    ''' </summary>
    Private Sub Frm_Gen6100LT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        NorleNix.Common.ComCmd.ReadMonitorData = False
    End Sub
End Class
