<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Gens_4020T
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
    ''' Word 0 of BigConfig_1300 is ComboBox1; words 1-13 are one row each: shown min, shown max,
    ''' raw units per shown unit (10 = one decimal place), unit.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Spec(,) As Object = {{2, 64, 1, ""}, {30, 620, 1, "V"}, {0, 600, 10, "s"}, {30, 620, 1, "V"}, {0, 600, 10, "s"},
                                 {0, 75, 10, "Hz"}, {0, 600, 10, "s"}, {0, 75, 10, "Hz"}, {0, 600, 10, "s"},
                                 {30, 620, 1, "V"}, {30, 620, 1, "V"}, {0, 75, 10, "Hz"}, {0, 75, 10, "Hz"}}
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.WrapContents = False
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel1)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(658, 29)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(180, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(220, 21)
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
        'Frm_Gens_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(700, 440)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "Frm_Gens_4020T"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend EditConfigs() As UserControl.EditConfig_
End Class
