''' <summary>
''' The main window: the settings tree of the model in the settings, its pages as MDI children,
''' the menu commands, the connection state and the monitoring cycle.
''' </summary>
Public Class Frm_MDI
    ''' <summary>Culture names for the Language numbers 0, 1, 2 of InitValue(1).</summary>
    Private ReadOnly Cultures() As String = {"zh-CN", "en", "zh-TW"}

    <STAThread()>
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New Frm_MDI)
    End Sub

    Private Sub Frm_MDI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReadInitValue()
        NorleNix.Common.Frm_MDI = Me
        NorleNix.Common.TopLabel = TopLabel
        NorleNix.Common.ProgressBar = ProgressBar
        PortBox.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        PortBox.Items.AddRange({"USB", "TCP/IP"})
        PortBox.Text = InitValue(2)
        LoadModel()
    End Sub

    Private Sub Frm_MDI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Timer1.Enabled = False
        InitValue(2) = PortBox.Text
        SaveConfig()
    End Sub

    ''' <summary>
    ''' Creates CurrentContr for the model InitValue(0): class Model.Model in Model.dll beside
    ''' FormMain.exe. Without that dll the tree stays empty.
    ''' </summary>
    Private Sub LoadModel()
        If NorleNix.Common.fr IsNot Nothing Then NorleNix.Common.fr.Close()
        NorleNix.Common.fr = Nothing
        Dim DllName As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Frm_MDI).Assembly.Location), InitValue(0) & ".dll")
        If IO.File.Exists(DllName) Then
            Dim ContrType As Type = Reflection.Assembly.LoadFrom(DllName).GetType(InitValue(0) & "." & InitValue(0))
            CurrentContr = Activator.CreateInstance(ContrType, InitValue(0), True)
        Else
            CurrentContr = New NorleNix.Common
        End If
        HGM4020TMenu.Checked = (InitValue(0) = HGM4020TMenu.Text)
        HFC6100LTMenu.Checked = (InitValue(0) = HFC6100LTMenu.Text)
        Text = InitValue(0)
        ShowLanguage()
    End Sub

    ''' <summary>Applies the language InitValue(1) to the menus, the tree and the open page.</summary>
    Private Sub ShowLanguage()
        Dim Lang As Integer = CInt(InitValue(1))
        NorleNix.Common.Language = Lang
        changeLanguage(Cultures(Lang), Me)
        For Each Item As ToolStripItem In {FileMenu, OpenMenu, SaveMenu, ExitMenu, ModelMenu, ComMenu, ConnectMenu, ReadConfigMenu, WriteConfigMenu, DefaultMenu, LanguageMenu, PortLabel}
            Item.Text = Split(Item.Tag, "|")(Lang)
        Next
        ChineseMenu.Checked = (Lang = Language.简体中文)
        EnglishMenu.Checked = (Lang = Language.英文)
        TaiwanMenu.Checked = (Lang = Language.繁体中文)
        ' LoadTree selects the first node, which opens its page in the new language.
        CurrentContr.LoadTree(TreeView1)
    End Sub

    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        CurrentContr.TreeViewEvents(e)
    End Sub

    Private Sub Model_Click(sender As Object, e As EventArgs) Handles HGM4020TMenu.Click, HFC6100LTMenu.Click
        InitValue(0) = CType(sender, ToolStripMenuItem).Text
        LoadModel()
    End Sub

    Private Sub Language_Click(sender As Object, e As EventArgs) Handles ChineseMenu.Click, EnglishMenu.Click, TaiwanMenu.Click
        InitValue(1) = Array.IndexOf({ChineseMenu, EnglishMenu, TaiwanMenu}, sender)
        ShowLanguage()
    End Sub

    Private Sub OpenMenu_Click(sender As Object, e As EventArgs) Handles OpenMenu.Click
        Using Dlg As New OpenFileDialog With {.Filter = "*.hgm|*.hgm"}
            If Dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            If Not CurrentContr.LoadFile(Dlg.FileName) Then MsgBox(Info(info_Text.文件错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End Using
    End Sub

    Private Sub SaveMenu_Click(sender As Object, e As EventArgs) Handles SaveMenu.Click
        Using Dlg As New SaveFileDialog With {.Filter = "*.hgm|*.hgm", .DefaultExt = "hgm"}
            If Dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            If Not CurrentContr.SaveFile(Dlg.FileName) Then MsgBox(Info(info_Text.文件错误), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End Using
    End Sub

    Private Sub ExitMenu_Click(sender As Object, e As EventArgs) Handles ExitMenu.Click
        Close()
    End Sub

    ''' <summary>Opens the port in PortBox and identifies the module; the cycle runs while that holds.</summary>
    Private Sub ConnectMenu_Click(sender As Object, e As EventArgs) Handles ConnectMenu.Click
        Timer1.Enabled = False
        InitValue(2) = PortBox.Text
        ' Connect is the user's retry: a serial port that failed to open before is tried again.
        NorleNix.Common.Com_Err = False
        Dim Opened As Boolean = OpenCom()
        ' The TCP connect runs in the background: wait for it (at most 3 s) before identifying.
        Dim Deadline As Date = Now.AddSeconds(3)
        Do While Opened AndAlso ComStyle = 3 AndAlso TCPClient.AsynConnecting AndAlso Now < Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        validController = Opened AndAlso ReadModuleInfo()
        If validController Then
            StatusLabel.Text = CurrentMonitorModuleName & "  " & CurrentMonitorModuleVer
            Timer1.Enabled = True
        Else
            StatusLabel.Text = Info(info_Text.通讯失败)
            ' A port that fails to open has had OpenCom's own message box already.
            If Opened Then MsgBox(Info(info_Text.通讯失败), MsgBoxStyle.Exclamation, Info(info_Text.提示))
        End If
    End Sub

    Private Sub ReadConfigMenu_Click(sender As Object, e As EventArgs) Handles ReadConfigMenu.Click
        ProgressBar.Visible = True
        NorleNix.Common.ComCmd.RConfig = True
    End Sub

    Private Sub DefaultMenu_Click(sender As Object, e As EventArgs) Handles DefaultMenu.Click
        CurrentContr.InitValue()
    End Sub

    Private Sub WriteConfigMenu_Click(sender As Object, e As EventArgs) Handles WriteConfigMenu.Click
        ProgressBar.Visible = True
        NorleNix.Common.ComCmd.WConfig = True
    End Sub

    ''' <summary>Runs one step of the controller's cycle; the timer waits while it talks to the module.</summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        CurrentContr.Main_Cycle()
        StatusLabel.Text = CurrentMonitorModuleName & "  " & CurrentMonitorModuleVer & "  " & NorleNix.Common.AlarmType.ToString()
        Timer1.Enabled = validController
    End Sub
End Class
