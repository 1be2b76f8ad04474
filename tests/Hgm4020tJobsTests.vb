Imports FormMain
Imports HGM4020T

''' <summary>The stand-in as HGM4020T on its own pty and ports, so these tests run beside other helpers' stand-ins.</summary>
Public Class Hgm4020tStandIn
    Inherits StandInFixture
    Public Shadows Const Pty As String = "/tmp/ttyHGMJOBS"
    Public Sub New()
        MyBase.New("HGM4020T --pty " & Pty & " --tcp-port 1513 --usb-port 5043")
    End Sub
End Class

''' <summary>
''' HGM4020T jobs through the main window's cycle against the controller stand-in: the status
''' and electricity pages, the control commands, reading and writing the configuration behind the
''' module password, restoring the defaults, and the cycle's error paths.
''' </summary>
Public Class Hgm4020tJobsTests
    Implements IClassFixture(Of Hgm4020tStandIn)

    ''' <summary>The main window with model HGM4020T, connected to the stand-in over the serial pty.</summary>
    Private Shared Function Connect() As Frm_MDI
        ' Each test builds its own main window. Finish must be called at the end so the port is
        ' free for the next test's Connect.
        Dim Main As New Frm_MDI
        Main.Show()
        ' The model is chosen before the port is set and the connect menu is clicked, so the cycle
        ' that starts runs the HGM4020T jobs.
        Main.HGM4020TMenu.PerformClick()
        ' The cycle starts as at the program's start, not in the reset a failed link left behind.
        Define_4020T.WorkNum = 1
        Main.PortBox.Text = Hgm4020tStandIn.Pty
        ' Passing Nothing means any password dialog shown while connecting is cancelled.
        ' Assert.Empty fails if connecting raised any message box.
        Assert.Empty(Answering(Nothing, AddressOf Main.ConnectMenu.PerformClick))
        ' Timer1 drives the cycle. Every WaitFor below relies on its ticks reaching the module.
        Assert.True(Main.Timer1.Enabled)
        Return Main
    End Function

    ''' <summary>Closes the main window and the port, keeping the saved port setting.</summary>
    Private Shared Sub Finish(ByVal Main As Frm_MDI)
        Main.PortBox.Text = FormMain.My.MySettings.Default.COM
        Main.Close()
        ' The port is closed here only if it is still open. This leaves the pty free for the next
        ' test.
        If COM.IsOpen Then COM.Close()
    End Sub

    Private Shared Function OpenPage(Of T As Form)(ByVal Main As Frm_MDI, ByVal Key As String) As T
        ' Nodes.Find searches the whole tree. An unknown key throws on (0) rather than returning
        ' Nothing.
        Main.TreeView1.SelectedNode = Main.TreeView1.Nodes.Find(Key, True)(0)
        Application.DoEvents()
        ' DoEvents lets the selection open its page, which is then taken from NorleNix.Common.fr.
        ' The CType throws if that page is not of type T.
        Return CType(NorleNix.Common.fr, T)
    End Function

    ''' <summary>Lets the main window's cycle run (at most 15 s) until Done holds.</summary>
    Private Shared Sub WaitFor(ByVal Done As Func(Of Boolean))
        ' The 15-second limit bounds every wait in these tests, including full configuration reads
        ' and writes.
        Dim Deadline As Date = Now.AddSeconds(15)
        ' And evaluates both operands, so Done runs on every pass. DoEvents lets Timer1 ticks, and
        ' through them the cycle, run between the checks.
        While Not Done() And Now < Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        ' Done is evaluated once more here, so a wait that timed out fails the test at this point.
        Assert.True(Done())
    End Sub

    ''' <summary>Talks to the stand-in directly, with the cycle paused so the two never share the link.</summary>
    Private Shared Sub Direct(ByVal Main As Frm_MDI, ByVal Act As Action)
        ' While Timer1 is off, no cycle tick can start its own request, so the direct requests in
        ' Act never interleave with the cycle's requests on the one port.
        Main.Timer1.Enabled = False
        Act()
        Main.Timer1.Enabled = True
    End Sub

    Private Shared Sub SetRegister(ByVal Addr As Integer, ByVal Value As Integer)
        ' Modbus function 6 writes one holding register. The assert fails if the module gives no
        ' valid answer.
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 6, Addr, Value, 0))
    End Sub

    Private Shared Function Register(ByVal Addr As Integer) As Integer
        ' Modbus function 3 reads one register at Addr. The word lands in InData(0).
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 3, Addr, 1, 0))
        Return InData(0)
    End Function

    Private Shared Sub SetCoil(ByVal N As Integer, ByVal Value As Boolean)
        ' Modbus function 5 writes one coil. By the Modbus standard, &HFF00 sets it on and 0 sets
        ' it off.
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 5, N, If(Value, &HFF00, 0), 0))
    End Sub

    Private Shared Function Coil(ByVal N As Integer) As Boolean
        ' Modbus function 1 reads 128 coils starting at 0, packed eight to a byte in
        ' RealTimeByteData. For example, coil 49 is byte 49 \ 8 = 6, bit 49 Mod 8 = 1. N must be
        ' below 128.
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 1, 0, 128, 0))
        Return NorleNix.SharedFun.BitByteN(FormMain.RealTimeByteData(N \ 8), N Mod 8)
    End Function

    ''' <summary>
    ''' Runs Act while a timer answers the cycle's dialogs: each message box is closed and its text
    ''' kept; the first password dialog (InPW) gets Password typed where its focus is, and OK, any
    ''' later one, or all when it is Nothing, Cancel.
    ''' </summary>
    Friend Shared Function Answering(ByVal Password As String, ByVal Act As Action) As List(Of String)
        Dim Texts As New List(Of String)
        Using Answer As New Timer With {.Interval = 100}
            AddHandler Answer.Tick,
                Sub()
                    ' OpenForms is copied with ToList because closing a form inside the loop would
                    ' change the collection being enumerated.
                    For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If TypeName(F) = "MessageBoxForm" Then
                            ' Message boxes are found by type name and their text is read through
                            ' reflection from the private field msgbox_text.
                            Texts.Add(F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F))
                            F.Close()
                        ElseIf TypeOf F Is HFC6100LT.InPW AndAlso F.Visible Then
                            Dim Dlg As HFC6100LT.InPW = F
                            ' Clicked from the loop, not inside this tick, so a message box it opens is closed by a later tick.
                            If Password Is Nothing Then
                                Dlg.BeginInvoke(New Action(AddressOf Dlg.Cancel.PerformClick))
                            Else
                                ' Password is typed into the control that has focus. It is then
                                ' set to Nothing on the captured variable, so a second password
                                ' dialog in the same Act is cancelled.
                                Dlg.ActiveControl.Text = Password
                                Password = Nothing
                                Dlg.BeginInvoke(New Action(AddressOf Dlg.OK.PerformClick))
                            End If
                        End If
                    Next
                End Sub
            ' The timer ticks only while the message loop runs. That happens inside WaitFor's
            ' DoEvents or inside a modal dialog, which is why Act must pump messages for answers
            ' to happen.
            Answer.Start()
            Act()
        End Using
        Return Texts
    End Function

    ''' <summary>Clicks a control as the mouse does (picture boxes have no PerformClick).</summary>
    Private Shared Sub Click(ByVal C As Control)
        ' Invokes the protected OnClick through reflection. This raises the Click event exactly as
        ' a mouse click would, for controls with no PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, {EventArgs.Empty})
    End Sub

    Private Shared Function Lan(ByVal i As Integer, ByVal C() As String, ByVal TW() As String, ByVal E() As String) As String
        Return NorleNix.SharedFun.GetLanString(i, C, TW, E)
    End Function

    ''' <summary>
    ''' Lists the thirteen configuration blocks that the read test expects the read to fill. Their
    ''' order does not matter to that test.
    ''' </summary>
    Private Shared Function Blocks() As HFC6100LT.BigConfig()
        Return {Define_4020T.BigConfig_1000, Define_4020T.BigConfig_1100, Define_4020T.BigConfig_1200, Define_4020T.BigConfig_1300,
                Define_4020T.BigConfig_1400, Define_4020T.BigConfig_1500, Define_4020T.BigConfig_1600, Define_4020T.BigConfig_1800,
                Define_4020T.BigConfig_1900, Define_4020T.BigConfig_2000, Define_4020T.BigConfig_2100, Define_4020T.BigConfig_2200,
                Define_4020T.BigConfig_2300}
    End Function

    <Fact>
    Public Sub ElectricityAndStatusPagesShowTheModuleAndBlankWhenTheLinkFails()
        Dim Main As Frm_MDI = Connect()
        Direct(Main, Sub()
                         ' Register 23 shows up on the status page as the speed "1500 r/min", and
                         ' register 34 as status index 9 in Label48.
                         SetRegister(23, 1500)
                         SetRegister(34, 9)
                         SetCoil(1, True)   ' byte 0 bit 1: normal
                         SetCoil(49, True)  ' byte 6 bit 1: input 1 closed
                         SetCoil(108, True) ' byte 13 bit 4: over power trip
                         SetCoil(25, True)  ' byte 3 bit 1: low oil pressure warning
                         SetRegister(Mod_Enum_4020T.Monitor.市电UA, 230)
                     End Sub)
        ' The electricity page's first row shows the mains UA register, 230, as "230 V".
        Dim Electric = OpenPage(Of Frm_Electric_4020T)(Main, "Electricity Display")
        WaitFor(Function() Electric.ListView1.Items(0).SubItems(1).Text = "230 V")
        Dim Page = OpenPage(Of Frm_GenStatus_4020T)(Main, "GenStatus")
        WaitFor(Function() Page.Label9.Text = "1500 r/min")
        Assert.Equal("HGM4020T  V1.0  " & NorleNix.Common._AlarmType.正常.ToString(), Main.StatusLabel.Text)
        Assert.Equal(Lan(9, ParaSet_4020T.GensStatus_C, ParaSet_4020T.GensStatus_TW, ParaSet_4020T.GensStatus_E), Page.Label48.Text)
        ' Label56 names input 1 by the function number in the first entry of the 1800 block.
        Assert.Equal(Lan(Define_4020T.BigConfig_1800.ConfigList(0).ModValue, ParaSet_4020T.Input_20_C, ParaSet_4020T.Input_20_TW, ParaSet_4020T.Input_20_E), Page.Label56.Text)
        Assert.Equal({Lan(4, ParaSet_4020T.ShutDown4_C, ParaSet_4020T.ShutDown4_TW, ParaSet_4020T.ShutDown4_E)}, Page.ListBox2.Items.Cast(Of String))
        Assert.Equal({Lan(1, ParaSet_4020T.Alarm1_C, ParaSet_4020T.Alarm1_TW, ParaSet_4020T.Alarm1_E)}, Page.ListBox4.Items.Cast(Of String))
        Assert.False(Page.ListBox1.Visible)
        Assert.True(Page.Label45.Visible)
        ' Selecting the shutdown entry and clicking it leaves no selection, as the assert on the
        ' next line checks.
        Page.ListBox2.SelectedIndex = 0
        Click(Page.ListBox2)
        Assert.Equal(-1, Page.ListBox2.SelectedIndex)

        ' The module stops answering: the page blanks and the status shows the link down.
        Using P As New OwnPty
            Direct(Main, Sub()
                             InitValue(2) = P.Path
                             Assert.True(OpenCom())
                         End Sub)
            WaitFor(Function() Page.Label9.Text = "- - -")
            Assert.False(Page.ListBox2.Visible)
            Assert.False(Page.Label45.Visible)
            WaitFor(Function() Main.StatusLabel.Text.EndsWith(NorleNix.Common._AlarmType.断开.ToString()))
            ' Finish runs inside the Using block so the port is closed before the pty is disposed.
            Finish(Main)
        End Using
    End Sub

    <Fact>
    Public Sub ControlCommandsWriteTheirCoilsAndThePageShowsTheSwitches()
        Dim Main As Frm_MDI = Connect()
        Dim Page = OpenPage(Of Frm_RemoteContrl_4020T)(Main, "Control")
        ' The commands are clicked only once Panel2 has been enabled by the cycle.
        WaitFor(Function() Page.Panel2.Enabled)
        Dim Commands() As Control = {Page.PictureBox27, Page.PictureBox28, Page.PictureBox25, Page.PictureBox26,
            Page.Button2, Page.Button1, Page.Button3, Page.Button4, Page.PictureBox17}
        Dim Coils() As Mod_Enum_4020T.Fun_05 = {Mod_Enum_4020T.Fun_05.开机, Mod_Enum_4020T.Fun_05.停机, Mod_Enum_4020T.Fun_05.自动, Mod_Enum_4020T.Fun_05.手动,
            Mod_Enum_4020T.Fun_05.ATS1发电合分闸, Mod_Enum_4020T.Fun_05.ATS1市电合分闸, Mod_Enum_4020T.Fun_05.ATS2发电合分闸, Mod_Enum_4020T.Fun_05.ATS2市电合分闸,
            Mod_Enum_4020T.Fun_05.遥控开门}
        ' Each click queues the coil number plus 1 in RemoteControl, so 0 can mean "nothing
        ' queued" even for coil 0. The cycle sends it and clears the field. The coil is then read
        ' back directly and turned off again, so the next command starts from a clean state.
        For i As Integer = 0 To Commands.Length - 1
            Click(Commands(i))
            Assert.Equal(Coils(i) + 1, NorleNix.Common.ComCmd.RemoteControl)
            WaitFor(Function() NorleNix.Common.ComCmd.RemoteControl = 0)
            Direct(Main, Sub()
                             Assert.True(Coil(Coils(i)), Coils(i).ToString())
                             SetCoil(Coils(i), False)
                         End Sub)
        Next
        ' The module closes 1#ATS to the generator (byte 14 bit 2): the page shows the closed switch.
        Assert.False(Page.PictureBox5.Visible)
        ' Coil 114 is byte 114 \ 8 = 14, bit 114 Mod 8 = 2, which is the 1#ATS generator-side
        ' switch the page draws.
        Direct(Main, Sub() SetCoil(114, True))
        WaitFor(Function() Page.PictureBox5.Visible And Not Page.PictureBox3.Visible)
        Direct(Main, Sub() SetCoil(114, False))
        Finish(Main)
    End Sub

    <Fact>
    Public Sub ReadConfigurationReadsEveryBlockAndRefreshesTheOpenPage()
        Dim Main As Frm_MDI = Connect()
        Dim All() As HFC6100LT.BigConfig = Blocks()
        Direct(Main, Sub()
                         ' A value of 13 in register 50 lets the 2300 block be read, as
                         ' Block2300IsReadOnlyWhenRegister50IsAbove12 shows.
                         SetRegister(50, 13)
                         SetRegister(Mod_Enum_4020T.Addr_Config_2300 + Mod_Enum_4020T.Config_2300.遥控开门输出时间, 9)
                         SetRegister(Mod_Enum_4020T.Addr_Config_2000 + Mod_Enum_4020T.Config_2000.口令, 4321)
                     End Sub)
        ' Every value is preset to 12345, so any word the read leaves untouched shows up as a
        ' mismatch in the comparison below.
        For Each Block As HFC6100LT.BigConfig In All
            For Each C As HFC6100LT.Config In Block.ConfigList
                C.ModValue = 12345
            Next
        Next
        Dim Page = OpenPage(Of Frm_Module_4020T)(Main, "Module")
        ' 口令设置 is ticked, yet the module's password 4321 must still not be taken over by the read.
        Page.CheckBox1.Checked = True
        Dim Texts = Answering(Nothing, Sub()
                                           Main.ReadConfigMenu.PerformClick()
                                           ' The progress bar must already be showing right after
                                           ' the click, before the cycle has run the read.
                                           Assert.True(Main.ProgressBar.Visible)
                                           WaitFor(Function() Not NorleNix.Common.ComCmd.RConfig)
                                       End Sub)
        Assert.Equal({Info(FormMain.info_Text.读取配置完成)}, Texts)
        Assert.False(Main.ProgressBar.Visible)
        Direct(Main, Sub()
                         For Each Block As HFC6100LT.BigConfig In All
                             ' Each block is re-read straight from the module, and its words are
                             ' compared one by one with the ModValues the cycle stored.
                             Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 3, Block.Addr, Block.ConfigList.Count, 0))
                             Assert.Equal(InData.Take(Block.ConfigList.Count).Select(Function(W) CInt(W)), Block.ConfigList.Select(Function(C) CInt(C.ModValue)))
                         Next
                     End Sub)
        ' The open Module page was refreshed by the read and now shows 9, the door output time set
        ' above.
        Assert.Equal(9, CInt(Page.EditConfig_3.CValue))
        ' RestoreInitPassword: the module's password is not taken over, and the password box is cleared.
        Assert.Equal(Define_4020T.BigConfig_2000.ConfigList(3).InitValue, Define_4020T.BigConfig_2000.ConfigList(3).IndataValue)
        Assert.False(Define_4020T.IFWriteContrPassword)
        Finish(Main)
    End Sub

    <Fact>
    Public Sub Block2300IsReadOnlyWhenRegister50IsAbove12()
        Dim Main As Frm_MDI = Connect()
        Dim Door As HFC6100LT.Config = Define_4020T.BigConfig_2300.ConfigList(Mod_Enum_4020T.Config_2300.遥控开门输出时间)
        ' The event log page is opened instead of the Module page, so only Door.ModValue shows
        ' whether block 2300 was read.
        OpenPage(Of Form)(Main, "EventLog")
        For Each Version As Integer In {12, 13}
            Direct(Main, Sub()
                             SetRegister(50, Version)
                             SetRegister(Door.Address, Version)
                         End Sub)
            ' ModValue is reset to 0 before each read. Door.ModValue = Version then holds only if
            ' the read took the module's word: false for 12, true for 13.
            Door.ModValue = 0
            Answering(Nothing, Sub()
                                   Main.ReadConfigMenu.PerformClick()
                                   WaitFor(Function() Not NorleNix.Common.ComCmd.RConfig)
                               End Sub)
            Assert.Equal(Version = 13, Door.ModValue = Version)
        Next
        Finish(Main)
    End Sub

    <Fact>
    Public Sub WriteConfigurationBehindThePasswordSendsTheChangedWords()
        Dim Main As Frm_MDI = Connect()
        Direct(Main, Sub()
                         SetRegister(50, 13)
                         SetRegister(Mod_Enum_4020T.Addr_Config_2000 + Mod_Enum_4020T.Config_2000.口令, 1234)
                     End Sub)
        Dim Page = OpenPage(Of Frm_Module_4020T)(Main, "Module")
        ' This is the module's password word, checked after each write.
        Dim PasswordWord As Integer = Mod_Enum_4020T.Addr_Config_2000 + Mod_Enum_4020T.Config_2000.口令
        ' Unticked 口令设置 keeps the module's password; ticked, the page's value is written.
        For Each Ticked As Boolean In {False, True}
            Page.CheckBox1.Checked = Ticked
            ' TextBox1 holds the new password, 4321. It reaches the module only in the ticked
            ' round.
            Page.TextBox1.Text = "4321"
            ' Each round uses a different door time, so the read-back proves that round's write
            ' happened.
            Page.EditConfig_3.CValue = If(Ticked, 13, 12)
            ' The dialog is answered with the module's own password, 1234, so the write is
            ' allowed.
            Dim Texts = Answering("1234", Sub()
                                              Main.WriteConfigMenu.PerformClick()
                                              WaitFor(Function() Not NorleNix.Common.ComCmd.WConfig)
                                          End Sub)
            Assert.Equal({Info(FormMain.info_Text.模块配置写入完成)}, Texts)
            Direct(Main, Sub()
                             Assert.Equal(If(Ticked, 13, 12), Register(Mod_Enum_4020T.Addr_Config_2300 + Mod_Enum_4020T.Config_2300.遥控开门输出时间))
                             Assert.Equal(If(Ticked, 4321, 1234), Register(PasswordWord))
                         End Sub)
        Next
        ' Unticking restores the page for anything that uses it afterwards.
        Page.CheckBox1.Checked = False
        Finish(Main)
    End Sub

    <Fact>
    Public Sub WrongOrCancelledPasswordWritesNothing()
        Dim Main As Frm_MDI = Connect()
        Dim Door As Integer = Mod_Enum_4020T.Addr_Config_2300 + Mod_Enum_4020T.Config_2300.遥控开门输出时间
        Direct(Main, Sub()
                         SetRegister(50, 13)
                         SetRegister(Door, 5)
                         SetRegister(Mod_Enum_4020T.Addr_Config_2000 + Mod_Enum_4020T.Config_2000.口令, 1234)
                     End Sub)
        Dim Page = OpenPage(Of Frm_Module_4020T)(Main, "Module")
        ' The page holds 14 while the module holds 5. Any write that got through would show up as
        ' 14 in the module.
        Page.EditConfig_3.CValue = 14
        ' A wrong password must raise the "wrong password" message. A cancelled dialog (Nothing)
        ' must raise no message at all. In both cases the door word must stay 5 and the progress
        ' bar hidden.
        For Each Password As String In {"4321", Nothing}
            Dim Texts = Answering(Password, Sub()
                                                Main.WriteConfigMenu.PerformClick()
                                                WaitFor(Function() Not NorleNix.Common.ComCmd.WConfig)
                                            End Sub)
            Assert.Equal(If(Password Is Nothing, New String() {}, {Info(FormMain.info_Text.密码错误或无权操作)}), Texts)
            Assert.False(Main.ProgressBar.Visible)
            Direct(Main, Sub() Assert.Equal(5, Register(Door)))
        Next
        Finish(Main)
    End Sub

    <Fact>
    Public Sub RestoreDefaultsShowsThemAndTheNextWriteSendsThem()
        Dim Main As Frm_MDI = Connect()
        ' The mains-normal delay entry is used to track the module value, the page value and the
        ' default.
        Dim Delay As HFC6100LT.Config = Define_4020T.BigConfig_1000.ConfigList(Mod_Enum_4020T.Config_1000.市电正常延时)
        Direct(Main, Sub()
                         SetRegister(50, 13)
                         ' The module holds the default plus 5, so the read, the restore and the
                         ' write each change what the page or module shows.
                         SetRegister(Delay.Address, Delay.InitValue + 5)
                         ' The module password is set to 0 so the write below can be answered with
                         ' "0".
                         SetRegister(Mod_Enum_4020T.Addr_Config_2000 + Mod_Enum_4020T.Config_2000.口令, 0)
                     End Sub)
        Dim Page = OpenPage(Of Frm_Mains_4020T)(Main, "Mains")
        Assert.Equal({Info(FormMain.info_Text.读取配置完成)}, Answering(Nothing, Sub()
                                                                               Main.ReadConfigMenu.PerformClick()
                                                                               WaitFor(Function() Not NorleNix.Common.ComCmd.RConfig)
                                                                           End Sub))
        Assert.Equal(Delay.InitValue + 5, CInt(Page.EditConfig_1.CValue))
        ' The default menu puts each entry's InitValue onto the open page without sending
        ' anything. Only the write that follows changes the module.
        Main.DefaultMenu.PerformClick()
        Assert.Equal(Delay.InitValue, CInt(Page.EditConfig_1.CValue))
        Answering("0", Sub()
                           Main.WriteConfigMenu.PerformClick()
                           WaitFor(Function() Not NorleNix.Common.ComCmd.WConfig)
                       End Sub)
        Direct(Main, Sub() Assert.Equal(CInt(Delay.InitValue), Register(Delay.Address)))
        Finish(Main)
    End Sub

    ''' <summary>The module stops answering just as the read or write starts: message, command dropped, reset.</summary>
    <Fact>
    Public Sub NoAnswerDuringReadOrWriteShowsTheMessageAndResets()
        Dim Main As Frm_MDI = Connect()
        OpenPage(Of Form)(Main, "Module")
        ' The timer is stopped so Main_Cycle runs only when called by hand below.
        Main.Timer1.Enabled = False
        Using P As New OwnPty
            ' Switching to an unanswered pty makes the read and write fail as soon as they start.
            InitValue(2) = P.Path
            Assert.True(OpenCom())
            ' Case 5 (read) and case 6 (write) run next.
            Define_4020T.WorkNum = 4
            NorleNix.Common.ComCmd.RConfig = True
            ' Main_Cycle runs directly inside Answering, so its modal message box is closed by the
            ' answering timer. The read flag must then be dropped.
            Assert.Equal({Info(FormMain.info_Text.读取数据失败)}, Answering(Nothing, AddressOf CurrentContr.Main_Cycle))
            Assert.False(NorleNix.Common.ComCmd.RConfig)
            ' WorkNum 5 makes the next pass run case 6, the write, with WConfig queued.
            Define_4020T.WorkNum = 5
            NorleNix.Common.ComCmd.WConfig = True
            Assert.Equal({Info(FormMain.info_Text.写入数据失败)}, Answering(Nothing, AddressOf CurrentContr.Main_Cycle))
            Assert.False(NorleNix.Common.ComCmd.WConfig)
            ' The cycle goes on polling; the failed poll resets it: the link shows down.
            Define_4020T.WorkNum = 1
            ' The cycle is run twice from WorkNum 1 before the link state is checked.
            CurrentContr.Main_Cycle()
            CurrentContr.Main_Cycle()
            Assert.Equal(NorleNix.Common._AlarmType.断开, NorleNix.Common.AlarmType)
            ' After the reset, the shared progress bar must be hidden.
            Assert.False(NorleNix.Common.ProgressBar.Visible)
            Finish(Main)
        End Using
    End Sub
End Class
