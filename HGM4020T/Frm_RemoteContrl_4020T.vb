' Shows live status for a 4020T controller, which here means two ATS states, the generator state,
' the remote-start state, and switch and LED indicators, and turns clicks into remote-control
' command codes. On load, the form sets the shared monitor-read flag, and closing it clears the
' flag again. Timer1 then redraws everything from the shared RealTimeData and RealTimeByteData
' arrays on each tick, and shows a blanked, disabled view while ComData_Err is set. Every
' clickable control only stores a numeric code in ComCmd.RemoteControl; the form sends nothing
' itself.
Imports NorleNix.Common
Imports NorleNix.SharedFun
Public Class Frm_RemoteContrl_4020T

    Private Sub Frm_RemoteContrl_4020T_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are set first so the form shows the right language before the first redraw.
        Linguister()
        ' Set True here and back to False in FormClosed, so the flag covers exactly the form's
        ' lifetime.
        ComCmd.ReadMonitorData = True
        ReadModdataCount = 11
        ' These overlay boxes are made children of the larger boxes so that, with a transparent
        ' BackColor, they draw over their parent's picture instead of the form.
        Me.PictureBox6.Controls.Add(PictureBox25)
        Me.PictureBox7.Controls.Add(PictureBox27)
        Me.PictureBox8.Controls.Add(PictureBox26)
        Me.PictureBox9.Controls.Add(PictureBox28)
        Me.PictureBox18.Controls.Add(PictureBox17)
        ' After reparenting, these locations are offsets inside the parent box rather than form
        ' coordinates.
        PictureBox25.Location = New Point(3, 2)
        PictureBox27.Location = New Point(5, 2)
        PictureBox26.Location = New Point(3, 2)
        PictureBox28.Location = New Point(4, 2)
        PictureBox17.Location = New Point(4, 2)
        Timer1.Enabled = True
        ' Called directly so the first view is filled at once instead of after the first timer
        ' interval; the handler ignores sender and e, so passing Nothing is harmless.
        Timer1_Tick(Nothing, Nothing)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While the communication error flag is set, all status text is hidden, Panel2 is disabled
        ' so no commands can be clicked, and every indicator is reset to its default or grey
        ' image.
        If ComData_Err Then
            Label36.Visible = False
            Label30.Visible = False
            Label48.Visible = False
            Label1.Visible = False
            Panel2.Enabled = False
            PictureBox11.Image = My.Resources.c1
            PictureBox5.Visible = False
            PictureBox3.Visible = True
            PictureBox12.Image = My.Resources.c1
            PictureBox10.Visible = False
            PictureBox4.Visible = True
            PictureBox37.Image = My.Resources.c1
            PictureBox14.Visible = False
            PictureBox15.Visible = True
            PictureBox36.Image = My.Resources.c1
            PictureBox13.Visible = False
            PictureBox16.Visible = True
            PictureBox6.Image = My.Resources._auto
            PictureBox7.Image = My.Resources.start
            PictureBox8.Image = My.Resources.manual
            PictureBox9.Image = My.Resources._stop
            PictureBox20.Image = My.Resources.Led_Q_gray
            PictureBox21.Image = My.Resources.Led_Q_gray
            PictureBox22.Image = My.Resources.Led_Q_gray
        Else
            Label36.Visible = True
            Dim intTemp As UInt16 = 0
            ' A state code of 0 never gets a delay suffix. Any other code gets " Ns" only when
            ' RealTimeData(39) is nonzero; for example, code 3 with 39 = 15 gives the code-3 text
            ' followed by "   15s".
            intTemp = RealTimeData(38)
            If intTemp = 0 Then
                Label36.Text = NorleNix.SharedFun.GetLanString(RealTimeData(38), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E)
            Else
                If RealTimeData(39) = 0 Then
                    Label36.Text = NorleNix.SharedFun.GetLanString(RealTimeData(38), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E)
                Else
                    Label36.Text = NorleNix.SharedFun.GetLanString(RealTimeData(38), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E) & "   " & CStr(RealTimeData(39)) & "s"
                End If
            End If


            Label30.Visible = True
            ' Same scheme as the first ATS label, with state in RealTimeData(59) and its delay
            ' seconds in RealTimeData(60).
            intTemp = RealTimeData(59)
            If intTemp = 0 Then
                Label30.Text = NorleNix.SharedFun.GetLanString(RealTimeData(59), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E)
            Else
                If RealTimeData(60) = 0 Then
                    Label30.Text = NorleNix.SharedFun.GetLanString(RealTimeData(59), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E)
                Else
                    Label30.Text = NorleNix.SharedFun.GetLanString(RealTimeData(59), ParaSet_4020T.ATSState4020T_C, ParaSet_4020T.ATSState4020T_TW, ParaSet_4020T.ATSState4020T_E) & "   " & CStr(RealTimeData(60)) & "s"
                End If
            End If


            Label48.Visible = True
            ' Generator states 0, 2, 8, 9 and 14 are always shown without a countdown, even if
            ' RealTimeData(35) is nonzero. Any other state gets the seconds from RealTimeData(35)
            ' appended when they are nonzero.
            Select Case RealTimeData(34)
                Case 0, 2, 8, 9, 14
                    Label48.Text = NorleNix.SharedFun.GetLanString(RealTimeData(34), ParaSet_4020T.GensStatus_C, ParaSet_4020T.GensStatus_TW, ParaSet_4020T.GensStatus_E)
                Case Else
                    If RealTimeData(35) <> 0 Then
                        Label48.Text = NorleNix.SharedFun.GetLanString(RealTimeData(34), ParaSet_4020T.GensStatus_C, ParaSet_4020T.GensStatus_TW, ParaSet_4020T.GensStatus_E) & "   " & CStr(RealTimeData(35)) & "s"
                    Else
                        Label48.Text = NorleNix.SharedFun.GetLanString(RealTimeData(34), ParaSet_4020T.GensStatus_C, ParaSet_4020T.GensStatus_TW, ParaSet_4020T.GensStatus_E)
                    End If
            End Select


            ' The remote-start label is shown only for codes 0 and 1, with optional seconds from
            ' RealTimeData(37). Any other code hides the label rather than looking up text for it.
            Select Case RealTimeData(36)
                Case 0, 1
                    Label1.Visible = True
                    If RealTimeData(37) = 0 Then
                        Label1.Text = NorleNix.SharedFun.GetLanString(RealTimeData(36), ParaSet_4020T.RemoteStartStatus_C, ParaSet_4020T.RemoteStartStatus_TW, ParaSet_4020T.RemoteStartStatus_E)
                    Else
                        Label1.Text = NorleNix.SharedFun.GetLanString(RealTimeData(36), ParaSet_4020T.RemoteStartStatus_C, ParaSet_4020T.RemoteStartStatus_TW, ParaSet_4020T.RemoteStartStatus_E) & "   " & CStr(RealTimeData(37)) & "s"
                    End If
                Case Else
                    Label1.Visible = False
            End Select
            ' Re-enables the command panel that the error branch disabled.
            Panel2.Enabled = True


            ' PictureBox11 and PictureBox37 take the same BitByteN result on RealTimeByteData(8)
            ' with index 1, so both always show the same image.
            If BitByteN(RealTimeByteData(8), 1) Then
                PictureBox11.Image = My.Resources.c2
            Else
                PictureBox11.Image = My.Resources.c1
            End If
            ' Each Visible pair here (5/3, 10/4, 14/15, 13/16) is set in opposite senses, so
            ' exactly one picture of the pair is shown on every tick. Both branches must keep that
            ' pairing.
            If BitByteN(RealTimeByteData(14), 2) Then
                PictureBox5.Visible = True
                PictureBox3.Visible = False
            Else
                PictureBox5.Visible = False
                PictureBox3.Visible = True
            End If
            ' PictureBox12 and PictureBox36 both follow RealTimeByteData(14) with index 0, the
            ' same byte whose indices 2 to 5 drive the visibility pairs.
            If BitByteN(RealTimeByteData(14), 0) Then
                PictureBox12.Image = My.Resources.c2
            Else
                PictureBox12.Image = My.Resources.c1
            End If
            If BitByteN(RealTimeByteData(14), 3) Then
                PictureBox10.Visible = True
                PictureBox4.Visible = False
            Else
                PictureBox10.Visible = False
                PictureBox4.Visible = True
            End If
            If BitByteN(RealTimeByteData(8), 1) Then
                PictureBox37.Image = My.Resources.c2
            Else
                PictureBox37.Image = My.Resources.c1
            End If
            If BitByteN(RealTimeByteData(14), 4) Then
                PictureBox14.Visible = True
                PictureBox15.Visible = False
            Else
                PictureBox14.Visible = False
                PictureBox15.Visible = True
            End If
            If BitByteN(RealTimeByteData(14), 0) Then
                PictureBox36.Image = My.Resources.c2
            Else
                PictureBox36.Image = My.Resources.c1
            End If
            If BitByteN(RealTimeByteData(14), 5) Then
                PictureBox13.Visible = True
                PictureBox16.Visible = False
            Else
                PictureBox13.Visible = False
                PictureBox16.Visible = True
            End If


            ' The three LEDs take indices 1, 2 and 3 of RealTimeByteData(5) and switch between red
            ' and grey.
            If BitByteN(RealTimeByteData(5), 1) Then
                PictureBox20.Image = My.Resources.Led_Q_red
            Else
                PictureBox20.Image = My.Resources.Led_Q_gray
            End If
            If BitByteN(RealTimeByteData(5), 2) Then
                PictureBox21.Image = My.Resources.Led_Q_red
            Else
                PictureBox21.Image = My.Resources.Led_Q_gray
            End If
            If BitByteN(RealTimeByteData(5), 3) Then
                PictureBox22.Image = My.Resources.Led_Q_red
            Else
                PictureBox22.Image = My.Resources.Led_Q_gray
            End If

        End If
    End Sub

    ''' <summary>
    ''' Picks captions from the global Language. Any value other than the two Chinese variants falls
    ''' through to English, so a new language needs its own branch here and in SetTip.
    ''' </summary>
    Private Sub Linguister()
        If Language = _Language.简体中文 Then
            GroupBox5.Text = "状态及延时"
            Label41.Text = "1#ATS状态"
            Label44.Text = "2#ATS状态"
            Label47.Text = "发电机状态"
            Label2.Text = "远程开机状态"
            GroupBox2.Text = "遥控开门"
            GroupBox1.Text = "远程控制"
            Label5.Text = "负载"
            Label6.Text = "负载"
            ' Button1 and Button4 share a caption, as do Button2 and Button3, but their Click
            ' handlers send different codes. The captions alone do not tell the two pairs apart.
            Button1.Text = "市电合/分"
            Button2.Text = "发电合/分"
            Button4.Text = "市电合/分"
            Button3.Text = "发电合/分"
        ElseIf Language = _Language.繁体中文 Then
            GroupBox5.Text = "狀態及延時"
            Label41.Text = "1#ATS狀態"
            Label44.Text = "2#ATS狀態"
            Label47.Text = "發電機狀態"
            Label2.Text = "遠程開機狀態"
            GroupBox2.Text = "遙控開門"
            GroupBox1.Text = "遠程控制"
            Label5.Text = "負載"
            Label6.Text = "負載"
            Button1.Text = "市電合/分"
            Button2.Text = "發電合/分"
            Button4.Text = "市電合/分"
            Button3.Text = "發電合/分"
        Else
            GroupBox5.Text = "Status and Delay"
            Label41.Text = "1#ATS Status"
            Label44.Text = "2#ATS Status"
            Label47.Text = "Gen Status"
            Label2.Text = "Remote Start"
            GroupBox2.Text = "Telecontrol Open Door"
            GroupBox1.Text = "Remote Control"
            Label5.Text = "Load"
            Label6.Text = "Load"
            Button1.Text = "Mains C/O"
            Button2.Text = "Gen C/O"
            Button4.Text = "Mains C/O"
            Button3.Text = "Gen C/O"
        End If
    End Sub


    ''' <summary>
    ''' One handler serves all five overlay boxes: a more opaque tint (alpha 100) while pressed,
    ''' alpha 50 on hover and after release, and transparent on leave.
    ''' </summary>
    Private Sub PictureBox25_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseDown, PictureBox27.MouseDown, PictureBox26.MouseDown, PictureBox25.MouseDown, PictureBox17.MouseDown
        With CType(sender, PictureBox)
            .BackColor = Color.FromArgb(100, 172, 0, 247)
        End With
    End Sub

    Private Sub PictureBox25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseEnter, PictureBox27.MouseEnter, PictureBox26.MouseEnter, PictureBox25.MouseEnter, PictureBox17.MouseEnter
        With CType(sender, PictureBox)
            .BackColor = Color.FromArgb(50, 172, 0, 247)
            .Cursor = Cursors.Hand
            ' The tooltip text is chosen by matching the sender's Name against each overlay box,
            ' so renaming a box in the designer still works. A box added to Handles but not listed
            ' here gets the hover tint but no tooltip.
            Select Case .Name
                Case PictureBox27.Name
                    SetTip(CType(sender, PictureBox), "开机", "開機", "Start")
                Case PictureBox28.Name
                    SetTip(CType(sender, PictureBox), "停机", "停機", "Stop")
                Case PictureBox25.Name
                    SetTip(CType(sender, PictureBox), "自动", "自動", "Auto")
                Case PictureBox26.Name
                    SetTip(CType(sender, PictureBox), "手动", "手動", "Manual")
                Case PictureBox17.Name
                    SetTip(CType(sender, PictureBox), "遥控开门", "遙控開門", "Telecontrol Open Door")
            End Select
        End With
    End Sub

    Private Sub PictureBox25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseLeave, PictureBox27.MouseLeave, PictureBox26.MouseLeave, PictureBox25.MouseLeave, PictureBox17.MouseLeave
        With CType(sender, PictureBox)
            .BackColor = Color.Transparent
        End With
    End Sub

    Private Sub PictureBox25_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseUp, PictureBox27.MouseUp, PictureBox26.MouseUp, PictureBox25.MouseUp, PictureBox17.MouseUp
        With CType(sender, PictureBox)
            ' Returns to the hover tint instead of clearing it, because the pointer is normally
            ' still over the box after release; MouseLeave does the final clear.
            .BackColor = Color.FromArgb(50, 172, 0, 247)
        End With
    End Sub
    ''' <summary>
    ''' Chooses among the three caption strings with the same Language test as Linguister, with
    ''' English as the fallback for any other language.
    ''' </summary>
    Private Overloads Sub SetTip(ByRef pic As PictureBox, ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String)
        If Language = _Language.简体中文 Then
            ToolTip1.SetToolTip(pic, str_C)
        ElseIf Language = _Language.繁体中文 Then
            ToolTip1.SetToolTip(pic, str_TW)
        Else
            ToolTip1.SetToolTip(pic, str_E)
        End If
    End Sub
    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        ' Each click handler below only assigns a fixed code (4, 1, 5, 2, 7, 6, 9, 8, 11) to
        ' ComCmd.RemoteControl. Each control has a distinct code, so changing one means matching
        ' whatever reads the value.
        ComCmd.RemoteControl = 4
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        ComCmd.RemoteControl = 1
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        ComCmd.RemoteControl = 5
    End Sub

    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        ComCmd.RemoteControl = 2
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComCmd.RemoteControl = 7
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ComCmd.RemoteControl = 6
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ComCmd.RemoteControl = 9
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ComCmd.RemoteControl = 8
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        ComCmd.RemoteControl = 11
    End Sub

    Private Sub Frm_RemoteContrl_4020T_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the flag set in Load, so monitor reads requested for this form stop once it
        ' closes.
        ComCmd.ReadMonitorData = False
    End Sub
End Class
