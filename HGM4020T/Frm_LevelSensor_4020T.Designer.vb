<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_LevelSensor_4020T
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
    ''' One row per word 23-47 and 49 of BigConfig_1600: type, curve and open-circuit action (raw
    ''' numbers), four limits in %, X1-X8 in 0.1 Ω, Y1-Y8 in %, fuel pump off/on in %, tank volume in
    ''' L. CheckBox1 is word 48 (油箱容积使能).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Spec(,) As Object = {{0, 2, 1, ""}, {0, 15, 1, ""}, {0, 2, 1, ""}, {0, 100, 1, "%"}, {0, 6000, 10, "Ω"}, {0, 60000, 1, "L"}}
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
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
        ReDim Me.EditConfigs(25)
        For i As Integer = 0 To 25
            ' Rows 0-2 take Spec rows 0-2, rows 7-14 (X) Spec row 4, row 25 (volume) Spec row 5,
            ' the rest (%) Spec row 3.
            Dim s As Integer = IIf(i < 3, i, IIf(i >= 7 And i < 15, 4, IIf(i = 25, 5, 3)))
            Me.EditConfigs(i) = New UserControl.EditConfig_()
            With Me.EditConfigs(i)
                .Name = "EditConfig_" & (i + 1)
                .CNTScale = Spec(s, 2)
                .CNumPoint = Len(CStr(Spec(s, 2))) - 1
                .CNumIncrement = 1 / Spec(s, 2)
                .CNumMin = Spec(s, 0)
                .CNumMax = Spec(s, 1)
                .CUnit = Spec(s, 3)
                .CRange = "(" & Spec(s, 0) & "-" & Spec(s, 1) & ")" & Spec(s, 3)
            End With
            If i = 25 Then Me.FlowLayoutPanel1.Controls.Add(Me.CheckBox1)
            Me.FlowLayoutPanel1.Controls.Add(Me.EditConfigs(i))
        Next
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(6, 6, 3, 6)
        Me.CheckBox1.Name = "CheckBox1"
        '
        'Frm_LevelSensor_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 700)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Frm_LevelSensor_4020T"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend EditConfigs() As UserControl.EditConfig_
End Class
