''' <summary>
''' Electricity display: the electrical monitor registers (RealTimeData, Monitor order), read-only,
''' refreshed each second while the page is open. Rows(i) = register, decimal places, unit; energy
''' is 累计电能高位 × 10000 + 低位.
''' </summary>
Public Class Frm_Electric_4020T

    ''' <summary>
    ''' Each row is {register index into RealTimeData, decimal places for GetMonitorValue, unit
    ''' suffix}. The row order sets the list order and must match Name_TW and Name_E by index, each
    ''' of which has 32 entries like Rows. The register column also picks the Simplified Chinese
    ''' name in Linguister.
    ''' </summary>
    Private Shared ReadOnly Rows(,) As Object = {{0, 0, "V"}, {1, 0, "V"}, {2, 0, "V"}, {3, 0, "V"}, {4, 0, "V"}, {5, 0, "V"}, {6, 1, "Hz"},
                                                 {7, 0, "V"}, {8, 0, "V"}, {9, 0, "V"}, {10, 0, "V"}, {11, 0, "V"}, {12, 0, "V"}, {13, 1, "Hz"},
                                                 {14, 1, "A"}, {15, 1, "A"}, {16, 1, "A"}, {26, 1, "kW"}, {27, 1, "kvar"}, {28, 1, "kVA"}, {29, 2, ""},
                                                 {52, 1, "kW"}, {53, 1, "kW"}, {54, 1, "kW"}, {55, 0, "%"}, {48, 0, "kWh"},
                                                 {90, 0, "°"}, {91, 0, "°"}, {92, 0, "°"}, {93, 0, "°"}, {94, 0, "°"}, {95, 0, "°"}}
    ''' <summary>
    ''' Traditional Chinese names, matched to Rows by index and chosen by GetLanString in
    ''' Linguister.
    ''' </summary>
    Private Shared ReadOnly Name_TW() As String = {"市電UA", "市電UB", "市電UC", "市電UAB", "市電UBC", "市電UCA", "市電頻率",
                                                   "發電UA", "發電UB", "發電UC", "發電UAB", "發電UBC", "發電UCA", "發電頻率",
                                                   "A相電流", "B相電流", "C相電流", "有功功率", "無功功率", "視在功率", "功率因數",
                                                   "A相有功功率", "B相有功功率", "C相有功功率", "負載輸出百分比", "累計電能",
                                                   "發電A相相位", "發電B相相位", "發電C相相位", "市電A相相位", "市電B相相位", "市電C相相位"}
    Private Shared ReadOnly Name_E() As String = {"Mains UA", "Mains UB", "Mains UC", "Mains UAB", "Mains UBC", "Mains UCA", "Mains Frequency",
                                                  "Gen UA", "Gen UB", "Gen UC", "Gen UAB", "Gen UBC", "Gen UCA", "Gen Frequency",
                                                  "Current A", "Current B", "Current C", "Active Power", "Reactive Power", "Apparent Power", "Power Factor",
                                                  "Active Power A", "Active Power B", "Active Power C", "Load Percentage", "Energy",
                                                  "Gen Phase A", "Gen Phase B", "Gen Phase C", "Mains Phase A", "Mains Phase B", "Mains Phase C"}

    ''' <summary>
    ''' Turns off the ReadMonitorData flag that Load turned on.
    ''' </summary>
    Private Sub Frm_Electric_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        NorleNix.Common.ComCmd.ReadMonitorData = False
    End Sub

    Private Sub Frm_Electric_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Creates one row per Rows entry, each with an empty value sub-item. Linguister and
        ' Timer1_Tick index Items(i) and SubItems(1), so these rows must exist before either runs.
        For i As Integer = 0 To Rows.GetLength(0) - 1
            ListView1.Items.Add("").SubItems.Add("")
        Next
        Call Linguister()
        NorleNix.Common.ComCmd.ReadMonitorData = True
        Timer1.Enabled = True
        ' Called directly so values appear at once rather than after the first interval. The
        ' handler ignores sender and e, so Nothing is safe to pass.
        Call Timer1_Tick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Without a link every value shows "- - -".
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Reg As Integer
        For i As Integer = 0 To Rows.GetLength(0) - 1
            Reg = Rows(i, 0)
            ' The error flag is checked for every row, so on a failed link every row shows the
            ' placeholder.
            If NorleNix.Common.ComData_Err Then
                ListView1.Items(i).SubItems(1).Text = "- - -"
            ElseIf Reg = Mod_Enum_4020T.Monitor.累计电能高位 Then
                ' The row whose register is Monitor.累计电能高位 combines Reg and Reg + 1. CLng makes
                ' the product a Long before adding, e.g. high 12 and low 3456 give 123456. The
                ' decimals column is not used here.
                ListView1.Items(i).SubItems(1).Text = CLng(Define_4020T.RealTimeData(Reg)) * 10000 + Define_4020T.RealTimeData(Reg + 1) & " " & Rows(i, 2)
            Else
                ' The decimals come from column 1, e.g. 1 for the Hz and A rows. The power factor
                ' row has an empty unit, so its text ends with a space.
                ListView1.Items(i).SubItems(1).Text = NorleNix.SharedFun.GetMonitorValue(Define_4020T.RealTimeData(Reg), Rows(i, 1)) & " " & Rows(i, 2)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Simplified Chinese names are the Monitor member names (累计电能 without 高位).
    ''' </summary>
    Public Sub Linguister()
        Dim Name_C(Rows.GetLength(0) - 1) As String
        For i As Integer = 0 To Rows.GetLength(0) - 1
            ' GetName maps the register number to its Monitor member name, and Replace strips 高位
            ' so the energy row reads 累计电能.
            Name_C(i) = Replace([Enum].GetName(GetType(Mod_Enum_4020T.Monitor), Rows(i, 0)), "高位", "")
            ListView1.Items(i).Text = NorleNix.SharedFun.GetLanString(i, Name_C, Name_TW, Name_E)
        Next
        ' Any language other than the two Chinese ones gets English headers.
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            ColumnHeader1.Text = "名称"
            ColumnHeader2.Text = "数值"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            ColumnHeader1.Text = "名稱"
            ColumnHeader2.Text = "數值"
        Else
            ColumnHeader1.Text = "Name"
            ColumnHeader2.Text = "Value"
        End If
    End Sub

End Class
