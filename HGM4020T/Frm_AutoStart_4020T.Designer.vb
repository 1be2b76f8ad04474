<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_AutoStart_4020T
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
    ''' A row for the start condition word, CheckBox1 (load together), rows for the ATS1 and ATS2
    ''' generator close choices; all raw numbers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(6, 6, 3, 6)
        Me.CheckBox1.Name = "CheckBox1"
        ReDim Me.EditConfigs(2)
        For i As Integer = 0 To 2
            Me.EditConfigs(i) = New UserControl.EditConfig_()
            With Me.EditConfigs(i)
                .Name = "EditConfig_" & (i + 1)
                .CNumMin = 0
                .CNumMax = 255
                .CRange = "(0-255)"
            End With
            Me.FlowLayoutPanel1.Controls.Add(Me.EditConfigs(i))
            If i = 0 Then Me.FlowLayoutPanel1.Controls.Add(Me.CheckBox1)
        Next
        '
        'Frm_AutoStart_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 160)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Frm_AutoStart_4020T"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend EditConfigs() As UserControl.EditConfig_
End Class
