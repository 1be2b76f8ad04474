Imports FormMain

''' <summary>The controller stand-in (stubs/controller.py) as HGM4020T, started for the class and stopped after it.</summary>
Public Class StandInFixture
    Implements IDisposable
    Public Const Pty As String = "/tmp/ttyTEST"
    Private ReadOnly Proc As Process

    Public Sub New()
        ' The USB port here matches the 5021 that the protected constructor puts in
        ' CONTROLLER_USB_PORT. The ModbusTCP tests connect to the TCP port 502.
        Me.New("HGM4020T --pty " & Pty & " --tcp-port 502 --usb-port 5021")
    End Sub

    ''' <summary>Args: the model and the stand-in's options (other ports let another fixture start it alongside).</summary>
    Protected Sub New(Args As String)
        ' The USB stand-in class reaches the controller stand-in on this port.
        Environment.SetEnvironmentVariable("CONTROLLER_USB_PORT", "5021")
        ' The folder above the test assembly's folder is taken as the root and becomes the working
        ' directory, so the relative script path stubs/controller.py resolves.
        Dim Root As String = IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(StandInFixture).Assembly.Location), ".."))
        Dim Start As New ProcessStartInfo("python3", "stubs/controller.py " & Args) With {
            .WorkingDirectory = Root, .UseShellExecute = False, .RedirectStandardOutput = True}
        Proc = Process.Start(Start)
        Dim Line As String
        Do
            Line = Proc.StandardOutput.ReadLine()
            If Line Is Nothing Then Throw New InvalidOperationException("controller stand-in did not start")
        Loop Until Line.StartsWith("ready")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Proc.Kill()
        Proc.WaitForExit()
    End Sub
End Class

''' <summary>A pseudo-terminal the test drives itself: nobody answers, or a thread answers every request with a fixed reply.</summary>
Public Class OwnPty
    Implements IDisposable
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function posix_openpt(flags As Integer) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function grantpt(fd As Integer) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function unlockpt(fd As Integer) As Integer
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function ptsname(fd As Integer) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function read(fd As Integer, buf() As Byte, count As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function write(fd As Integer, buf() As Byte, count As IntPtr) As IntPtr
    End Function
    <Runtime.InteropServices.DllImport("libc")> Private Shared Function close(fd As Integer) As Integer
    End Function

    Private ReadOnly Master As Integer
    Public ReadOnly Path As String
    ''' <summary>Requests (8-byte frames) seen by the answering thread.</summary>
    Public Requests As Integer

    Public Sub New()
        ' Opens the master side; the program later opens the slave side named by Path as its
        ' serial port.
        Master = posix_openpt(&H102) ' O_RDWR | O_NOCTTY
        ' grantpt and unlockpt must come before the slave is used; their results are not checked
        ' here.
        grantpt(Master)
        unlockpt(Master)
        Path = Runtime.InteropServices.Marshal.PtrToStringAnsi(ptsname(Master))
    End Sub

    ''' <summary>
    ''' Requests are counted by bytes, eight to a frame, because the program's requests here are
    ''' 8-byte frames. Each complete frame is answered with the same Reply, whatever it asks.
    ''' Without this call nothing reads the master, so requests go unanswered.
    ''' </summary>
    Public Sub AnswerWith(Reply() As Byte)
        Dim T As New Threading.Thread(
            Sub()
                Dim Buf(0) As Byte
                Dim Got As Integer = 0
                ' Reads one byte at a time and stops as soon as read does not return exactly one
                ' byte.
                Do While read(Master, Buf, New IntPtr(1)).ToInt32() = 1
                    Got += 1
                    If Got Mod 8 = 0 Then
                        Requests += 1
                        write(Master, Reply, New IntPtr(Reply.Length))
                    End If
                Loop
            End Sub) With {.IsBackground = True}
        T.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes the program's own port first if a test left it open, then the master.
        If COM.IsOpen Then COM.Close()
        close(Master)
    End Sub
End Class

''' <summary>Connect and identify over serial, USB and TCP against the stand-in; the link's error paths; coil reads.</summary>
Public Class CommunicationTests
    Implements IClassFixture(Of StandInFixture)

    ''' <summary>Opens the port as Connect does: OpenCom, then the wait for a TCP connect.</summary>
    Private Shared Sub Open(Port As String)
        ' InitValue(2) holds the port name; the connect test checks that it equals the chosen port
        ' after Connect.
        InitValue(2) = Port
        Assert.True(OpenCom())
        Dim Deadline As Date = Now.AddSeconds(3)
        ' Only when ComStyle is 3 and a connect is still pending does this pump the message loop,
        ' for at most 3 s, so a TCP link is up before the test sends requests.
        Do While ComStyle = 3 AndAlso TCPClient.AsynConnecting AndAlso Now < Deadline
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>Runs Act while a timer closes every message box it opens; returns their captions.</summary>
    Private Shared Function ClosingMessageBoxes(Act As Action) As List(Of String)
        Dim Captions As New List(Of String)
        ' While Act runs, the 200 ms timer keeps firing on the UI thread and closes each open form
        ' whose type name is MessageBoxForm, so a modal box cannot stall the test. Captions are
        ' recorded in the order the boxes are closed.
        Using Closer As New Timer With {.Interval = 200}
            AddHandler Closer.Tick,
                Sub()
                    For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If TypeName(F) = "MessageBoxForm" Then Captions.Add(F.Text) : F.Close()
                    Next
                End Sub
            Closer.Start()
            Act()
        End Using
        Return Captions
    End Function

    <Theory>
    <InlineData(StandInFixture.Pty)>
    <InlineData("USB")>
    <InlineData("TCP/IP")>
    Public Sub ConnectShowsModuleNameAndVersion(Port As String)
        ' Connect stores the chosen port, so the saved value is written back at the end with
        ' SaveConfig.
        Dim SavedPort As String = FormMain.My.MySettings.Default.COM
        ' As at the program's start: no TCP link up yet.
        If TCPClient IsNot Nothing Then TCPClient.DisConnect()
        Using Main As New Frm_MDI
            Main.Show()
            Main.PortBox.Text = Port
            ' PerformClick runs the Connect path; an empty list means it showed no message box.
            Assert.Empty(ClosingMessageBoxes(Sub() Main.ConnectMenu.PerformClick()))
            Assert.True(validController)
            ' The status text is the exact model and version string reported through the link,
            ' with two spaces between them.
            Assert.Equal("HGM4020T  V1.0", Main.StatusLabel.Text)
            Assert.True(Main.Timer1.Enabled)
            Assert.Equal(Port, InitValue(2))
            Main.Close()
        End Using
        InitValue(2) = SavedPort
        SaveConfig()
    End Sub

    <Fact>
    Public Sub ConnectRefusedShowsProgramMessageAndLeavesLinkFailed()
        Dim SavedPort As String = FormMain.My.MySettings.Default.COM
        ' Nothing listens on this loopback address, so the TCP connect is refused.
        FormMain.My.MySettings.Default("TCPIP") = "127.0.0.2"
        Try
            Using Main As New Frm_MDI
                Main.Show()
                Main.PortBox.Text = "TCP/IP"
                Dim Boxes = ClosingMessageBoxes(Sub() Main.ConnectMenu.PerformClick())
                ' Exactly one box appears, with the program's prompt caption, and no second error
                ' box from lower layers.
                Assert.Equal({Info(info_Text.提示)}, Boxes)
                Assert.Equal(Info(info_Text.通讯失败), Main.StatusLabel.Text)
                Assert.False(validController)
                Assert.False(TCPClient.Connected)
                Assert.False(Main.Timer1.Enabled)
                Main.Close()
            End Using
        Finally
            ' Restored in Finally, so a failed assertion does not leave the TCP address pointing
            ' nowhere for the next tests.
            FormMain.My.MySettings.Default("TCPIP") = "127.0.0.1"
            InitValue(2) = SavedPort
            SaveConfig()
        End Try
    End Sub

    <Fact>
    Public Sub MissingSerialPortFailsWithOneMessageAndConnectTriesAgain()
        Dim SavedPort As String = FormMain.My.MySettings.Default.COM
        Dim Link As String = "/tmp/ttyTEST2"
        ' Removes a link left by an earlier run, so the port is really missing on the first
        ' Connect.
        IO.File.Delete(Link)
        Using Main As New Frm_MDI
            Main.Show()
            Main.PortBox.Text = Link
            ' The missing port produces a single message box, not one per layer.
            Assert.Equal(1, ClosingMessageBoxes(Sub() Main.ConnectMenu.PerformClick()).Count)
            Assert.Equal(Info(info_Text.通讯失败), Main.StatusLabel.Text)
            Assert.False(validController)
            Assert.True(NorleNix.Common.Com_Err)
            ' The port appears (the stand-in's pty under that name): Connect opens it this time.
            Process.Start("ln", "-s " & StandInFixture.Pty & " " & Link).WaitForExit()
            ' The second Connect succeeds with no message, so the failure state left by the first
            ' attempt does not block a retry.
            Assert.Empty(ClosingMessageBoxes(Sub() Main.ConnectMenu.PerformClick()))
            Assert.True(validController)
            Main.Close()
        End Using
        IO.File.Delete(Link)
        InitValue(2) = SavedPort
        SaveConfig()
    End Sub

    <Fact>
    Public Sub NoAnswerFailsAndReleasesTheLink()
        Using P As New OwnPty
            Open(P.Path)
            ' With no AnswerWith call nobody answers, so identification fails; Com_Hold must be
            ' cleared afterwards.
            Assert.False(ReadModuleInfo())
            Assert.False(NorleNix.Common.Com_Hold)
            ' No reply is no exception reply: the read fails and the link counts as failed.
            Assert.False(ReadWriteData(NorleNix.Common.ModAddr, 4, 0, 16))
            Assert.False(ErrorFunNumFlag)
            Assert.True(NorleNix.Common.ComData_Err)
        End Using
    End Sub

    <Fact>
    Public Sub BadCrcIsSentAgainThreeTimesThenFails()
        Using P As New OwnPty
            ' A reply of the right length (16 registers: 37 bytes) whose CRC is wrong.
            Dim Garbage(36) As Byte
            ' Address 1, function 4 and byte count 32 (16 registers × 2 bytes): 3 header bytes +
            ' 32 data + 2 CRC = 37. The remaining bytes, CRC included, stay zero.
            Garbage(0) = 1 : Garbage(1) = 4 : Garbage(2) = 32
            P.AnswerWith(Garbage)
            Open(P.Path)
            Assert.False(ReadModuleInfo())
            ' Three requests reach the pty in total before ReadModuleInfo gives up.
            Assert.Equal(3, P.Requests)
            Assert.True(NorleNix.Common.ComData_Err)
        End Using
    End Sub

    <Fact>
    Public Sub ExceptionReplyToFunction4SetsErrorFlag()
        Open(StandInFixture.Pty)
        ' Registers past the end of the stand-in's memory: it answers exception &H84.
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 4, 65530, 16))
        ' The exception reply still makes ReadWriteData return True; the exception is reported
        ' through ErrorFunNumFlag instead.
        Assert.True(ErrorFunNumFlag)
        Assert.False(NorleNix.Common.Com_Hold)
        COM.Close()
    End Sub

    <Theory>
    <InlineData(StandInFixture.Pty)>
    <InlineData("USB")>
    <InlineData("TCP/IP")>
    Public Sub CoilWrittenWithFunction5IsReadWithFunction1(Port As String)
        Open(Port)
        ' In function 5 the value &HFF00 switches the coil on and 0 switches it off.
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 5, 10, &HFF00, 0))
        ' 128 coils from 0 fill 16 bytes; byte 1 holds coils 8–15.
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 1, 0, 128, 0))
        Assert.Equal(CByte(4), RealTimeByteData(1)) ' coil 10 = byte 1, bit 2
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 5, 10, 0, 0))
        ' A different count, 112 coils (14 bytes), still covers byte 1.
        Assert.True(ReadWriteData(NorleNix.Common.ModAddr, 1, 0, 112, 0))
        Assert.Equal(CByte(0), RealTimeByteData(1))
        Assert.False(NorleNix.Common.Com_Hold)
        If COM.IsOpen Then COM.Close()
    End Sub

    ''' <summary>A ModbusTCP client connected to Port on this machine.</summary>
    Private Shared Function TcpOn(Port As Integer) As NorleNix.ModbusTCP
        Dim C As New NorleNix.ModbusTCP("127.0.0.1", Port)
        ' Connect returns before the link is up, so this polls Connected every 10 ms for up to 3
        ' s. The client is returned even if it never connected, and later assertions then fail.
        C.Connect()
        Dim Deadline As Date = Now.AddSeconds(3)
        Do Until C.Connected Or Now > Deadline
            Threading.Thread.Sleep(10)
        Loop
        Return C
    End Function

    ''' <summary>Sends a request the asynchronous way and waits (at most 3 s) for its reply.</summary>
    Private Shared Sub AsyncRequest(C As NorleNix.ModbusTCP, Addr As UShort, Length As UShort, FunNum As Byte)
        ' The reply arrives asynchronously, so ReadSuccess is polled every 10 ms until the 3 s
        ' deadline.
        C.WriteAsyncData(Addr, Length, FunNum)
        Dim Deadline As Date = Now.AddSeconds(3)
        Do Until C.ReadSuccess Or Now > Deadline
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(C.ReadSuccess)
    End Sub

    <Fact>
    Public Sub TcpWriteEchoIsValidAndReadsTakeUpTo125Registers()
        Dim C As NorleNix.ModbusTCP = TcpOn(502)
        ' Writes 77 to register 300 with function 6; DataSuccess shows the echoed reply was
        ' accepted.
        AsyncRequest(C, 300, 77, 6)
        Assert.True(C.DataSuccess)
        Dim Data() As Byte = Nothing
        Assert.True(C.WriteSyncData(250, 125, 3))
        Assert.True(C.ReadSyncData(Data))
        Assert.Equal(250, Data.Length)
        ' 125 registers from 250 give 250 bytes. Register 300 is the 50th register after 250, at
        ' bytes 100 (high) and 101 (low), so the low byte 101 holds 77.
        Assert.Equal(CByte(77), Data(101))
        AsyncRequest(C, 250, 125, 3)
        Assert.True(C.DataSuccess)
        Assert.Equal(CByte(77), C.ReadData(101))
        C.DisConnect()
    End Sub

    <Fact>
    Public Sub TcpReplyInTwoSegmentsIsWaitedFor()
        ' A server that answers each read of 3 registers in two pieces, 300 ms apart.
        Dim Server As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Server.Start()
        Dim Words() As Byte = {0, 1, 2, 3, 4, 5}
        Dim T As New Threading.Thread(
            Sub()
                Using Peer As Net.Sockets.Socket = Server.AcceptSocket()
                    Dim Request(11) As Byte
                    ' A request is 12 bytes. The 7-byte header reply copies the transaction bytes,
                    ' carries length 9 (unit, function, count and 6 data bytes) and unit 0. The
                    ' loop ends on any receive of another size, such as 0 when the client closes.
                    Do While Peer.Receive(Request) = 12
                        Peer.Send(New Byte() {Request(0), Request(1), 0, 0, 0, 9, 0})
                        Threading.Thread.Sleep(300)
                        ' The function, byte count and data arrive only 300 ms later, so a client
                        ' that parses the first segment alone would fail.
                        Peer.Send(New Byte() {3, 6}.Concat(Words).ToArray())
                    Loop
                End Using
            End Sub) With {.IsBackground = True}
        T.Start()
        Dim C As NorleNix.ModbusTCP = TcpOn(CType(Server.LocalEndpoint, Net.IPEndPoint).Port)
        AsyncRequest(C, 0, 3, 3)
        Assert.Equal(Words, C.ReadData)
        Assert.True(C.DataSuccess)
        Dim Data() As Byte = Nothing
        ' The synchronous path must also wait for the second segment.
        Assert.True(C.WriteSyncData(0, 3, 3))
        Assert.True(C.ReadSyncData(Data))
        Assert.Equal(Words, Data)
        C.DisConnect()
        Server.Stop()
    End Sub
End Class
