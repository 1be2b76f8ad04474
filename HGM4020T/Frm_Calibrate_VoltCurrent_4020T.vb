' A calibration page reads live measurements and stored calibration factors from the controller
' and writes new factors back. Load and close turn the ComCmd read flags on and off. Each Timer1
' tick copies RealTimeData into labels and into the RValue buffers, and copies JZSJData into the
' RXishu buffers. The button handlers combine those buffers with an entered standard value to work
' out new factors in JZDataBuf. They then set ComCmd.WriteJZData to a target address, and any
' handler returns at once while that value is above zero.
Imports NorleNix.Show
Imports NorleNix.Common

Partial Public Class Frm_Calibrate_VoltCurrent_4020T
   Inherits System.Windows.Forms.Form

   ' While the page is open the cycle reads the readings (monitor words) and the factors (JZSJData).
   Private Sub Frm_Calibrate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
      ' Both flags must stay set for the whole time the page is open, because Timer1_Tick reads
      ' RealTimeData and JZSJData, and the buttons' arithmetic depends on those values being
      ' current.
      ComCmd.ReadMonitorData = True
      ComCmd.ReadJZData = True
   End Sub

   ''' <summary>
   ''' The flags are cleared in the reverse order to Load. This stops the background reads once
   ''' nothing shows them.
   ''' </summary>
   Private Sub Frm_Calibrate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
      ComCmd.ReadJZData = False
      ComCmd.ReadMonitorData = False
   End Sub

   ''' <summary>
   ''' Every channel follows the same pattern: show the raw word, pass it to DisplayText, store the
   ''' raw word in RValue and store its factor in RXishu. The factor index also serves as the write
   ''' address offset for that channel.
   ''' </summary>
   Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
      ' While communication is broken, only Panel1 is disabled. The labels and the RValue and
      ' RXishu buffers are not refreshed, so they keep the last values they received.
      If ComData_Err = True Then   '通讯断开
         Panel1.Enabled = False
      Else
         Panel1.Enabled = True
         ' GroupBox2 is enabled again on every tick without error. Nothing in this handler
         ' disables it.
         GroupBox2.Enabled = True

         ' The six main-voltage readings come from RealTimeData 0 to 5 and are shown unscaled.
         Label2.Text = CStr(RealTimeData(0))  '   UA(V)
         Label3.Text = CStr(RealTimeData(1))  '   UB(V)
         Label5.Text = CStr(RealTimeData(2))  '   UC(V)
         Label33.Text = CStr(RealTimeData(3))  '   ubV(V)
         Label31.Text = CStr(RealTimeData(4))  '   ucV(V)
         Label27.Text = CStr(RealTimeData(5))  '   uaV(V)

         '主电电压显示的标定显示
         DisplayText(Label2, CDbl(NumericUpDown12.Value), CDbl(NumericUpDown1.Value), RealTimeData(0))
         ' Each DisplayText call gets the shared NumericUpDown12 and the per-channel box that the
         ' matching button later reads as the standard value.
         DisplayText(Label3, CDbl(NumericUpDown12.Value), CDbl(NumericUpDown2.Value), RealTimeData(1))
         DisplayText(Label5, CDbl(NumericUpDown12.Value), CDbl(NumericUpDown3.Value), RealTimeData(2))
         DisplayText(Label33, CDbl(NumericUpDown12.Value), CDbl(NumericUpDown24.Value), RealTimeData(3))
         DisplayText(Label31, CDbl(NumericUpDown12.Value), CDbl(NumericUpDown23.Value), RealTimeData(4))
         DisplayText(Label27, CDbl(NumericUpDown12.Value), CDbl(NumericUpDown22.Value), RealTimeData(5))
         '原数据存入上位机缓冲，用于计算X值
         RValue.MainVolt(0) = RealTimeData(0)
         ' RValue keeps the raw, unscaled word, because the factor formula in the buttons divides
         ' by exactly this value.
         RValue.MainVolt(1) = RealTimeData(1)
         RValue.MainVolt(2) = RealTimeData(2)
         RValue.MainVolt(3) = RealTimeData(3)
         RValue.MainVolt(4) = RealTimeData(4)
         RValue.MainVolt(5) = RealTimeData(5)
         '校准系数 存入缓冲用于计算 
         RXishu.MainVolt(0) = JZSJData(0)
         ' The factors for the last three main channels come from JZSJData 9 to 11, not 3 to 5.
         ' The write offsets 9, 10 and 11 used by Button18, Button17 and Button14 follow the same
         ' mapping.
         RXishu.MainVolt(1) = JZSJData(1)
         RXishu.MainVolt(2) = JZSJData(2)
         RXishu.MainVolt(3) = JZSJData(9)
         RXishu.MainVolt(4) = JZSJData(10)
         RXishu.MainVolt(5) = JZSJData(11)


         ' Generator voltages skip RealTimeData(6) and use indices 7 to 12.
         Label11.Text = CStr(RealTimeData(7))   ' GAV(V)
         Label9.Text = CStr(RealTimeData(8))   ' gbV(V)
         Label7.Text = CStr(RealTimeData(9))   ' gcV(V)
         Label41.Text = CStr(RealTimeData(10)) ' gubV(V)
         Label39.Text = CStr(RealTimeData(11)) ' gucV(V)
         Label35.Text = CStr(RealTimeData(12)) ' guaV(V)

         '发电电压显示的标定显示
         DisplayText(Label11, CDbl(NumericUpDown16.Value), CDbl(NumericUpDown6.Value), RealTimeData(7))
         DisplayText(Label9, CDbl(NumericUpDown16.Value), CDbl(NumericUpDown5.Value), RealTimeData(8))
         DisplayText(Label7, CDbl(NumericUpDown16.Value), CDbl(NumericUpDown4.Value), RealTimeData(9))
         DisplayText(Label41, CDbl(NumericUpDown16.Value), CDbl(NumericUpDown27.Value), RealTimeData(10))
         DisplayText(Label39, CDbl(NumericUpDown16.Value), CDbl(NumericUpDown26.Value), RealTimeData(11))
         DisplayText(Label35, CDbl(NumericUpDown16.Value), CDbl(NumericUpDown25.Value), RealTimeData(12))
         '原数据存入上位机缓冲，用于计算X值
         RValue.GenVolt(0) = RealTimeData(7)
         RValue.GenVolt(1) = RealTimeData(8)
         RValue.GenVolt(2) = RealTimeData(9)
         RValue.GenVolt(3) = RealTimeData(10)
         RValue.GenVolt(4) = RealTimeData(11)
         RValue.GenVolt(5) = RealTimeData(12)
         '校准系数 存入缓冲用于计算 
         RXishu.GenVolt(0) = JZSJData(3)
         RXishu.GenVolt(1) = JZSJData(4)
         RXishu.GenVolt(2) = JZSJData(5)
         RXishu.GenVolt(3) = JZSJData(12)
         RXishu.GenVolt(4) = JZSJData(13)
         RXishu.GenVolt(5) = JZSJData(14)


         ' Current words are in tenths, so a raw 123 is shown as "12.3".
         Label17.Text = Format(RealTimeData(14) / 10.0, "#0.0")   '  ucuA(A) 
         Label15.Text = Format(RealTimeData(15) / 10.0, "#0.0")   '  ucuB(A)
         Label13.Text = Format(RealTimeData(16) / 10.0, "#0.0")   '  ucuC(A)

         ' For currents, DisplayText is passed the scaled label value (12.3) rather than the raw
         ' word. RValue.Current below still stores the raw 123.
         DisplayText(Label17, CDbl(NumericUpDown13.Value), CDbl(NumericUpDown9.Value), Val(Label17.Text))
         DisplayText(Label15, CDbl(NumericUpDown13.Value), CDbl(NumericUpDown8.Value), Val(Label15.Text))
         DisplayText(Label13, CDbl(NumericUpDown13.Value), CDbl(NumericUpDown7.Value), Val(Label13.Text))
         '原数据存入上位机缓冲，用于计算X值
         RValue.Current(0) = RealTimeData(14)
         RValue.Current(1) = RealTimeData(15)
         RValue.Current(2) = RealTimeData(16)

         '校准系数 存入缓冲用于计算 
         RXishu.Current(0) = JZSJData(6)
         RXishu.Current(1) = JZSJData(7)
         RXishu.Current(2) = JZSJData(8)

         '传感器输入
         RValue.SensorD(0) = RealTimeData(20)  '   油压
         RValue.SensorD(1) = RealTimeData(22)   '   水温
         RValue.SensorD(2) = RealTimeData(65)   '   增压
         RValue.SensorD(3) = RealTimeData(67)   '   进气

         '校准系数 存入缓冲用于计算 
         RXishu.SensorD(0) = JZSJData(15)
         RXishu.SensorD(1) = JZSJData(16)
         RXishu.SensorD(2) = JZSJData(17)
         RXishu.SensorD(3) = JZSJData(18)


         ' The two marker words &H7FFF and &HFFFF are shown as fixed text. They skip both the
         ' tenths scaling and DisplayText, so the markers are never shown as numbers such as
         ' 3276.7.
         If RValue.SensorD(0) = &H7FFF Then
            Label47.Text = "+ + +" '预留
         ElseIf RValue.SensorD(0) = &HFFFFL Then
            Label47.Text = "x x x"
         Else
            Label47.Text = Format(RValue.SensorD(0) / 10.0, "#0.0") ' 油压
            ' All four sensors share NumericUpDown14 as their common DisplayText argument.
            DisplayText(Label47, CDbl(NumericUpDown14.Value), CDbl(NumericUpDown20.Value), Val(Label47.Text))
         End If
         If RValue.SensorD(1) = &H7FFF Then
            Label21.Text = "+ + +" '预留
         ElseIf RValue.SensorD(1) = &HFFFFL Then
            Label21.Text = "x x x"
         Else
            Label21.Text = Format(RValue.SensorD(1) / 10.0, "#0.0") ' 水温
            DisplayText(Label21, CDbl(NumericUpDown14.Value), CDbl(NumericUpDown11.Value), Val(Label21.Text))
         End If
         If RValue.SensorD(2) = &H7FFF Then
            Label19.Text = "+ + +" '预留
         ElseIf RValue.SensorD(2) = &HFFFFL Then
            Label19.Text = "x x x"
         Else
            Label19.Text = Format(RValue.SensorD(2) / 10.0, "#0.0") ' 增压
            DisplayText(Label19, CDbl(NumericUpDown14.Value), CDbl(NumericUpDown10.Value), Val(Label19.Text))
         End If
         If RValue.SensorD(3) = &H7FFF Then
            Label24.Text = "+ + +" '预留
         ElseIf RValue.SensorD(3) = &HFFFFL Then
            Label24.Text = "x x x"
         Else
            Label24.Text = Format(RValue.SensorD(3) / 10.0, "#0.0") ' 进气
            DisplayText(Label24, CDbl(NumericUpDown14.Value), CDbl(NumericUpDown18.Value), Val(Label24.Text))
         End If


         '直流电
         RValue.DCVolt(0) = RealTimeData(24)  '  母线电压
         RValue.DCVolt(1) = RealTimeData(25)   ' 气泵继电器电压
         RValue.DCVolt(2) = RealTimeData(63)  '   交流继电器停止电压
         '校准系数 存入缓冲用于计算 
         RXishu.DCVolt(0) = JZSJData(19)
         RXishu.DCVolt(1) = JZSJData(20)
         RXishu.DCVolt(2) = JZSJData(21)

         ' DC voltages are in tenths, like the currents, and DisplayText again receives the scaled
         ' label value.
         Label29.Text = Format(RValue.DCVolt(0) / 10.0, "#0.0") ' 母线电压
         Label37.Text = Format(RValue.DCVolt(1) / 10.0, "#0.0") ' 气泵继电器电压
         Label25.Text = Format(RValue.DCVolt(2) / 10.0, "#0.0") '  交流继电器停止电压

         DisplayText(Label29, CDbl(NumericUpDown17.Value), CDbl(NumericUpDown15.Value), Val(Label29.Text))
         DisplayText(Label37, CDbl(NumericUpDown17.Value), CDbl(NumericUpDown19.Value), Val(Label37.Text))
         DisplayText(Label25, CDbl(NumericUpDown17.Value), CDbl(NumericUpDown21.Value), Val(Label25.Text))

      End If
   End Sub
   '主电电压A相 输入标准电压（校准系数计算）
   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
      ' A value above zero means a write request has not yet been cleared. The handler returns
      ' before the ReDim, so a buffer that is still waiting to be sent is not thrown away.
      If ComCmd.WriteJZData > 0 Then Exit Sub
      ' ReDim without Preserve resets the buffer to a single zeroed entry, which holds the one
      ' factor for this channel.
      ReDim JZDataBuf(0)
      Try
         ' New factor = standard × current factor ÷ reading. For example, a standard of 230, a
         ' factor of 1000 and a reading of 220 give 1045.45, which CLng rounds to 1045. The
         ' Math.Abs(r − 1) + 1 form equals r for any reading of 1 or more and gives 2 − r below
         ' that, so the divisor is never less than 1 and never zero.
         JZDataBuf(0) = CLng(CDec(NumericUpDown1.Value * RXishu.MainVolt(0)) / CDec(Math.Abs(RValue.MainVolt(0) - 1) + 1))
         ' Only results from 700 to 1300 are accepted. A reading far from the standard, such as
         ' 230 against 150, gives 1533, so the user sees a message and nothing is queued.
         If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
            MsgBox(Info(ParaSet_4020T.info_Text.误差太大_不能写入), vbInformation, Info(ParaSet_4020T.info_Text.提示))
            Exit Sub
         End If
      Catch ex As Exception
         ' Any conversion failure, such as an overflow in CLng, ends the handler silently without
         ' queuing a write.
         Exit Sub
      End Try

      ' Setting the address is the step that queues the write. Offset 0 matches the JZSJData(0)
      ' slot that this channel's factor was read from.
      ComCmd.WriteJZData = Addr_Adjust_9000 + 0
      ' Clears any mark that Button20 left on this box after the value was rejected.
      ErrorProvider1.SetError(NumericUpDown1, "")
   End Sub

   '主电电压B相 输入标准电压（校准系数计算）
   Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
      If ComCmd.WriteJZData > 0 Then Exit Sub
      ReDim JZDataBuf(0)
      Try
         ' The formula and range check are the same as Button1's, applied to channel 1.
         JZDataBuf(0) = CLng(CDec(NumericUpDown2.Value * RXishu.MainVolt(1)) / CDec(Math.Abs(RValue.MainVolt(1) - 1) + 1))
         If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
            MsgBox(Info(ParaSet_4020T.info_Text.误差太大_不能写入), vbInformation, Info(ParaSet_4020T.info_Text.提示))
            Exit Sub
         End If
      Catch ex As Exception
         Exit Sub
      End Try

      ' Offset 1 matches JZSJData(1).
      ComCmd.WriteJZData = Addr_Adjust_9000 + 1
      ErrorProvider1.SetError(NumericUpDown2, "")
   End Sub
   '主电电压C相 输入标准电压（校准系数计算）
   Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
      If ComCmd.WriteJZData > 0 Then Exit Sub
      ReDim JZDataBuf(0)
      Try
         ' Applied to channel 2 using NumericUpDown3.
         JZDataBuf(0) = CLng(CDec(NumericUpDown3.Value * RXishu.MainVolt(2)) / CDec(Math.Abs(RValue.MainVolt(2) - 1) + 1))
         If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
            MsgBox(Info(ParaSet_4020T.info_Text.误差太大_不能写入), vbInformation, Info(ParaSet_4020T.info_Text.提示))
            Exit Sub
         End If
      Catch ex As Exception
         Exit Sub
      End Try

      ' Offset 2 matches JZSJData(2).
      ComCmd.WriteJZData = Addr_Adjust_9000 + 2
      ErrorProvider1.SetError(NumericUpDown3, "")
   End Sub
   ' U相即A相 输入标准电压（校准系数计算）
   Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
      If ComCmd.WriteJZData > 0 Then Exit Sub
      ReDim JZDataBuf(0)
      Try
         ' This channel reads its factor from RXishu.MainVolt(3), which Timer1 fills from
         ' JZSJData(9).
         JZDataBuf(0) = CLng(CDec(NumericUpDown24.Value * RXishu.MainVolt(3)) / CDec(Math.Abs(RValue.MainVolt(3) - 1) + 1))
         If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
            MsgBox(Info(ParaSet_4020T.info_Text.误差太大_不能写入), vbInformation, Info(ParaSet_4020T.info_Text.提示))
            Exit Sub
         End If
      Catch ex As Exception
         Exit Sub
      End Try

      ' The offset is 9, not 3, because the factor slot for this channel is JZSJData(9).
      ComCmd.WriteJZData = Addr_Adjust_9000 + 9
      ErrorProvider1.SetError(NumericUpDown24, "")
   End Sub

   ' W相即B相  输入标准电压（校准系数计算）
   Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
      If ComCmd.WriteJZData > 0 Then Exit Sub
      ReDim JZDataBuf(0)
      Try
         ' Uses RXishu.MainVolt(4), which comes from JZSJData(10).
         JZDataBuf(0) = CLng(CDec(NumericUpDown23.Value * RXishu.MainVolt(4)) / CDec(Math.Abs(RValue.MainVolt(4) - 1) + 1))
         If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
            MsgBox(Info(ParaSet_4020T.info_Text.误差太大_不能写入), vbInformation, Info(ParaSet_4020T.info_Text.提示))
            Exit Sub
         End If
      Catch ex As Exception
         Exit Sub
      End Try

      ' Offset 10 matches JZSJData(10).
      ComCmd.WriteJZData = Addr_Adjust_9000 + 10
      ErrorProvider1.SetError(NumericUpDown23, "")
   End Sub

   ' V相即C相  输入标准电压（校准系数计算）
   Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
      If ComCmd.WriteJZData > 0 Then Exit Sub
      ReDim JZDataBuf(0)
      Try
         ' Uses RXishu.MainVolt(5), which comes from JZSJData(11).
         JZDataBuf(0) = CLng(CDec(NumericUpDown22.Value * RXishu.MainVolt(5)) / CDec(Math.Abs(RValue.MainVolt(5) - 1) + 1))
         If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
            MsgBox(Info(ParaSet_4020T.info_Text.误差太大_不能写入), vbInformation, Info(ParaSet_4020T.info_Text.提示))
            Exit Sub
         End If
      Catch ex As Exception
         Exit Sub
      End Try

      ' Offset 11 matches JZSJData(11).
      ComCmd.WriteJZData = Addr_Adjust_9000 + 11
      ErrorProvider1.SetError(NumericUpDown22, "")
   End Sub

   ''' <summary>
   ''' Queues a fixed set of twelve main-voltage factor values from offset 0, without using any
   ''' readings.
   ''' </summary>
   Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
      If ComCmd.WriteJZData > 0 Then Exit Sub

      ' Twelve entries, so each buffer index lines up with the offset of the same number, 0 to 11.
      ReDim JZDataBuf(11)

      ' The three slots for main-voltage channels 0 to 2 are set to 1000.
      JZDataBuf(0) = 1000  '主电 A相电压校准点
      JZDataBuf(1) = 1000
      JZDataBuf(2) = 1000

      ' Slots 3 to 8 get &HFFFF, the same marker Button20 uses for slots it does not compute.
      JZDataBuf(3) = &HFFFFL  '预留
      JZDataBuf(4) = &HFFFFL  '预留
      JZDataBuf(5) = &HFFFFL
      JZDataBuf(6) = &HFFFFL
      JZDataBuf(7) = &HFFFFL
      JZDataBuf(8) = &HFFFFL

      ' Slots 9 to 11 belong to the remaining three main-voltage channels.
      JZDataBuf(9) = 1000
      JZDataBuf(10) = 1000
      JZDataBuf(11) = 1000

      ComCmd.WriteJZData = Addr_Adjust_9000 + 0
      ' Clears every error mark, including any left by Button20.
      ErrorProvider1.Clear()
   End Sub

   ''' <summary>
   ''' Computes all six main-voltage factors at once with the same formula as the single-channel
   ''' buttons. Out-of-range results are flagged on their boxes rather than stopping the write.
   ''' </summary>
   Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
      If ComCmd.WriteJZData > 0 Then Exit Sub
      Try
         ' The ReDim sits inside Try, so a failure in any of the six calculations abandons the
         ' whole batch and no write is queued.
         ReDim JZDataBuf(11)
         JZDataBuf(0) = CLng(CDec(NumericUpDown1.Value * RXishu.MainVolt(0)) / CDec(Math.Abs(RValue.MainVolt(0) - 1) + 1))
         JZDataBuf(1) = CLng(CDec(NumericUpDown2.Value * RXishu.MainVolt(1)) / CDec(Math.Abs(RValue.MainVolt(1) - 1) + 1))
         JZDataBuf(2) = CLng(CDec(NumericUpDown3.Value * RXishu.MainVolt(2)) / CDec(Math.Abs(RValue.MainVolt(2) - 1) + 1))
         ' Slots 3 to 8 are not recalculated here and are filled with the &HFFFF marker.
         JZDataBuf(3) = &HFFFFL  '预留

         JZDataBuf(4) = &HFFFFL  '预留
         JZDataBuf(5) = &HFFFFL
         JZDataBuf(6) = &HFFFFL
         JZDataBuf(7) = &HFFFFL
         JZDataBuf(8) = &HFFFFL

         JZDataBuf(9) = CLng(CDec(NumericUpDown24.Value * RXishu.MainVolt(3)) / CDec(Math.Abs(RValue.MainVolt(3) - 1) + 1))
         JZDataBuf(10) = CLng(CDec(NumericUpDown23.Value * RXishu.MainVolt(4)) / CDec(Math.Abs(RValue.MainVolt(4) - 1) + 1))
         JZDataBuf(11) = CLng(CDec(NumericUpDown22.Value * RXishu.MainVolt(5)) / CDec(Math.Abs(RValue.MainVolt(5) - 1) + 1))
         ' Maps the six computed slots back to their input boxes so the loop can mark the right
         ' control.
         Dim MainVoltvalueNum(5) As NumericUpDown
         MainVoltvalueNum(0) = NumericUpDown1
         MainVoltvalueNum(1) = NumericUpDown2
         MainVoltvalueNum(2) = NumericUpDown3
         MainVoltvalueNum(3) = NumericUpDown24
         MainVoltvalueNum(4) = NumericUpDown23
         MainVoltvalueNum(5) = NumericUpDown22
         Dim Tempvalue As Byte
         ErrorProvider1.Clear()
         ' The loop runs from 0 to 11, and the Byte counter is wide enough for that range.
         For Tempvalue = 0 To JZDataBuf.Length - 1
            ' Slots 3 to 8 hold only the marker and are skipped.
            If (Tempvalue > 2 And Tempvalue < 9) Then

            ElseIf Tempvalue <= 2 Then
               ' Buffer indices 0 to 2 map one-to-one onto MainVoltvalueNum 0 to 2.
               If (JZDataBuf(Tempvalue) < 700 Or JZDataBuf(Tempvalue) > 1300) Then
                  ' A result outside 700 to 1300 is replaced by the marker, and that box shows the
                  ' error text instead of a message box.
                  JZDataBuf(Tempvalue) = &HFFFFL
                  ErrorProvider1.SetIconAlignment(MainVoltvalueNum(Tempvalue), ErrorIconAlignment.MiddleLeft)
                  ErrorProvider1.SetError(MainVoltvalueNum(Tempvalue), Info(ParaSet_4020T.info_Text.误差太大_不能写入))
               End If
            Else
               If (JZDataBuf(Tempvalue) < 700 Or JZDataBuf(Tempvalue) > 1300) Then
                  JZDataBuf(Tempvalue) = &HFFFFL
                  ' Buffer indices 9 to 11 map to boxes 3 to 5 by subtracting 6. For example,
                  ' JZDataBuf(10) flags NumericUpDown23.
                  ErrorProvider1.SetIconAlignment(MainVoltvalueNum(Tempvalue - 6), ErrorIconAlignment.MiddleLeft)
                  ErrorProvider1.SetError(MainVoltvalueNum(Tempvalue - 6), Info(ParaSet_4020T.info_Text.误差太大_不能写入))
               End If
            End If
         Next
         ' The write is queued even when some, or all, of the slots were replaced by the marker.
         ComCmd.WriteJZData = Addr_Adjust_9000 + 0
      Catch ex As Exception
      End Try
   End Sub


   '发电电压A相  输入标准电压（校准系数计算）
   Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
      If ComCmd.WriteJZData > 0 Then Exit Sub
      ReDim JZDataBuf(0)
      Try
         ' Same formula as the main-voltage buttons, applied to generator channel 0 using
         ' NumericUpDown6 and the GenVolt buffers.
         JZDataBuf(0) = CLng(CDec(NumericUpDown6.Value * RXishu.GenVolt(0)) / CDec(Math.Abs(RValue.GenVolt(0) - 1) + 1))
         If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
            MsgBox(Info(ParaSet_4020T.info_Text.误差太大_不能写入), vbInformation, Info(ParaSet_4020T.info_Text.提示))
            Exit Sub
         End If

      Catch ex As Exception
         Exit Sub
      End Try

      ' Offset 3 matches JZSJData(3), the slot that Timer1 copies into RXishu.GenVolt(0).
      ComCmd.WriteJZData = Addr_Adjust_9000 + 3
      ErrorProvider1.SetError(NumericUpDown6, "")
   End Sub

End Class
