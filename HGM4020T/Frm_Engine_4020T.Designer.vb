<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Engine_4020T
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
    ''' One row per word 0-12 of BigConfig_1200: shown min, shown max, raw units per shown unit
    ''' (10 = one decimal place), unit.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Spec(,) As Object = {{10, 2000, 1, ""}, {0, 6000, 1, "r/min"}, {0, 6000, 1, "r/min"}, {0, 600, 10, "s"},
                                 {0, 40, 10, "V"}, {0, 40, 10, "V"}, {0, 30, 10, "V"}, {1, 10, 1, ""}, {0, 6, 1, ""},
                                 {0, 3000, 1, "r/min"}, {0, 60, 10, "Hz"}, {0, 1000, 1, "kPa"}, {0, 60, 1, "s"}}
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
        ReDim Me.EditConfigs(12)
        For i As Integer = 0 To 12
            Me.EditConfigs(i) = New UserControl.EditConfig_()
            With Me.EditConfigs(i)
                .Name = "EditConfig_" & (i + 1)
                .CNTScale = Spec(i, 2)
                .CNumPoint = Len(CStr(Spec(i, 2))) - 1
                .CNumIncrement = 1 / Spec(i, 2)
                .CNumMin = Spec(i, 0)
                .CNumMax = Spec(i, 1)
                .CUnit = Spec(i, 3)
                .CRange = "(" & Spec(i, 0) & "-" & Spec(i, 1) & ")" & Spec(i, 3)
            End With
            Me.FlowLayoutPanel1.Controls.Add(Me.EditConfigs(i))
        Next
        '
        'Frm_Engine_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 420)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Frm_Engine_4020T"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend EditConfigs() As UserControl.EditConfig_
End Class
