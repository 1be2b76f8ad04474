' Drives the controller pages on top of Common. It builds a navigation tree in the current
' language and opens one maximized MDI child page per node. It keeps the block BigConfig_1000 in
' an XML file with the .hgm extension, runs the polling cycle and restores defaults.
' ReadValueFlag, together with a toggle of fr.Enabled, decides whether the page reloads from the
' configs (flag True) or stores its edits into them (flag False). SaveFile, LoadFile and InitValue
' all use fr.Enabled, so a page must have been opened before they run.
Imports System.Xml
Imports System.IO
Imports NorleNix
Imports NorleNix.MultiLanguage

Public Class HFC6100LT
    Inherits Common

#Region "初始化函数集合"
    Sub New(ByVal _Name As String, Optional ByVal ifSetContrName As Boolean = True)
        ' ContrConfigName is shared on Common, so the name given to the last constructed instance
        ' is what SaveFile writes as ConName.
        Common.ContrConfigName = _Name
        Initvalue_4020T.SetInitvalue()
    End Sub
#End Region

#Region "初始化行列表函数"
    ' 加载行列表
    Public Overrides Sub LoadTree(ByRef TV As TreeView)
        ' 清空树状列表
        TV.Nodes.Clear()

        TV.BeginUpdate()
        ' Node keys (the first argument) are the same in every language and only the shown text
        ' changes, so TreeViewEvents can switch on Name. Each branch adds the roots Config,
        ' Monitor and Adjust in that order, which the three Expand calls by index rely on.
        Select Case Language
            Case _Language.简体中文
                TV.Nodes.Add("Config", "模块配置")  '参数配置
                With TV.Nodes.Item("Config").Nodes
                    .Add("Module", "模块设置")  '模块参数
                    .Add("Sensor", "模拟传感器设置")  '模拟传感器设置
                    .Add("Fan", "风机设置")   '风机
                    .Add("Input", "开关量输入口设置")    '开关量输入口
                    .Add("Output", "可编程输出口设置")  '可编程输出口
                    .Add("PWMOUT", "PWM输出") 'PWM输出
                End With
                ' Child collections are found again by key, so these keys must match the ones
                ' added just above exactly.
                With TV.Nodes.Item("Config").Nodes.Item("Sensor").Nodes
                    .Add("Sensor1", "传感器1") '传感器1
                    .Add("Sensor2", "传感器2") '传感器2
                    .Add("Sensor3", "传感器3") '传感器3
                    .Add("Sensor4", "传感器4") '传感器4
                    .Add("Sensor5", "传感器5") '传感器5
                End With

                With TV.Nodes.Item("Config").Nodes.Item("PWMOUT").Nodes
                    .Add("PWMOUT1", "PWM输出1")   'PWM输出1
                    .Add("PWMOUT2", "PWM输出2")   'PWM输出2
                    .Add("PWMOUT3", "PWM输出3")   'PWM输出3
                    .Add("PWMOUT4", "PWM输出4")   'PWM输出4
                End With

                TV.Nodes.Add("Monitor", "模块监控") '模块监控
                With TV.Nodes.Item("Monitor").Nodes
                    .Add("GenStatus", "风机状态")
                End With

                TV.Nodes.Add("Adjust", "数据校准") '数据校准
                With TV.Nodes.Item("Adjust").Nodes
                    .Add("TimeAdjust", "日期/时间及累计数据") '判断时间及累计数据
                    .Add("DataAdjust", "校准数据")
                End With
            Case _Language.繁体中文
                TV.Nodes.Add("Config", "模塊配置")  '参数配置
                With TV.Nodes.Item("Config").Nodes
                    .Add("Module", "模塊配置")  '模块参数
                    .Add("Sensor", "模擬傳感器設置")  '模拟传感器设置
                    .Add("Fan", "風機設置")   '风机
                    .Add("Input", "開關量輸入口設置")    '开关量输入口
                    .Add("Output", "可編程輸出口設置")  '可编程输出口
                    .Add("PWMOUT", "PWM輸出") 'PWM输出
                End With
                With TV.Nodes.Item("Config").Nodes.Item("Sensor").Nodes
                    .Add("Sensor1", "傳感器1") '传感器1
                    .Add("Sensor2", "傳感器2") '传感器2
                    .Add("Sensor3", "傳感器3") '传感器3
                    .Add("Sensor4", "傳感器4") '传感器4
                    .Add("Sensor5", "傳感器5") '传感器5
                End With

                With TV.Nodes.Item("Config").Nodes.Item("PWMOUT").Nodes
                    .Add("PWMOUT1", "PWM輸出1")   'PWM输出1
                    .Add("PWMOUT2", "PWM輸出2")   'PWM输出2
                    .Add("PWMOUT3", "PWM輸出3")   'PWM输出3
                    .Add("PWMOUT4", "PWM輸出4")   'PWM输出4
                End With

                TV.Nodes.Add("Monitor", "模塊監控") '模块监控
                With TV.Nodes.Item("Monitor").Nodes
                    .Add("GenStatus", "風機狀態")
                End With

                TV.Nodes.Add("Adjust", "數據校準") '数据校准
                With TV.Nodes.Item("Adjust").Nodes
                    .Add("TimeAdjust", "日期/時間及累計數據") '判断时间及累计数据
                    .Add("DataAdjust", "校準數據")
                End With
            Case Else
                TV.Nodes.Add("Config", "Module") '参数配置
                With TV.Nodes.Item("Config").Nodes
                    .Add("Module", "Module Settings") '模块参数
                    .Add("Sensor", "Sensor")     '模拟传感器设置
                    .Add("Fan", "Fan")            '风机
                    .Add("Input", "Digital Inputs")     ' 开关量输入口
                    .Add("Output", "Relay Outputs")     '可编程输出口
                    .Add("PWMOUT", "PWM Output") 'PWM输出
                End With
                With TV.Nodes.Item("Config").Nodes.Item("Sensor").Nodes
                    .Add("Sensor1", "Sensor 1") '传感器1
                    .Add("Sensor2", "Sensor 2") '传感器2
                    .Add("Sensor3", "Sensor 3") '传感器3
                    .Add("Sensor4", "Sensor 4") '传感器4
                    .Add("Sensor5", "Sensor 5") '传感器5
                End With
                With TV.Nodes.Item("Config").Nodes.Item("PWMOUT").Nodes
                    .Add("PWMOUT1", "PWM Output 1")   'PWM输出1
                    .Add("PWMOUT2", "PWM Output 2")   'PWM输出2
                    .Add("PWMOUT3", "PWM Output 3")   'PWM输出3
                    .Add("PWMOUT4", "PWM Output 4")   'PWM输出4
                End With

                TV.Nodes.Add("Monitor", "Module Monitoring") '模块监控
                With TV.Nodes.Item("Monitor").Nodes
                    .Add("GenStatus", "Fan Status")
                End With

                TV.Nodes.Add("Adjust", "Module Calibrate") '数据校准
                With TV.Nodes.Item("Adjust").Nodes
                    .Add("TimeAdjust", "Data/Time and Accumulation") '判断时间及累计数据
                    .Add("DataAdjust", "Calibration Data")
                End With
        End Select
        TV.EndUpdate()
        TV.Nodes(0).Expand()
        TV.Nodes(1).Expand()
        TV.Nodes(2).Expand()

        '设置介面选择行
        TV.SelectedNode = TV.Nodes(0)
    End Sub

    ' 选择行换页
    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ' The previous page is closed before another replaces it, so only one page is shown at a
        ' time.
        If IsNothing(fr) = False Then fr.Close()

        TopLabel.Text = e.Node.Text

        Select Case e.Node.Name
            ' A parent node opens the same page as its first child.
            Case "Config", "Module"
                fr = New Frm_Module_4020T
            Case "Input"
                fr = New Frm_Input_4020T
            Case "Output"
                fr = New Frm_Output_4020T
            Case "Monitor", "GenStatus"
                fr = New Frm_Gen6100LT
            Case "TimeAdjust", "Adjust"
                fr = New Frm_TimeAdjust_4020T
            Case "DataAdjust"
                fr = New Frm_Calibrate_VoltCurrent_4020T
            Case "PWMOUT", "PWMOUT1"
                ' PWMNumber is set before the page is created and is the only thing that tells
                ' PWMOUT1 to PWMOUT4 apart; the Sensor cases below reuse the same field for
                ' sensors 1 to 5.
                PWMNumber = 1
                fr = New Frm_PWMOut()
            Case "PWMOUT2"
                PWMNumber = 2
                fr = New Frm_PWMOut()
            Case "PWMOUT3"
                PWMNumber = 3
                fr = New Frm_PWMOut()
            Case "PWMOUT4"
                PWMNumber = 4
                fr = New Frm_PWMOut()
            Case "Sensor", "Sensor1"
                PWMNumber = 1
                fr = New Frm_Sensor()
            Case "Sensor2"
                PWMNumber = 2
                fr = New Frm_Sensor()
            Case "Sensor3"
                PWMNumber = 3
                fr = New Frm_Sensor()
            Case "Sensor4"
                PWMNumber = 4
                fr = New Frm_Sensor()
            Case "Sensor5"
                PWMNumber = 5
                fr = New Frm_Sensor()
            Case "Fan"
                fr = New Frm_Fan()

        End Select

        ' Stops when no page has been created.
        If IsNothing(fr) Then Exit Sub

        ' Each page is a borderless, maximized MDI child that scrolls its content (AutoSize on a
        ' maximized child sets the MDI layout sizing back and forth without end under Mono).
        fr.Text = e.Node.Text
        fr.AutoScroll = True
        fr.AutoSize = False
        fr.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        fr.MdiParent = Frm_MDI
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()

    End Sub

#End Region

#Region "读取参数函数"
    '保存参数到xml文件
    Public Overrides Function SaveFile(ByVal FileName As String) As Boolean
        ' The written layout is Controller, then Info with Version, ConName and
        ' IFWriteContrPassword, then Config holding one element named after the block, with
        ' children N0001, N0002 and so on, each carrying its word in a Value attribute.
        Const doc As String = "Controller"
        Const nodn As String = "Info"
        Const nodn2 As String = "Config"
        Dim nodni As Integer = 0
        Dim xtr As Boolean = False '标志是否成功写入xml文件
        ' Only names of at least five characters that end in .hgm, in any letter case, are
        ' written; all others return False and no file is touched. Mid starts at Len - 3, so
        ' "a.hgm" yields its last four characters, ".hgm".
        If Len(FileName) >= 5 Then
            If LCase(Mid(FileName, Len(FileName) - 3, 4)) = ".hgm" Then
                ' With the flag False, the Enabled toggle has the page store its edits into the
                ' configs, so the file gets what is on screen.
                ReadValueFlag = False
                fr.Enabled = False
                fr.Enabled = True

                Dim MySet As New XmlWriterSettings
                MySet.Indent = True

                Using MyWrite As XmlWriter = XmlWriter.Create(FileName, MySet)

                    MyWrite.WriteStartElement(doc) '创建节点deviceconfiguration
                    MyWrite.WriteStartElement(nodn)

                    ' LoadBigConfig later compares this product version to choose its scaling.
                    MyWrite.WriteElementString("Version", Application.ProductVersion)
                    MyWrite.WriteElementString("ConName", ContrConfigName)
                    MyWrite.WriteElementString("IFWriteContrPassword", IIf(IFWriteContrPassword = True, 1, 0))
                    MyWrite.WriteEndElement()

                    MyWrite.WriteStartElement(nodn2)
                    MyWrite.WriteStartElement(BigConfig_1000.Name)
                    nodni = 0
                    For Each con As Config In BigConfig_1000.ConfigList
                        nodni += 1
                        ' Format pads to four digits, so the first word is N0001; LoadBigConfig
                        ' reads the children by position, not by this name.
                        MyWrite.WriteStartElement("N" & Format(nodni, "0000"))
                        ' IndataValue is saved, so pending edits not yet written to the device are
                        ' kept as well.
                        MyWrite.WriteAttributeString("Value", con.IndataValue)
                        MyWrite.WriteEndElement()
                    Next
                    MyWrite.WriteEndElement()

                    MyWrite.WriteEndElement()
                    MyWrite.WriteEndElement()
                    MyWrite.Flush()
                    xtr = True
                End Using
            End If
        End If
        Return xtr
    End Function

    '从xml文件中读取参数
    Public Overrides Function LoadFile(ByVal FileName As String) As Boolean
        ' Any failure lands in Catch and returns False, for example a missing file, no
        ' IFWriteContrPassword element, or more stored words than the block has. Values set before
        ' the failure stay set.
        Dim MyDoc As XmlDocument = New XmlDocument
        Try
            MyDoc.Load(FileName)
            Dim Tnode As XmlNode
            ' The "//" path finds the element at any depth; the flag becomes True only when the
            ' text is 1.
            Tnode = MyDoc.SelectSingleNode("//IFWriteContrPassword")
            IFWriteContrPassword = IIf(Val(Tnode.InnerText) = 1, True, False)
            LoadBigConfig(BigConfig_1000, MyDoc)

            ' With the flag True, the Enabled toggle reloads the page from the configs just
            ' loaded.
            ReadValueFlag = True
            fr.Enabled = False
            fr.Enabled = True
            ReadValueFlag = False
            Return True
        Catch ex As Exception
            Return False
        Finally
            MyDoc = Nothing
        End Try
    End Function

    Private Sub LoadBigConfig(ByRef BigCon As BigConfig, ByVal xmlDoc As XmlDocument)
        Dim rootNode As XmlNode
        Dim ChildNode As XmlNode
        Dim Version As String
        Dim conN As Integer = 0
        Dim BigConfigName As String
        ' A file without a Version element loads no words, yet LoadFile still returns True.
        rootNode = xmlDoc.SelectSingleNode("//Version")
        If IsNothing(rootNode) Then Exit Sub
        Version = rootNode.InnerText

        rootNode = xmlDoc.SelectSingleNode("//" & BigCon.Name)
        If IsNothing(rootNode) Then Exit Sub
        BigConfigName = BigCon.Name
        ' Children are matched to ConfigList by order, with conN counting from 0, so the first
        ' child fills word 0 whatever its element name.
        For Each ChildNode In rootNode.ChildNodes
            ' For files written by the five listed versions, words 8 and 9 of a block named
            ' Config_1400 are multiplied by 10 on load, so a stored 12 becomes 120; every other
            ' word loads as stored.
            If (Version = "1.0.0.4" Or Version = "1.0.0.3" Or Version = "1.0.0.2" Or Version = "1.0.0.1" Or Version = "1.0.0.0") And BigConfigName = "Config_1400" And (conN = 8 Or conN = 9) Then

                BigCon.ConfigList.Item(conN).IndataValue = CUShort(Val(ChildNode.Attributes("Value").Value) * 10)
            Else

                ' Val yields 0 for text that is not a number, and CUShort throws for values
                ' outside 0 to 65535, which LoadFile catches.
                BigCon.ConfigList.Item(conN).IndataValue = CUShort(Val(ChildNode.Attributes("Value").Value))
            End If
            conN += 1
        Next
    End Sub

    Public Overrides Sub Main_Cycle()
        MyBase.Main_Cycle()
        Call WorkMain_4020T.Main_BigCycle()
    End Sub

    ' 恢复默认值: the defaults become pending edits, so the next write sends them.
    Public Overrides Sub InitValue()
        BigConfig_1000.InitValue()
        ' With the flag True, the toggle reloads the page, so the defaults appear on screen at
        ' once.
        ReadValueFlag = True
        fr.Enabled = False
        fr.Enabled = True
        ' Back to storing, as after a read: under Mono a dialog re-enables the page, which would reload it.
        ReadValueFlag = False
    End Sub

#End Region

End Class
