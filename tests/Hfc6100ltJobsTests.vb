Imports FormMain
Imports HFC6100LT.Define_4020T
Imports NorleNix.Common

''' <summary>The controller stand-in as HFC6100LT, on its own pty and ports.</summary>
Public Class HfcStandIn
    Inherits StandInFixture
    Public Const HfcPty As String = "/tmp/ttyHFCTEST"
    Public Const TcpPort As Integer = 15631

    Public Sub New()
        MyBase.New("HFC6100LT --pty " & HfcPty & " --tcp-port " & TcpPort & " --usb-port 15632")
    End Sub
End Class

''' <summary>The HFC6100LT jobs from the main window through the cycle (Main_Cycle → Main_BigCycle → ReadWriteData) against the stand-in.</summary>
Public Class Hfc6100ltJobsTests
    Implements IClassFixture(Of HfcStandIn)

    ''' <summary>Texts of the message boxes closed while Answering ran.</summary>
    Private ReadOnly Messages As New List(Of String)
    ''' <summary>Answers for the next password dialogs: a password, or Nothing for Cancel.</summary>
    Private ReadOnly Passwords As New Queue(Of String)

    ''' <summary>Runs Act while message boxes are closed (their texts kept) and InPW dialogs answered from Passwords, typed where their focus is.</summary>
    Private Sub Answering(ByVal Act As Action)
        ' A Windows Forms timer ticks only while the UI thread pumps messages: in a modal dialog's
        ' loop or in WaitFor's DoEvents. That is how Answer_Tick runs while Act is blocked. Using
        ' disposes the timer when Act returns or throws, so no tick outlives the call.
        Using Answer As New Timer With {.Interval = 100}
            AddHandler Answer.Tick, AddressOf Answer_Tick
            Answer.Start()
            Act()
        End Using
    End Sub

    ''' <summary>Runs the program until Done holds (at most 30 s).</summary>
    Private Sub WaitFor(ByVal Done As Func(Of Boolean))
        ' The deadline is fixed once, before the loop. A failed Assert throws out through
        ' Answering, which also stops the timer.
        Dim Deadline As Date = Now.AddSeconds(30)
        Answering(Sub()
                      Do Until Done()
                          Assert.True(Now < Deadline, "timed out")
                          ' DoEvents lets the program's own timers drive its cycle and lets the
                          ' answer timer tick. The short sleep keeps the loop from spinning.
                          Application.DoEvents()
                          Threading.Thread.Sleep(10)
                      Loop
                  End Sub)
    End Sub

    Private Sub Answer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' The forms are copied to a list first, because closing a message box changes OpenForms
        ' while it is being walked.
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' The message box form is matched by its type name. Its text is read from a private
            ' field through reflection before the form is closed.
            If TypeName(F) = "MessageBoxForm" Then
                Messages.Add(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F))
                F.Close()
            ElseIf TypeOf F Is HFC6100LT.InPW AndAlso F.Visible Then
                Dim Dlg As HFC6100LT.InPW = F
                ' When the queue is empty, the dialog gets Nothing and is cancelled, so an
                ' unexpected password prompt cannot block a test.
                Dim Pw As String = If(Passwords.Count > 0, Passwords.Dequeue(), Nothing)
                ' Clicked from the loop, not inside this tick, so a message box it opens is closed by a later tick.
                If Pw Is Nothing Then
                    Dlg.BeginInvoke(New Action(AddressOf Dlg.Cancel.PerformClick))
                Else
                    ' The password goes into whichever control has focus in the dialog.
                    Dlg.ActiveControl.Text = Pw
                    Dlg.BeginInvoke(New Action(AddressOf Dlg.OK.PerformClick))
                End If
            End If
        Next
    End Sub

    ' The stand-in's memory, over its own Modbus TCP port beside the program's serial link.
    Private Shared Function Ask(ByVal ParamArray Pdu() As Byte) As Byte()
        Using C As New Net.Sockets.TcpClient("127.0.0.1", HfcStandIn.TcpPort)
            ' Modbus TCP header: transaction 1, protocol 0, a length of the PDU bytes plus the
            ' unit byte, then unit 1. For example, Reg(1212) sends PDU 3, 4, 188, 0, 1 (1212 = 4 ×
            ' 256 + 188) with a length of 6.
            Dim Frame() As Byte = New Byte() {0, 1, 0, 0, 0, Pdu.Length + 1, 1}.Concat(Pdu).ToArray()
            C.GetStream().Write(Frame, 0, Frame.Length)
            ' Room for the reply to a single-register or single-coil request, read with one Read
            ' call.
            Dim Reply(15) As Byte
            C.GetStream().Read(Reply, 0, Reply.Length)
            ' Drops the 7-byte header, leaving the reply PDU: the function code, then (for reads)
            ' a byte count and the data.
            Return Reply.Skip(7).ToArray()
        End Using
    End Function

    Private Shared Function Reg(ByVal Addr As Integer) As Integer
        ' Function 3 reads one holding register; its value is the big-endian pair at bytes 2 and
        ' 3. For example, 4321 arrives as 16, 225, and 16 × 256 + 225 = 4321.
        Dim R() As Byte = Ask(3, Addr >> 8, Addr And &HFF, 0, 1)
        Return R(2) * 256 + R(3)
    End Function

    Private Shared Sub SetReg(ByVal Addr As Integer, ByVal Value As Integer)
        ' Function 6 writes one register, high byte first, and its echo is ignored.
        Ask(6, Addr >> 8, Addr And &HFF, Value >> 8, Value And &HFF)
    End Sub

    Private Shared Function Coil(ByVal Addr As Integer) As Boolean
        ' Function 1 reads one coil; its state is bit 0 of the first data byte.
        Return (Ask(1, Addr >> 8, Addr And &HFF, 0, 1)(2) And 1) = 1
    End Function

    Private Shared Sub SetCoil(ByVal Addr As Integer, ByVal Value As Boolean)
        ' Function 5 writes one coil: FF 00 sets it and 00 00 clears it.
        Ask(5, Addr >> 8, Addr And &HFF, If(Value, &HFF, 0), 0)
    End Sub

    ''' <summary>The main window with HFC6100LT, connected over the stand-in's pty, its cycle past the reset that starts it.</summary>
    Private Function Connect(ByRef Old As String()) As Frm_MDI
        ' Old receives the settings as they were before the model switch, and the caller must hand
        ' them to Done.
        Dim Main As Frm_MDI = Hfc6100ltTests.OpenHfc(Old)
        Main.PortBox.Text = HfcStandIn.HfcPty
        ' Connecting runs inside Answering, so any message box raised while connecting is closed
        ' and its text kept for the assertion's failure text.
        Answering(AddressOf Main.ConnectMenu.PerformClick)
        Assert.True(validController, String.Join(" ", Messages))
        ' Waits until the cycle's step counter reaches 1, so each job below starts from a running
        ' cycle.
        WaitFor(Function() WorkNum = 1)
        Return Main
    End Function

    ''' <summary>The module stops answering: the serial port is moved to a pty nobody answers.</summary>
    Private Shared Sub Silence(ByVal Silent As OwnPty)
        COM.Close()
        COM.PortName = Silent.Path
        COM.Open()
    End Sub

    Private Shared Sub ClickOn(ByVal C As Control)
        ' OnClick is protected, so it is invoked through reflection. This raises Click on controls
        ' such as picture boxes that have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub FanStatusShowsTheModuleBlanksWithoutItAndItsOutputButtonsSwitchCoils()
        SetReg(0, 253)
        SetReg(12, 5) : SetReg(13, 6) : SetReg(14, 7)
        SetReg(7, 35) : SetReg(9, 90)
        SetCoil(8, True) ' shutdown alarm: coil byte 1, bit 0
        SetCoil(16, False)
        ' Config word N sits at register 1000 + N (1212 is ConfigList(212) in the tests below), so
        ' this sets word 183.
        SetReg(1183, 1)
        SetCoil(56, True)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "GenStatus")
            Dim Page As HFC6100LT.Frm_Gen6100LT = fr
            ' Module values reach the page only after the cycle has polled, so the test waits on
            ' the first one before asserting the rest.
            WaitFor(Function() Page.Label2.Text = NorleNix.SharedFun.GetTempValue(253, 1))
            ' Registers 12 to 14 (5, 6, 7) are expected joined by colons.
            Assert.Equal("5:6:7", Page.Label40.Text)
            ' Register 7 holds 35, which is expected on the page as "3.5".
            Assert.Equal("3.5", Page.Label27.Text)
            Assert.Equal({NorleNix.SharedFun.GetLanString(0, HFC6100LT.ParaSet_4020T.ShutDown1_C, HFC6100LT.ParaSet_4020T.ShutDown1_TW, HFC6100LT.ParaSet_4020T.ShutDown1_E)}, Page.ListBox1.Items.Cast(Of String))
            ' Output 1 on (coil 16), then off, clicked where its buttons show: it drives a fan (word 183
            ' = 1) and remote control is on (coil 56).
            Dim OnAt As Drawing.Point = Page.PictureBox42.Location + New Drawing.Size(5, 5)
            Dim OffAt As Drawing.Point = Page.PictureBox81.Location + New Drawing.Size(5, 5)
            ' The button shows only once the fan setting and the remote coil have been read in, so
            ' the test waits for a control at that point.
            WaitFor(Function() Page.Panel2.GetChildAtPoint(OnAt) IsNot Nothing)
            ' The test clicks whatever child is at the point, so it follows which button the page
            ' currently shows there.
            ClickOn(Page.Panel2.GetChildAtPoint(OnAt))
            WaitFor(Function() Coil(16))
            ClickOn(Page.Panel2.GetChildAtPoint(OffAt))
            WaitFor(Function() Not Coil(16))
            Using Silent As New OwnPty
                Silence(Silent)
                ' Without answers, the page blanks its values with "- - -" and hides the alarm
                ' list.
                WaitFor(Function() Page.Label2.Text = "- - -")
                Assert.Equal("- - -", Page.Label40.Text)
                Assert.False(Page.ListBox1.Visible)
            End Using
        Finally
            SetCoil(8, False)
            SetCoil(56, False)
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub ReadConfigurationShowsTheModuleValuesOnTheOpenPage()
        SetReg(1212, 4)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "Input")
            Dim Page As HFC6100LT.Frm_Input_4020T = fr
            Main.ReadConfigMenu.PerformClick()
            ' Checked straight after the click, before the cycle has run the read.
            Assert.True(Main.ProgressBar.Visible)
            WaitFor(Function() Messages.Count > 0)
            ' Exactly one message is expected: the completion text.
            Assert.Equal({Info(info_Text.读取配置完成)}, Messages)
            Assert.Equal(4US, BigConfig_1000.ConfigList(212).IndataValue)
            Assert.Equal(4, Page.ComboBox1.SelectedIndex)
            Assert.False(Main.ProgressBar.Visible)
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub ReadWithoutAnswerShowsTheMessageAndResetsTheCycle()
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Main.ReadConfigMenu.PerformClick()
            ' Case 4 has run: the next step is the read itself (case 5).
            WaitFor(Function() WorkNum = 4)
            Using Silent As New OwnPty
                ' The link is silenced between case 4 and case 5, so the read itself gets no
                ' answer.
                Silence(Silent)
                WaitFor(Function() Messages.Count > 0)
                Assert.Equal({Info(info_Text.读取数据失败)}, Messages)
                ' After the failure, the read request flag is cleared and the step counter is back
                ' at 0, so the cycle can start over.
                Assert.False(ComCmd.RConfig)
                Assert.Equal(0, WorkNum)
                Assert.False(Main.ProgressBar.Visible)
            End Using
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub WriteConfigurationSendsTheChangedWordsButNotThePasswordWord()
        ' The module's password word is set so that the queued answer "4321" is accepted by the
        ' dialog.
        SetReg(1269, 4321)
        SetReg(1212, 0)
        ' The password box is not ticked (as a loaded file may have left it).
        IFWriteContrPassword = False
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "Input")
            Dim Page As HFC6100LT.Frm_Input_4020T = fr
            Page.ComboBox1.SelectedIndex = 6
            Passwords.Enqueue("4321")
            Main.WriteConfigMenu.PerformClick()
            WaitFor(Function() Messages.Count > 0)
            Assert.Equal({Info(info_Text.模块配置写入完成)}, Messages)
            Assert.Equal(6, Reg(1212))
            ' Word 269 keeps the module's value.
            Assert.NotEqual(4321, CInt(BigConfig_1000.ConfigList(269).IndataValue))
            ' The program's copy of word 269 differs, yet the module still holds 4321, so that
            ' word was not sent.
            Assert.Equal(4321, Reg(1269))
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub WriteConfigurationSendsThePasswordWordWhenItsBoxIsTicked()
        SetReg(1269, 4321)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            ' The page left open by Connect is taken as the module page. Ticking its box is what
            ' brings word 269 into the write.
            Dim Page As HFC6100LT.Frm_Module_4020T = fr
            Page.CheckBox1.Checked = True
            Page.EditConfig_1.CValue = 1111
            Passwords.Enqueue("4321")
            Main.WriteConfigMenu.PerformClick()
            WaitFor(Function() Messages.Count > 0)
            Assert.Equal({Info(info_Text.模块配置写入完成)}, Messages)
            Assert.Equal(1111, Reg(1269))
        Finally
            ' The flag is shared state, so it is reset for the tests that follow.
            IFWriteContrPassword = False
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub WriteRefusedByThePasswordWritesNothing()
        SetReg(1269, 4321)
        SetReg(1212, 0)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "Input")
            Dim Page As HFC6100LT.Frm_Input_4020T = fr
            Page.ComboBox1.SelectedIndex = 7
            ' A wrong password, then Cancel.
            Passwords.Enqueue("1")
            Passwords.Enqueue(Nothing)
            Main.WriteConfigMenu.PerformClick()
            ' The test waits on the write request flag clearing rather than on a message, since a
            ' refusal ends the job.
            WaitFor(Function() Not ComCmd.WConfig)
            ' The wrong password gives one message; the Cancel that follows adds none.
            Assert.Equal({Info(info_Text.密码错误或无权操作)}, Messages)
            ' Both queued answers were used, so the password dialog appeared twice.
            Assert.Empty(Passwords)
            Assert.Equal(0, Reg(1212))
            Assert.False(Main.ProgressBar.Visible)
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub RestoreDefaultsShowsThemAndTheNextWriteSendsThem()
        SetReg(1269, 4321)
        SetReg(1212, 9)
        ' Non-default values are set so that restored defaults and the write that follows can be
        ' told apart from them.
        SetReg(1000, 1)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "Input")
            Dim Page As HFC6100LT.Frm_Input_4020T = fr
            Page.ComboBox1.SelectedIndex = 9
            ' The defaults replace the in-memory configuration and the open page; nothing is sent
            ' to the module yet.
            Main.DefaultMenu.PerformClick()
            Dim Defaults() As UShort = HFC6100LT.Initvalue_4020T.InitValue_Config_1000
            Assert.Equal(CInt(Defaults(212)), Page.ComboBox1.SelectedIndex)
            ' An edit made after the defaults is sent with them.
            Page.ComboBox1.SelectedIndex = 7
            Passwords.Enqueue("4321")
            Main.WriteConfigMenu.PerformClick()
            WaitFor(Function() Messages.Count > 0)
            Assert.Equal({Info(info_Text.模块配置写入完成)}, Messages)
            Assert.Equal(7, Reg(1212))
            ' Word 0 was never edited on the page, yet it reaches register 1000 with its default,
            ' so the write carries all the restored defaults.
            Assert.Equal(CInt(Defaults(0)), Reg(1000))
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub DateTimePageShowsTheModuleClockAndRunTimes()
        ' The date is at 57 to 59 (year, month, day) and the time at 61 to 63. Register 60 is left
        ' alone; the next test shows it holds the weekday.
        SetReg(57, 26) : SetReg(58, 12) : SetReg(59, 15)
        SetReg(61, 8) : SetReg(62, 9) : SetReg(63, 10)
        ' A run time is three words: hours, minutes, seconds. Here 100, 5, 6 is expected as
        ' "100:05:06".
        SetReg(18, 100) : SetReg(19, 5) : SetReg(20, 6)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "TimeAdjust")
            Dim Page As HFC6100LT.Frm_TimeAdjust_4020T = fr
            WaitFor(Function() Page.Time_Label.Text = "08:09:10")
            ' Year 26 is expected shown as 2026.
            Assert.Equal("2026-12-15", Page.Date_Label.Text)
            Assert.Equal("100:05:06", Page.Fun3_Time.Text)
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub DateTimePageSetsTheModuleClockFromThePickersAndFromThePc()
        SetReg(1269, 4321)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "TimeAdjust")
            Dim Page As HFC6100LT.Frm_TimeAdjust_4020T = fr
            Page.DateTimePicker1.Value = #3/4/2027#
            Page.DateTimePicker2.Value = #3/4/2027 11:12:13 AM#
            Passwords.Enqueue("4321")
            Page.TimeSet_Command.PerformClick()
            ' WriteJZData returns to 0 once the write job has finished.
            WaitFor(Function() ComCmd.WriteJZData = 0)
            ' 4 March 2027 is a Thursday, and DayOfWeek.Thursday is 4. So registers 57 to 63 read
            ' 27, 3, 4, 4, 11, 12, 13.
            Assert.Equal({27, 3, 4, CInt(DayOfWeek.Thursday), 11, 12, 13}, Enumerable.Range(57, 7).Select(AddressOf Reg))
            Passwords.Enqueue("4321")
            Page.PCTime_Command.PerformClick()
            WaitFor(Function() ComCmd.WriteJZData = 0)
            ' Only the date is compared, since the time keeps moving.
            Assert.Equal({Today.Year - 2000, Today.Month, Today.Day}, Enumerable.Range(57, 3).Select(AddressOf Reg))
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub DateTimePageSetsOneRunTimeAndClearsThemAll()
        SetReg(1269, 4321)
        ' Register 14 lies in the first run time block (12 to 14), so it shows whether the single
        ' write touches other blocks.
        SetReg(14, 9)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "TimeAdjust")
            Dim Page As HFC6100LT.Frm_TimeAdjust_4020T = fr
            Page.Fun5_h.Value = 1234
            Page.Fun5_m.Value = 56
            Passwords.Enqueue("4321")
            Page.Button5.PerformClick()
            WaitFor(Function() ComCmd.WriteJZData = 0)
            ' Run time blocks start at 12, three words each, so the fifth is at 12 + 3 × 4 = 24.
            ' Its seconds word is written as 0.
            Assert.Equal({1234, 56, 0}, Enumerable.Range(24, 3).Select(AddressOf Reg))
            Assert.Equal(9, Reg(14))
            Passwords.Enqueue("4321")
            Page.Button13.PerformClick()
            WaitFor(Function() ComCmd.WriteJZData = 0)
            ' The clear covers registers 12 to 47: 36 words, or twelve blocks of three.
            Assert.All(Enumerable.Range(12, 36).Select(AddressOf Reg), Sub(V) Assert.Equal(0, V))
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub

    <Fact>
    Public Sub CalibrationPageWritesTheEditedWord()
        SetReg(1269, 4321)
        SetReg(9000, 77)
        SetReg(9002, 100)
        Dim Old As String() = Nothing
        Dim Main As Frm_MDI = Connect(Old)
        Try
            Hfc6100ltTests.Open(Main, "DataAdjust")
            Dim Page As HFC6100LT.Frm_Calibrate_VoltCurrent_4020T = fr
            Dim Row As UserControl.EditConfig_ = Page.FlowLayoutPanel1.Controls(2)
            ' The row shows the module's value only after the cycle has read it. Row 2 is expected
            ' to hold register 9002.
            WaitFor(Function() Row.CValue = 100)
            Row.CValue = 105
            ' A second edited row, expected to map to register 9000, so one click must send both
            ' changed words.
            CType(Page.FlowLayoutPanel1.Controls(0), UserControl.EditConfig_).CValue = 78
            Passwords.Enqueue("4321")
            Page.Button1.PerformClick()
            WaitFor(Function() ComCmd.WriteJZData = 0)
            Assert.Equal(105, Reg(9002))
            Assert.Equal(78, Reg(9000))
        Finally
            Hfc6100ltTests.Done(Main, Old)
        End Try
    End Sub
End Class
