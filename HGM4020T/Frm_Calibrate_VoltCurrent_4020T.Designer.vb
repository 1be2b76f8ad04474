<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_VoltCurrent_4020T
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
    ''' One group per channel kind: reading, standard value to enter and the button that writes
    ''' that channel's factor; the tolerance colours the readings (DisplayText). Timer1 refreshes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox1.Size = New System.Drawing.Size(345, 330)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "市电电压校准"
        Me.GroupBox1.TabStop = False
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(100, 20)
        Me.Label50.Size = New System.Drawing.Size(70, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "测量值"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(175, 20)
        Me.Label51.Size = New System.Drawing.Size(80, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "标准值"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 47)
        Me.Label52.Size = New System.Drawing.Size(90, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "UA"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(100, 47)
        Me.Label2.Size = New System.Drawing.Size(70, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "- - -"
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(175, 45)
        Me.NumericUpDown1.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.DecimalPlaces = 0
        Me.NumericUpDown1.Maximum = 1000D
        Me.NumericUpDown1.Value = 230D
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(262, 44)
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "校准"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(8, 77)
        Me.Label53.Size = New System.Drawing.Size(90, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "UB"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(100, 77)
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "- - -"
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(175, 75)
        Me.NumericUpDown2.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.DecimalPlaces = 0
        Me.NumericUpDown2.Maximum = 1000D
        Me.NumericUpDown2.Value = 230D
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(262, 74)
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "校准"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(8, 107)
        Me.Label54.Size = New System.Drawing.Size(90, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "UC"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(100, 107)
        Me.Label5.Size = New System.Drawing.Size(70, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "- - -"
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(175, 105)
        Me.NumericUpDown3.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.DecimalPlaces = 0
        Me.NumericUpDown3.Maximum = 1000D
        Me.NumericUpDown3.Value = 230D
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(262, 104)
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "校准"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 137)
        Me.Label55.Size = New System.Drawing.Size(90, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "UAB"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(100, 137)
        Me.Label33.Size = New System.Drawing.Size(70, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "- - -"
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.Location = New System.Drawing.Point(175, 135)
        Me.NumericUpDown24.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.DecimalPlaces = 0
        Me.NumericUpDown24.Maximum = 1000D
        Me.NumericUpDown24.Value = 400D
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(262, 134)
        Me.Button18.Size = New System.Drawing.Size(75, 24)
        Me.Button18.Name = "Button18"
        Me.Button18.Text = "校准"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(8, 167)
        Me.Label56.Size = New System.Drawing.Size(90, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "UBC"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(100, 167)
        Me.Label31.Size = New System.Drawing.Size(70, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "- - -"
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.Location = New System.Drawing.Point(175, 165)
        Me.NumericUpDown23.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.DecimalPlaces = 0
        Me.NumericUpDown23.Maximum = 1000D
        Me.NumericUpDown23.Value = 400D
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(262, 164)
        Me.Button17.Size = New System.Drawing.Size(75, 24)
        Me.Button17.Name = "Button17"
        Me.Button17.Text = "校准"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 197)
        Me.Label57.Size = New System.Drawing.Size(90, 20)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "UCA"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(100, 197)
        Me.Label27.Size = New System.Drawing.Size(70, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "- - -"
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.Location = New System.Drawing.Point(175, 195)
        Me.NumericUpDown22.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.DecimalPlaces = 0
        Me.NumericUpDown22.Maximum = 1000D
        Me.NumericUpDown22.Value = 400D
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(262, 194)
        Me.Button14.Size = New System.Drawing.Size(75, 24)
        Me.Button14.Name = "Button14"
        Me.Button14.Text = "校准"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(8, 227)
        Me.Label58.Size = New System.Drawing.Size(160, 20)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "允许误差"
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Location = New System.Drawing.Point(175, 225)
        Me.NumericUpDown12.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.DecimalPlaces = 1
        Me.NumericUpDown12.Increment = 0.1D
        Me.NumericUpDown12.Maximum = 100D
        Me.NumericUpDown12.Value = 2D
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(10, 260)
        Me.Button20.Size = New System.Drawing.Size(120, 26)
        Me.Button20.Name = "Button20"
        Me.Button20.Text = "全部校准"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(140, 260)
        Me.Button28.Size = New System.Drawing.Size(120, 26)
        Me.Button28.Name = "Button28"
        Me.Button28.Text = "恢复默认"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.Label61)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox2.Controls.Add(Me.Button31)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox2.Controls.Add(Me.Button25)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox2.Controls.Add(Me.Button23)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox2.Controls.Add(Me.Button21)
        Me.GroupBox2.Controls.Add(Me.Button29)
        Me.GroupBox2.Location = New System.Drawing.Point(365, 10)
        Me.GroupBox2.Size = New System.Drawing.Size(345, 330)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "发电电压校准"
        Me.GroupBox2.TabStop = False
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(100, 20)
        Me.Label59.Size = New System.Drawing.Size(70, 20)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "测量值"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(175, 20)
        Me.Label60.Size = New System.Drawing.Size(80, 20)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "标准值"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 47)
        Me.Label61.Size = New System.Drawing.Size(90, 20)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "UA"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(100, 47)
        Me.Label11.Size = New System.Drawing.Size(70, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "- - -"
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Location = New System.Drawing.Point(175, 45)
        Me.NumericUpDown6.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.DecimalPlaces = 0
        Me.NumericUpDown6.Maximum = 1000D
        Me.NumericUpDown6.Value = 230D
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(262, 44)
        Me.Button6.Size = New System.Drawing.Size(75, 24)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "校准"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(8, 77)
        Me.Label62.Size = New System.Drawing.Size(90, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "UB"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(100, 77)
        Me.Label9.Size = New System.Drawing.Size(70, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "- - -"
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Location = New System.Drawing.Point(175, 75)
        Me.NumericUpDown5.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.DecimalPlaces = 0
        Me.NumericUpDown5.Maximum = 1000D
        Me.NumericUpDown5.Value = 230D
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(262, 74)
        Me.Button5.Size = New System.Drawing.Size(75, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "校准"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(8, 107)
        Me.Label63.Size = New System.Drawing.Size(90, 20)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "UC"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(100, 107)
        Me.Label7.Size = New System.Drawing.Size(70, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "- - -"
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(175, 105)
        Me.NumericUpDown4.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.DecimalPlaces = 0
        Me.NumericUpDown4.Maximum = 1000D
        Me.NumericUpDown4.Value = 230D
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(262, 104)
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "校准"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(8, 137)
        Me.Label64.Size = New System.Drawing.Size(90, 20)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "UAB"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(100, 137)
        Me.Label41.Size = New System.Drawing.Size(70, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "- - -"
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.Location = New System.Drawing.Point(175, 135)
        Me.NumericUpDown27.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.DecimalPlaces = 0
        Me.NumericUpDown27.Maximum = 1000D
        Me.NumericUpDown27.Value = 400D
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(262, 134)
        Me.Button31.Size = New System.Drawing.Size(75, 24)
        Me.Button31.Name = "Button31"
        Me.Button31.Text = "校准"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(8, 167)
        Me.Label65.Size = New System.Drawing.Size(90, 20)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "UBC"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(100, 167)
        Me.Label39.Size = New System.Drawing.Size(70, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "- - -"
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.Location = New System.Drawing.Point(175, 165)
        Me.NumericUpDown26.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.DecimalPlaces = 0
        Me.NumericUpDown26.Maximum = 1000D
        Me.NumericUpDown26.Value = 400D
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(262, 164)
        Me.Button25.Size = New System.Drawing.Size(75, 24)
        Me.Button25.Name = "Button25"
        Me.Button25.Text = "校准"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(8, 197)
        Me.Label66.Size = New System.Drawing.Size(90, 20)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "UCA"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(100, 197)
        Me.Label35.Size = New System.Drawing.Size(70, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "- - -"
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.Location = New System.Drawing.Point(175, 195)
        Me.NumericUpDown25.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.DecimalPlaces = 0
        Me.NumericUpDown25.Maximum = 1000D
        Me.NumericUpDown25.Value = 400D
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(262, 194)
        Me.Button23.Size = New System.Drawing.Size(75, 24)
        Me.Button23.Name = "Button23"
        Me.Button23.Text = "校准"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(8, 227)
        Me.Label67.Size = New System.Drawing.Size(160, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "允许误差"
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Location = New System.Drawing.Point(175, 225)
        Me.NumericUpDown16.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.Increment = 0.1D
        Me.NumericUpDown16.Maximum = 100D
        Me.NumericUpDown16.Value = 2D
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(10, 260)
        Me.Button21.Size = New System.Drawing.Size(120, 26)
        Me.Button21.Name = "Button21"
        Me.Button21.Text = "全部校准"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(140, 260)
        Me.Button29.Size = New System.Drawing.Size(120, 26)
        Me.Button29.Name = "Button29"
        Me.Button29.Text = "恢复默认"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Controls.Add(Me.Label71)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.Label72)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Label73)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox3.Controls.Add(Me.Button22)
        Me.GroupBox3.Controls.Add(Me.Button30)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 350)
        Me.GroupBox3.Size = New System.Drawing.Size(345, 240)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Text = "电流校准"
        Me.GroupBox3.TabStop = False
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(100, 20)
        Me.Label68.Size = New System.Drawing.Size(70, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "测量值"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(175, 20)
        Me.Label69.Size = New System.Drawing.Size(80, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "标准值"
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(8, 47)
        Me.Label70.Size = New System.Drawing.Size(90, 20)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "IA"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(100, 47)
        Me.Label17.Size = New System.Drawing.Size(70, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "- - -"
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Location = New System.Drawing.Point(175, 45)
        Me.NumericUpDown9.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.DecimalPlaces = 1
        Me.NumericUpDown9.Increment = 0.1D
        Me.NumericUpDown9.Maximum = 6000D
        Me.NumericUpDown9.Value = 5D
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(262, 44)
        Me.Button9.Size = New System.Drawing.Size(75, 24)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "校准"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(8, 77)
        Me.Label71.Size = New System.Drawing.Size(90, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "IB"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(100, 77)
        Me.Label15.Size = New System.Drawing.Size(70, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "- - -"
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Location = New System.Drawing.Point(175, 75)
        Me.NumericUpDown8.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.DecimalPlaces = 1
        Me.NumericUpDown8.Increment = 0.1D
        Me.NumericUpDown8.Maximum = 6000D
        Me.NumericUpDown8.Value = 5D
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(262, 74)
        Me.Button8.Size = New System.Drawing.Size(75, 24)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "校准"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(8, 107)
        Me.Label72.Size = New System.Drawing.Size(90, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "IC"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(100, 107)
        Me.Label13.Size = New System.Drawing.Size(70, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "- - -"
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Location = New System.Drawing.Point(175, 105)
        Me.NumericUpDown7.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.DecimalPlaces = 1
        Me.NumericUpDown7.Increment = 0.1D
        Me.NumericUpDown7.Maximum = 6000D
        Me.NumericUpDown7.Value = 5D
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(262, 104)
        Me.Button7.Size = New System.Drawing.Size(75, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "校准"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(8, 137)
        Me.Label73.Size = New System.Drawing.Size(160, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "允许误差"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Location = New System.Drawing.Point(175, 135)
        Me.NumericUpDown13.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.DecimalPlaces = 1
        Me.NumericUpDown13.Increment = 0.1D
        Me.NumericUpDown13.Maximum = 100D
        Me.NumericUpDown13.Value = 0.5D
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(10, 170)
        Me.Button22.Size = New System.Drawing.Size(120, 26)
        Me.Button22.Name = "Button22"
        Me.Button22.Text = "全部校准"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(140, 170)
        Me.Button30.Size = New System.Drawing.Size(120, 26)
        Me.Button30.Name = "Button30"
        Me.Button30.Text = "恢复默认"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Controls.Add(Me.Label75)
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox4.Controls.Add(Me.Button26)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Label79)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox4.Controls.Add(Me.Button12)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox4.Controls.Add(Me.Button33)
        Me.GroupBox4.Location = New System.Drawing.Point(365, 350)
        Me.GroupBox4.Size = New System.Drawing.Size(345, 270)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Text = "传感器校准"
        Me.GroupBox4.TabStop = False
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(100, 20)
        Me.Label74.Size = New System.Drawing.Size(70, 20)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "测量值"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(175, 20)
        Me.Label75.Size = New System.Drawing.Size(80, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "标准值"
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(8, 47)
        Me.Label76.Size = New System.Drawing.Size(90, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "油压"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(100, 47)
        Me.Label47.Size = New System.Drawing.Size(70, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "- - -"
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.Location = New System.Drawing.Point(175, 45)
        Me.NumericUpDown20.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.DecimalPlaces = 1
        Me.NumericUpDown20.Increment = 0.1D
        Me.NumericUpDown20.Maximum = 6000D
        Me.NumericUpDown20.Value = 0D
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(262, 44)
        Me.Button26.Size = New System.Drawing.Size(75, 24)
        Me.Button26.Name = "Button26"
        Me.Button26.Text = "校准"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(8, 77)
        Me.Label77.Size = New System.Drawing.Size(90, 20)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "液位"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(100, 77)
        Me.Label21.Size = New System.Drawing.Size(70, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "- - -"
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Location = New System.Drawing.Point(175, 75)
        Me.NumericUpDown11.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.DecimalPlaces = 1
        Me.NumericUpDown11.Increment = 0.1D
        Me.NumericUpDown11.Maximum = 6000D
        Me.NumericUpDown11.Value = 0D
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(262, 74)
        Me.Button11.Size = New System.Drawing.Size(75, 24)
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "校准"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(8, 107)
        Me.Label78.Size = New System.Drawing.Size(90, 20)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "可编程传感器1"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(100, 107)
        Me.Label19.Size = New System.Drawing.Size(70, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "- - -"
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Location = New System.Drawing.Point(175, 105)
        Me.NumericUpDown10.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.DecimalPlaces = 1
        Me.NumericUpDown10.Increment = 0.1D
        Me.NumericUpDown10.Maximum = 6000D
        Me.NumericUpDown10.Value = 0D
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(262, 104)
        Me.Button10.Size = New System.Drawing.Size(75, 24)
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "校准"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(8, 137)
        Me.Label79.Size = New System.Drawing.Size(90, 20)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "可编程传感器2"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(100, 137)
        Me.Label24.Size = New System.Drawing.Size(70, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "- - -"
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.Location = New System.Drawing.Point(175, 135)
        Me.NumericUpDown18.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.Increment = 0.1D
        Me.NumericUpDown18.Maximum = 6000D
        Me.NumericUpDown18.Value = 0D
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(262, 134)
        Me.Button12.Size = New System.Drawing.Size(75, 24)
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "校准"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(8, 167)
        Me.Label80.Size = New System.Drawing.Size(160, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "允许误差"
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Location = New System.Drawing.Point(175, 165)
        Me.NumericUpDown14.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.Increment = 0.1D
        Me.NumericUpDown14.Maximum = 100D
        Me.NumericUpDown14.Value = 1D
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(140, 200)
        Me.Button33.Size = New System.Drawing.Size(120, 26)
        Me.Button33.Name = "Button33"
        Me.Button33.Text = "恢复默认"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label81)
        Me.GroupBox5.Controls.Add(Me.Label82)
        Me.GroupBox5.Controls.Add(Me.Label83)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox5.Controls.Add(Me.Label84)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox5.Controls.Add(Me.Label85)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox5.Controls.Add(Me.Label86)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 600)
        Me.GroupBox5.Size = New System.Drawing.Size(345, 210)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Text = "直流电压"
        Me.GroupBox5.TabStop = False
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(100, 20)
        Me.Label81.Size = New System.Drawing.Size(70, 20)
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "测量值"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(175, 20)
        Me.Label82.Size = New System.Drawing.Size(80, 20)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "标准值"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(8, 47)
        Me.Label83.Size = New System.Drawing.Size(90, 20)
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "电池电压"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(100, 47)
        Me.Label29.Size = New System.Drawing.Size(70, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "- - -"
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Location = New System.Drawing.Point(175, 45)
        Me.NumericUpDown15.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.Increment = 0.1D
        Me.NumericUpDown15.Maximum = 100D
        Me.NumericUpDown15.Value = 24D
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(8, 77)
        Me.Label84.Size = New System.Drawing.Size(90, 20)
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "D+电压"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(100, 77)
        Me.Label37.Size = New System.Drawing.Size(70, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "- - -"
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.Location = New System.Drawing.Point(175, 75)
        Me.NumericUpDown19.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.DecimalPlaces = 1
        Me.NumericUpDown19.Increment = 0.1D
        Me.NumericUpDown19.Maximum = 100D
        Me.NumericUpDown19.Value = 24D
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(8, 107)
        Me.Label85.Size = New System.Drawing.Size(90, 20)
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "电池组电压"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(100, 107)
        Me.Label25.Size = New System.Drawing.Size(70, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "- - -"
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.Location = New System.Drawing.Point(175, 105)
        Me.NumericUpDown21.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.Increment = 0.1D
        Me.NumericUpDown21.Maximum = 100D
        Me.NumericUpDown21.Value = 24D
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(8, 137)
        Me.Label86.Size = New System.Drawing.Size(160, 20)
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "允许误差"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Location = New System.Drawing.Point(175, 135)
        Me.NumericUpDown17.Size = New System.Drawing.Size(80, 21)
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.Increment = 0.1D
        Me.NumericUpDown17.Maximum = 100D
        Me.NumericUpDown17.Value = 0.5D
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Frm_Calibrate_VoltCurrent_4020T
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(720, 820)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Calibrate_VoltCurrent_4020T"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
