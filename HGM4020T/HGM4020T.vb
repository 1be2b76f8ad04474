' HGM4020T adapts the shared NorleNix.Common framework to one controller model. It builds a
' three-language navigation tree. Clicking a node opens the matching page as a maximized MDI
' child, and `fr` keeps the page that is open now. Thirteen configuration blocks held in
' Define_4020T are saved to and loaded from indented XML `.hgm` files. Saving writes each block's
' IndataValue values as numbered elements. Loading copies them back by position and then toggles
' `fr.Enabled` with ReadValueFlag set to True. SaveFile, LoadFile and InitValue all touch `fr`, so
' a page must already be open before any of them is called.
Imports NorleNix
Imports System.Xml
Public Class HGM4020T
    Inherits NorleNix.Common

    ''' <summary>
    ''' The name is stored in ContrConfigName, which SaveFile writes into Info/ConName. SetInitvalue
    ''' runs on every construction, before any tree or page exists.
    ''' </summary>
    Public Sub New(ByVal _Name As String, Optional ByVal ifSetContrName As Boolean = True)

        ContrConfigName = _Name
        Initvalue_4020T.SetInitvalue()
    End Sub
    ''' <summary>
    ''' 初始化控件左边的树的内容
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)

        ' Clearing first means a second call rebuilds the tree instead of adding a duplicate set
        ' of nodes.
        TV.Nodes.Clear()
        ' All three branches build the same shape with the same node keys; only the display text
        ' differs. TreeViewEvents switches on the key (Node.Name), so renaming a key here means
        ' renaming it in all three branches and in that Select Case. Any language other than the
        ' two Chinese ones falls through to English.
        Select Case NorleNix.Common.Language
            Case NorleNix.Common._Language.简体中文
                TV.Nodes.Add("Config", "模块配置")
                ' `Nodes("Config")` finds a node by key among the direct children only, so the
                ' parent has to be added on the line before. Lookups one level deeper, such as
                ' `Nodes("Config").Nodes("Sensor")`, work the same way.
                With TV.Nodes("Config").Nodes
                    .Add("Module", "模块设置")
                    .Add("Mains", "市电")
                    .Add("Gens", "发电")
                    .Add("Timer", "定时器设置")
                    .Add("Engine", "发动机设置")
                    .Add("Load", "负载设置")
                    .Add("Switch", "开关设置")
                    .Add("Sensor", "模拟传感器设置")
                    .Add("Input", "开关量输入口设置")
                    .Add("Output", "可编程输出口设置")
                    .Add("Auto Start", "自动开机设置")
                    .Add("Scheduled Not Run", "定时不开机设置")
                    .Add("Maintenance", "维护设置")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("PressureSensor", "油压传感器")
                    .Add("LevelSensor", "液位传感器")
                    .Add("FlexibleSensor1", "可编程传感器1")
                    .Add("FlexibleSensor2", "可编程传感器2")
                End With
                With TV.Nodes("Config").Nodes("Auto Start").Nodes
                    .Add("Auto Start1", "开机条件1")
                    .Add("Auto Start2", "开机条件2")
                End With
                TV.Nodes.Add("Monitor", "模块监控")
                With TV.Nodes("Monitor").Nodes
                    .Add("GenStatus", "发电机组状态")
                    .Add("Control", "机组控制")
                    .Add("Electricity Display", "电量显示")
                    .Add("EventLog", "历史记录")
                End With
                TV.Nodes.Add("Adjust", "数据校准")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "日期/时间及累计数据")
                    .Add("DataAdjust", "电压电流校准")
                End With
            Case NorleNix.Common._Language.繁体中文
                TV.Nodes.Add("Config", "模塊配置")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "模塊配置")
                    .Add("Mains", "市電")
                    .Add("Gens", "發電")
                    .Add("Timer", "定時器設置")
                    .Add("Engine", "發動機設置")
                    .Add("Load", "負載設置")
                    .Add("Switch", "開關設置")
                    .Add("Sensor", "模擬傳感器設置")
                    .Add("Input", "開關量輸入口設置")
                    .Add("Output", "可編程輸出口設置")
                    .Add("Auto Start", "自動開機設置")
                    .Add("Scheduled Not Run", "定時不開機設置")
                    .Add("Maintenance", "維護設置")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("PressureSensor", "油壓傳感器")
                    .Add("LevelSensor", "液位傳感器")
                    .Add("FlexibleSensor1", "可編程傳感器1")
                    .Add("FlexibleSensor2", "可編程傳感器2")
                End With
                With TV.Nodes("Config").Nodes("Auto Start").Nodes
                    .Add("Auto Start1", "開機條件1")
                    .Add("Auto Start2", "開機條件2")
                End With
                TV.Nodes.Add("Monitor", "模塊監控")
                With TV.Nodes("Monitor").Nodes
                    .Add("GenStatus", "發電機組狀態")
                    .Add("Control", "機組控制")
                    .Add("Electricity Display", "電量顯示")
                    .Add("EventLog", "歷史記錄")
                End With
                TV.Nodes.Add("Adjust", "數據校準")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "日期/時間及累計數據")
                    .Add("DataAdjust", "電壓電流校準")
                End With
            Case Else 'NorleNix.Common._Language.English
                TV.Nodes.Add("Config", "Module")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "Module Settings")
                    .Add("Mains", "Mains")
                    .Add("Gens", "Generator")
                    .Add("Timer", "Timers")
                    .Add("Engine", "Engine")
                    .Add("Load", "Load")
                    .Add("Switch", "Switch")
                    .Add("Sensor", "Sensor")
                    .Add("Input", "Digital Inputs")
                    .Add("Output", "Relay Outputs")
                    .Add("Auto Start", "Auto Start")
                    .Add("Scheduled Not Run", "Inhibit Auto Start")
                    .Add("Maintenance", "Maintenance")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("PressureSensor", "Pressure Sensor")
                    .Add("LevelSensor", "Level Sensor")
                    .Add("FlexibleSensor1", "Auxiliary Sensor 1")
                    .Add("FlexibleSensor2", "Auxiliary Sensor 2")
                End With
                With TV.Nodes("Config").Nodes("Auto Start").Nodes
                    .Add("Auto Start1", "Start Condition 1")
                    .Add("Auto Start2", "Start Condition 2")
                End With

                TV.Nodes.Add("Monitor", "Module Monitoring")
                With TV.Nodes("Monitor").Nodes
                    .Add("GenStatus", "Generator Status")
                    .Add("Control", "Control")
                    .Add("Electricity Display", "Electricity Display")
                    .Add("EventLog", "Event Log")
                End With
                TV.Nodes.Add("Adjust", "Module Calibrate")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "Data/Time and Accumulation")
                    .Add("DataAdjust", "Voltage/Current Calibrate")
                End With

        End Select

        ' The selected node becomes the first root, the Config node, and TreeViewEvents maps it to
        ' the same page as its Module child.
        TV.ExpandAll()
        TV.SelectedNode = TV.Nodes(0)
    End Sub
    ''' <summary>
    ''' 点击一下TV的节点时发生，继承于Common公共控件
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks>主要程序不使用Frm_Main,而使用Frm_MDI</remarks>
    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ' Only one page is open at a time. The previous page is closed before the next one is
        ' built, and `fr` is then pointed at the new page, which SaveFile, LoadFile and InitValue
        ' later toggle.
        If fr IsNot Nothing Then fr.Close()
        ' The caption comes from the node's display text, so it follows the language chosen in
        ' LoadTree.
        TopLabel.Text = e.Node.Text
        ' A parent node opens the page of its first child: Config opens Module, Sensor opens
        ' PressureSensor, Auto Start opens Auto Start1, Monitor opens GenStatus, and Adjust opens
        ' TimeAdjust. Each key that LoadTree adds has a case here.
        Select Case e.Node.Name
            Case "Config", "Module"

                fr = New Frm_Module_4020T
            Case "Mains"


                fr = New Frm_Mains_4020T

            Case "Gens"

                fr = New Frm_Gens_4020T

            Case "Timer"

                fr = New Frm_Timer_4020T


            Case "Engine"

                fr = New Frm_Engine_4020T

            Case "Load"

                fr = New Frm_Loads_4020T


            Case "Switch"

                fr = New Frm_Switch_4020T

            Case "Sensor", "PressureSensor"

                fr = New Frm_PressureSensor_4020T

            Case "LevelSensor"

                fr = New Frm_LevelSensor_4020T


            Case "FlexibleSensor1"

                fr = New Frm_Sensor1_4020T
            Case "FlexibleSensor2"

                fr = New Frm_Sensor2_4020T


            Case "Input"
                fr = New Frm_Input_4020T


            Case "Output"
                fr = New Frm_Output_4020T

            Case "Auto Start", "Auto Start1"
                fr = New Frm_AutoStart_4020T
            Case "Auto Start2"
                fr = New Frm_StartDetail_4020T
            Case "Scheduled Not Run"
                fr = New Frm_Stop_4020T
            Case "Maintenance"

                fr = New Frm_Maintenance_4020T

            Case "Monitor", "GenStatus"

                fr = New Frm_GenStatus_4020T

            Case "Control"

                fr = New Frm_RemoteContrl_4020T

            Case "Electricity Display"

                fr = New Frm_Electric_4020T
            Case "EventLog"

                fr = New Frm_Event_4020T

            Case "TimeAdjust", "Adjust"

                fr = New Frm_TimeAdjust_4020T
            Case "DataAdjust"

                fr = New Frm_Calibrate_VoltCurrent_4020T
        End Select
        ' Returns without showing anything when no page has been assigned to `fr`.
        If fr Is Nothing Then Exit Sub

        ' The page is shown maximized inside Frm_MDI without a control box, so it can only be
        ' changed by selecting another node. It scrolls its content: AutoSize on a maximized
        ' child sets the MDI layout sizing back and forth without end under Mono.
        fr.Text = e.Node.Text
        fr.AutoScroll = True
        fr.AutoSize = False
        fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
        fr.MdiParent = Frm_MDI
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()
    End Sub

    ''' <summary>
    ''' Returns True only after a complete XML file has been written and flushed. A rejected file
    ''' name returns False without touching the disk. Exceptions from creating or writing the file
    ''' are not caught here and reach the caller.
    ''' </summary>
    Public Overrides Function SaveFile(ByVal FileName As String) As Boolean


        Dim N As Integer = 0
        Dim b_Result As Boolean = False
        ' The name must be at least five characters and end in ".hgm", in any letter case. For
        ' "a.HGM" (length 5), `Mid(FileName, 2, 4)` gives ".HGM", which LCase turns into ".hgm",
        ' so the name passes. For "a.hg" the length check already rejects it.
        If Len(FileName) < 5 Then

        ElseIf LCase(Mid(FileName, Len(FileName) - 3, 4)) <> ".hgm" Then

        Else




            ' Turning the open page's Enabled off and back on raises its EnabledChanged event.
            ' ReadValueFlag is set to False first, whereas LoadFile and InitValue do the same
            ' toggle with it set to True. This line throws if no page is open.
            Define_4020T.ReadValueFlag = False '禁制读取参数
            fr.Enabled = False
            fr.Enabled = True

            '---------------Configer用的保存文件的方式
            Dim _xmlSetting As New XmlWriterSettings()
            _xmlSetting.Indent = True
            ' The file has the layout Controller/Info (Version, ConName, IFWriteContrPassword)
            ' followed by Controller/Config, with one element per block holding its N0001, N0002,
            ' … entries. The Using block closes the file even when a write throws.
            Using w_xml As XmlWriter = XmlWriter.Create(FileName, _xmlSetting)

                        w_xml.WriteStartElement("Controller")
                        w_xml.WriteStartElement("Info")
                        ' The running application's own version is stored here, and LoadBigConfig
                        ' compares it when reading the file back.
                        w_xml.WriteElementString("Version", Application.ProductVersion)
                        w_xml.WriteElementString("ConName", ContrConfigName)

                        ' IIf writes "1" or "0"; LoadFile treats only a value of 1 as True.
                        w_xml.WriteElementString("IFWriteContrPassword", IIf(Define_4020T.IFWriteContrPassword, 1, 0))

                        w_xml.WriteEndElement()


                        ' Blocks are written in the same order that LoadFile reads them. Each
                        ' block element is named by its BigConfig.Name, which is also the key
                        ' LoadBigConfig searches for.
                        w_xml.WriteStartElement("Config")
                        '----------------------开始一块一块地写
                        'Module
                        w_xml.WriteStartElement(Define_4020T.BigConfig_1000.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1000.ConfigList
                            N += 1
                            ' Entries are numbered from 1 and padded to four digits, so the
                            ' seventh entry becomes "N0007". LoadBigConfig ignores these names and
                            ' goes by order alone.
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            ' CUInt rounds a fractional value to the nearest whole number (2.5
                            ' becomes 2, 3.5 becomes 4). A negative value, or one above
                            ' UInt32.MaxValue, raises an OverflowException that ends the save.
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()

                        w_xml.WriteStartElement(Define_4020T.BigConfig_1100.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1100.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()
                        'Mains
                        w_xml.WriteStartElement(Define_4020T.BigConfig_1200.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1200.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()
                        'Gens
                        w_xml.WriteStartElement(Define_4020T.BigConfig_1300.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1300.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()
                        'Timer
                        w_xml.WriteStartElement(Define_4020T.BigConfig_1400.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1400.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()

                        'Engine
                        w_xml.WriteStartElement(Define_4020T.BigConfig_1500.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1500.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()
                        'Switch
                        w_xml.WriteStartElement(Define_4020T.BigConfig_1600.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1600.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()

                        'Pressure Sensor
                        w_xml.WriteStartElement(Define_4020T.BigConfig_1800.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1800.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()

                        'LevelSensor Sensor
                        w_xml.WriteStartElement(Define_4020T.BigConfig_1900.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_1900.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()
                        'FlexibleSensor1
                        w_xml.WriteStartElement(Define_4020T.BigConfig_2000.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_2000.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()
                        'Input
                        w_xml.WriteStartElement(Define_4020T.BigConfig_2100.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_2100.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()
                        'FlexibleSensor2
                        w_xml.WriteStartElement(Define_4020T.BigConfig_2200.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_2200.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()
                        'Output
                        w_xml.WriteStartElement(Define_4020T.BigConfig_2300.Name)
                        N = 0
                        For Each Cf In Define_4020T.BigConfig_2300.ConfigList
                            N += 1
                            w_xml.WriteStartElement("N" & Format(N, "0000"))
                            w_xml.WriteAttributeString("Value", CStr(CUInt(Cf.IndataValue)))
                            w_xml.WriteEndElement()
                        Next
                        w_xml.WriteEndElement()

                        ' Closes Config; the WriteEndElement after it closes the Controller root.
                        w_xml.WriteEndElement()
                        '----------------------结束一块一块地写
                        w_xml.WriteEndElement()
                        w_xml.Flush()
                        ' This is the only place that sets True, after every block has been
                        ' written and flushed.
                        b_Result = True
            End Using
        End If
        Return b_Result
    End Function
    ''' <summary>
    ''' 导入或读取文件
    ''' </summary>
    ''' <param name="FileName"></param>
    ''' <returns></returns>
    ''' <remarks>如果正常导入后，返回True，否则False</remarks>
    Public Overrides Function LoadFile(ByVal FileName As String) As Boolean

        Dim xmldoc As XmlDocument = New XmlDocument()
        ' With no resolver, Load does not fetch any external DTD or entity the file points to.
        xmldoc.XmlResolver = Nothing
        Try
            xmldoc.Load(FileName)

            ' If the file has no IFWriteContrPassword element, the node is Nothing. Reading
            ' InnerText then throws, the Catch returns False, and no block is read.
            Dim Node_VisualPassword = xmldoc.SelectSingleNode("//IFWriteContrPassword")
            ' Val reads the leading number of the text, so "1" gives True. "0", an empty string or
            ' text that does not start with 1 all give False.
            If Val(Node_VisualPassword.InnerText) = 1 Then
                Define_4020T.IFWriteContrPassword = True
            Else
                Define_4020T.IFWriteContrPassword = False
            End If

            ' Each block is looked up by its own name. A block missing from the file keeps its
            ' current values, and the call order matches the order SaveFile writes.
            Call LoadBigConfig(Define_4020T.BigConfig_1000, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_1100, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_1200, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_1300, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_1400, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_1500, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_1600, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_1800, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_1900, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_2000, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_2100, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_2200, xmldoc)
            Call LoadBigConfig(Define_4020T.BigConfig_2300, xmldoc)

            '---- 解释成变量
            Define_4020T.ReadValueFlag = True '解释读取参数
            ' The page is toggled with ReadValueFlag True, the same way InitValue does it. The
            ' flag is then cleared, so a later toggle from SaveFile starts from False again. An
            ' error thrown here still returns False, even though the blocks have already been
            ' loaded.
            fr.Enabled = False
            fr.Enabled = True
            Define_4020T.ReadValueFlag = False

            LoadFile = True
        Catch ex As Exception
            ' Values copied before the failure stay in their blocks; nothing is rolled back.
            LoadFile = False
        Finally
            xmldoc = Nothing
        End Try

    End Function


    ''' <summary>
    ''' 读入一个Bigconfig的内容
    ''' </summary>
    ''' <param name="BigCon">Bigconfig变量</param>
    ''' <param name="xmlDoc">正在读取内容的xml文件内容</param>
    ''' <remarks></remarks>
    Private Sub LoadBigConfig(ByRef BigCon As BigConfig, ByVal xmlDoc As XmlDocument)
        ' Copies one block's entries from the file into `BigCon.ConfigList` by position: the first
        ' child element goes to index 0, the second to index 1, and so on. Values are parsed with
        ' Val.
        Dim _Version As String
        Dim Node_Version As XmlNode = xmlDoc.SelectSingleNode("//Version")
        ' A file without a Version element leaves every block unchanged. LoadFile can still return
        ' True in that case.
        If Node_Version Is Nothing Then Exit Sub '版本号不匹配
        _Version = Node_Version.InnerText


        ' "//" finds the first element with this name anywhere in the document, not only under
        ' Config.
        Dim Node_MB As XmlNode = xmlDoc.SelectSingleNode("//" & BigCon.Name)
        If Node_MB Is Nothing Then Exit Sub
        Dim N As Integer = 0
        Dim str As String = BigCon.Name

        '开始写入一个BigConfig
        For Each node As XmlNode In Node_MB.ChildNodes
            If (_Version = "1.0.0.4" Or _Version = "1.0.0.3" Or _Version = "1.0.0.2" Or _Version = "1.0.0.1" Or _Version = "1.0.0.0") And str = "Config_1400" And (N = 8 Or N = 9) Then
                BigCon.ConfigList(N).IndataValue = Val(node.Attributes("Value").Value) * 10
            Else
                ' Val returns 0 for text that does not start with a number. A child element
                ' without a Value attribute makes Attributes("Value") Nothing, so reading .Value
                ' throws.
                BigCon.ConfigList(N).IndataValue = Val(node.Attributes("Value").Value)
            End If

            ' When the file has fewer entries than the list, the remaining entries keep their
            ' current values.
            N += 1
        Next
    End Sub
    ''' <summary>
    ''' 反复执行，必要时，把需要不断向单片机发送的命令，放在这个里面
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Main_Cycle()
        ' The base cycle runs first, then the model-specific cycle in WorkMain_4020T.
        MyBase.Main_Cycle()

        WorkMain_4020T.Main_BigCycle()

    End Sub

    ' 恢复默认值: every block's defaults become pending edits, so the next write sends them.
    Public Overrides Sub InitValue()
        ' These are the same thirteen blocks, in the same order, that SaveFile writes and LoadFile
        ' reads.
        For Each Block As BigConfig In {BigConfig_1000, BigConfig_1100, BigConfig_1200, BigConfig_1300, BigConfig_1400, BigConfig_1500, BigConfig_1600, BigConfig_1800, BigConfig_1900, BigConfig_2000, BigConfig_2100, BigConfig_2200, BigConfig_2300}
            Block.InitValue()
        Next
        ' After the defaults are set, the open page is toggled with ReadValueFlag True, the same
        ' sequence LoadFile uses after loading, and the flag is then cleared. This throws if no
        ' page is open.
        Define_4020T.ReadValueFlag = True
        fr.Enabled = False
        fr.Enabled = True
        Define_4020T.ReadValueFlag = False
    End Sub

End Class
