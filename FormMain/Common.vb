' Runs the device link and the Modbus-style exchanges for the forms. OpenCom reads the link choice
' from InitValue(2) and sets ComStyle, and ReadWriteData branches on ComStyle to build, send and
' receive its frames. Results travel through module-level state: InData gets the decoded 16-bit
' words, RealTimeByteData gets the coil bytes, and ErrorFunNumFlag, ComData_Err and Com_Hold
' report the outcome. Replies are awaited by polling a flag that the Tmr_Rxd Tick handler sets.
' ReadInitValue must fill InitValue before OpenCom runs, and ReadWriteData expects OpenCom to have
' set up the link. ReadModuleInfo and WritePicture are built on ReadWriteData.
Imports NorleNix.Common

Public Module Common
    ''' <summary>
    ''' This is the receive timeout. Its Tick sets Tmr_Rxd_Flag and stops the timer, which ends the
    ''' wait loops in ReadWriteData.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New Timer


    ''' <summary>
    ''' 打开USB或者串口作为上层通讯
    ''' </summary>
    Function OpenCom() As Boolean
        ' Any exception, such as a port that cannot be opened, is shown in a message box and sets
        ' Com_Err. After that, the next call with the same port name returns False at once instead
        ' of trying the open again.
        Try
            ' InitValue(2) holds either the keyword "USB", the keyword "TCP/IP" or a serial port
            ' name. Switching to one link first closes whichever other link is open.
            If InitValue(2) = "USB" Then
                If COM.IsOpen Then COM.Close()
                ComStyle = 2
                USB_Com = True
                If Not TCPClient Is Nothing Then
                    If TCPClient.Connected Then TCPClient.DisConnect()
                    TCPClient = Nothing
                End If
            ElseIf InitValue(2) = "TCP/IP" Then
                If COM.IsOpen Then COM.Close()
                ComStyle = 3
                USB_Com = False
                If Not TCPClient Is Nothing Then
                    ' A client that is already connected is reused. A client that is still
                    ' connecting asynchronously makes this return False, so no second connection
                    ' is started.
                    If TCPClient.Connected Then
                        Com_Err = False
                        Return True
                    ElseIf TCPClient.AsynConnecting Then
                        Return False
                    Else
                        ' A client that neither connected nor is connecting is dropped and
                        ' replaced by a new one.
                        TCPClient.DisConnect()
                        TCPClient = Nothing
                    End If
                End If
                Dim strIPAddress As String = My.Settings.TCPIP
                ' Port 502 is the standard Modbus TCP port. The connect is asynchronous, so the
                ' True returned below only means the attempt started; ReadWriteData checks
                ' Connected before each exchange.
                TCPClient = New NorleNix.ModbusTCP(strIPAddress, 502)
                TCPClient.Connect() '异步连接
            Else
                If Not TCPClient Is Nothing Then
                    If TCPClient.Connected Then TCPClient.DisConnect()
                    TCPClient = Nothing
                End If
                ComStyle = 1
                USB_Com = False

                ' An open port with the same name is kept. A different name closes the port first,
                ' because SerialPort refuses a PortName change while it is open.
                If COM.IsOpen Then
                    If Not COM.PortName = InitValue(2) Then
                        COM.Close()
                    Else
                        Com_Err = False
                        Return (True)
                    End If
                Else
                    ' After a failed open, the same port name is not tried again until Com_Err is
                    ' cleared or the name changes.
                    If Com_Err And COM.PortName = InitValue(2) Then Return (False)
                End If
                COM.PortName = InitValue(2)
                COM.Open()
            End If
            Com_Err = False
            Return (True)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            Com_Err = True
            OpenCom = False
        End Try
    End Function
    ''' <summary>
    ''' 按语言枚举获取对话框内容
    ''' </summary>
    ''' <param name="inftxt">语言枚举</param>
    ''' <returns>对话框内容</returns>
    Function Info(ByVal inftxt As info_Text) As String
        ' InitValue(1) holds the Language ordinal as text; for example, "2" selects 繁体中文. Any
        ' value other than 0 or 2 falls back to English, and CInt throws on non-numeric text.
        If CInt(InitValue(1)) = Language.简体中文 Then
            Return info_Text_C(inftxt)
        ElseIf CInt(InitValue(1)) = Language.繁体中文 Then
            Return info_Text_TW(inftxt)
        Else
            Return info_Text_E(inftxt)
        End If
    End Function
    ''' <summary>
    ''' 读取配置参数
    ''' </summary>
    Sub ReadInitValue()
        ' The InitValue indices follow InitStr: 0 module, 1 language, 2 port, 3 to 5 the OperatePW
        ' entries, 6 update.
        InitValue(0) = My.Settings.ModName
        InitValue(1) = My.Settings.Languange
        InitValue(2) = My.Settings.COM '存储串口名称
        InitValue(3) = My.Settings.Technician1
        InitValue(4) = My.Settings.Technician2
        InitValue(5) = My.Settings.Engineer
        InitValue(6) = My.Settings.Update

        OperatePW(0, 0) = InitValue(3)
        OperatePW(0, 1) = InitValue(4)
        OperatePW(1, 0) = InitValue(5)
    End Sub
    ''' <summary>
    ''' 保存配置参数
    ''' </summary>
    Sub SaveConfig()

        ' OperatePW is copied back first so that edits made there are what gets saved.
        InitValue(3) = OperatePW(0, 0)
        InitValue(4) = OperatePW(0, 1)
        InitValue(5) = OperatePW(1, 0)
        ' An empty Update value is stored as 0.
        If InitValue(6) = "" Then InitValue(6) = 0
        My.Settings.ModName = InitValue(0)
        My.Settings.Languange = InitValue(1)
        My.Settings.COM = InitValue(2) '存储串口名称
        My.Settings.Technician1 = InitValue(3)
        My.Settings.Technician2 = InitValue(4)
        My.Settings.Engineer = InitValue(5)
        My.Settings.Update = InitValue(6)
        My.Settings.Save()

    End Sub

  
    ''' <summary>
    ''' 语言切换
    ''' </summary>
    ''' <param name="languageName">语言类型</param>
    Public Sub changeLanguage(languageName As String, frm As Form)
        Try
            ' The parent form is translated first, then each MDI child, so open child windows
            ' switch too. SetLanguage reports failure by returning False, and that result is not
            ' checked here.
            LanguageHelper.SetLanguage(languageName, frm)

            For Each tabitem1 As Form In frm.MdiChildren

                LanguageHelper.SetLanguage(languageName, tabitem1)

            Next
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' 通用数据读写函数
    ''' </summary>
    ''' <param name="Addr">TCP或者串口目标地址</param>
    ''' <param name="FunNum">功能码</param>
    ''' <param name="StartAddr">起始地址</param>
    ''' <param name="DataLeng">数据长度</param>
    ''' <param name="ByteNum">期望读取字节数</param>
    Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UShort, ByVal DataLeng As UShort, Optional ByVal ByteNum As UShort = 0) As Boolean
        ' sendbuf first holds the 8-byte request frame and is later resized and reused as the
        ' receive buffer.
        Dim sendbuf(7) As Byte
        Dim RSuccess As Boolean
        Dim DataBytes As UShort
        Dim i As UInteger
        Dim Delta As UShort = 0
        Dim Max_Regs As UShort
        Dim PacketLeng As UShort
        Dim Datalen_offset As UShort
        ' ReSendNum allows three tries when the CRC check fails; TcpIpResend allows three tries
        ' when a TCP reply times out.
        Dim ReSendNum As Byte = 3
        Dim TcpIpResend As Byte = 3 'tcp无应答重发机制 2017.4.21
        ' Any runtime error jumps to ERR1, which clears Com_Hold and returns the current RSuccess.
        On Error GoTo ERR1
        Com_Hold = True
LP1:
        ' Over USB the address byte is replaced by YzCode, which cycles 1 to 255 (255 wraps to 0,
        ' then increments to 1). A USB packet carries at most 93 registers; the other links allow
        ' 100.
        If ComStyle = 2 Then
            Max_Regs = 93
            If YzCode = 255 Then YzCode = 0
            YzCode = YzCode + 1
            Addr = YzCode
        Else
            Max_Regs = 100
        End If
        ' Only function 3 is cut into packets. For example, DataLeng 250 over serial reads 100,
        ' then 100, then 50 registers, with Delta moving on by 100 each time.
        If (DataLeng > Max_Regs) And (FunNum = 3) Then '超出一包范围的情况，操作长度等于Max_Regs
            PacketLeng = Max_Regs
        Else
            PacketLeng = DataLeng
        End If
' LPM0 resends the current packet. RSuccess is cleared so that an earlier packet's success cannot
' hide this packet's failure.
LPM0:
        RSuccess = False '读写标志

        ' A failed OpenCom, or a TCP client that is not connected, ends the call as a failure
        ' before anything is sent.
        If Com_Err Then GoTo ERR1
        If (ComStyle = 3) Then '使用TCP
            If (Not TCPClient Is Nothing) Then
                If Not TCPClient.Connected Then
                    GoTo ERR1
                End If
            End If
        End If

        ' ByteNum is the expected reply length, DataBytes the count of data bytes in it, and
        ' Datalen_offset where they start. For example, function 3 with 10 registers expects
        ' 2*10+5 = 25 bytes (address, function, byte count, 20 data, 2 CRC), with data from offset
        ' 3.
        If ByteNum = 0 Then
            If FunNum = 3 Or FunNum = 4 Then
                ByteNum = PacketLeng * 2 + 5 '期望收到的字节数，	收ByteNum1个字节
                DataBytes = ByteNum - 5
                Datalen_offset = 3
            ElseIf FunNum = 1 Then '读线圈, 每字节8个
                ' Coils pack 8 per byte, rounded up: 20 coils give (20+7)\8 = 3 data bytes, so
                ' ByteNum is 8.
                ByteNum = (PacketLeng + 7) \ 8 + 5
                DataBytes = ByteNum - 5
                Datalen_offset = 3
            ElseIf FunNum = 5 Then '写2个寄存器
                ' Writes expect an 8-byte echo of the request. DataBytes 2 takes one word from
                ' that echo, at offset 4 for function 5 and offset 3 for function 6.
                ByteNum = 8
                DataBytes = ByteNum - 6
                Datalen_offset = 4
            ElseIf FunNum = 6 Then '写2个寄存器
                ByteNum = 8
                DataBytes = ByteNum - 6
                Datalen_offset = 3
            End If
        Else
            ' A ByteNum passed by the caller overrides the table above. Function 12 replies have 2
            ' header bytes and 2 CRC bytes; other functions use 3 header bytes and 2 CRC bytes.
            If FunNum = 12 Then '分时读取
                DataBytes = ByteNum - 4
                Datalen_offset = 2
            Else
                DataBytes = ByteNum - 5 '用于不规则的更长长度接收区域中取起始地址的偏移量提取有效数据
                Datalen_offset = 3
            End If
        End If
        ' TCP framing is left to TCPClient. Serial and USB get a frame of address, function, start
        ' address and count, each big-endian, then the CRC with its low byte first; for function 6
        ' the count field carries the value.
        If ComStyle <> 3 Then
            ReDim sendbuf(7)
            sendbuf(0) = Addr
            sendbuf(1) = FunNum

            ' Delta moves the start address on to the current packet of a read that spans several
            ' packets.
            sendbuf(2) = ((StartAddr + Delta) >> 8) 'High HSB address（clear register 0000）
            sendbuf(3) = ((StartAddr + Delta) And &HFF) 'Low LSB address
            sendbuf(4) = PacketLeng >> 8
            sendbuf(5) = PacketLeng And &HFF

            CRCH = &HFF
            CRCL = &HFF
            Calc_CRC(sendbuf(0))
            Calc_CRC(sendbuf(1))
            Calc_CRC(sendbuf(2))
            Calc_CRC(sendbuf(3))
            Calc_CRC(sendbuf(4))
            Calc_CRC(sendbuf(5))
            sendbuf(6) = CRCL
            sendbuf(7) = CRCH
        End If
        Select Case ComStyle
            Case 2 '使用USB
                ' A USB report that fails to write is retried once after 5 ms.
                If USB_HID_4000N.WriteReport(sendbuf) = 0 Then
                    System.Threading.Thread.Sleep(5)
                    If USB_HID_4000N.WriteReport(sendbuf) = 0 Then
                        GoTo ERR1 '写失败 
                    End If
                End If
            Case 1 '使用串口
                ' Both buffers are emptied so that bytes left from an earlier exchange are not
                ' read as this reply.
                COM.WriteTimeout = 1000
                COM.ReadTimeout = 1000
                COM.DiscardOutBuffer()
                COM.DiscardInBuffer()
                COM.Write(sendbuf, 0, 8) '使用欠压命令读取所有数据
        End Select
        ' ByteNum is still 0 only for a function code the table above does not cover. Such a
        ' request is sent with no wait for a reply, and the function returns False.
        If ByteNum = 0 Then Exit Function
        ReDim sendbuf(ByteNum - 1)
        ' Tmr_Rxd_Tick sets this flag. The DoEvents calls in the wait loops let that Tick run,
        ' because the waiting happens on the UI thread.
        Tmr_Rxd_Flag = False '接收时间标志
        Tmr_Rxd.Interval = 1000
        Tmr_Rxd.Enabled = True
        Select Case ComStyle '接收机制，在规定时间未收到足够字节数认为超时
            Case 2
                Do While Not Tmr_Rxd_Flag
                    If USB_HID_4000N.ReadReport(sendbuf) Then Exit Do
                    System.Windows.Forms.Application.DoEvents()
                Loop
                Tmr_Rxd.Enabled = False
            Case 3
                If Not TCPClient Is Nothing Then
                    ' TCP allows 5 s per try. The request goes out through WriteAsyncData, and
                    ' ReadSuccess/ReadData are polled for the reply.
                    Tmr_Rxd.Interval = 5000
                    TCPClient.WriteAsyncData(StartAddr + Delta, PacketLeng, FunNum)
                    Do While Not Tmr_Rxd_Flag  'Global variable
                        If Not TCPClient Is Nothing Then
                            If TCPClient.ReadSuccess Then
                                sendbuf = TCPClient.ReadData
                                Exit Do
                            End If
                        End If
                        System.Windows.Forms.Application.DoEvents()
                    Loop
                    ' A timeout resends the same packet from LPM0, giving three tries in all
                    ' before failing.
                    If Tmr_Rxd_Flag Then 'Read time out
                        TcpIpResend -= 1
                        If TcpIpResend <= 0 Then
                            GoTo ERR1
                        Else
                            GoTo LPM0
                        End If
                    End If
                Else
                    GoTo ERR1
                End If
                Tmr_Rxd.Enabled = False
            Case 1
                ' Serial waits until exactly ByteNum bytes are buffered or the timer fires. A
                ' reply of any other length waits out the timer, and a short reply then fails the
                ' CRC check.
                Do While Not Tmr_Rxd_Flag
                    If COM.BytesToRead = ByteNum Then Exit Do
                    System.Windows.Forms.Application.DoEvents()
                Loop
                Tmr_Rxd.Enabled = False
                If COM.BytesToRead <> 0 Then COM.Read(sendbuf, 0, ByteNum)
                COM.DiscardInBuffer()
        End Select
        If FunNum = 4 Then
            ' The flag is cleared on every function 4 call so that it reflects only this reply.
            ErrorFunNumFlag = False
            ' &H84 is the Modbus exception reply to function 4. It counts as success with
            ' ErrorFunNumFlag set and InData left unchanged, so callers must check the flag. A 0
            ' counts only for a reply that came before the timeout: an empty buffer is no reply.
            If sendbuf(1) = CByte(&H84) Or (sendbuf(1) = 0 And Not Tmr_Rxd_Flag) Then '回复错误功能码,长度为0
                ErrorFunNumFlag = True
                Com_Hold = False
                Return True '认为读取成功;由于功能码错误不宜认为无通讯了无应答
            End If
        End If
        ' Serial and USB replies are checked by running the CRC over all but the last two bytes
        ' and comparing the result with those two bytes, low byte first.
        If ComStyle <> 3 Then
            System.Threading.Thread.Sleep(1)
            CRCH = &HFF
            CRCL = &HFF
            For i = 0 To ByteNum - 3
                Calc_CRC(sendbuf(i))
                System.Threading.Thread.Sleep(1)
                Application.DoEvents()
            Next i
        End If
        ' InData grows to cover this packet's words at offset Delta and keeps the words of earlier
        ' packets. For example, Delta 100 with 20 data bytes resizes InData to indices 0 to 109.
        ReDim Preserve InData(CInt(DataBytes / 2 - 1 + Delta))
        If ComStyle = 3 Then
            Datalen_offset = 0 ' TCPClient.ReadData holds only the data bytes
            ' Each pair of bytes becomes one word, with the high byte first.
            For i = 0 To DataBytes - 1 Step 2 '使用TCP
                InData(i / 2 + Delta) = sendbuf(i + Datalen_offset)
                InData(i / 2 + Delta) = (InData(i / 2 + Delta) << 8) + sendbuf(i + Datalen_offset + 1)
            Next i
            RSuccess = True
        Else
            If sendbuf(ByteNum - 2) = CRCL And sendbuf(ByteNum - 1) = CRCH Then
                For i = 0 To DataBytes - 1 Step 2
                    InData(i / 2 + Delta) = sendbuf(i + Datalen_offset)
                    InData(i / 2 + Delta) = (InData(i / 2 + Delta) << 8) + sendbuf(i + Datalen_offset + 1)
                Next i
                RSuccess = True
            End If
        End If
        ' A CRC mismatch resends the packet, giving three tries in all.
        If Not RSuccess Then
            ReSendNum -= 1
            If ReSendNum > 0 Then GoTo LPM0
            GoTo ERR1
        End If
        ' Function 1 also keeps the raw coil bytes, so coils can be read bit by bit from
        ' RealTimeByteData.
        If FunNum = 1 Then Array.Copy(sendbuf, Datalen_offset, RealTimeByteData, 0, DataBytes)
        ' If registers remain, the next packet starts, and ByteNum is set back to 0 so it is
        ' recomputed for that packet.
        If (DataLeng > Max_Regs) And (FunNum <> 1) And (FunNum <> 5) And (FunNum <> 6) Then
            Delta += Max_Regs
            DataLeng -= Max_Regs
            ByteNum = 0
            GoTo LP1
        End If
ERR1:
        ' ComData_Err is always set to the opposite of the returned result.
        If RSuccess Then
            ComData_Err = False
        Else
            ComData_Err = True
        End If
        Com_Hold = False
        Return RSuccess
    End Function


    Public Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Tick
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub

    ''' <summary>
    ''' Folds one byte into the Modbus CRC-16 (polynomial &HA001) held in CRCH/CRCL.
    ''' </summary>
    Sub Calc_CRC(ByVal Data As Byte)
        ' CRCH and CRCL together form the 16-bit register, and the byte is XORed into its low
        ' byte. Each of the eight shift steps then XORs in &HA001 whenever a 1 bit drops out.
        Dim crc As UShort = (CUShort(CRCH) << 8) Or CRCL Xor Data
        For i As Integer = 1 To 8
            If (crc And 1) = 1 Then crc = (crc >> 1) Xor &HA001US Else crc >>= 1
        Next
        CRCH = crc >> 8
        CRCL = crc And &HFF
    End Sub

    Function ReadModuleInfo() As Boolean
        Dim ModuleCode As UShort

        Dim Readresult As Boolean
        Dim ModuleName As String
        Dim i As Integer
        ' This reads the 16 info registers with function 4. An exception reply sets
        ' ErrorFunNumFlag yet still returns True, so both results are checked.
        Readresult = ReadWriteData(ModAddr, 4, Addr_ModuleInfo_Fun04, ModuleInfo_Fun04.总数)
        If (Not Readresult) Then
            Return False
        End If
        If (ErrorFunNumFlag) Then
            Return False
        End If

        ModuleName = ""
        ' Each register holds two characters, low byte first, so the 10 name registers give up to
        ' 20 characters. Trim then drops leading and trailing spaces.
        For i = ModuleInfo_Fun04.模块名称1 To ModuleInfo_Fun04.模块名称10
            ModuleName &= Chr(InData(i) And &HFF)
            ModuleName &= Chr(InData(i) >> 8)
        Next

        ModuleCode = InData(ModuleInfo_Fun04.模块型号)
        ModuleName = Trim(ModuleName)
        CurrentDiffName = ModuleName
        Select Case Trim(ModuleName)
            Case "HGM4020T"
                CurrentMonitorModuleName = "HGM4020T"
            Case Else
                CurrentMonitorModuleName = ModuleName

        End Select
        ModuleName = ""
        ' The 5 version registers are decoded the same way, giving up to 10 characters.
        For i = ModuleInfo_Fun04.版本号1 To ModuleInfo_Fun04.版本号5
            ModuleName &= Chr(InData(i) And &HFF)
            ModuleName &= Chr(InData(i) >> 8)
        Next
        CurrentMonitorModuleVer = Trim(ModuleName)
        Return True
    End Function

    ''' <summary>Fills Combo with the list of the current language (NorleNix.Common.Language).</summary>
    Public Sub AddComboItem(ByVal Combo As ComboBox, ByVal Str_C() As String, ByVal Str_TW() As String, ByVal Str_E() As String)
        ' Str_C sets the item count, so Str_TW and Str_E are indexed in step with it.
        Combo.Items.Clear()
        For i As Integer = 0 To Str_C.Length - 1
            Combo.Items.Add(NorleNix.SharedFun.GetLanString(i, Str_C, Str_TW, Str_E))
        Next
    End Sub

    ''' <summary>Calibration pages: the reading shows green within Tolerance of the entered Standard, red outside.</summary>
    Public Sub DisplayText(ByVal Lab As Label, ByVal Tolerance As Double, ByVal Standard As Double, ByVal Value As Double)
        ' For example, with Standard 220 and Tolerance 2, a Value of 221.5 shows green and 222.5
        ' shows red. A value exactly on the bound shows green.
        Lab.ForeColor = If(Math.Abs(Value - Standard) <= Tolerance, Color.Green, Color.Red)
    End Sub

    ''' <summary>Start-screen picture words (ComCmd.WritePicture), written one register each from PictureAddr.</summary>
    Public PictureData() As UShort = {}
    Public PictureAddr As UShort
    ''' <summary>
    ''' Function 6 carries the value in the count field, so each word is passed as DataLeng. The
    ''' first failed write stops the loop and returns False, and an empty PictureData returns True.
    ''' </summary>
    Public Function WritePicture() As Boolean
        For i As Integer = 0 To PictureData.Length - 1
            If Not ReadWriteData(ModAddr, 6, PictureAddr + i, PictureData(i)) Then Return False
        Next
        Return True
    End Function
End Module
