<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Input_4020T
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Three rows per input n (0-6): ComboBoxes(2n) function, ComboBoxes(2n+1) active type (each with
    ''' its caption in Labels), EditConfigs(n) delay in 0.1 s.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.WrapContents = False
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        ReDim Me.Labels(13)
        ReDim Me.ComboBoxes(13)
        ReDim Me.EditConfigs(6)
        For i As Integer = 0 To 13
            Dim Row As New System.Windows.Forms.Panel()
            Row.Size = New System.Drawing.Size(658, 29)
            Me.Labels(i) = New System.Windows.Forms.Label()
            Me.Labels(i).AutoSize = True
            Me.Labels(i).Location = New System.Drawing.Point(3, 7)
            Me.Labels(i).Name = "Label" & (i + 1)
            Me.ComboBoxes(i) = New System.Windows.Forms.ComboBox()
            Me.ComboBoxes(i).DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
            Me.ComboBoxes(i).Location = New System.Drawing.Point(180, 3)
            Me.ComboBoxes(i).Name = "ComboBox" & (i + 1)
            Me.ComboBoxes(i).Size = New System.Drawing.Size(260, 21)
            Row.Controls.Add(Me.Labels(i))
            Row.Controls.Add(Me.ComboBoxes(i))
            Me.FlowLayoutPanel1.Controls.Add(Row)
            If i Mod 2 = 1 Then
                Me.EditConfigs(i \ 2) = New UserControl.EditConfig_()
                With Me.EditConfigs(i \ 2)
                    .Name = "EditConfig_" & (i \ 2 + 1)
                    .CNTScale = 10
                    .CNumPoint = 1
                    .CNumIncrement = 0.1
                    .CNumMin = 0
                    .CNumMax = 20
                    .CUnit = "s"
                    .CRange = "(0-20.0)s"
                End With
                Me.FlowLayoutPanel1.Controls.Add(Me.EditConfigs(i \ 2))
            End If
        Next
        '
        'Frm_Input_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 640)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Frm_Input_4020T"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend Labels() As System.Windows.Forms.Label
    Friend ComboBoxes() As System.Windows.Forms.ComboBox
    Friend EditConfigs() As UserControl.EditConfig_
End Class
