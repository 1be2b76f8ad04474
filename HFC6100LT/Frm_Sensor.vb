''' <summary>
''' One sensor's 36-word block. Sensor PWMNumber (1 to 5) starts at word 3 + 36 × (PWMNumber − 1),
''' as Initvalue_4020T lays the blocks out. Offset 3 holds the sensor's number; the other words
''' have no meaning given, so they show as numbered rows.
''' </summary>
Public Class Frm_Sensor
    Private ReadOnly Rows As New List(Of Control)
    ' Taken once when the page is made, since TreeViewEvents sets PWMNumber just before.
    Private ReadOnly Sensor As Integer = PWMNumber
    Private ReadOnly First As Integer = 3 + 36 * (Sensor - 1)

    Public Sub New()
        InitializeComponent()
        For n As Integer = First To First + 35
            Rows.Add(AddWordRow(FlowLayoutPanel1, n))
        Next
    End Sub

    Private Sub Frm_Sensor_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ShowWords(Rows)
        Catch ex As Exception
            MsgBox(Me.Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub WriteValue()
        Try
            KeepWords(Rows)
        Catch ex As Exception
            MsgBox(Me.Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Sub Linguister()
        NameWords(Rows)
        Dim NumberRow As UserControl.EditConfig_ = Rows(3)
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            GroupBox1.Text = "传感器" & Sensor
            NumberRow.CName = "传感器编号"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            GroupBox1.Text = "傳感器" & Sensor
            NumberRow.CName = "傳感器編號"
        Else
            GroupBox1.Text = "Sensor " & Sensor
            NumberRow.CName = "Sensor Number"
        End If
    End Sub
End Class

''' <summary>
''' Rows of this part's setting pages. A row's Tag holds its word of BigConfig_1000; a page keeps
''' its rows in a list, since a closing page has already let go of its controls when FormClosed
''' stores them.
''' </summary>
Friend Module PageRows
    ''' <summary>Adds a row that edits word n as a raw number.</summary>
    Function AddWordRow(ByVal box As Control, ByVal n As Integer) As UserControl.EditConfig_
        Dim ec As New UserControl.EditConfig_
        ec.CNumMax = 65535
        ec.CRange = "(0-65535)"
        ec.Tag = n
        box.Controls.Add(ec)
        Return ec
    End Function

    ''' <summary>Adds a caption (returned in lbl) and a selection whose index is word n.</summary>
    Function AddComboRow(ByVal box As Control, ByVal n As Integer, ByRef lbl As Label) As ComboBox
        Dim row As New Panel With {.Size = New Size(658, 29)}
        lbl = New Label With {.AutoSize = True, .Location = New Point(3, 7)}
        Dim cb As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(180, 3), .Size = New Size(235, 22), .Tag = n}
        row.Controls.AddRange(New Control() {lbl, cb})
        box.Controls.Add(row)
        Return cb
    End Function

    ''' <summary>Puts each row's word into it. A word outside a selection's items shows as blank, and is kept.</summary>
    Sub ShowWords(ByVal rows As List(Of Control))
        For Each c As Control In rows
            If TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = If(BigConfig_1000.ConfigList(CInt(c.Tag)).IndataValue < CType(c, ComboBox).Items.Count, BigConfig_1000.ConfigList(CInt(c.Tag)).IndataValue, -1)
            Else
                CType(c, UserControl.EditConfig_).CValue = BigConfig_1000.ConfigList(CInt(c.Tag)).IndataValue
            End If
        Next
    End Sub

    ''' <summary>The mirror of ShowWords: each row's value goes back into its word.</summary>
    Sub KeepWords(ByVal rows As List(Of Control))
        For Each c As Control In rows
            If TypeOf c Is ComboBox Then
                If CType(c, ComboBox).SelectedIndex >= 0 Then BigConfig_1000.ConfigList(CInt(c.Tag)).IndataValue = CType(c, ComboBox).SelectedIndex
            Else
                BigConfig_1000.ConfigList(CInt(c.Tag)).IndataValue = CType(c, UserControl.EditConfig_).CValue
            End If
        Next
    End Sub

    ''' <summary>Names every numeric row by its word: "参数 n", "Parameter n", "參數 n".</summary>
    Sub NameWords(ByVal rows As List(Of Control))
        For Each c As Control In rows
            If TypeOf c Is UserControl.EditConfig_ Then
                If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
                    CType(c, UserControl.EditConfig_).CName = "参数 " & c.Tag
                ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
                    CType(c, UserControl.EditConfig_).CName = "參數 " & c.Tag
                Else
                    CType(c, UserControl.EditConfig_).CName = "Parameter " & c.Tag
                End If
            End If
        Next
    End Sub
End Module
