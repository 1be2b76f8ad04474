' Designer-generated half of a partial form class that declares its controls: six group boxes,
' each paired with two labels and two NumericUpDown fields named Fun7 to Fun12 with _h and _m
' suffixes, plus a button, a label and a panel. The constructor runs InitializeComponent before
' the form is used. Dispose releases the components container and then hands off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_TimeAdjust_4020T
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Until InitializeComponent runs, the control fields hold Nothing, so code that touches them
    ''' belongs after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' The container is released only on an explicit dispose call (disposing True) and only
            ' when one was created; on the finalizer path this step is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields are declared WithEvents so handlers elsewhere in the partial class can bind to their
    ''' events with Handles clauses.
    ''' </summary>
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Fun7_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Fun7_m As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Fun8_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Fun8_m As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Fun9_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Fun9_m As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Fun10_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Fun10_m As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Fun11_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Fun11_m As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Fun12_h As System.Windows.Forms.NumericUpDown
    Friend WithEvents Fun12_m As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' These three controls are not tied to any of the six numbered groups above.
    ''' </summary>
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
