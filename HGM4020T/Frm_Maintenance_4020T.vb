''' <summary>
''' Maintenance: words 7-13 of BigConfig_2100. EditConfigs(0-1) are 维护时间设置 (7) and 维护时间到动作
''' (8, raw number), ComboBox1 维护类型 (9), DateTimePicker1 维护到期年/月/日 (10-12, year from 2000)
''' and EditConfigs(2) 维护密码 (13).
''' </summary>
Public Class Frm_Maintenance_4020T

    ''' <summary>Maintenance type as the status page reads it: 0 by running time, else by date.</summary>
    Private Shared ReadOnly Type_C() As String = {"按运行时间", "按日期"}
    ''' <summary>
    ''' Both tables follow Type_C's order, and the stored word 9 is used directly as the item index.
    ''' </summary>
    Private Shared ReadOnly Type_TW() As String = {"按運行時間", "按日期"}
    Private Shared ReadOnly Type_E() As String = {"Running Time", "Date"}

    ''' <summary>
    ''' Nothing happens while the form is being disabled. On enable, ReadValueFlag chooses between
    ''' reloading from BigConfig_2100 and storing the page into it.
    ''' </summary>
    Private Sub Frm_Maintenance_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Maintenance_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    Private Sub Frm_Maintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ComboBox1 must be filled before ReadValue runs, or the index it sets would point past
        ' the end of an empty list.
        Call Common_4020T.AddComboItem(ComboBox1, Type_C, Type_TW, Type_E)
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            With Define_4020T.BigConfig_2100.ConfigList
                EditConfigs(0).CValue = .Item(7).IndataValue
                EditConfigs(1).CValue = .Item(8).IndataValue
                ' A stored type beyond the list shows blank, and WriteValue then leaves word 9 as
                ' it was.
                ComboBox1.SelectedIndex = If(.Item(9).IndataValue < ComboBox1.Items.Count, .Item(9).IndataValue, -1)
                ' Words 24, 6 and 15 give 2024-06-15. DateSerial rolls out-of-range parts over, so
                ' month 13 reads as January of the next year, and WriteValue then stores that
                ' rolled date.
                DateTimePicker1.Value = DateSerial(2000 + .Item(10).IndataValue, .Item(11).IndataValue, .Item(12).IndataValue)
                EditConfigs(2).CValue = .Item(13).IndataValue
            End With
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            With Define_4020T.BigConfig_2100.ConfigList
                .Item(7).IndataValue = EditConfigs(0).CValue
                .Item(8).IndataValue = EditConfigs(1).CValue
                ' A blank selection keeps the stored type.
                If ComboBox1.SelectedIndex >= 0 Then .Item(9).IndataValue = ComboBox1.SelectedIndex
                ' The year is stored as its offset from 2000, so 2031 becomes 31 and years before
                ' 2000 go negative.
                .Item(10).IndataValue = DateTimePicker1.Value.Year - 2000
                .Item(11).IndataValue = DateTimePicker1.Value.Month
                .Item(12).IndataValue = DateTimePicker1.Value.Day
                .Item(13).IndataValue = EditConfigs(2).CValue
            End With
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_2100 member names.
    ''' </summary>
    Public Sub Linguister()
        ' Indexes 7, 8, 9 and 13 name the same words the page edits.
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_2100))
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            EditConfigs(0).CName = Name_C(7)
            EditConfigs(1).CName = Name_C(8)
            Label1.Text = Name_C(9)
            ' The due date spans words 10-12, so no single member name fits, and every language
            ' uses a fixed caption.
            Label2.Text = "维护到期日期"
            EditConfigs(2).CName = Name_C(13)
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            EditConfigs(0).CName = "維護時間設置"
            EditConfigs(1).CName = "維護時間到動作"
            Label1.Text = "維護類型"
            Label2.Text = "維護到期日期"
            EditConfigs(2).CName = "維護密碼"
        Else
            EditConfigs(0).CName = "Maintenance Time"
            EditConfigs(1).CName = "Maintenance Due Action"
            Label1.Text = "Maintenance Type"
            Label2.Text = "Due Date"
            EditConfigs(2).CName = "Maintenance Password"
        End If
    End Sub

End Class
