' Keeps a form's switch-timing fields and three switch options in step with shared configuration
' lists: BigConfig_1500 items 0 to 5 and BigConfig_2300 item 1. On load, captions are set for the
' current language and then values are read into the controls. Each time the form becomes enabled
' again, ReadValueFlag decides whether to reload from the lists or push control values into them.
' Closing the form always writes back.
Imports NorleNix

Public Class Frm_Switch_4020T

    ''' <summary>
    ''' Nothing happens when the form is disabled. On re-enabling, True reloads the controls from
    ''' the lists, while False writes the controls into the lists.
    ''' </summary>
    Private Sub Frm_Switch_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writing on close means any edits made since the last sync still reach the lists.
    ''' </summary>
    Private Sub Frm_Switch_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Switch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Any nonzero stored value ticks its checkbox, so a stored 2 shows as checked. If an access
    ''' fails, for example a list with fewer than six items, the assignments already made stay and
    ''' the rest are skipped.
    ''' </summary>
    Private Sub ReadValue()
        Try
            '开关转换延时
            EditConfig_1.CValue = BigConfig_1500.ConfigList(0).IndataValue
            '合闸时间
            EditConfig_2.CValue = BigConfig_1500.ConfigList(1).IndataValue
            '分闸时间
            EditConfig_3.CValue = BigConfig_1500.ConfigList(2).IndataValue
            '合闸检测时间
            EditConfig_4.CValue = BigConfig_1500.ConfigList(3).IndataValue

            '转换失败警告
            CheckBox1.Checked = IIf(BigConfig_1500.ConfigList(4).IndataValue <> 0, True, False)
            '分闸检测使能
            CheckBox2.Checked = IIf(BigConfig_1500.ConfigList(5).IndataValue <> 0, True, False)

            '市电异常跳闸
            CheckBox3.Checked = IIf(BigConfig_2300.ConfigList(1).IndataValue <> 0, True, False)

        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", vbInformation, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same indices as ReadValue. A checkbox is stored as 1 or 0, so a stored 2 comes back
    ''' as 1 after a read and write.
    ''' </summary>
    Private Sub WriteValue()
        Try
            '开关转换延时
            BigConfig_1500.ConfigList(0).IndataValue = EditConfig_1.CValue
            '合闸时间
            BigConfig_1500.ConfigList(1).IndataValue = EditConfig_2.CValue
            '分闸时间
            BigConfig_1500.ConfigList(2).IndataValue = EditConfig_3.CValue
            '合闸检测时间
            BigConfig_1500.ConfigList(3).IndataValue = EditConfig_4.CValue

            '转换失败警告
            BigConfig_1500.ConfigList(4).IndataValue = IIf(CheckBox1.Checked, 1, 0)

            '分闸检测使能
            BigConfig_1500.ConfigList(5).IndataValue = IIf(CheckBox2.Checked, 1, 0)

            '市电异常跳闸
            BigConfig_2300.ConfigList(1).IndataValue = IIf(CheckBox3.Checked, 1, 0)

        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", vbInformation, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Only captions change here, not values. Any language other than the two Chinese ones gets
    ''' English text.
    ''' </summary>
    Public Sub Linguister()

        If Common.Language = Common._Language.简体中文 Then
            GroupBox6.Text = "开关"

            EditConfig_1.CName = "开关转换间隔"

            EditConfig_2.CName = "合闸时间"
            EditConfig_3.CName = "分闸时间"
            EditConfig_4.CName = "合闸检测时间"


            CheckBox1.Text = "转换失败警告"
            CheckBox2.Text = "分闸检测使能"

            CheckBox3.Text = "市电异常跳闸"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            GroupBox6.Text = "開關"

            EditConfig_1.CName = "開關轉換間隔"

            EditConfig_2.CName = "合閘時間"
            EditConfig_3.CName = "分閘時間"
            EditConfig_4.CName = "合閘檢測時間"


            CheckBox1.Text = "轉換失敗警告"
            CheckBox2.Text = "分閘檢測使能"

            CheckBox3.Text = "市電異常跳閘"
        Else
            GroupBox6.Text = "Switch Settings"

            EditConfig_1.CName = "Transfer Time"

            EditConfig_2.CName = "Close Time"
            EditConfig_3.CName = "Open Time"
            EditConfig_4.CName = "Close Check Time"


            CheckBox1.Text = "Transfer Fail Warn"
            CheckBox2.Text = "Open Check Enable"

            CheckBox3.Text = "Mains Abnormal Trip"
        End If
    End Sub

End Class
