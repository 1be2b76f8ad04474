<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_PressureSensor_4020T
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
    ''' One row per word 0-22 of BigConfig_1600: type, curve and open-circuit action (raw numbers),
    ''' four limits in kPa, X1-X8 in 0.1 Ω, Y1-Y8 in kPa.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Spec(,) As Object = {{0, 2, 1, ""}, {0, 15, 1, ""}, {0, 2, 1, ""}, {0, 1000, 1, "kPa"}, {0, 1000, 1, "kPa"},
                                 {0, 1000, 1, "kPa"}, {0, 1000, 1, "kPa"}, {0, 6000, 10, "Ω"}, {0, 1000, 1, "kPa"}}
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
        ReDim Me.EditConfigs(22)
        For i As Integer = 0 To 22
            ' Rows 7-14 (X) share Spec row 7, rows 15-22 (Y) Spec row 8.
            Dim s As Integer = IIf(i < 7, i, IIf(i < 15, 7, 8))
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
            Me.FlowLayoutPanel1.Controls.Add(Me.EditConfigs(i))
        Next
        '
        'Frm_PressureSensor_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 700)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Frm_PressureSensor_4020T"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend EditConfigs() As UserControl.EditConfig_
End Class
