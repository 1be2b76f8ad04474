' Refreshes the generator-status form on each timer tick from the live controller data held in
' Define_4020T (word registers in RealTimeData, bit-packed bytes in RealTimeByteData) and from the
' BigConfig_* configuration tables. When ComData_Err is set, every reading is replaced by a
' placeholder and the method returns early. Otherwise it formats sensor values, and the
' configuration decides which auxiliary channels and I/O points are enabled. It then picks
' localized status and I/O names through GetLanString and sets indicator images through
' SetInputPic and SetOutputPic. It ends by rebuilding the shutdown, trip and alarm lists and
' flashing their headers.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Partial Public Class Frm_GenStatus_4020T
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per Timer1 interval and rewrites every control, so each control shows only the
    ''' data from the latest tick. Control order matters in one respect: the error branch must run
    ''' first and exit before any register is read.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Loop index used only when comparing the shutdown list against ListBox1.
        Dim jj As Integer
        ' Loop index shared by the trip and alarm comparisons; the loops run one after another, so
        ' reusing it is harmless.
        Dim iTemp As Integer

        ' With a communication error, the registers cannot be relied on, so the form falls back to
        ' a neutral state and returns without touching the data arrays.
        If ComData_Err Then
            ' Numeric readouts show the "- - -" placeholder in place of stale values.
            Label9.Text = "- - -"
            Label10.Text = "- - -"
            Label11.Text = "- - -"
            Label32.Text = "- - -"
            Label33.Text = "- - -"
            Label34.Text = "- - -"
            Label35.Text = "- - -"
            Label8.Text = "- - -"
            Label7.Text = "- - -"

            ' Status lines are hidden entirely, not blanked, while there is no data.
            Label36.Visible = False
            Label30.Visible = False
            Label48.Visible = False
            Label45.Visible = False

            ' The remote-start line and the three indicators fed from RealTimeByteData(8) are
            ' reset along with the status lines.
            Label1.Visible = False
            PictureBox30.Image = My.Resources.Green_Ulight
            PictureBox31.Image = My.Resources.Green_Ulight
            PictureBox32.Image = My.Resources.Green_Ulight

            Label91.Text = "- - -"
            Label92.Text = "- - -"
            Label90.Text = "- - -"
            PictureBox45.Image = My.Resources.Green_Ulight
            PictureBox8.Image = My.Resources.Green_Ulight
            PictureBox7.Image = My.Resources.Green_Ulight

            ' Input and output captions are restored from the InputStr and OutputStr arrays
            ' (inputs 0–6, outputs 0–4), because the configured names cannot be read without
            ' communication.
            Label56.Text = InputStr(0)
            Label66.Text = InputStr(1)
            Label55.Text = InputStr(2)
            Label54.Text = InputStr(3)
            Label50.Text = InputStr(4)

            Label3.Text = InputStr(5)
            Label4.Text = InputStr(6)
            ' Every input indicator gets the same image, so no input appears active.
            PictureBox1.Image = My.Resources.开关_断
            PictureBox2.Image = My.Resources.开关_断
            PictureBox3.Image = My.Resources.开关_断
            PictureBox4.Image = My.Resources.开关_断
            PictureBox41.Image = My.Resources.开关_断
            PictureBox11.Image = My.Resources.开关_断
            PictureBox12.Image = My.Resources.开关_断

            Label42.Text = OutputStr(0)
            Label21.Text = OutputStr(1)
            Label22.Text = OutputStr(2)
            Label23.Text = OutputStr(3)
            Label49.Text = OutputStr(4)

            ' Output indicators fed from RealTimeByteData(7) are reset to the same image as the
            ' other indicators. PictureBox39 is not listed here.
            PictureBox14.Image = My.Resources.Green_Ulight
            PictureBox15.Image = My.Resources.Green_Ulight
            PictureBox16.Image = My.Resources.Green_Ulight
            PictureBox17.Image = My.Resources.Green_Ulight
            PictureBox5.Image = My.Resources.Green_Ulight

            ' Placeholder date and time text keeps the date and time fields the same width as real
            ' values.
            Label118.Text = "XX-XX-XX"
            Label120.Text = "XX:XX:XX"

            Label15.Text = "- - -"
            Label20.Text = "- - -"
            Label24.Text = "- - -"

            ' The alarm headers and lists are hidden, so the ListBox items left from the last good
            ' tick are not shown.
            Label43.Visible = False
            ListBox1.Visible = False
            Label6.Visible = False
            ListBox2.Visible = False
            Label46.Visible = False
            ListBox4.Visible = False
            Exit Sub
        End If

        ' Live readings are formatted by helpers that take a register value and, for some, a
        ' second argument, which is -1 for the speed register and 1 for both voltage registers.
        ' The unit text is appended here, not by the helper.
        Label9.Text = GetMonitorValue(Define_4020T.RealTimeData(23), -1) & " r/min"
        Label10.Text = GetMonitorValue(Define_4020T.RealTimeData(24), 1) & " V"
        Label11.Text = GetMonitorValue(Define_4020T.RealTimeData(25), 1) & " V"
        ' The pressure and level readouts (registers 19 and 21) get no unit suffix from this code.
        Label32.Text = GetPressValue(Define_4020T.RealTimeData(19), 0)
        Label33.Text = GetLevelValue(Define_4020T.RealTimeData(21))

        ' ConfigList(50) decides what auxiliary sensor 1 (register 64) is. Values 1, 2 and 3
        ' choose the temperature, pressure or level formatter and a matching caption. Any other
        ' value greys out both the caption and the value.
        Select Case Define_4020T.BigConfig_1600.ConfigList(50).ModValue
            ' Each caption branch picks one of three literal strings based on Language; any
            ' language other than the two Chinese options gets the English text.
            Case 1 'Temp1
                Label29.Enabled = True
                If Language = _Language.简体中文 Then
                    Label29.Text = "温度1"
                ElseIf Language = _Language.繁体中文 Then
                    Label29.Text = "溫度1"
                Else
                    Label29.Text = "Temp 1"
                End If

                Label34.Enabled = True
                Label34.Text = GetTempValue(Define_4020T.RealTimeData(64), 0)
            Case 2 'Press1
                Label29.Enabled = True
                If Language = _Language.简体中文 Then
                    Label29.Text = "机油压力2"
                ElseIf Language = _Language.繁体中文 Then
                    Label29.Text = "機油壓力2"
                Else
                    Label29.Text = "Oil Press 2"
                End If

                Label34.Enabled = True
                Label34.Text = GetPressValue(Define_4020T.RealTimeData(64), 0)
            Case 3 'Level1
                Label29.Enabled = True
                If Language = _Language.简体中文 Then
                    Label29.Text = "燃油位2"
                ElseIf Language = _Language.繁体中文 Then
                    Label29.Text = "燃油位2"
                Else
                    Label29.Text = "Fuel Level 2"
                End If

                Label34.Enabled = True
                Label34.Text = GetLevelValue(Define_4020T.RealTimeData(64))
            ' This also covers value 4, which is handled separately further down, where register
            ' 64 feeds Label7.
            Case Else
                Label29.Enabled = False
                If Language = _Language.简体中文 Then
                    Label29.Text = "可编程1"
                ElseIf Language = _Language.繁体中文 Then
                    Label29.Text = "可編程1"
                Else
                    Label29.Text = "Aux. Sensor1"
                End If

                Label34.Enabled = False
                Label34.Text = "- - -"
        End Select

        ' Same scheme as auxiliary sensor 1, but driven by ConfigList(83) and register 66 and
        ' shown in Label31 and Label35.
        Select Case Define_4020T.BigConfig_1600.ConfigList(83).ModValue
            Case 1 'Temp2
                Label31.Enabled = True
                If Language = _Language.简体中文 Then
                    Label31.Text = "温度2"
                ElseIf Language = _Language.繁体中文 Then
                    Label31.Text = "溫度2"
                Else
                    Label31.Text = "Temp 2"
                End If

                Label35.Enabled = True
                Label35.Text = GetTempValue(Define_4020T.RealTimeData(66), 0)
            Case 2 'Press2
                Label31.Enabled = True
                If Language = _Language.简体中文 Then
                    Label31.Text = "机油压力3"
                ElseIf Language = _Language.繁体中文 Then
                    Label31.Text = "機油壓力3"
                Else
                    Label31.Text = "Oil Press 3"
                End If

                Label35.Enabled = True
                Label35.Text = GetPressValue(Define_4020T.RealTimeData(66), 0)
            Case 3 'Level2
                Label31.Enabled = True
                If Language = _Language.简体中文 Then
                    Label31.Text = "燃油位3"
                ElseIf Language = _Language.繁体中文 Then
                    Label31.Text = "燃油位3"
                Else
                    Label31.Text = "Fuel Level 3"
                End If

                Label35.Enabled = True
                Label35.Text = GetLevelValue(Define_4020T.RealTimeData(66))
            Case Else
                Label31.Enabled = False
                If Language = _Language.简体中文 Then
                    Label31.Text = "可编程2"
                ElseIf Language = _Language.繁体中文 Then
                    Label31.Text = "可編程2"
                Else
                    Label31.Text = "Aux. Sensor2"
                End If

                Label35.Enabled = False
                Label35.Text = "- - -"
        End Select

        ' Register 63 is formatted as a voltage, with the same second argument as the other
        ' voltage readouts.
        Label8.Text = GetMonitorValue(Define_4020T.RealTimeData(63), 1) & " V"
        ' When ConfigList(50) is 4, register 64 is shown here as a temperature instead of in
        ' Label34, which the Select above has already greyed out. So for any one configuration
        ' value, only one of the two controls shows register 64.
        If Define_4020T.BigConfig_1600.ConfigList(50).ModValue = 4 Then
            Label25.Enabled = True
            Label7.Enabled = True
            Label7.Text = GetTempValue(Define_4020T.RealTimeData(64), 0)
        Else
            Label25.Enabled = False
            Label7.Enabled = False
            Label7.Text = "- - -"
        End If

        ' The register 38 state text always gets a string. A countdown in register 39 is appended
        ' as "   Ns" only when the state is not 0 and the countdown is not 0. For example, state 3
        ' with register 39 = 15 gives the text for 3 followed by "   15s".
        Label36.Visible = True
        Select Case Define_4020T.RealTimeData(38)  'ATSStatus3
            Case 0
                Label36.Text = GetLanString(Define_4020T.RealTimeData(38), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E)
            Case Else
                If Define_4020T.RealTimeData(39) = 0 Then
                    Label36.Text = GetLanString(Define_4020T.RealTimeData(38), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E)
                Else
                    Label36.Text = GetLanString(Define_4020T.RealTimeData(38), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E) & "   " & Define_4020T.RealTimeData(39) & "s"
                End If
        End Select

        ' Registers 59 and 60 follow the same pattern, and they also look up the ATSState4020T
        ' tables.
        Label30.Visible = True
        Select Case Define_4020T.RealTimeData(59)  'GensStatus3
            Case 0
                Label30.Text = GetLanString(Define_4020T.RealTimeData(59), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E)
            Case Else
                If Define_4020T.RealTimeData(60) = 0 Then
                    Label30.Text = GetLanString(Define_4020T.RealTimeData(59), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E)
                Else
                    Label30.Text = GetLanString(Define_4020T.RealTimeData(59), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E) & "   " & Define_4020T.RealTimeData(60) & "s"
                End If
        End Select

        Label48.Visible = True
        ' Generator states 0, 2, 8, 9 and 14 never show the register 35 countdown; every other
        ' state appends it when it is not 0.
        Select Case Define_4020T.RealTimeData(34)  'GensStatus1
            Case 0, 2, 8, 9, 14
                Label48.Text = GetLanString(Define_4020T.RealTimeData(34), ParaSet_4020T.GensStatus_C, ParaSet_4020T.GensStatus_TW, ParaSet_4020T.GensStatus_E)
            Case Else
                If Define_4020T.RealTimeData(35) = 0 Then
                    Label48.Text = GetLanString(Define_4020T.RealTimeData(34), ParaSet_4020T.GensStatus_C, ParaSet_4020T.GensStatus_TW, ParaSet_4020T.GensStatus_E)
                Else
                    Label48.Text = GetLanString(Define_4020T.RealTimeData(34), ParaSet_4020T.GensStatus_C, ParaSet_4020T.GensStatus_TW, ParaSet_4020T.GensStatus_E) & "   " & Define_4020T.RealTimeData(35) & "s"
                End If
        End Select

        ' The remote-start line is visible only for states 0 and 1, with the register 37 countdown
        ' appended when it is not 0. Any other value hides the line.
        Select Case Define_4020T.RealTimeData(36)  'RemoteStartStatus
            Case 0, 1
                Label1.Visible = True
                If (Define_4020T.RealTimeData(37) = 0) Then
                    Label1.Text = GetLanString(Define_4020T.RealTimeData(36), ParaSet_4020T.RemoteStartStatus_C, ParaSet_4020T.RemoteStartStatus_TW, ParaSet_4020T.RemoteStartStatus_E)
                Else
                    Label1.Text = GetLanString(Define_4020T.RealTimeData(36), ParaSet_4020T.RemoteStartStatus_C, ParaSet_4020T.RemoteStartStatus_TW, ParaSet_4020T.RemoteStartStatus_E) & "   " & Define_4020T.RealTimeData(37) & "s"
                End If
            Case Else
                Label1.Visible = False
        End Select
        ' Positions 2–4 of RealTimeByteData(8) drive the three indicators that the error branch
        ' resets.
        SetOutputPic(Define_4020T.RealTimeByteData(8), 2, PictureBox30)
        SetOutputPic(Define_4020T.RealTimeByteData(8), 3, PictureBox31)
        SetOutputPic(Define_4020T.RealTimeByteData(8), 4, PictureBox32)

        ' Label45 is shown only for states 0 and 1. The timer from register 41 is appended only
        ' when it is non-zero.
        Select Case Define_4020T.RealTimeData(40)    'MainStatus
            Case 0, 1
                Label45.Visible = True
                If (Define_4020T.RealTimeData(41) = 0) Then
                    Label45.Text = GetLanString(Define_4020T.RealTimeData(40), ParaSet_4020T.MainStatus_C, ParaSet_4020T.MainStatus_TW, ParaSet_4020T.MainStatus_E)
                Else
                    Label45.Text = GetLanString(Define_4020T.RealTimeData(40), ParaSet_4020T.MainStatus_C, ParaSet_4020T.MainStatus_TW, ParaSet_4020T.MainStatus_E) & "   " & Define_4020T.RealTimeData(41) & "s"
                End If
            Case Else
                Label45.Visible = False
        End Select
        ' Multiplication and addition bind tighter than &, so registers 42 and 43 are combined
        ' into one number before the text is joined. For example, 1 and 2345 give "12345",
        ' followed by ":" with registers 44 and 45.
        Label91.Text = Define_4020T.RealTimeData(42) * 10000 + Define_4020T.RealTimeData(43) & ":" & Define_4020T.RealTimeData(44) & ":" & Define_4020T.RealTimeData(45)
        ' This is the same high/low combination for registers 46 and 47. The Integer result is
        ' converted to text when it is assigned.
        Label92.Text = Define_4020T.RealTimeData(46) * 10000 + Define_4020T.RealTimeData(47)
        ' With ConfigList(9) at 0, hours and minutes come from registers 32 and 33. Otherwise a
        ' date is built from ConfigList(10) to (12): the year is offset by 2000 and the other two
        ' fields are padded to two digits, so 9 becomes "09".
        If Define_4020T.BigConfig_2100.ConfigList(9).ModValue = 0 Then
            Label90.Text = Define_4020T.RealTimeData(32) & " h " & Define_4020T.RealTimeData(33) & " min"
        Else
            Label90.Text = Define_4020T.BigConfig_2100.ConfigList(10).ModValue + 2000 & " - " & Format(Define_4020T.BigConfig_2100.ConfigList(11).ModValue, "00") & " - " & Format(Define_4020T.BigConfig_2100.ConfigList(12).ModValue, "00")
        End If

        ' Positions 3, 2 and 1 of RealTimeByteData(5) drive these three indicators.
        SetOutputPic(Define_4020T.RealTimeByteData(5), 3, PictureBox45)
        SetOutputPic(Define_4020T.RealTimeByteData(5), 2, PictureBox8)
        SetOutputPic(Define_4020T.RealTimeByteData(5), 1, PictureBox7)
        ' BigConfig_2000 ConfigList(6) = 1 enables input 5 (Label50 and PictureBox41), and = 0
        ' enables output Label23 and PictureBox17 further down. For values 0 and 1 exactly one of
        ' the pair is usable; any other value disables both.
        If Define_4020T.BigConfig_2000.ConfigList(6).ModValue = 1 Then
            Label50.Enabled = True
            PictureBox41.Enabled = True
        Else
            Label50.Enabled = False
            PictureBox41.Enabled = False
        End If
        ' Inputs 6 and 7 are usable only when their auxiliary-sensor setting is 0. Any sensor mode
        ' greys the input out, so each channel is either an input or a sensor.
        If Define_4020T.BigConfig_1600.ConfigList(50).ModValue = 0 Then
            Label3.Enabled = True
            PictureBox11.Enabled = True
        Else
            Label3.Enabled = False
            PictureBox11.Enabled = False
        End If
        If Define_4020T.BigConfig_1600.ConfigList(83).ModValue = 0 Then
            Label4.Enabled = True
            PictureBox12.Enabled = True
        Else
            Label4.Enabled = False
            PictureBox12.Enabled = False
        End If
        ' Input captions come from every third entry of BigConfig_1800 (0, 3, …, 18), and each
        ' value is looked up in the Input_20 tables for the current language.
        Label56.Text = GetLanString(Define_4020T.BigConfig_1800.ConfigList(0).ModValue, ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E)
        Label66.Text = GetLanString(Define_4020T.BigConfig_1800.ConfigList(3).ModValue, ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E)
        Label55.Text = GetLanString(Define_4020T.BigConfig_1800.ConfigList(6).ModValue, ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E)
        Label54.Text = GetLanString(Define_4020T.BigConfig_1800.ConfigList(9).ModValue, ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E)
        Label50.Text = GetLanString(Define_4020T.BigConfig_1800.ConfigList(12).ModValue, ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E)

        Label3.Text = GetLanString(Define_4020T.BigConfig_1800.ConfigList(15).ModValue, ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E)
        Label4.Text = GetLanString(Define_4020T.BigConfig_1800.ConfigList(18).ModValue, ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E)

        ' Positions 1–7 of RealTimeByteData(6) map to the seven input indicators in caption order.
        ' The indicators are updated even when disabled, because Enabled only greys them.
        SetInputPic(Define_4020T.RealTimeByteData(6), 1, PictureBox1)
        SetInputPic(Define_4020T.RealTimeByteData(6), 2, PictureBox2)
        SetInputPic(Define_4020T.RealTimeByteData(6), 3, PictureBox3)
        SetInputPic(Define_4020T.RealTimeByteData(6), 4, PictureBox4)
        SetInputPic(Define_4020T.RealTimeByteData(6), 5, PictureBox41)
        SetInputPic(Define_4020T.RealTimeByteData(6), 6, PictureBox11)
        SetInputPic(Define_4020T.RealTimeByteData(6), 7, PictureBox12)

        ' Output captions use consecutive BigConfig_1900 entries 0–4 and the Output_20 tables.
        Label42.Text = GetLanString(Define_4020T.BigConfig_1900.ConfigList(0).ModValue, ParaSet_4020T.Output_20_C, ParaSet_4020T.Output_20_TW, ParaSet_4020T.Output_20_E)
        Label21.Text = GetLanString(Define_4020T.BigConfig_1900.ConfigList(1).ModValue, ParaSet_4020T.Output_20_C, ParaSet_4020T.Output_20_TW, ParaSet_4020T.Output_20_E)
        Label22.Text = GetLanString(Define_4020T.BigConfig_1900.ConfigList(2).ModValue, ParaSet_4020T.Output_20_C, ParaSet_4020T.Output_20_TW, ParaSet_4020T.Output_20_E)
        Label23.Text = GetLanString(Define_4020T.BigConfig_1900.ConfigList(3).ModValue, ParaSet_4020T.Output_20_C, ParaSet_4020T.Output_20_TW, ParaSet_4020T.Output_20_E)
        Label49.Text = GetLanString(Define_4020T.BigConfig_1900.ConfigList(4).ModValue, ParaSet_4020T.Output_20_C, ParaSet_4020T.Output_20_TW, ParaSet_4020T.Output_20_E)
        If Define_4020T.BigConfig_2000.ConfigList(6).ModValue = 0 Then
            Label23.Enabled = True
            PictureBox17.Enabled = True
        Else
            Label23.Enabled = False
            PictureBox17.Enabled = False
        End If


        ' Positions 2–6 of RealTimeByteData(7) drive the five output indicators, and position 0
        ' drives PictureBox39.
        SetOutputPic(Define_4020T.RealTimeByteData(7), 2, PictureBox14)
        SetOutputPic(Define_4020T.RealTimeByteData(7), 3, PictureBox15)
        SetOutputPic(Define_4020T.RealTimeByteData(7), 4, PictureBox16)
        SetOutputPic(Define_4020T.RealTimeByteData(7), 5, PictureBox17)
        SetOutputPic(Define_4020T.RealTimeByteData(7), 6, PictureBox5)
        SetOutputPic(Define_4020T.RealTimeByteData(7), 0, PictureBox39)

        ' Right(…, 2) takes the last two characters of each register's text, Val parses them, and
        ' Format pads them to two digits. For example, 123 gives "23" and 5 gives "05". The year
        ' gets a literal "20" prefix, and register 75 is appended in parentheses.
        Label118.Text = "20" & Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(72), 2)), "00") & "-" & Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(73), 2)), "00") & "-" & Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(74), 2)), "00") & "(" & Define_4020T.RealTimeData(75) & ")"
        ' The time uses the same two-digit extraction on registers 76–78.
        Label120.Text = Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(76), 2)), "00") & ":" & Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(77), 2)), "00") & ":" & Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(78), 2)), "00")

        ' Registers 50 and 51 are shown divided by 10 with one decimal, so 123 is shown as "V
        ' 12.3".
        Label15.Text = "V " & Format(Define_4020T.RealTimeData(50) / 10, "0.0")
        Label20.Text = "V " & Format(Define_4020T.RealTimeData(51) / 10, "0.0")
        ' A second date, from registers 79–81, uses the same two-digit scheme as Label118, without
        ' the parenthesised suffix.
        Label24.Text = "20" & Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(79), 2)), "00") & "-" & Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(80), 2)), "00") & "-" & Format(Val(Microsoft.VisualBasic.Right(Define_4020T.RealTimeData(81), 2)), "00")

        '//--------Alarm--------
        ShutDownList.Clear()
        TripList.Clear()
        AlarmList.Clear()
        ' The three lists were emptied just above, so each tick rebuilds them only from the
        ' current bytes. Each call passes a byte, a first and last bit position, the three
        ' language tables, and a final argument that is -1 for some bytes and the byte's own index
        ' for others.
        GetAlarmStr(ShutDownList, Define_4020T.RealTimeByteData(1), 0, 7, ParaSet_4020T.ShutDown1_C, ParaSet_4020T.ShutDown1_TW, ParaSet_4020T.ShutDown1_E, -1)
        GetAlarmStr(ShutDownList, Define_4020T.RealTimeByteData(2), 0, 7, ParaSet_4020T.ShutDown2_C, ParaSet_4020T.ShutDown2_TW, ParaSet_4020T.ShutDown2_E, -1)
        GetAlarmStr(ShutDownList, Define_4020T.RealTimeByteData(12), 0, 7, ParaSet_4020T.ShutDown3_C, ParaSet_4020T.ShutDown3_TW, ParaSet_4020T.ShutDown3_E, 12)
        ' Byte 13 is split: positions 0–3 feed the shutdown list and positions 4–7 feed the trip
        ' list, both using the ShutDown4 tables.
        GetAlarmStr(ShutDownList, Define_4020T.RealTimeByteData(13), 0, 3, ParaSet_4020T.ShutDown4_C, ParaSet_4020T.ShutDown4_TW, ParaSet_4020T.ShutDown4_E, -1)

        GetAlarmStr(TripList, Define_4020T.RealTimeByteData(13), 4, 7, ParaSet_4020T.ShutDown4_C, ParaSet_4020T.ShutDown4_TW, ParaSet_4020T.ShutDown4_E, -1)

        ' Alarm entries come from bytes 3, 4, 9, 10 and 11, in that order, so the list order
        ' follows byte order.
        GetAlarmStr(AlarmList, Define_4020T.RealTimeByteData(3), 0, 7, ParaSet_4020T.Alarm1_C, ParaSet_4020T.Alarm1_TW, ParaSet_4020T.Alarm1_E, -1)
        GetAlarmStr(AlarmList, Define_4020T.RealTimeByteData(4), 0, 7, ParaSet_4020T.Alarm2_C, ParaSet_4020T.Alarm2_TW, ParaSet_4020T.Alarm2_E, 4)
        GetAlarmStr(AlarmList, Define_4020T.RealTimeByteData(9), 0, 7, ParaSet_4020T.Alarm3_C, ParaSet_4020T.Alarm3_TW, ParaSet_4020T.Alarm3_E, -1)
        GetAlarmStr(AlarmList, Define_4020T.RealTimeByteData(10), 0, 7, ParaSet_4020T.Alarm4_C, ParaSet_4020T.Alarm4_TW, ParaSet_4020T.Alarm4_E, 10)
        GetAlarmStr(AlarmList, Define_4020T.RealTimeByteData(11), 0, 7, ParaSet_4020T.Alarm5_C, ParaSet_4020T.Alarm5_TW, ParaSet_4020T.Alarm5_E, -1)

        ' An empty list hides both its header and its ListBox. A non-empty list shows them and
        ' refreshes the items.
        If ShutDownList.Count = 0 Then
            Label43.Visible = False
            ListBox1.Visible = False
        Else
            Label43.Visible = True
            ListBox1.Visible = True
            ' Items are replaced only when the count differs or some entry's text differs, so an
            ' unchanged list is not cleared and refilled on every tick.
            If (ShutDownList.Count <> ListBox1.Items.Count) Then
                ListBox1.Items.Clear()
                ListBox1.Items.AddRange(ShutDownList.ToArray)
            Else
                For jj = 0 To ShutDownList.Count - 1
                    If ShutDownList(jj) <> (ListBox1.Items(jj).ToString) Then
                        ListBox1.Items.Clear()
                        ListBox1.Items.AddRange(ShutDownList.ToArray)
                    End If
                Next
            End If
            ' The header shows the caption from LabelShutdown and the current count, for example
            ' "(3)" when there are three entries.
            Label43.Text = LabelShutdown & "(" & ShutDownList.Count & ")"
            ' The colors swap on every tick, so while any shutdown exists the header flashes
            ' between red-on-white and white-on-red at the timer rate.
            If (Label43.BackColor = Color.Red) Then
                Label43.BackColor = Color.White
                Label43.ForeColor = Color.Red
            Else
                Label43.BackColor = Color.Red
                Label43.ForeColor = Color.White
            End If
        End If
        ' The trip list follows the same show, compare and refresh steps as the shutdown list,
        ' using ListBox2.
        If TripList.Count = 0 Then
            Label6.Visible = False
            ListBox2.Visible = False
        Else
            Label6.Visible = True
            ListBox2.Visible = True
            If (TripList.Count <> ListBox2.Items.Count) Then
                ListBox2.Items.Clear()
                ListBox2.Items.AddRange(TripList.ToArray)
            Else
                For iTemp = 0 To TripList.Count - 1
                    If TripList(iTemp) <> (ListBox2.Items(iTemp).ToString) Then
                        ListBox2.Items.Clear()
                        ListBox2.Items.AddRange(TripList.ToArray)
                    End If
                Next
            End If
            Label6.Text = LabelTrip & "(" & TripList.Count & ")"
            ' The trip header flashes between purple and white in the same way.
            If (Label6.BackColor = Color.Purple) Then
                Label6.BackColor = Color.White
                Label6.ForeColor = Color.Purple
            Else
                Label6.BackColor = Color.Purple
                Label6.ForeColor = Color.White
            End If
        End If
        ' The alarm list uses the same steps with ListBox4.
        If AlarmList.Count = 0 Then
            Label46.Visible = False
            ListBox4.Visible = False
        Else
            Label46.Visible = True
            ListBox4.Visible = True
            If (AlarmList.Count <> ListBox4.Items.Count) Then
                ListBox4.Items.Clear()
                ListBox4.Items.AddRange(AlarmList.ToArray)
            Else
                For iTemp = 0 To AlarmList.Count - 1
                    If AlarmList(iTemp) <> (ListBox4.Items(iTemp).ToString) Then
                        ListBox4.Items.Clear()
                        ListBox4.Items.AddRange(AlarmList.ToArray)
                    End If
                Next
            End If
            Label46.Text = LabelAlarm & "(" & AlarmList.Count & ")"
            ' Only the background alternates between yellow and white; the text stays black in
            ' both states so it can still be read on either background.
            If (Label46.BackColor = Color.Yellow) Then
                Label46.BackColor = Color.White
                Label46.ForeColor = Color.Black
            Else
                Label46.BackColor = Color.Yellow
                Label46.ForeColor = Color.Black
            End If
        End If
    End Sub

End Class
