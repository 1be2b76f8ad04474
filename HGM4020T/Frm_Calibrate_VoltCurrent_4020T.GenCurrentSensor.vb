' Turns operator-entered reference readings into calibration words for generator voltage, current
' and sensor channels, and queues them through the shared Common.ComCmd.WriteJZData field and the
' shared JZDataBuf buffer. Each handler first returns if WriteJZData is positive, so these
' handlers never replace a buffer that is still queued. Only after JZDataBuf is filled and checked
' do they set WriteJZData to Addr_Adjust_9000 plus an offset. That offset is a batch base plus the
' slot index (voltage base 3, current base 6, sensor base 15), so single and batch writes address
' the same words. Gain words must fall in 700..1300, offset words in -200..200, and 65535 marks
' slots a batch does not write.
Imports NorleNix

Partial Public Class Frm_Calibrate_VoltCurrent_4020T
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' NumericUpDown6, 5, 4, 27, 26 and 25 feed voltage slots 0, 1, 2, 9, 10 and 11;
    ''' NumericUpDown9, 8 and 7 feed current slots 0-2; NumericUpDown20, 11, 10 and 18 feed sensor
    ''' slots 0-3. ErrorProvider1 marks the inputs whose computed word was rejected.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown

    '读取测量值
    Dim RValue As New ReadValue
    '读取系数
    Dim RXishu As New ReadXishu

    ''' <summary>
    ''' Recalibrates voltage slot 1 alone: the new gain word is the entered reference times the
    ''' stored coefficient, divided by the measured reading, and it is written only if it lands in
    ''' 700..1300.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' A positive WriteJZData means a request is still pending, so the click is ignored rather
        ' than overwriting JZDataBuf.
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ' The resize happens only after the guard, because a pending request still needs the
        ' shared buffer's old contents.
        ReDim JZDataBuf(0)
        Try
            ' The divisor |m - 1| + 1 equals m for any reading m of 1 or more, and it is never
            ' below 1, so it cannot divide by zero; a reading of 0 gives 2. Example: entry 231,
            ' stored coefficient 1000, reading 225 gives 231000 / 225 = 1026.67, which CLng rounds
            ' to 1027.
            JZDataBuf(0) = CLng(CDec(NumericUpDown5.Value * RXishu.GenVolt(1)) / CDec(Math.Abs(RValue.GenVolt(1) - 1) + 1))
            ' The range allows a gain of about 0.7 to 1.3 around the 1000 baseline; an
            ' out-of-range value is reported and nothing is queued.
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            ' Any conversion or indexing exception abandons the click silently, with no message
            ' and no request queued.
            Exit Sub
        End Try

        ' Offset 4 is the voltage base 3 plus slot 1, the same word the batch write fills from
        ' JZDataBuf(1).
        Common.ComCmd.WriteJZData = 4 + Addr_Adjust_9000
        ' On success only this input's error mark is cleared; marks left on other inputs by an
        ' earlier batch remain.
        Me.ErrorProvider1.SetError(NumericUpDown5, "")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            ' Same gain formula as Button5, applied to slot 2 (offset 5).
            JZDataBuf(0) = CLng(CDec(NumericUpDown4.Value * RXishu.GenVolt(2)) / CDec(Math.Abs(RValue.GenVolt(2) - 1) + 1))
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 5 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown4, "")
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            ' Slot 9 of the voltage batch, so the offset is 3 + 9 = 12; the coefficient and
            ' reading come from index 3.
            JZDataBuf(0) = CLng(CDec(NumericUpDown27.Value * RXishu.GenVolt(3)) / CDec(Math.Abs(RValue.GenVolt(3) - 1) + 1))
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 12 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown27, "")
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            ' Slot 10, offset 13, using coefficient and reading index 4.
            JZDataBuf(0) = CLng(CDec(NumericUpDown26.Value * RXishu.GenVolt(4)) / CDec(Math.Abs(RValue.GenVolt(4) - 1) + 1))
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 13 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown26, "")
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            ' Slot 11, offset 14, using coefficient and reading index 5.
            JZDataBuf(0) = CLng(CDec(NumericUpDown25.Value * RXishu.GenVolt(5)) / CDec(Math.Abs(RValue.GenVolt(5) - 1) + 1))
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 14 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown25, "")
    End Sub

    ''' <summary>
    ''' Resets every voltage gain to the 1000 baseline in one 12-word write starting at offset 3.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(11)
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        JZDataBuf(2) = 1000
        ' Slots 3 to 8 lie inside the voltage block but are not voltage gains, so they get 65535
        ' instead of 1000.
        JZDataBuf(3) = 65535
        JZDataBuf(4) = 65535
        JZDataBuf(5) = 65535
        JZDataBuf(6) = 65535
        JZDataBuf(7) = 65535
        JZDataBuf(8) = 65535
        JZDataBuf(9) = 1000
        JZDataBuf(10) = 1000
        JZDataBuf(11) = 1000

        Common.ComCmd.WriteJZData = 3 + Addr_Adjust_9000
        ' Clear removes every error mark, since all voltage inputs now match the reset values.
        Me.ErrorProvider1.Clear()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ' Everything sits in the Try, so an exception at any step leaves WriteJZData unchanged and
        ' shows no message.
        Try
            ReDim JZDataBuf(11)
            ' Each computed slot uses the same gain formula as the matching single-slot button, so
            ' a batch and a single write give the same word.
            JZDataBuf(0) = CLng(CDec(NumericUpDown6.Value * RXishu.GenVolt(0)) / CDec(Math.Abs(RValue.GenVolt(0) - 1) + 1))
            JZDataBuf(1) = CLng(CDec(NumericUpDown5.Value * RXishu.GenVolt(1)) / CDec(Math.Abs(RValue.GenVolt(1) - 1) + 1))
            JZDataBuf(2) = CLng(CDec(NumericUpDown4.Value * RXishu.GenVolt(2)) / CDec(Math.Abs(RValue.GenVolt(2) - 1) + 1))
            ' These six filler slots are written as 65535 and are never range-checked.
            JZDataBuf(3) = 65535
            JZDataBuf(4) = 65535
            JZDataBuf(5) = 65535
            JZDataBuf(6) = 65535
            JZDataBuf(7) = 65535
            JZDataBuf(8) = 65535
            JZDataBuf(9) = CLng(CDec(NumericUpDown27.Value * RXishu.GenVolt(3)) / CDec(Math.Abs(RValue.GenVolt(3) - 1) + 1))
            JZDataBuf(10) = CLng(CDec(NumericUpDown26.Value * RXishu.GenVolt(4)) / CDec(Math.Abs(RValue.GenVolt(4) - 1) + 1))
            JZDataBuf(11) = CLng(CDec(NumericUpDown25.Value * RXishu.GenVolt(5)) / CDec(Math.Abs(RValue.GenVolt(5) - 1) + 1))

            ' This maps fields to slots. Slots 0-2 use GenVoltValueNum(0..2), and slots 9-11 use
            ' GenVoltValueNum(Index − 6), which is GenVoltValueNum(3..5).
            Dim GenVoltValueNum(5) As NumericUpDown
            GenVoltValueNum(0) = NumericUpDown6
            GenVoltValueNum(1) = NumericUpDown5
            GenVoltValueNum(2) = NumericUpDown4
            GenVoltValueNum(3) = NumericUpDown27
            GenVoltValueNum(4) = NumericUpDown26
            GenVoltValueNum(5) = NumericUpDown25

            ' Old marks are cleared first, so after the loop only the inputs rejected in this
            ' batch are marked.
            Me.ErrorProvider1.Clear()

            ' A Byte index is enough because the buffer has 12 entries.
            For Index As Byte = 0 To JZDataBuf.Length - 1
                ' The empty branch skips slots 3-8, which hold the fixed 65535 filler.
                If Index > 2 And Index < 9 Then
                ElseIf Index <= 2 Then
                    If JZDataBuf(Index) < 700 Or JZDataBuf(Index) > 1300 Then
                        ' A rejected slot is replaced by 65535 and marked on its input rather than
                        ' aborting, so the remaining valid slots are still written.
                        JZDataBuf(Index) = 65535
                        Me.ErrorProvider1.SetIconAlignment(GenVoltValueNum(Index), ErrorIconAlignment.MiddleLeft)
                        Me.ErrorProvider1.SetError(GenVoltValueNum(Index), Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入))
                    End If
                Else
                    If JZDataBuf(Index) < 700 Or JZDataBuf(Index) > 1300 Then
                        JZDataBuf(Index) = 65535
                        Me.ErrorProvider1.SetIconAlignment(GenVoltValueNum(Index - 6), ErrorIconAlignment.MiddleLeft)
                        Me.ErrorProvider1.SetError(GenVoltValueNum(Index - 6), Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入))
                    End If
                End If
            Next

            ' The request is queued even if some or all slots were rejected; a fully rejected
            ' batch sends 65535 in every slot.
            Common.ComCmd.WriteJZData = 3 + Addr_Adjust_9000
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)

        Try
            ' The entered current is multiplied by 10 before the gain formula. Example: entry 5.0
            ' gives 50; with stored coefficient 1000 and reading 48, 50000 / 48 = 1041.67, which
            ' rounds to 1042.
            JZDataBuf(0) = CLng(CDec(NumericUpDown9.Value * 10 * RXishu.Current(0)) / CDec(Math.Abs(RValue.Current(0) - 1) + 1))
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Offset 6 is the current base plus slot 0; Button8 and Button7 use 7 and 8 for slots 1
        ' and 2.
        Common.ComCmd.WriteJZData = 6 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown9, "")
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            JZDataBuf(0) = CLng(CDec(NumericUpDown8.Value * 10 * RXishu.Current(1)) / CDec(Math.Abs(RValue.Current(1) - 1) + 1))
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 7 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown8, "")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            JZDataBuf(0) = CLng(CDec(NumericUpDown7.Value * 10 * RXishu.Current(2)) / CDec(Math.Abs(RValue.Current(2) - 1) + 1))
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 8 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown7, "")
    End Sub

    ''' <summary>
    ''' Resets the three current gains to 1000 in one 3-word write at the current base offset 6.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(2)
        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        JZDataBuf(2) = 1000

        Common.ComCmd.WriteJZData = 6 + Addr_Adjust_9000
        Me.ErrorProvider1.Clear()
    End Sub

    ''' <summary>
    ''' Batch version of the three current buttons. It uses the same formula, and rejected slots
    ''' become 65535 instead of stopping the write.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        Try
            ReDim JZDataBuf(2)
            ' Slot order 0, 1, 2 matches NumericUpDown9, 8 and 7, and CurrentValueNum below must
            ' keep that same order.
            JZDataBuf(0) = CLng(CDec(NumericUpDown9.Value * 10 * RXishu.Current(0)) / CDec(Math.Abs(RValue.Current(0) - 1) + 1))
            JZDataBuf(1) = CLng(CDec(NumericUpDown8.Value * 10 * RXishu.Current(1)) / CDec(Math.Abs(RValue.Current(1) - 1) + 1))
            JZDataBuf(2) = CLng(CDec(NumericUpDown7.Value * 10 * RXishu.Current(2)) / CDec(Math.Abs(RValue.Current(2) - 1) + 1))
            Dim CurrentValueNum(2) As NumericUpDown
            CurrentValueNum(0) = NumericUpDown9
            CurrentValueNum(1) = NumericUpDown8
            CurrentValueNum(2) = NumericUpDown7

            Me.ErrorProvider1.Clear()

            ' Unlike the voltage batch, every slot here is checked, and CurrentValueNum(Index) maps one to one.
            For Index As Byte = 0 To JZDataBuf.Length - 1

                If JZDataBuf(Index) < 700 Or JZDataBuf(Index) > 1300 Then
                    JZDataBuf(Index) = 65535
                    Me.ErrorProvider1.SetIconAlignment(CurrentValueNum(Index), ErrorIconAlignment.MiddleLeft)
                    Me.ErrorProvider1.SetError(CurrentValueNum(Index), Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入))
                End If
            Next
            ' Queued at offset 6 whatever the loop rejected, as in the voltage batch.
            Common.ComCmd.WriteJZData = 6 + Addr_Adjust_9000
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sensor slots hold an additive offset, not a gain: the entered value times 10, minus the
    ''' measured value, plus the stored offset.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            ' CType to UInt16 rounds the scaled entry and throws OverflowException for negative
            ' entries or values above 65535; the Catch then drops the click without a message.
            ' Example: entry 25.0 gives 250; with a reading of 248 and a stored offset of 5, the
            ' word works out to 7.
            JZDataBuf(0) = SharedFun.Cuint16(SharedFun.Cint16(CType(NumericUpDown20.Value * 10, UInt16)) - SharedFun.Cint16(RValue.SensorD(0)) + SharedFun.Cint16(RXishu.SensorD(0)))
            ' The stored word is read back through SharedFun.Cint16 and must lie in -200..200;
            ' outside that range it is reported and not queued.
            If SharedFun.Cint16(CType(JZDataBuf(0), UInt16)) > 200 Or SharedFun.Cint16(CType(JZDataBuf(0), UInt16)) < -200 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        ' Offset 15 is the sensor base plus slot 0; Button11, Button10 and Button12 use 16, 17 and
        ' 18 for slots 1 to 3.
        Common.ComCmd.WriteJZData = 15 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown20, "")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            ' Same offset formula for sensor slot 1, using index 1 of the reading and of the
            ' stored offset.
            JZDataBuf(0) = SharedFun.Cuint16(SharedFun.Cint16(CType(NumericUpDown11.Value * 10, UInt16)) - SharedFun.Cint16(RValue.SensorD(1)) + SharedFun.Cint16(RXishu.SensorD(1)))
            If SharedFun.Cint16(CType(JZDataBuf(0), UInt16)) > 200 Or SharedFun.Cint16(CType(JZDataBuf(0), UInt16)) < -200 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 16 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown11, "")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            ' Sensor slot 2, using index 2 of the reading and of the stored offset.
            JZDataBuf(0) = SharedFun.Cuint16(SharedFun.Cint16(CType(NumericUpDown10.Value * 10, UInt16)) - SharedFun.Cint16(RValue.SensorD(2)) + SharedFun.Cint16(RXishu.SensorD(2)))
            If SharedFun.Cint16(CType(JZDataBuf(0), UInt16)) > 200 Or SharedFun.Cint16(CType(JZDataBuf(0), UInt16)) < -200 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 17 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown10, "")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(0)
        Try
            ' Sensor slot 3, using index 3 of the reading and of the stored offset.
            JZDataBuf(0) = SharedFun.Cuint16(SharedFun.Cint16(CType(NumericUpDown18.Value * 10, UInt16)) - SharedFun.Cint16(RValue.SensorD(3)) + SharedFun.Cint16(RXishu.SensorD(3)))
            If SharedFun.Cint16(CType(JZDataBuf(0), UInt16)) > 200 Or SharedFun.Cint16(CType(JZDataBuf(0), UInt16)) < -200 Then
                MsgBox(Common_4020T.Info(ParaSet_4020T.info_Text.误差太大_不能写入), MsgBoxStyle.Information + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, Common_4020T.Info(ParaSet_4020T.info_Text.提示))
                Exit Sub
            End If
        Catch ex As Exception
            Exit Sub
        End Try

        Common.ComCmd.WriteJZData = 18 + Addr_Adjust_9000
        Me.ErrorProvider1.SetError(NumericUpDown18, "")
    End Sub

    ''' <summary>
    ''' Resets the four sensor offsets to 0 in an 8-word write from offset 15; words 4-7 carry the
    ''' 65535 filler.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        If Common.ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReDim JZDataBuf(7)
        JZDataBuf(0) = 0
        JZDataBuf(1) = 0
        JZDataBuf(2) = 0
        JZDataBuf(3) = 0
        JZDataBuf(4) = 65535
        JZDataBuf(5) = 65535
        JZDataBuf(6) = 65535
        JZDataBuf(7) = 65535
        Common.ComCmd.WriteJZData = 15 + Addr_Adjust_9000
        Me.ErrorProvider1.Clear()
    End Sub

End Class
