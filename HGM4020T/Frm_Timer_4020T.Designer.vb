<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Timer_4020T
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
    ''' One row per word 0-11 of BigConfig_1100, in whole seconds; Min/Max hold each row's range.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Min() As Integer = {0, 0, 0, 3, 3, 1, 0, 0, 0, 0, 0, 0}
        Dim Max() As Integer = {3600, 3600, 3600, 60, 60, 60, 3600, 3600, 3600, 3600, 120, 120}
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
        ReDim Me.EditConfigs(11)
        For i As Integer = 0 To 11
            Me.EditConfigs(i) = New UserControl.EditConfig_()
            With Me.EditConfigs(i)
                .Name = "EditConfig_" & (i + 1)
                .CNumMin = Min(i)
                .CNumMax = Max(i)
                .CUnit = "s"
                .CRange = "(" & Min(i) & "-" & Max(i) & ")s"
            End With
            Me.FlowLayoutPanel1.Controls.Add(Me.EditConfigs(i))
        Next
        '
        'Frm_Timer_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 400)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Frm_Timer_4020T"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend EditConfigs() As UserControl.EditConfig_
End Class
