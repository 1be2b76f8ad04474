' Runs one step of a polling state machine for a module each time Main_BigCycle is called, with
' WorkNum as the state shared across calls. Every call first advances WorkNum by one, so a branch
' that sets WorkNum to N picks the case N+1 for the next call, and setting 0 after a failure sends
' the next call through the reset in case 1. Case 2 polls status and monitor values and then picks
' the next state from the ComCmd request flags. Cases 3 to 6 and 9 serve single requests: mode
' config, a coil write, a config read, a config write, and calibration writes. ReadModulePassword
' and RestoreInitPassword guard and undo the password-protected writes.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Module WorkMain_4020T

    ''' <summary>
    ''' 通讯主循环  
    ''' </summary>
    Public Sub Main_BigCycle()
        WorkNum = WorkNum + 1
        ' A pending calibration write takes priority over every other state: WorkNum is forced to
        ' 9 and case 9 runs in this same call.
        If ComCmd.WriteJZData > 0 Then
            WorkNum = 9
        End If
        Dim i As Int32
        Select Case WorkNum
            Case 1
                ' Clears all pending requests and the alarm state. It sets RModeConfig True so
                ' that the first poll in case 2 routes to case 3.
                ComCmd.RConfig = False
                ComCmd.WConfig = False
                ComCmd.RData = 0
                ComCmd.RLCDDisPlay = True
                ComCmd.RModeConfig = True
                ComCmd.WriteJZData = 0
                ComCmd.RemoteControl = 0
                ComCmd.ReadEventLog = False
                ComCmd.ClrEventLog = False
                ComCmd.WritePicture = False
                AlarmType = _AlarmType.正常
                ProgressBar.Visible = False
                ProgressBar.Value = 0
                If Not Com_Err Then
                    Com_Refresh = True
                End If

            Case 2
                ' The functions used here follow Modbus numbering: 1 reads coils, 3 reads
                ' registers, 5 writes a coil and 6 writes a register. Any failed transfer sets
                ' WorkNum to 0 so the next call resets in case 1.
                If ReadWriteData(ModAddr, 1, 0, &H70, 0) = False Then
                    WorkNum = 0
                    Exit Sub
                End If
                If ReadWriteData(ModAddr, 3, &H34, 1, 0) = False Then
                    WorkNum = 0
                    Exit Sub
                End If
                ' &H34 is 52, so the single register read here is stored at the index equal to its
                ' address.
                RealTimeData(52) = InData(0)
                ' Bit 2 is tested before bit 1, so when both are set the state is 报警, not 市电异常.
                If BitByteN(RealTimeByteData(0), 2) Then
                    AlarmType = _AlarmType.报警
                ElseIf BitByteN(RealTimeByteData(0), 1) Then
                    AlarmType = _AlarmType.市电异常
                Else
                    AlarmType = _AlarmType.正常
                End If
                If ComCmd.ReadMonitorData = True Then
                    If ReadWriteData(ModAddr, 3, 0, &H44, 0) = False Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    ' &H43 is 67, so indexes 0 to 67 receive the &H44 (68) registers just read,
                    ' which also overwrites index 52.
                    For i = 0 To &H43
                        RealTimeData(i) = InData(i)
                    Next
                    ' BigConfig_1000.ReadModValue runs on every 12th monitor poll. Starting from
                    ' 0, eleven calls raise the count to 11, and the twelfth call sees 11 > 10,
                    ' resets it and reads.
                    If ReadModdataCount <= 10 Then
                        ReadModdataCount += 1
                    Else
                        ReadModdataCount = 0
                        If BigConfig_1000.ReadModValue = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                    End If
                    If ComCmd.ReadJZData = True Then
                        ' Eleven registers from the calibration area fill JZSJData(0) to
                        ' JZSJData(10).
                        If ReadWriteData(ModAddr, 3, Mod_Enum_4020T.Addr_Adjust_9000, 11, 0) = False Then
                            WorkNum = 0
                            Exit Sub
                        End If
                        For i = 0 To 10
                            JZSJData(i) = InData(i)
                        Next
                    End If
                    ' Requests are checked in priority order. Each value set here is one below the
                    ' case that will serve it, because of the increment at the top of the next
                    ' call.
                    If ComCmd.RModeConfig = True Then
                        WorkNum = 2
                    ElseIf ComCmd.RemoteControl <> 0 Then
                        WorkNum = 3
                    ElseIf ComCmd.RConfig = True Then
                        WorkNum = 4
                    ElseIf ComCmd.WConfig = True Then
                        WorkNum = 5
                    ElseIf ComCmd.ReadEventLog = True Then
                        WorkNum = 6
                    ElseIf ComCmd.RConfig = True Then
                        WorkNum = 7
                    ElseIf ComCmd.WriteJZData = UInt64.MaxValue Then
                        WorkNum = 8
                    Else
                        WorkNum = 1
                    End If
                End If

            Case 3
                ' Serves the mode-config request by clearing its flag only; no transfer happens
                ' here.
                If ComCmd.RModeConfig = False Then Exit Sub
                ComCmd.RModeConfig = False

            Case 4
                If ComCmd.RemoteControl <> 0 Then
                    ' ComCmd.RemoteControl is one-based, so a value of 1 writes coil 0.
                    ' RemoteControlValue is reset to &HFF00 on both success and failure, so the
                    ' next command uses that value unless it is set again.
                    If ReadWriteData(ModAddr, 5, ComCmd.RemoteControl - 1, RemoteControlValue, 0) = False Then
                        WorkNum = 0
                        ComCmd.RemoteControl = 0
                        RemoteControlValue = &HFF00
                        Exit Sub
                    Else
                        ComCmd.RemoteControl = 0
                        RemoteControlValue = &HFF00
                    End If
                End If

            Case 5
                If ComCmd.RConfig = False Then Exit Sub
                ProgressBar.Value = 20
                ' Register 52 is refreshed before the full config read so the stored index 52
                ' matches the module.
                If ReadWriteData(ModAddr, 3, 52, 1, 0) = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Exit Sub
                Else
                    RealTimeData(52) = InData(0)
                End If
                ProgressBar.Value = 10
                If BigConfig_1000.ReadConfig = False Then
                    WorkNum = 0
                    ComCmd.RConfig = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                Else
                    'read value alone or read value while read config,the only diff is the ui ReadConfig flag
                    ProgressBar.Value = 100
                    ProgressBar.Visible = False
                    ProgressBar.Value = 0
                    ComCmd.RConfig = False
                    ' Toggling fr.Enabled while ReadValueFlag is True lets any handler tied to
                    ' fr's Enabled state see the flag. The flag is cleared immediately afterwards.
                    ReadValueFlag = True
                    fr.Enabled = False
                    fr.Enabled = True
                    ReadValueFlag = False
                    MsgBox(Info(info_Text.读取配置完成), MsgBoxStyle.Information, Info(info_Text.提示))
                End If
            Case 6
                If ComCmd.WConfig = False Then Exit Sub
                ' The password must be accepted before anything is written. A rejected or
                ' cancelled dialog ends the request quietly, with no message.
                Select Case ReadModulePassword()
                    Case ReadPWResult.通讯失败
                        ComCmd.WConfig = False
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    Case ReadPWResult.密码错误
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        Exit Sub
                    Case Else
                        If ReadWriteData(ModAddr, 3, 52, 1, 0) = 0 Then
                            ComCmd.WConfig = False
                            ProgressBar.Visible = False
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            Exit Sub
                        End If

                        RealTimeData(52) = InData(0)
                        ReadValueFlag = False
                        fr.Enabled = False
                        fr.Enabled = True
                        ProgressBar.Visible = True
                        ProgressBar.Value = 10

                        ' Current module values are read before WriteConfig runs. Any failure from
                        ' here on calls RestoreInitPassword so an unapplied password edit does not
                        ' persist.
                        If BigConfig_1000.ReadModValue = False Then
                            WorkNum = 0
                            ComCmd.WConfig = False
                            ProgressBar.Visible = False
                            RestoreInitPassword()
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            Exit Sub
                        End If

                        ProgressBar.Value = 40
                        ' The arguments 40 and 50 are progress values, matching the 40 set just
                        ' before.
                        If Not BigConfig_1000.WriteConfig(40, 50) Then
                            WorkNum = 0
                            ComCmd.WConfig = False
                            ProgressBar.Visible = False
                            RestoreInitPassword()
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            Exit Sub
                        End If

                        If ComCmd.WritePicture Then
                            If WritePicture() = False Then
                                WorkNum = 0
                                ComCmd.WConfig = False
                                ProgressBar.Visible = False
                                RestoreInitPassword()
                                MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                                Exit Sub
                            End If
                        End If

                        ProgressBar.Value = 100
                        ComCmd.WConfig = False
                        ProgressBar.Visible = False
                        MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
                End Select

            Case 9
                If ComCmd.WriteJZData <> UInt64.MinValue Then
                    Select Case ReadModulePassword()
                        Case ReadPWResult.通讯失败
                            ComCmd.WriteJZData = UInt64.MinValue
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            Exit Sub
                        Case ReadPWResult.密码错误
                            ComCmd.WriteJZData = UInt64.MinValue

                            ProgressBar.Visible = False
                            Exit Sub
                        Case Else
                            For i = 0 To JZDataBuf.Length - 1
                                If JZDataBuf(i) <> UInt16.MaxValue Then
                                    ' Entries equal to UInt16.MaxValue are skipped. Each other
                                    ' entry goes to the low 16 bits of ComCmd.WriteJZData plus its
                                    ' index; for example, &H9005 with i = 2 writes address &H9007.
                                    If ReadWriteData(ModAddr, 6, (ComCmd.WriteJZData And &HFFFFUL) + i, JZDataBuf(i), 0) = False Then
                                        WorkNum = 0
                                        ComCmd.WriteJZData = UInt64.MinValue
                                        Exit Sub
                                    End If
                                End If
                            Next
                            ' Clearing the request to 0 stops the top of Main_BigCycle from
                            ' forcing state 9 again. WorkNum stays 9, so the next call reaches 10
                            ' and falls into Case Else.
                            ComCmd.WriteJZData = UInt64.MinValue
                    End Select
                End If


            Case Else
                ' Values without a case, such as 7, 8 or 10, land here. Setting 1 makes the next
                ' call resume polling in case 2 without passing through the reset in case 1.
                WorkNum = 1
        End Select
    End Sub

    Sub RestoreInitPassword()
        ' Drops the pending password write and restores entry 269 to its initial value, so a later
        ' write does not send the edited password.
        IFWriteContrPassword = False
        BigConfig_1000.ConfigList(269).IndataValue = BigConfig_1000.ConfigList(269).InitValue
    End Sub

    ''' <summary>
    ''' Reads the module's password word (269 of BigConfig_1000) into ModPassword and asks for it
    ''' with InPW.
    ''' </summary>
    Function ReadModulePassword() As ReadPWResult
        ' The config list index maps directly onto a register offset from Addr_Config_1000, so
        ' entry 269 is read at that base plus 269.
        If ReadWriteData(ModAddr, 3, Mod_Enum_4020T.Addr_Config_1000 + 269, 1, 0) = False Then Return ReadPWResult.通讯失败
        ModPassword = InData(0)
        ' Any dialog result other than OK counts as a wrong password. The Using block disposes the
        ' dialog even when the early Return is taken.
        Using Dlg As New InPW
            If Dlg.ShowDialog() = DialogResult.OK Then Return ReadPWResult.密码正确
        End Using
        Return ReadPWResult.密码错误
    End Function
End Module
