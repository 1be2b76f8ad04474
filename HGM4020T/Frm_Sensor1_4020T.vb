''' <summary>
''' Flexible sensor 1: words 50-82 and 116 of BigConfig_1600 (layout in the comment on
''' Config_1600). ComboBox1 is 复用选择 (50), EditConfigs(j) is word Words(j), TextBox1 the name in
''' 字符串1-10 (73-82, two characters a word, low byte first). 曲线 and 开路动作 are raw numbers.
''' </summary>
Public Class Frm_Sensor1_4020T

    ''' <summary>
    ''' Rows 0-3 are words 51-53 and 55, rows 4-19 are the curve points at words 57-72, and row 20
    ''' is word 116. Words 54 and 56 are not on this page and are never written here.
    ''' </summary>
    Private Shared ReadOnly Words() As Integer = {51, 52, 53, 55, 57, 58, 59, 60, 61, 62, 63, 64, 65, 66, 67, 68, 69, 70, 71, 72, 116}
    ''' <summary>
    ''' The name occupies the ten words starting here, 73 to 82, which hold twenty characters.
    ''' </summary>
    Private Const Str1 As Integer = 73
    ''' <summary>
    ''' Uses of the input as the status page reads them: 0 digital input, 1 temperature, 2 pressure,
    ''' 3 level, 4 room temperature.
    ''' </summary>
    Private Shared ReadOnly Use_C() As String = {"开关量输入口", "温度传感器", "压力传感器", "液位传感器", "机房温度传感器"}
    ''' <summary>
    ''' These tables follow Use_C's order, and the stored word 50 is used directly as the item
    ''' index. A value beyond the list shows blank and is kept on save.
    ''' </summary>
    Private Shared ReadOnly Use_TW() As String = {"開關量輸入口", "溫度傳感器", "壓力傳感器", "液位傳感器", "機房溫度傳感器"}
    Private Shared ReadOnly Use_E() As String = {"Digital Input", "Temperature Sensor", "Pressure Sensor", "Level Sensor", "Room Temp Sensor"}
    Private Shared ReadOnly Name_TW() As String = {"可編程傳感器1曲線", "可編程傳感器1開路動作", "可編程傳感器1停機值", "可編程傳感器1警告值", "機房溫度高警告值"}
    Private Shared ReadOnly Name_E() As String = {"Curve", "Open Circuit Action", "Shutdown Value", "Warning Value", "Room Temp High Warning"}

    ''' <summary>
    ''' Nothing happens while the form is being disabled. On enable, ReadValueFlag picks between
    ''' reloading the page and storing it.
    ''' </summary>
    Private Sub Frm_Sensor1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_4020T.ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
    End Sub

    Private Sub Frm_Sensor1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Common_4020T.AddComboItem(ComboBox1, Use_C, Use_TW, Use_E)
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            Dim s As String = ""
            With Define_4020T.BigConfig_1600.ConfigList
                ComboBox1.SelectedIndex = If(.Item(50).IndataValue < ComboBox1.Items.Count, .Item(50).IndataValue, -1)
                For i As Integer = 0 To EditConfigs.Length - 1
                    EditConfigs(i).CValue = .Item(Words(i)).IndataValue
                Next
                For i As Integer = 0 To 9
                    ' Each word yields its low byte and then its high byte as characters, so a
                    ' word of &H4241 reads "AB".
                    s &= ChrW(.Item(Str1 + i).IndataValue And &HFF) & ChrW(.Item(Str1 + i).IndataValue >> 8)
                Next
            End With
            ' Trailing spaces from WriteValue's padding and trailing zero bytes are dropped, so
            ' "OIL" followed by 17 spaces reads back as "OIL".
            TextBox1.Text = s.TrimEnd(" "c, ChrW(0))
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            ' Padding to 20 makes s(2 * i + 1) exist for every i up to 9. Characters beyond the
            ' twentieth are not stored.
            Dim s As String = TextBox1.Text.PadRight(20)
            With Define_4020T.BigConfig_1600.ConfigList
                If ComboBox1.SelectedIndex >= 0 Then .Item(50).IndataValue = ComboBox1.SelectedIndex
                For i As Integer = 0 To EditConfigs.Length - 1
                    .Item(Words(i)).IndataValue = EditConfigs(i).CValue
                Next
                For i As Integer = 0 To 9
                    ' Only the low 8 bits of each character are kept. "AB" packs to &H41 Or (&H42
                    ' << 8) = &H4241.
                    .Item(Str1 + i).IndataValue = (AscW(s(2 * i)) And &HFF) Or ((AscW(s(2 * i + 1)) And &HFF) << 8)
                Next
            End With
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Simplified Chinese captions are the Config_1600 member names; points X/Y n are built.
    ''' </summary>
    Public Sub Linguister()
        Dim Name_C() As String = [Enum].GetNames(GetType(Mod_Enum_4020T.Config_1600))
        For i As Integer = 0 To EditConfigs.Length - 1
            If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
                EditConfigs(i).CName = Name_C(Words(i))
            ElseIf i >= 4 And i < 20 Then
                If NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                    EditConfigs(i).CName = "可編程傳感器1" & IIf(i < 12, "電阻X", "值Y") & ((i - 4) Mod 8 + 1)
                Else
                    EditConfigs(i).CName = "Point " & ((i - 4) Mod 8 + 1) & IIf(i < 12, " X (Resistance)", " Y (Value)")
                End If
            ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                ' Rows 0-3 use their own names. The only other row here, row 20 (word 116), takes
                ' index 4, the room temperature warning.
                EditConfigs(i).CName = Name_TW(IIf(i < 4, i, 4))
            Else
                EditConfigs(i).CName = Name_E(IIf(i < 4, i, 4))
            End If
        Next
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            Label1.Text = Name_C(50)
            ' The name spans ten words, so no single member name fits, and fixed captions are
            ' used.
            Label2.Text = "编程传感器1字符串"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            Label1.Text = "可編程傳感器1復用選擇"
            Label2.Text = "編程傳感器1字符串"
        Else
            Label1.Text = "Sensor Use"
            Label2.Text = "Sensor Name"
        End If
    End Sub

End Class
