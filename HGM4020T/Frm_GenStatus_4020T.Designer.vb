<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GenStatus_4020T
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
    ''' Engine values, states and mode lamps, input and output lamps, totals, clock and versions,
    ''' and the shutdown, trip and warning lists; Timer1 refreshes them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox4.Size = New System.Drawing.Size(240, 300)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 22)
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.Name = "Label12"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(110, 22)
        Me.Label9.Size = New System.Drawing.Size(125, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Text = "- - -"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 52)
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.Name = "Label13"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(110, 52)
        Me.Label10.Size = New System.Drawing.Size(125, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Text = "- - -"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 82)
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.Name = "Label14"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(110, 82)
        Me.Label11.Size = New System.Drawing.Size(125, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Text = "- - -"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 112)
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.Name = "Label16"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(110, 112)
        Me.Label32.Size = New System.Drawing.Size(125, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Text = "- - -"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 142)
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.Name = "Label17"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(110, 142)
        Me.Label33.Size = New System.Drawing.Size(125, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Text = "- - -"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 172)
        Me.Label29.Size = New System.Drawing.Size(100, 20)
        Me.Label29.Name = "Label29"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(110, 172)
        Me.Label34.Size = New System.Drawing.Size(125, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Text = "- - -"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 202)
        Me.Label31.Size = New System.Drawing.Size(100, 20)
        Me.Label31.Name = "Label31"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(110, 202)
        Me.Label35.Size = New System.Drawing.Size(125, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Text = "- - -"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 232)
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.Name = "Label18"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(110, 232)
        Me.Label8.Size = New System.Drawing.Size(125, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Text = "- - -"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 262)
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.Name = "Label25"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(110, 262)
        Me.Label7.Size = New System.Drawing.Size(125, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Text = "- - -"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.PictureBox7)
        Me.GroupBox6.Controls.Add(Me.Label84)
        Me.GroupBox6.Controls.Add(Me.PictureBox8)
        Me.GroupBox6.Controls.Add(Me.Label85)
        Me.GroupBox6.Controls.Add(Me.PictureBox45)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.PictureBox30)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.PictureBox31)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.PictureBox32)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Location = New System.Drawing.Point(260, 10)
        Me.GroupBox6.Size = New System.Drawing.Size(240, 300)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 22)
        Me.Label19.Size = New System.Drawing.Size(55, 20)
        Me.Label19.Name = "Label19"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(65, 22)
        Me.Label48.Size = New System.Drawing.Size(170, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Text = "- - -"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 52)
        Me.Label26.Size = New System.Drawing.Size(55, 20)
        Me.Label26.Name = "Label26"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(65, 52)
        Me.Label1.Size = New System.Drawing.Size(170, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Text = "- - -"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 82)
        Me.Label27.Size = New System.Drawing.Size(55, 20)
        Me.Label27.Name = "Label27"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(65, 82)
        Me.Label36.Size = New System.Drawing.Size(170, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Text = "- - -"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 112)
        Me.Label28.Size = New System.Drawing.Size(55, 20)
        Me.Label28.Name = "Label28"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(65, 112)
        Me.Label30.Size = New System.Drawing.Size(170, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Text = "- - -"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 142)
        Me.Label38.Size = New System.Drawing.Size(55, 20)
        Me.Label38.Name = "Label38"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(65, 142)
        Me.Label45.Size = New System.Drawing.Size(170, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Text = "- - -"
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(8, 180)
        Me.PictureBox7.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Image = My.Resources.Green_Ulight
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(32, 182)
        Me.Label84.Size = New System.Drawing.Size(88, 20)
        Me.Label84.Name = "Label84"
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(123, 180)
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Image = My.Resources.Green_Ulight
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(147, 182)
        Me.Label85.Size = New System.Drawing.Size(88, 20)
        Me.Label85.Name = "Label85"
        '
        'PictureBox45
        '
        Me.PictureBox45.Location = New System.Drawing.Point(8, 210)
        Me.PictureBox45.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Image = My.Resources.Green_Ulight
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 212)
        Me.Label5.Size = New System.Drawing.Size(88, 20)
        Me.Label5.Name = "Label5"
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(123, 210)
        Me.PictureBox30.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Image = My.Resources.Green_Ulight
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(147, 212)
        Me.Label39.Size = New System.Drawing.Size(88, 20)
        Me.Label39.Name = "Label39"
        '
        'PictureBox31
        '
        Me.PictureBox31.Location = New System.Drawing.Point(8, 240)
        Me.PictureBox31.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Image = My.Resources.Green_Ulight
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(32, 242)
        Me.Label40.Size = New System.Drawing.Size(88, 20)
        Me.Label40.Name = "Label40"
        '
        'PictureBox32
        '
        Me.PictureBox32.Location = New System.Drawing.Point(123, 240)
        Me.PictureBox32.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Image = My.Resources.Green_Ulight
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(147, 242)
        Me.Label41.Size = New System.Drawing.Size(88, 20)
        Me.Label41.Name = "Label41"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.PictureBox41)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.PictureBox11)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PictureBox12)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(510, 10)
        Me.GroupBox1.Size = New System.Drawing.Size(220, 250)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(10, 22)
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Image = My.Resources.开关_断
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(36, 24)
        Me.Label56.Size = New System.Drawing.Size(178, 20)
        Me.Label56.Name = "Label56"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(10, 52)
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Image = My.Resources.开关_断
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(36, 54)
        Me.Label66.Size = New System.Drawing.Size(178, 20)
        Me.Label66.Name = "Label66"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(10, 82)
        Me.PictureBox3.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Image = My.Resources.开关_断
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(36, 84)
        Me.Label55.Size = New System.Drawing.Size(178, 20)
        Me.Label55.Name = "Label55"
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(10, 112)
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Image = My.Resources.开关_断
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(36, 114)
        Me.Label54.Size = New System.Drawing.Size(178, 20)
        Me.Label54.Name = "Label54"
        '
        'PictureBox41
        '
        Me.PictureBox41.Location = New System.Drawing.Point(10, 142)
        Me.PictureBox41.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Image = My.Resources.开关_断
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(36, 144)
        Me.Label50.Size = New System.Drawing.Size(178, 20)
        Me.Label50.Name = "Label50"
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(10, 172)
        Me.PictureBox11.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Image = My.Resources.开关_断
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(36, 174)
        Me.Label3.Size = New System.Drawing.Size(178, 20)
        Me.Label3.Name = "Label3"
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(10, 202)
        Me.PictureBox12.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Image = My.Resources.开关_断
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(36, 204)
        Me.Label4.Size = New System.Drawing.Size(178, 20)
        Me.Label4.Name = "Label4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox39)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.PictureBox14)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.PictureBox15)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.PictureBox16)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.PictureBox17)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Location = New System.Drawing.Point(510, 270)
        Me.GroupBox2.Size = New System.Drawing.Size(220, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.Location = New System.Drawing.Point(10, 22)
        Me.PictureBox39.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Image = My.Resources.Green_Ulight
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(36, 24)
        Me.Label37.Size = New System.Drawing.Size(178, 20)
        Me.Label37.Name = "Label37"
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(10, 52)
        Me.PictureBox14.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Image = My.Resources.Green_Ulight
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(36, 54)
        Me.Label42.Size = New System.Drawing.Size(178, 20)
        Me.Label42.Name = "Label42"
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(10, 82)
        Me.PictureBox15.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Image = My.Resources.Green_Ulight
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(36, 84)
        Me.Label21.Size = New System.Drawing.Size(178, 20)
        Me.Label21.Name = "Label21"
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(10, 112)
        Me.PictureBox16.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Image = My.Resources.Green_Ulight
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(36, 114)
        Me.Label22.Size = New System.Drawing.Size(178, 20)
        Me.Label22.Name = "Label22"
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(10, 142)
        Me.PictureBox17.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Image = My.Resources.Green_Ulight
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(36, 144)
        Me.Label23.Size = New System.Drawing.Size(178, 20)
        Me.Label23.Name = "Label23"
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(10, 172)
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Image = My.Resources.Green_Ulight
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(36, 174)
        Me.Label49.Size = New System.Drawing.Size(178, 20)
        Me.Label49.Name = "Label49"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.Label92)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label90)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.Label118)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label120)
        Me.GroupBox3.Controls.Add(Me.Label57)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label58)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 320)
        Me.GroupBox3.Size = New System.Drawing.Size(490, 160)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 22)
        Me.Label44.Size = New System.Drawing.Size(100, 20)
        Me.Label44.Name = "Label44"
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(110, 22)
        Me.Label91.Size = New System.Drawing.Size(130, 20)
        Me.Label91.Name = "Label91"
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Text = "- - -"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 55)
        Me.Label47.Size = New System.Drawing.Size(100, 20)
        Me.Label47.Name = "Label47"
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(110, 55)
        Me.Label92.Size = New System.Drawing.Size(130, 20)
        Me.Label92.Name = "Label92"
        Me.Label92.ForeColor = System.Drawing.Color.Blue
        Me.Label92.Text = "- - -"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 88)
        Me.Label51.Size = New System.Drawing.Size(100, 20)
        Me.Label51.Name = "Label51"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(110, 88)
        Me.Label90.Size = New System.Drawing.Size(130, 20)
        Me.Label90.Name = "Label90"
        Me.Label90.ForeColor = System.Drawing.Color.Blue
        Me.Label90.Text = "- - -"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 121)
        Me.Label52.Size = New System.Drawing.Size(100, 20)
        Me.Label52.Name = "Label52"
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(110, 121)
        Me.Label118.Size = New System.Drawing.Size(130, 20)
        Me.Label118.Name = "Label118"
        Me.Label118.ForeColor = System.Drawing.Color.Blue
        Me.Label118.Text = "- - -"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(248, 22)
        Me.Label53.Size = New System.Drawing.Size(100, 20)
        Me.Label53.Name = "Label53"
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(350, 22)
        Me.Label120.Size = New System.Drawing.Size(130, 20)
        Me.Label120.Name = "Label120"
        Me.Label120.ForeColor = System.Drawing.Color.Blue
        Me.Label120.Text = "- - -"
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(248, 55)
        Me.Label57.Size = New System.Drawing.Size(100, 20)
        Me.Label57.Name = "Label57"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(350, 55)
        Me.Label15.Size = New System.Drawing.Size(130, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Text = "- - -"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(248, 88)
        Me.Label58.Size = New System.Drawing.Size(100, 20)
        Me.Label58.Name = "Label58"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(350, 88)
        Me.Label20.Size = New System.Drawing.Size(130, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Text = "- - -"
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(248, 121)
        Me.Label59.Size = New System.Drawing.Size(100, 20)
        Me.Label59.Name = "Label59"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(350, 121)
        Me.Label24.Size = New System.Drawing.Size(130, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Text = "- - -"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.ListBox2)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.ListBox4)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 490)
        Me.GroupBox5.Size = New System.Drawing.Size(720, 190)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 20)
        Me.Label43.Size = New System.Drawing.Size(228, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(8, 45)
        Me.ListBox1.Size = New System.Drawing.Size(228, 136)
        Me.ListBox1.Name = "ListBox1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(245, 20)
        Me.Label6.Size = New System.Drawing.Size(228, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(245, 45)
        Me.ListBox2.Size = New System.Drawing.Size(228, 136)
        Me.ListBox2.Name = "ListBox2"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(482, 20)
        Me.Label46.Size = New System.Drawing.Size(228, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox4
        '
        Me.ListBox4.Location = New System.Drawing.Point(482, 45)
        Me.ListBox4.Size = New System.Drawing.Size(228, 136)
        Me.ListBox4.Name = "ListBox4"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Frm_GenStatus_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(740, 690)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Name = "Frm_GenStatus_4020T"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
End Class
