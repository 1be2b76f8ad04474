Imports FormMain
Imports HGM4020T

''' <summary>The stand-in as HGM4020T on its own pty and ports, so these tests run beside other helpers' stand-ins.</summary>
Public Class Hgm4020tJobs2StandIn
    Inherits StandInFixture
    Public Shadows Const Pty As String = "/tmp/ttyHGMJOBS2"
    Public Sub New()
        MyBase.New("HGM4020T --pty " & Pty & " --tcp-port 1514 --usb-port 5053")
    End Sub
End Class

''' <summary>
''' HGM4020T jobs through the main window's cycle against the controller stand-in: the event log
''' read and cleared, the date/time and accumulated values, the calibration factors, the start
''' picture; and the cycle's rule that WriteJZData entries of &amp;HFFFF are skipped.
''' </summary>
Public Class Hgm4020tJobs2Tests
    Implements IClassFixture(Of Hgm4020tJobs2StandIn)

    ''' <summary>The module password the tests give the stand-in (Config_2000 口令).</summary>
    Private Const Password As Integer = 1234

    ''' <summary>
    ''' Runs Act on the main window with model HGM4020T, connected to the stand-in over the serial
    ''' pty; then closes it and the port, keeping the saved port setting.
    ''' </summary>
    Private Shared Sub Connected(ByVal Act As Action(Of Frm_MDI))
        Dim Main As New Frm_MDI
        Try
            Main.Show()
            Main.HGM4020TMenu.PerformClick()
            Main.PortBox.Text = Hgm4020tJobs2StandIn.Pty
            Main.ConnectMenu.PerformClick()
            Assert.True(Main.Timer1.Enabled)
            Direct(Main, Sub() SetRegister(Addr_Config_2000 + Config_2000.口令, Password))
            Act(Main)
        Finally
            Main.PortBox.Text = FormMain.My.MySettings.Default.COM
            Main.Close()
            If COM.IsOpen Then COM.Close()
        End Try
    End Sub

    Private Shared Function OpenPage(Of T As Form)(ByVal Main As Frm_MDI, ByVal Key As String) As T
        Main.TreeView1.SelectedNode = Main.TreeView1.Nodes.Find(Key, True)(0)
        Application.DoEvents()
        Return CType(NorleNix.Common.fr, T)
    End Function

    ''' <summary>Lets the main window's cycle run (at most 60 s) until Done holds.</summary>
    Private Shared Sub WaitFor(ByVal Done As Func(Of Boolean))
        Dim Deadline As Date = Now.AddSeconds(60)
        While Not Done() And Now < Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(Done())
    End Sub

    ''' <summary>Talks to the stand-in directly, with the cycle paused so the two never share the link.</summary>
    Private Shared Sub Direct(ByVal Main As Frm_MDI, ByVal Act As Action)
        Main.Timer1.Enabled = False
        Act()
        Main.Timer1.Enabled = True
    End Sub

    Private Shared Sub SetRegister(ByVal Addr As Integer, ByVal Value As Integer)
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 6, Addr, Value, 0))
    End Sub

    Private Shared Function Registers(ByVal Addr As Integer, ByVal Count As Integer) As Integer()
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 3, Addr, Count, 0))
        Return InData.Take(Count).Select(Function(W) CInt(W)).ToArray()
    End Function

    ''' <summary>Runs Act while the cycle's message boxes are closed (their texts returned) and the password dialog is answered.</summary>
    Private Shared Function Answering(ByVal Act As Action) As List(Of String)
        Return Hgm4020tJobsTests.Answering(CStr(Password), Act)
    End Function

    ''' <summary>Clicks Button and lets the cycle run until the write it queued (WriteJZData) is done.</summary>
    Private Shared Function WriteThroughCycle(ByVal Button As Button) As List(Of String)
        Return Answering(Sub()
                             Button.PerformClick()
                             WaitFor(Function() NorleNix.Common.ComCmd.WriteJZData = 0)
                         End Sub)
    End Function

    <Fact>
    Public Sub EventLogShowsTheModuleRecordsAndClearsThemBehindThePassword()
        Connected(
            Sub(Main)
                ' Records 0, 2 and the last, 9 words each: type, item, year, month, day, week, hour, minute, second.
                Dim Last As Integer = EventCount - 1
                Dim Records = {({0, 1, 5, 24, 5, 7, 2, 12, 30, 15}), ({2, 3, 17, 25, 12, 31, 3, 23, 59, 58}), ({Last, 2, 9, 26, 1, 2, 5, 3, 4, 5})}
                Direct(Main, Sub()
                                 For Each R In Records
                                     For w As Integer = 1 To 9
                                         SetRegister(EventAddr + R(0) * 9 + w - 1, R(w))
                                     Next
                                 Next
                             End Sub)
                Dim Page = OpenPage(Of Frm_Event_4020T)(Main, "EventLog")
                Dim Rows = Function() Page.ListView1.Items.Cast(Of ListViewItem).Select(Function(I) String.Join("|", I.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(S) S.Text))).ToArray()
                Dim Type = Function(T As Integer) NorleNix.SharedFun.GetLanString(T, ParaSet_4020T.EventType_C, ParaSet_4020T.EventType_TW, ParaSet_4020T.EventType_E)

                Dim Texts = Answering(Sub()
                                          Page.Button1.PerformClick()
                                          WaitFor(Function() Not NorleNix.Common.ComCmd.ReadEventLog And Page.ListView1.Items.Count > 0)
                                      End Sub)
                Assert.Equal({Info(ParaSet_4020T.info_Text.读历史记录成功)}, Texts)
                Assert.Equal({"1|" & Type(1) & "|5|2024-05-07|12:30:15", "2|" & Type(3) & "|17|2025-12-31|23:59:58", "3|" & Type(2) & "|9|2026-01-02|03:04:05"}, Rows())

                ' Clearing empties each record's type word in the module, and the list.
                Texts = Answering(Sub()
                                      Page.Button2.PerformClick()
                                      WaitFor(Function() Not NorleNix.Common.ComCmd.ClrEventLog And Page.ListView1.Items.Count = 0)
                                  End Sub)
                Assert.Equal({Info(ParaSet_4020T.info_Text.清除历史记录成功)}, Texts)
                Direct(Main, Sub()
                                 For Each R In Records
                                     Assert.Equal({0, R(2)}, Registers(EventAddr + R(0) * 9, 2))
                                 Next
                             End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub DateTimePageShowsTheModuleClockAndSetsItAndTheTotals()
        Connected(
            Sub(Main)
                Direct(Main, Sub()
                                 Dim Clock() As Integer = {25, 6, 30, 1, 8, 9, 10}
                                 For i As Integer = 0 To 6
                                     SetRegister(AddrAdjustDateTime + i, Clock(i))
                                 Next
                                 SetRegister(Monitor.累计开机次数高位, 0)
                                 SetRegister(Monitor.累计开机次数低位, 7)
                             End Sub)
                Dim Page = OpenPage(Of Frm_TimeAdjust_4020T)(Main, "TimeAdjust")
                WaitFor(Function() Page.Label2.Text = "2025-06-30 (1) 08:09:10" And Page.Label6.Text = "7")

                Page.DateTimePicker1.Value = New Date(2031, 2, 3)
                Page.DateTimePicker2.Value = New Date(2031, 2, 3, 4, 5, 6)
                Assert.Empty(WriteThroughCycle(Page.Button1))
                Direct(Main, Sub() Assert.Equal({31, 2, 3, DayOfWeek.Monday, 4, 5, 6}, Registers(AddrAdjustDateTime, 7)))
                WaitFor(Function() Page.Label2.Text = "2031-02-03 (1) 04:05:06")

                Page.NumericUpDown3.Value = 12345
                Assert.Empty(WriteThroughCycle(Page.Button4))
                Direct(Main, Sub() Assert.Equal({1, 2345}, Registers(Monitor.累计开机次数高位, 2)))
                WaitFor(Function() Page.Label6.Text = "12345")
            End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationShowsTheReadingsAndWritesTheFactorItsButtonComputes()
        Connected(
            Sub(Main)
                Direct(Main, Sub()
                                 SetRegister(Monitor.市电UA, 220)
                                 SetRegister(Addr_Adjust_9000 + Adjust.UA1系数, 1000)
                             End Sub)
                Dim Page = OpenPage(Of Frm_Calibrate_VoltCurrent_4020T)(Main, "DataAdjust")
                WaitFor(Function() JZSJData(Adjust.UA1系数) = 1000)
                ' A page tick after the cycle's read takes both the reading and the factor.
                Page.Label2.Text = ""
                WaitFor(Function() Page.Label2.Text = "220")

                ' Factor = standard × factor ÷ reading: 230 × 1000 ÷ 220 = 1045.
                Page.NumericUpDown1.Value = 230
                Assert.Empty(WriteThroughCycle(Page.Button1))
                Direct(Main, Sub() Assert.Equal({1045}, Registers(Addr_Adjust_9000 + Adjust.UA1系数, 1)))

                ' 400 × 1045 ÷ 220 lies outside 700..1300: refused with the message, nothing queued.
                WaitFor(Function() JZSJData(Adjust.UA1系数) = 1045)
                Page.NumericUpDown1.Value = 400
                Assert.Equal({Info(ParaSet_4020T.info_Text.误差太大_不能写入)}, Answering(Sub() Page.Button1.PerformClick()))
                Assert.Equal(0UL, NorleNix.Common.ComCmd.WriteJZData)
                Direct(Main, Sub() Assert.Equal({1045}, Registers(Addr_Adjust_9000 + Adjust.UA1系数, 1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub CycleSkipsWriteJZDataEntriesOfFFFF()
        Connected(
            Sub(Main)
                Direct(Main, Sub()
                                 For i As Integer = 0 To 11
                                     SetRegister(Addr_Adjust_9000 + i, 900)
                                 Next
                             End Sub)
                Dim Page = OpenPage(Of Frm_Calibrate_VoltCurrent_4020T)(Main, "DataAdjust")
                ' Restore defaults of the mains factors: 1000 at 0..2 and 9..11, &HFFFF at 3..8.
                Assert.Empty(WriteThroughCycle(Page.Button28))
                Direct(Main, Sub() Assert.Equal({1000, 1000, 1000, 900, 900, 900, 900, 900, 900, 1000, 1000, 1000}, Registers(Addr_Adjust_9000, 12)))
            End Sub)
    End Sub

    <Fact>
    Public Sub StartPictureFromTheModulePageIsWrittenWithTheConfiguration()
        Connected(
            Sub(Main)
                Dim Page = OpenPage(Of Frm_Module_4020T)(Main, "Module")
                ' The picture button is in the start screen's group, enabled with the start screen.
                Page.CheckBox2.Checked = True
                ' The left half black, the rest white.
                Dim Picture As New Drawing.Bitmap(256, 128)
                Using G As Drawing.Graphics = Drawing.Graphics.FromImage(Picture)
                    G.Clear(Drawing.Color.White)
                    G.FillRectangle(Drawing.Brushes.Black, 0, 0, 128, 128)
                End Using
                ' The dialog: the picture as if opened, then OK.
                Using Pick As New Timer With {.Interval = 100}
                    AddHandler Pick.Tick,
                        Sub()
                            Dim Dlg As Form = Application.OpenForms.OfType(Of warnFrm)().FirstOrDefault()
                            If Dlg Is Nothing OrElse Not Dlg.Visible Then Exit Sub
                            Pick.Stop()
                            Dlg.Controls.OfType(Of PictureBox)().First().Image = Picture
                            Dlg.Controls.OfType(Of Button)().First(Function(B) B.DialogResult = DialogResult.OK).PerformClick()
                        End Sub
                    Pick.Start()
                    Page.Button1.PerformClick()
                End Using
                Assert.True(NorleNix.Common.ComCmd.WritePicture)

                Dim Texts = Answering(Sub()
                                          Main.WriteConfigMenu.PerformClick()
                                          WaitFor(Function() Not NorleNix.Common.ComCmd.WConfig)
                                      End Sub)
                Assert.Equal({Info(ParaSet_4020T.info_Text.模块配置写入完成)}, Texts)
                ' 128 × 64 dots, 8 words a row: the first 4 of each row dark; nothing after.
                Direct(Main, Sub() Assert.Equal(Enumerable.Repeat({&HFFFF, &HFFFF, &HFFFF, &HFFFF, 0, 0, 0, 0}, 64).SelectMany(Function(R) R).Concat({0}), Registers(PictureAddr, 513)))
                ' The flag stays set after a write (only the cycle's reset clears it): later tests write no picture.
                NorleNix.Common.ComCmd.WritePicture = False
            End Sub)
    End Sub
End Class
