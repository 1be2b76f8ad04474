''' <summary>
''' The 11 calibration words at Addr_Adjust_9000. While the page is open the cycle reads them into
''' JZSJData (ComCmd.ReadJZData); Write queues the edited ones through JZDataBuf and
''' ComCmd.WriteJZData, as WorkMain_4020T case 9 writes them. No meaning is given for the words,
''' so they show as numbered rows.
''' </summary>
Public Class Frm_Calibrate_VoltCurrent_4020T
    Private ReadOnly Rows(10) As UserControl.EditConfig_
    ' The module's values last put into the rows; a row that no longer matches has been edited.
    Private ReadOnly Last(10) As Long

    Public Sub New()
        InitializeComponent()
        For i As Integer = 0 To 10
            Rows(i) = AddWordRow(FlowLayoutPanel1, i)
        Next
    End Sub

    Private Sub Frm_Calibrate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ' The cycle reads the calibration words only on its monitor pass.
        NorleNix.Common.ComCmd.ReadMonitorData = True
        NorleNix.Common.ComCmd.ReadJZData = True
        ShowModule()
        Timer1.Enabled = True
    End Sub

    Private Sub Frm_Calibrate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        NorleNix.Common.ComCmd.ReadJZData = False
        NorleNix.Common.ComCmd.ReadMonitorData = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' While the link is down the rows cannot be written.
        If NorleNix.Common.ComData_Err Then
            FlowLayoutPanel1.Enabled = False
        Else
            FlowLayoutPanel1.Enabled = True
            ShowModule()
        End If
    End Sub

    ''' <summary>Rows not edited since the last call follow the module's values.</summary>
    Private Sub ShowModule()
        For i As Integer = 0 To 10
            If Rows(i).CValue = Last(i) Then Rows(i).CValue = JZSJData(i)
            Last(i) = JZSJData(i)
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A write still queued keeps its buffer.
        If NorleNix.Common.ComCmd.WriteJZData > 0 Then Exit Sub
        ReDim JZDataBuf(10)
        For i As Integer = 0 To 10
            ' Words equal to the module's are &HFFFF, which case 9 skips.
            JZDataBuf(i) = If(Rows(i).CValue <> JZSJData(i), Rows(i).CValue, UInt16.MaxValue)
        Next
        NorleNix.Common.ComCmd.WriteJZData = Mod_Enum_4020T.Addr_Adjust_9000
    End Sub

    Sub Linguister()
        Dim Caption As String
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            GroupBox1.Text = "数据校准"
            Button1.Text = "写入"
            Caption = "校准值 "
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            GroupBox1.Text = "數據校準"
            Button1.Text = "寫入"
            Caption = "校準值 "
        Else
            GroupBox1.Text = "Module Calibrate"
            Button1.Text = "Write"
            Caption = "Calibration "
        End If
        For i As Integer = 0 To 10
            Rows(i).CName = Caption & (i + 1)
        Next
    End Sub
End Class
