' Runs the polling and command work for a 4020T controller module. Each call to Main_BigCycle runs
' one numbered case, chosen by the shared WorkNum counter. Case 2 is the idle poll of status and
' real-time registers; the command flags in Common.ComCmd then pick the next case, and each
' command case clears its own flag when it ends. Every register access goes through ReadWriteData,
' and its result is taken from InData straight after the call, before any other request. A failure
' sets WorkNum to 0, so the next call lands in case 1, which clears every command flag. The
' functions below serve the command cases: a password prompt, an event log read and an event log
' clear.
Imports NorleNix

Module WorkMain_4020T
    '大循环过程
    Public Sub Main_BigCycle()
        ' The counter is raised before the Select, so a case that wants case N on the next call
        ' sets WorkNum to N - 1. A case that sets 0 sends the next call to case 1.
        WorkNum += 1
        '以下工作在大循环中顺序执行   
        If Common.ComCmd.WriteJZData > 0 Then
            WorkNum = 9
        End If

        Select Case WorkNum
            ' Reached on the call after any failure, since failures set WorkNum to 0. It drops all
            ' pending commands, so a failed command is not sent again by itself.
            Case 1 '第1项工作:
                Common.ComCmd.RConfig = False
                Common.ComCmd.WConfig = False
                Common.ComCmd.RData = 0
                Common.ComCmd.RLCDDisPlay = True
                ' RModeConfig is set here so that the following case 2 dispatches to case 3, which
                ' only clears it again.
                Common.ComCmd.RModeConfig = True
                Common.ComCmd.WriteJZData = 0
                Common.ComCmd.RemoteControl = 0

                Common.ComCmd.ReadEventLog = False
                Common.ComCmd.ClrEventLog = False
                Common.ComCmd.WritePicture = False

                ' The alarm state stays 断开 until case 2 reads the status bits successfully.
                Common.AlarmType = Common._AlarmType.断开
                Common.ProgressBar.Visible = False
                Common.ProgressBar.Value = 0
                ' A refresh is requested only while no communication error is flagged.
                If Common.Com_Err = False Then Common.Com_Refresh = True

            ' While no command is pending the dispatch at the end of this case sets WorkNum to 1,
            ' so the next increment comes back here and skips case 1.
            Case 2 '第2项工作:
                '在模块中读取遥信状态寄存器                
                If ReadWriteData(Common.ModAddr, 1, 0, 128, 0) = False Then
                    ' A failed status read (function code 1, 128 bits from address 0) restarts
                    ' through case 1 on the next call, so nothing after it in this case uses stale
                    ' InData.
                    WorkNum = 0
                    Exit Sub
                End If

                '在模块中读取当前实时数据
                If ReadWriteData(Common.ModAddr, 3, 50, 1, 0) = False Then
                    WorkNum = 0
                    Exit Sub
                Else
                    ' Register 50 is kept in RealTimeData(50). Cases 5 and 6 read it again and
                    ' compare it with 12 to decide whether the 2300 group is handled.
                    RealTimeData(50) = InData(0)

                    ' The checks run in priority order: bit 2 wins over bit 4, which wins over bit
                    ' 1. A byte with bits 1 and 4 set gives 警告, and with none of the three set the
                    ' state is 断开. The bits are taken from Define_4020T.RealTimeByteData(0), not
                    ' from InData.
                    If SharedFun.BitByteN(Define_4020T.RealTimeByteData(0), 2) = True Then
                        Common.AlarmType = Common._AlarmType.紧急停机
                    ElseIf SharedFun.BitByteN(Define_4020T.RealTimeByteData(0), 4) = True Then
                        Common.AlarmType = Common._AlarmType.警告
                    ElseIf SharedFun.BitByteN(Define_4020T.RealTimeByteData(0), 1) = True Then
                        Common.AlarmType = Common._AlarmType.正常
                    Else
                        Common.AlarmType = Common._AlarmType.断开
                    End If
                End If

                ' Without ReadMonitorData the block read, the config refresh and the dispatch
                ' below are all skipped, and WorkNum stays 2. Each later case still checks its own
                ' flag on the following calls, and Case Else then returns the loop to case 2.
                If Common.ComCmd.ReadMonitorData = False Then
                    Exit Select
                End If

                '在模块中读取所有信息
                If ReadWriteData(Common.ModAddr, 3, 0, 96, 0) = False Then
                    WorkNum = 0
                    Exit Sub
                Else
                    ' Registers 0 to 95 go into RealTimeData(0..95), so RealTimeData(50) is
                    ' written again here from the same register.
                    For i As Integer = 0 To 95
                        RealTimeData(i) = InData(i)
                    Next
                End If

                ' ReadModdataCount limits how often the config groups are refreshed. Passes that
                ' find it at 0 through 10 only count up, and the pass that finds 11 resets it and
                ' reads, so the six groups are refreshed once in every 12 full polls.
                If ReadModdataCount <= 10 Then
                    ReadModdataCount += 1
                Else
                    ReadModdataCount = 0

                    ' The groups are read in this fixed order, and the first failure abandons the
                    ' rest and restarts through case 1.
                    If BigConfig_1000.ReadModValue() = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_1300.ReadModValue() = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_1600.ReadModValue() = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_1800.ReadModValue() = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_1900.ReadModValue() = False Then WorkNum = 0 : Exit Sub
                    If BigConfig_2000.ReadModValue() = False Then WorkNum = 0 : Exit Sub
                End If

                If Common.ComCmd.ReadJZData = True Then
                    ' While ReadJZData is set, 36 registers starting at Addr_Adjust_9000 are read
                    ' on each full poll and copied into JZSJData(0..35).
                    If ReadWriteData(Common.ModAddr, 3, Mod_Enum_4020T.Addr_Adjust_9000, 36, 0) = False Then WorkNum = 0 : Exit Sub
                    For i As Integer = 0 To 35
                        JZSJData(i) = InData(i)
                    Next
                End If

                ' Only the first set flag in this order is served, and the flags further down wait
                ' until the earlier ones are cleared. Each target is one less than the case that
                ' handles it: RConfig sets 4, and the next call's increment runs case 5.
                If Common.ComCmd.RModeConfig = True Then
                    WorkNum = 2
                ElseIf Common.ComCmd.RemoteControl <> 0 Then
                    WorkNum = 3
                ElseIf Common.ComCmd.RConfig = True Then
                    WorkNum = 4
                ElseIf Common.ComCmd.WConfig = True Then
                    WorkNum = 5
                ElseIf Common.ComCmd.ReadEventLog = True Then
                    WorkNum = 6
                ElseIf Common.ComCmd.ClrEventLog = True Then
                    WorkNum = 7
                ElseIf Common.ComCmd.WriteJZData = &HFFFFFFFFFFFFFFFF Then
                    WorkNum = 8
                Else
                    ' No command is pending, so 1 makes the next call run case 2 again.
                    WorkNum = 1
                End If

            ' Serves RModeConfig, which case 1 always sets; the case reads nothing from the module
            ' and only clears the flag. When the flag is already clear the call ends with WorkNum
            ' at 3, so the next call moves on to case 4.
            Case 3 '第3项工作:
                If Common.ComCmd.RModeConfig = False Then
                    Exit Sub
                End If
                Common.ComCmd.RModeConfig = False
            ' With no remote command the call ends and the next one tries case 5. Cases 5 to 9 do
            ' the same with their own flags until Case Else sends the loop back to case 2.
            Case 4 '第4项工作:        
                If Common.ComCmd.RemoteControl = 0 Then
                    Exit Sub
                End If

                ' RemoteControl holds the coil address plus one, so 0 can mean none: a value of 3
                ' writes coil 2. Function code 5 with &HFF00 is the Modbus form that switches a
                ' coil on.
                If ReadWriteData(Common.ModAddr, 5, Common.ComCmd.RemoteControl - 1, &HFF00, 0) = False Then
                    WorkNum = 0
                    ' The command is dropped on failure as well, so it is not sent again on later
                    ' cycles.
                    Common.ComCmd.RemoteControl = 0
                    Exit Sub
                End If
                Common.ComCmd.RemoteControl = 0
            ' Reads every config group from the module. RConfig is cleared on every exit path, so
            ' a failed read is not retried automatically.
            Case 5 '第5项工作: 

                If Common.ComCmd.RConfig = False Then Exit Sub

                ' Register 50 is read first because the 2300 group further down is read only when
                ' its value is above 12.
                Common.ProgressBar.Value = 20
                '在模块中读取实时数据
                If ReadWriteData(Common.ModAddr, 3, 50, 1, 0) = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                Else
                    RealTimeData(50) = InData(0)
                End If

                ' Every group follows the same pattern: a step on the progress bar, then
                ' ReadConfig. On failure the case sets WorkNum to 0, clears the flag, hides the
                ' bar and shows the failure message, so the first failing group ends the whole
                ' read.
                If BigConfig_1000.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 26
                If BigConfig_1100.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 32
                If BigConfig_1200.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 44
                If BigConfig_1300.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 50
                If BigConfig_1400.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 56
                If BigConfig_1500.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 62
                If BigConfig_1600.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 68
                If BigConfig_1800.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 74
                If BigConfig_1900.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 80
                If BigConfig_2000.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    ' The password flag and entry 3 of the 2000 group are restored right after
                    ' that group is read, on failure here and on success just below.
                    RestoreInitPassword()
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If
                RestoreInitPassword()

                Common.ProgressBar.Value = 86
                If BigConfig_2100.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If

                Common.ProgressBar.Value = 92
                If BigConfig_2200.ReadConfig() = False Then
                    WorkNum = 0
                    Common.ComCmd.RConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                End If
                ' Example: with register 50 at 12 the 2300 group is skipped, and at 13 it is read.
                ' The progress bar jumps from 92 straight to 100 either way.
                If RealTimeData(50) > 12 Then
                    If BigConfig_2300.ReadConfig() = False Then
                        WorkNum = 0
                        Common.ComCmd.RConfig = False
                        Common.ProgressBar.Visible = False
                        MsgBox(Info(ParaSet_4020T.info_Text.读取数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                        Exit Sub
                    End If
                End If
                Common.ProgressBar.Value = 100
                Common.ProgressBar.Visible = False
                Common.ProgressBar.Value = 0
                Common.ComCmd.RConfig = False
                ' ReadValueFlag is True only while Common.fr is switched off and back on, and it
                ' is False again before the completion message appears.
                ReadValueFlag = True
                Common.fr.Enabled = False
                Common.fr.Enabled = True
                ReadValueFlag = False
                MsgBox(Info(ParaSet_4020T.info_Text.读取配置完成), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
            ' Writes every config group to the module after a password prompt. WorkNum is not
            ' changed when the prompt fails, so the next call simply moves on to case 7.
            Case 6 '第6项工作:        
                If Common.ComCmd.WConfig = False Then
                    Exit Sub
                End If
                ' 0 means the password register could not be read and 2 that the prompt was
                ' cancelled; only 1 goes on to the write.
                Select Case ReadModulePassword()
                    Case 0
                        Common.ComCmd.WConfig = False
                        MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                        Exit Sub
                    Case 2 '不匹配，退出设置
                        Common.ComCmd.WConfig = False
                        Common.ProgressBar.Visible = False
                        Exit Sub
                End Select
                ' Register 50 is read again so that the 2300 decision below uses the module's
                ' current value.
                If ReadWriteData(Common.ModAddr, 3, 50, 1, 0) = False Then
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Exit Sub
                Else
                    RealTimeData(50) = InData(0)
                End If
                ' ReadValueFlag stays False across this Enabled toggle, unlike the toggle in case
                ' 5.
                ReadValueFlag = False
                Common.fr.Enabled = False
                Common.fr.Enabled = True

                ' First each group's ReadModValue is called, in the same order as the reads in
                ' case 5, while the progress bar climbs from 10 to 35.
                Common.ProgressBar.Visible = True
                Common.ProgressBar.Value = 10
                If BigConfig_1000.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 12
                If BigConfig_1100.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 14
                If BigConfig_1200.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 17
                If BigConfig_1300.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 20
                If BigConfig_1400.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                ' This step is relative: 20 + 2 gives 22, which sits between the fixed values 20
                ' and 24.
                Common.ProgressBar.Value += 2
                If BigConfig_1500.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 24
                If BigConfig_1600.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 26
                If BigConfig_1800.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 28
                If BigConfig_1900.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 30
                If BigConfig_2000.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 32
                If BigConfig_2100.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If

                Common.ProgressBar.Value = 35
                If BigConfig_2200.ReadModValue = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                ' Same rule as in case 5: the 2300 group is handled only when register 50 is above
                ' 12.
                If RealTimeData(50) > 12 Then
                    If BigConfig_2300.ReadModValue = False Then
                        WorkNum = 0
                        Common.ComCmd.WConfig = False
                        Common.ProgressBar.Visible = False
                        RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                        MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                        Exit Sub
                    End If
                End If
                ' The write pass uses the same group order. The first argument rises by 5 from 35
                ' to 95, and the second is always 5. The first failure stops the pass, and groups
                ' written before it stay written in the module; every failure calls
                ' RestoreInitPassword before the message.
                If BigConfig_1000.WriteConfig(35, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_1100.WriteConfig(40, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_1200.WriteConfig(45, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_1300.WriteConfig(50, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_1400.WriteConfig(55, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_1500.WriteConfig(60, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_1600.WriteConfig(65, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_1800.WriteConfig(70, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_1900.WriteConfig(75, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                ' The third argument is -1 while IFWriteContrPassword is set and Config_2000.口令
                ' otherwise. RestoreInitPassword clears that flag, so after a failed write the
                ' next attempt passes 口令.
                If BigConfig_2000.WriteConfig(80, 5, IIf(IFWriteContrPassword, -1, Config_2000.口令)) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_2100.WriteConfig(85, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If BigConfig_2200.WriteConfig(90, 5) = False Then
                    WorkNum = 0
                    Common.ComCmd.WConfig = False
                    Common.ProgressBar.Visible = False
                    RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                    MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                    Exit Sub
                End If
                If RealTimeData(50) > 12 Then
                    If BigConfig_2300.WriteConfig(95, 5) = False Then
                        WorkNum = 0
                        Common.ComCmd.WConfig = False
                        Common.ProgressBar.Visible = False
                        RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                        MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                        Exit Sub
                    End If
                End If
                ' The picture is written last, and only when WritePicture is set; case 1 clears
                ' that flag.
                If Common.ComCmd.WritePicture = True Then
                    If WritePicture() = False Then
                        WorkNum = 0
                        Common.ComCmd.WConfig = False
                        Common.ProgressBar.Visible = False
                        RestoreInitPassword() '写入失败，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
                        MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示)) '弹出信息框：写入数据失败
                        Exit Sub
                    End If
                End If

                ' On success RestoreInitPassword is not called, so IFWriteContrPassword keeps its
                ' value. WorkNum stays 6 and the next call moves on to case 7.
                Common.ComCmd.WConfig = False
                Common.ProgressBar.Visible = False
                MsgBox(Info(ParaSet_4020T.info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))

            ' Reads the event log. ReadEventLog is cleared whether the read succeeds or fails, and
            ' only a failure restarts through case 1.
            Case 7
                If Common.ComCmd.ReadEventLog = False Then
                    Exit Sub
                End If
                If ReadEventlog() = True Then
                    Common.ProgressBar.Visible = False
                    Common.ComCmd.ReadEventLog = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读历史记录成功))
                Else

                    WorkNum = 0
                    Common.ComCmd.ReadEventLog = False
                    Common.ProgressBar.Visible = False
                    MsgBox(Info(ParaSet_4020T.info_Text.读历史记录失败))

                End If
            ' Clears the event log after the same password prompt as case 6. Unlike case 7, a
            ' failed clear does not reset WorkNum.
            Case 8
                If Common.ComCmd.ClrEventLog = False Then
                    Exit Sub
                End If
                Select Case ReadModulePassword()
                    Case 0
                        Common.ComCmd.ClrEventLog = False
                        MsgBox(Info(ParaSet_4020T.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                        Exit Sub
                    Case 2 '不匹配，退出设置
                        Common.ComCmd.ClrEventLog = False
                        Common.ProgressBar.Visible = False
                        Exit Sub
                End Select
                ' ClearEvent stops at its first failed write, so some records may already be
                ' cleared when this message appears.
                If ClearEvent() = False Then
                    MsgBox(Info(ParaSet_4020T.info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                    Common.ComCmd.ClrEventLog = False
                    Exit Sub
                End If
                MsgBox(Info(ParaSet_4020T.info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                Common.ComCmd.ClrEventLog = False
            ' Writes JZDataBuf to consecutive registers. This case is entered directly from the
            ' check at the top while WriteJZData is positive.
            Case 9
                If Common.ComCmd.WriteJZData = 0 Then
                    Exit Sub
                End If
                Select Case ReadModulePassword()
                    Case 0
                        Common.ComCmd.WriteJZData = 0
                        MsgBox(Info(ParaSet_4020T.info_Text.写入数据失败), MsgBoxStyle.Information, Info(ParaSet_4020T.info_Text.提示))
                        Exit Sub
                    Case 2 '不匹配，退出设置
                        Common.ComCmd.WriteJZData = 0
                        Common.ProgressBar.Visible = False
                        Exit Sub
                End Select
                ' The low 16 bits of WriteJZData give the start register and i the offset: with a
                ' low word of 100, JZDataBuf(3) goes to register 103 using function code 6.
                ' Entries equal to &HFFFF are skipped, so those registers are left untouched.
                For i As Integer = 0 To JZDataBuf.Length - 1

                    If JZDataBuf(i) <> &HFFFF Then
                        If ReadWriteData(Common.ModAddr, 6, (Common.ComCmd.WriteJZData And &HFFFF) + i, JZDataBuf(i), 0) = False Then
                            WorkNum = 0
                            Common.ComCmd.WriteJZData = 0
                            ' Exit For ends the writes at the first failure. Registers written
                            ' before it keep their new values, and the clear below runs either
                            ' way.
                            Exit For
                        End If
                    End If
                Next
                Common.ComCmd.WriteJZData = 0
            ' Past the last case, 1 makes the next call run case 2, which ends the walk through
            ' the command cases.
            Case Else
                WorkNum = 1
        End Select
    End Sub
    ''' <summary>
    ''' 当将不合法的密码值写入模块时，将非法更改过的相关密码参数值还原，避免在界面上下发对应的命令
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub RestoreInitPassword()
        ' Clearing IFWriteContrPassword makes case 6 pass Config_2000.口令 instead of -1 when it
        ' next writes the 2000 group.
        IFWriteContrPassword = False
        ' Entry 3 of the 2000 group gets its InitValue back in IndataValue; no other entry is
        ' touched.
        BigConfig_2000.ConfigList(3).IndataValue = BigConfig_2000.ConfigList(3).InitValue
    End Sub

    ''' <summary>
    ''' Reads the module password (Config_2000 口令) into the ModPassword InPW checks, and asks for
    ''' it with InPW: 0 no answer, 1 match (InPW sets ContrPassword), 2 cancelled.
    ''' </summary>
    Public Function ReadModulePassword() As Byte
        ' The password register sits at Addr_Config_2000 offset by the 口令 member. A failed read
        ' returns 0 before any dialog appears.
        If ReadWriteData(Common.ModAddr, 3, Addr_Config_2000 + Config_2000.口令, 1, 0) = False Then Return 0
        ' ModPassword is set before the dialog is created.
        HFC6100LT.Define_4020T.ModPassword = InData(0)
        Using Dlg As New HFC6100LT.InPW
            ' Returning from inside the Using block still disposes the dialog.
            If Dlg.ShowDialog() <> DialogResult.OK Then Return 2
        End Using
        ' Cases 6, 8 and 9 go on with their work only when this returns 1.
        Return 1
    End Function

    ''' <summary>
    ''' Reads the EventCount records (EventWords words each: type, item, then the clock words in
    ''' AdjustDateTime order) from EventAddr into EventRecord. Type 0 is an empty slot.
    ''' </summary>
    Public Function ReadEventlog() As Boolean
        ' One request reads all records at once. On failure EventRecord is left as it was, because
        ' the ReDim comes after this check.
        If ReadWriteData(Common.ModAddr, 3, EventAddr, EventCount * EventWords, 0) = False Then Return False
        ' ReDim without Preserve gives a fresh array on each read, so a slot whose type word is 0
        ' keeps default fields instead of an older record.
        ReDim EventRecord(EventCount - 1)
        For i As Integer = 0 To EventCount - 1
            ' W is the first word of record i, and T is its first clock word, two words after the
            ' type and item. For example, with EventWords at 10, record 3 has W = 30 and T = 32.
            Dim W As Integer = i * EventWords
            Dim T As Integer = W + 2
            If InData(W) <> 0 Then
                ' GetLanString turns the type number into text taken from one of three language
                ' tables.
                EventRecord(i).EventType = SharedFun.GetLanString(InData(W), ParaSet_4020T.EventType_C, ParaSet_4020T.EventType_TW, ParaSet_4020T.EventType_E)
                EventRecord(i).EventItem = CStr(InData(W + 1))
                ' The year word is formatted with at least two digits and prefixed with "20", so a
                ' value above 99 keeps all its digits: 123 gives "20123".
                EventRecord(i).EventDate = "20" & Format(InData(T + AdjustDateTime.控制器时间年), "00") & "-" & Format(InData(T + AdjustDateTime.控制器时间月), "00") & "-" & Format(InData(T + AdjustDateTime.控制器时间日), "00")
                EventRecord(i).EventTime = Format(InData(T + AdjustDateTime.控制器时间时), "00") & ":" & Format(InData(T + AdjustDateTime.控制器时间分), "00") & ":" & Format(InData(T + AdjustDateTime.控制器时间秒), "00")
            End If
        Next
        Return True
    End Function

    ''' <summary>Clears the type word of every event record in the module, then the records here.</summary>
    Public Function ClearEvent() As Boolean
        ' Only the type word of each record is set to 0, one function-6 write per record, and
        ' ReadEventlog treats such a slot as empty. The first failed write returns False, leaving
        ' earlier records cleared and EventRecord unchanged.
        For i As Integer = 0 To EventCount - 1
            If ReadWriteData(Common.ModAddr, 6, EventAddr + i * EventWords, 0, 0) = False Then Return False
        Next
        ' The records held here are dropped only after every record in the module was cleared.
        EventRecord = Nothing
        Return True
    End Function

End Module
