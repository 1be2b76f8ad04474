Partial Class Frm_TimeAdjust_4020T
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Groupbox2 = New System.Windows.Forms.GroupBox
        Me._Frame2_88 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TimeSet_Command = New System.Windows.Forms.Button
        Me._Label68_0 = New System.Windows.Forms.Label
        Me._Label68_1 = New System.Windows.Forms.Label
        Me._Frame2_89 = New System.Windows.Forms.GroupBox
        Me.PCTime_Command = New System.Windows.Forms.Button
        Me._Frame2_90 = New System.Windows.Forms.GroupBox
        Me._Label68_2 = New System.Windows.Forms.Label
        Me.Date_Label = New System.Windows.Forms.Label
        Me._Label68_4 = New System.Windows.Forms.Label
        Me.Time_Label = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Fun1_h = New System.Windows.Forms.NumericUpDown
        Me.Button1 = New System.Windows.Forms.Button
        Me.Fun1_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Fun1_Time = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Fun2_h = New System.Windows.Forms.NumericUpDown
        Me.Button2 = New System.Windows.Forms.Button
        Me.Fun2_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Fun2_Time = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Fun3_h = New System.Windows.Forms.NumericUpDown
        Me.Button3 = New System.Windows.Forms.Button
        Me.Fun3_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Fun3_Time = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Fun4_h = New System.Windows.Forms.NumericUpDown
        Me.Button4 = New System.Windows.Forms.Button
        Me.Fun4_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Fun4_Time = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Fun5_h = New System.Windows.Forms.NumericUpDown
        Me.Button5 = New System.Windows.Forms.Button
        Me.Fun5_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Fun5_Time = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Fun6_h = New System.Windows.Forms.NumericUpDown
        Me.Button6 = New System.Windows.Forms.Button
        Me.Fun6_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Fun6_Time = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Fun7_h = New System.Windows.Forms.NumericUpDown
        Me.Button7 = New System.Windows.Forms.Button
        Me.Fun7_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Fun7_Time = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Fun8_h = New System.Windows.Forms.NumericUpDown
        Me.Button8 = New System.Windows.Forms.Button
        Me.Fun8_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Fun8_Time = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Fun9_h = New System.Windows.Forms.NumericUpDown
        Me.Button9 = New System.Windows.Forms.Button
        Me.Fun9_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.Fun9_Time = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Fun10_h = New System.Windows.Forms.NumericUpDown
        Me.Button10 = New System.Windows.Forms.Button
        Me.Fun10_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Fun10_Time = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Fun11_h = New System.Windows.Forms.NumericUpDown
        Me.Button11 = New System.Windows.Forms.Button
        Me.Fun11_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Fun11_Time = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Fun12_h = New System.Windows.Forms.NumericUpDown
        Me.Button12 = New System.Windows.Forms.Button
        Me.Fun12_m = New System.Windows.Forms.NumericUpDown
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Fun12_Time = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Groupbox2.SuspendLayout()
        Me._Frame2_88.SuspendLayout()
        Me._Frame2_89.SuspendLayout()
        Me._Frame2_90.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Fun1_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun1_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.Fun2_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun2_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Fun3_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun3_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.Fun4_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun4_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.Fun5_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun5_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.Fun6_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun6_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.Fun7_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun7_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.Fun8_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun8_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.Fun9_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun9_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        CType(Me.Fun10_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun10_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        CType(Me.Fun11_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun11_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        CType(Me.Fun12_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Fun12_m, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox37.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Groupbox2
        '
        Me.Groupbox2.Controls.Add(Me._Frame2_88)
        Me.Groupbox2.Controls.Add(Me._Frame2_89)
        Me.Groupbox2.Controls.Add(Me._Frame2_90)
        Me.Groupbox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Groupbox2.ForeColor = System.Drawing.Color.Blue
        Me.Groupbox2.Location = New System.Drawing.Point(7, 4)
        Me.Groupbox2.Name = "Groupbox2"
        Me.Groupbox2.Padding = New System.Windows.Forms.Padding(0)
        Me.Groupbox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Groupbox2.Size = New System.Drawing.Size(597, 202)
        Me.Groupbox2.TabIndex = 159
        Me.Groupbox2.TabStop = False
        Me.Groupbox2.Text = "日期/时间"
        '
        '_Frame2_88
        '
        Me._Frame2_88.Controls.Add(Me.DateTimePicker2)
        Me._Frame2_88.Controls.Add(Me.DateTimePicker1)
        Me._Frame2_88.Controls.Add(Me.TimeSet_Command)
        Me._Frame2_88.Controls.Add(Me._Label68_0)
        Me._Frame2_88.Controls.Add(Me._Label68_1)
        Me._Frame2_88.Font = New System.Drawing.Font("Arial", 10.5!)
        Me._Frame2_88.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_88.Location = New System.Drawing.Point(12, 24)
        Me._Frame2_88.Name = "_Frame2_88"
        Me._Frame2_88.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_88.Size = New System.Drawing.Size(369, 98)
        Me._Frame2_88.TabIndex = 165
        Me._Frame2_88.TabStop = False
        Me._Frame2_88.Text = "设置模块日期/时间"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(65, 57)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(119, 24)
        Me.DateTimePicker2.TabIndex = 170
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.CustomFormat = ""
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(65, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 24)
        Me.DateTimePicker1.TabIndex = 169
        Me.DateTimePicker1.Value = New Date(2010, 7, 12, 0, 0, 0, 0)
        '
        'TimeSet_Command
        '
        Me.TimeSet_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeSet_Command.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.TimeSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeSet_Command.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TimeSet_Command.Location = New System.Drawing.Point(241, 37)
        Me.TimeSet_Command.Name = "TimeSet_Command"
        Me.TimeSet_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeSet_Command.Size = New System.Drawing.Size(107, 27)
        Me.TimeSet_Command.TabIndex = 166
        Me.TimeSet_Command.Text = "设置"
        Me.TimeSet_Command.UseVisualStyleBackColor = True
        '
        '_Label68_0
        '
        Me._Label68_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label68_0.Font = New System.Drawing.Font("Arial", 10.5!)
        Me._Label68_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label68_0.Location = New System.Drawing.Point(8, 22)
        Me._Label68_0.Name = "_Label68_0"
        Me._Label68_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label68_0.Size = New System.Drawing.Size(39, 17)
        Me._Label68_0.TabIndex = 168
        Me._Label68_0.Text = "日期"
        '
        '_Label68_1
        '
        Me._Label68_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label68_1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me._Label68_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label68_1.Location = New System.Drawing.Point(8, 60)
        Me._Label68_1.Name = "_Label68_1"
        Me._Label68_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label68_1.Size = New System.Drawing.Size(39, 17)
        Me._Label68_1.TabIndex = 167
        Me._Label68_1.Text = "时间"
        '
        '_Frame2_89
        '
        Me._Frame2_89.Controls.Add(Me.PCTime_Command)
        Me._Frame2_89.Font = New System.Drawing.Font("Arial", 9.0!)
        Me._Frame2_89.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_89.Location = New System.Drawing.Point(201, 127)
        Me._Frame2_89.Name = "_Frame2_89"
        Me._Frame2_89.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_89.Size = New System.Drawing.Size(180, 64)
        Me._Frame2_89.TabIndex = 164
        Me._Frame2_89.TabStop = False
        '
        'PCTime_Command
        '
        Me.PCTime_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCTime_Command.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.PCTime_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PCTime_Command.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PCTime_Command.Location = New System.Drawing.Point(15, 22)
        Me.PCTime_Command.Name = "PCTime_Command"
        Me.PCTime_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PCTime_Command.Size = New System.Drawing.Size(151, 27)
        Me.PCTime_Command.TabIndex = 169
        Me.PCTime_Command.Text = "与电脑时间同步"
        Me.PCTime_Command.UseVisualStyleBackColor = True
        '
        '_Frame2_90
        '
        Me._Frame2_90.Controls.Add(Me._Label68_2)
        Me._Frame2_90.Controls.Add(Me.Date_Label)
        Me._Frame2_90.Controls.Add(Me._Label68_4)
        Me._Frame2_90.Controls.Add(Me.Time_Label)
        Me._Frame2_90.Font = New System.Drawing.Font("Arial", 10.5!)
        Me._Frame2_90.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_90.Location = New System.Drawing.Point(401, 20)
        Me._Frame2_90.Name = "_Frame2_90"
        Me._Frame2_90.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_90.Size = New System.Drawing.Size(182, 175)
        Me._Frame2_90.TabIndex = 159
        Me._Frame2_90.TabStop = False
        Me._Frame2_90.Text = "当前模块"
        '
        '_Label68_2
        '
        Me._Label68_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label68_2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me._Label68_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label68_2.Location = New System.Drawing.Point(6, 24)
        Me._Label68_2.Name = "_Label68_2"
        Me._Label68_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label68_2.Size = New System.Drawing.Size(153, 17)
        Me._Label68_2.TabIndex = 163
        Me._Label68_2.Text = "模块日期(yyyy-mm-dd)"
        Me._Label68_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Date_Label
        '
        Me.Date_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Date_Label.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Date_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Date_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Date_Label.Location = New System.Drawing.Point(6, 52)
        Me.Date_Label.Name = "Date_Label"
        Me.Date_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Date_Label.Size = New System.Drawing.Size(153, 28)
        Me.Date_Label.TabIndex = 162
        Me.Date_Label.Text = "XXXX-XX-XX"
        Me.Date_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label68_4
        '
        Me._Label68_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label68_4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me._Label68_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label68_4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me._Label68_4.Location = New System.Drawing.Point(6, 103)
        Me._Label68_4.Name = "_Label68_4"
        Me._Label68_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label68_4.Size = New System.Drawing.Size(156, 17)
        Me._Label68_4.TabIndex = 161
        Me._Label68_4.Text = "模块时间(hh:mm:ss)"
        Me._Label68_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Time_Label
        '
        Me.Time_Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Time_Label.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Time_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Time_Label.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Time_Label.Location = New System.Drawing.Point(6, 126)
        Me.Time_Label.Name = "Time_Label"
        Me.Time_Label.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Time_Label.Size = New System.Drawing.Size(153, 30)
        Me.Time_Label.TabIndex = 160
        Me.Time_Label.Text = "XX:XX:XX"
        Me.Time_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(7, 206)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox6.TabIndex = 707
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "1"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Fun1_h)
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.Fun1_m)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox7.TabIndex = 717
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "时间"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(97, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 16)
        Me.Label3.TabIndex = 714
        Me.Label3.Text = "小时"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(195, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 16)
        Me.Label4.TabIndex = 716
        Me.Label4.Text = "分钟"
        '
        'Fun1_h
        '
        Me.Fun1_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun1_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun1_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun1_h.Name = "Fun1_h"
        Me.Fun1_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun1_h.TabIndex = 713
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(236, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button1.Size = New System.Drawing.Size(107, 25)
        Me.Button1.TabIndex = 184
        Me.Button1.Text = "设置"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Fun1_m
        '
        Me.Fun1_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun1_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun1_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun1_m.Name = "Fun1_m"
        Me.Fun1_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun1_m.TabIndex = 715
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Fun1_Time)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox8.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox8.TabIndex = 174
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "当前模块"
        '
        'Fun1_Time
        '
        Me.Fun1_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun1_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun1_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun1_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun1_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun1_Time.Name = "Fun1_Time"
        Me.Fun1_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun1_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun1_Time.TabIndex = 188
        Me.Fun1_Time.Text = "XX:XX:XX"
        Me.Fun1_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(6, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(153, 16)
        Me.Label10.TabIndex = 187
        Me.Label10.Text = "累计运行时间"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.GroupBox10)
        Me.GroupBox9.Controls.Add(Me.GroupBox11)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(7, 306)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox9.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox9.TabIndex = 708
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "2"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label5)
        Me.GroupBox10.Controls.Add(Me.Label6)
        Me.GroupBox10.Controls.Add(Me.Fun2_h)
        Me.GroupBox10.Controls.Add(Me.Button2)
        Me.GroupBox10.Controls.Add(Me.Fun2_m)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox10.TabIndex = 717
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "时间"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(97, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 16)
        Me.Label5.TabIndex = 714
        Me.Label5.Text = "小时"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(195, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 16)
        Me.Label6.TabIndex = 716
        Me.Label6.Text = "分钟"
        '
        'Fun2_h
        '
        Me.Fun2_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun2_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun2_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun2_h.Name = "Fun2_h"
        Me.Fun2_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun2_h.TabIndex = 713
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(236, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button2.Size = New System.Drawing.Size(107, 25)
        Me.Button2.TabIndex = 184
        Me.Button2.Text = "设置"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Fun2_m
        '
        Me.Fun2_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun2_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun2_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun2_m.Name = "Fun2_m"
        Me.Fun2_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun2_m.TabIndex = 715
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Fun2_Time)
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox11.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox11.TabIndex = 174
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "当前模块"
        '
        'Fun2_Time
        '
        Me.Fun2_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun2_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun2_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun2_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun2_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun2_Time.Name = "Fun2_Time"
        Me.Fun2_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun2_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun2_Time.TabIndex = 188
        Me.Fun2_Time.Text = "XX:XX:XX"
        Me.Fun2_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(6, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(153, 16)
        Me.Label11.TabIndex = 187
        Me.Label11.Text = "累计运行时间"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(7, 406)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox1.TabIndex = 709
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "3"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Fun3_h)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Fun3_m)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox3.TabIndex = 717
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "时间"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(97, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.TabIndex = 714
        Me.Label1.Text = "小时"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(195, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 16)
        Me.Label2.TabIndex = 716
        Me.Label2.Text = "分钟"
        '
        'Fun3_h
        '
        Me.Fun3_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun3_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun3_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun3_h.Name = "Fun3_h"
        Me.Fun3_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun3_h.TabIndex = 713
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(236, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button3.Size = New System.Drawing.Size(107, 25)
        Me.Button3.TabIndex = 184
        Me.Button3.Text = "设置"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Fun3_m
        '
        Me.Fun3_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun3_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun3_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun3_m.Name = "Fun3_m"
        Me.Fun3_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun3_m.TabIndex = 715
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Fun3_Time)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox4.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox4.TabIndex = 174
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "当前模块"
        '
        'Fun3_Time
        '
        Me.Fun3_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun3_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun3_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun3_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun3_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun3_Time.Name = "Fun3_Time"
        Me.Fun3_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun3_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun3_Time.TabIndex = 188
        Me.Fun3_Time.Text = "XX:XX:XX"
        Me.Fun3_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(6, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(153, 16)
        Me.Label9.TabIndex = 187
        Me.Label9.Text = "累计运行时间"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox12)
        Me.GroupBox5.Controls.Add(Me.GroupBox13)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(7, 506)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox5.TabIndex = 718
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "4"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label12)
        Me.GroupBox12.Controls.Add(Me.Label13)
        Me.GroupBox12.Controls.Add(Me.Fun4_h)
        Me.GroupBox12.Controls.Add(Me.Button4)
        Me.GroupBox12.Controls.Add(Me.Fun4_m)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox12.TabIndex = 717
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "时间"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(97, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 16)
        Me.Label12.TabIndex = 714
        Me.Label12.Text = "小时"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(195, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 16)
        Me.Label13.TabIndex = 716
        Me.Label13.Text = "分钟"
        '
        'Fun4_h
        '
        Me.Fun4_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun4_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun4_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun4_h.Name = "Fun4_h"
        Me.Fun4_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun4_h.TabIndex = 713
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(236, 17)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button4.Size = New System.Drawing.Size(107, 25)
        Me.Button4.TabIndex = 184
        Me.Button4.Text = "设置"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Fun4_m
        '
        Me.Fun4_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun4_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun4_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun4_m.Name = "Fun4_m"
        Me.Fun4_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun4_m.TabIndex = 715
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Fun4_Time)
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox13.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox13.TabIndex = 174
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "当前模块"
        '
        'Fun4_Time
        '
        Me.Fun4_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun4_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun4_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun4_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun4_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun4_Time.Name = "Fun4_Time"
        Me.Fun4_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun4_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun4_Time.TabIndex = 188
        Me.Fun4_Time.Text = "XX:XX:XX"
        Me.Fun4_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(6, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(153, 16)
        Me.Label15.TabIndex = 187
        Me.Label15.Text = "累计运行时间"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox15)
        Me.GroupBox14.Controls.Add(Me.GroupBox16)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox14.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox14.Location = New System.Drawing.Point(7, 606)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox14.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox14.TabIndex = 718
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "5"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label16)
        Me.GroupBox15.Controls.Add(Me.Label17)
        Me.GroupBox15.Controls.Add(Me.Fun5_h)
        Me.GroupBox15.Controls.Add(Me.Button5)
        Me.GroupBox15.Controls.Add(Me.Fun5_m)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox15.TabIndex = 717
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "时间"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(97, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 16)
        Me.Label16.TabIndex = 714
        Me.Label16.Text = "小时"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(195, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 16)
        Me.Label17.TabIndex = 716
        Me.Label17.Text = "分钟"
        '
        'Fun5_h
        '
        Me.Fun5_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun5_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun5_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun5_h.Name = "Fun5_h"
        Me.Fun5_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun5_h.TabIndex = 713
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(236, 17)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button5.Size = New System.Drawing.Size(107, 25)
        Me.Button5.TabIndex = 184
        Me.Button5.Text = "设置"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Fun5_m
        '
        Me.Fun5_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun5_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun5_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun5_m.Name = "Fun5_m"
        Me.Fun5_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun5_m.TabIndex = 715
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Fun5_Time)
        Me.GroupBox16.Controls.Add(Me.Label19)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox16.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox16.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox16.TabIndex = 174
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "当前模块"
        '
        'Fun5_Time
        '
        Me.Fun5_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun5_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun5_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun5_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun5_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun5_Time.Name = "Fun5_Time"
        Me.Fun5_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun5_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun5_Time.TabIndex = 188
        Me.Fun5_Time.Text = "XX:XX:XX"
        Me.Fun5_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(6, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(153, 16)
        Me.Label19.TabIndex = 187
        Me.Label19.Text = "累计运行时间"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.GroupBox18)
        Me.GroupBox17.Controls.Add(Me.GroupBox19)
        Me.GroupBox17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox17.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox17.Location = New System.Drawing.Point(7, 706)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox17.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox17.TabIndex = 718
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "6"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label20)
        Me.GroupBox18.Controls.Add(Me.Label21)
        Me.GroupBox18.Controls.Add(Me.Fun6_h)
        Me.GroupBox18.Controls.Add(Me.Button6)
        Me.GroupBox18.Controls.Add(Me.Fun6_m)
        Me.GroupBox18.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox18.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox18.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox18.TabIndex = 717
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "时间"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(97, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 16)
        Me.Label20.TabIndex = 714
        Me.Label20.Text = "小时"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(195, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 16)
        Me.Label21.TabIndex = 716
        Me.Label21.Text = "分钟"
        '
        'Fun6_h
        '
        Me.Fun6_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun6_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun6_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun6_h.Name = "Fun6_h"
        Me.Fun6_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun6_h.TabIndex = 713
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(236, 17)
        Me.Button6.Name = "Button6"
        Me.Button6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button6.Size = New System.Drawing.Size(107, 25)
        Me.Button6.TabIndex = 184
        Me.Button6.Text = "设置"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Fun6_m
        '
        Me.Fun6_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun6_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun6_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun6_m.Name = "Fun6_m"
        Me.Fun6_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun6_m.TabIndex = 715
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Fun6_Time)
        Me.GroupBox19.Controls.Add(Me.Label23)
        Me.GroupBox19.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox19.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox19.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox19.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox19.TabIndex = 174
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "当前模块"
        '
        'Fun6_Time
        '
        Me.Fun6_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun6_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun6_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun6_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun6_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun6_Time.Name = "Fun6_Time"
        Me.Fun6_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun6_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun6_Time.TabIndex = 188
        Me.Fun6_Time.Text = "XX:XX:XX"
        Me.Fun6_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(6, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(153, 16)
        Me.Label23.TabIndex = 187
        Me.Label23.Text = "累计运行时间"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.GroupBox21)
        Me.GroupBox20.Controls.Add(Me.GroupBox22)
        Me.GroupBox20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox20.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox20.Location = New System.Drawing.Point(7, 806)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox20.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox20.TabIndex = 718
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "7"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label24)
        Me.GroupBox21.Controls.Add(Me.Label25)
        Me.GroupBox21.Controls.Add(Me.Fun7_h)
        Me.GroupBox21.Controls.Add(Me.Button7)
        Me.GroupBox21.Controls.Add(Me.Fun7_m)
        Me.GroupBox21.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox21.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox21.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox21.TabIndex = 717
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "时间"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(97, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(44, 16)
        Me.Label24.TabIndex = 714
        Me.Label24.Text = "小时"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(195, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 16)
        Me.Label25.TabIndex = 716
        Me.Label25.Text = "分钟"
        '
        'Fun7_h
        '
        Me.Fun7_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun7_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun7_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun7_h.Name = "Fun7_h"
        Me.Fun7_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun7_h.TabIndex = 713
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(236, 17)
        Me.Button7.Name = "Button7"
        Me.Button7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button7.Size = New System.Drawing.Size(107, 25)
        Me.Button7.TabIndex = 184
        Me.Button7.Text = "设置"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Fun7_m
        '
        Me.Fun7_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun7_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun7_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun7_m.Name = "Fun7_m"
        Me.Fun7_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun7_m.TabIndex = 715
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Fun7_Time)
        Me.GroupBox22.Controls.Add(Me.Label27)
        Me.GroupBox22.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox22.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox22.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox22.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox22.TabIndex = 174
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "当前模块"
        '
        'Fun7_Time
        '
        Me.Fun7_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun7_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun7_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun7_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun7_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun7_Time.Name = "Fun7_Time"
        Me.Fun7_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun7_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun7_Time.TabIndex = 188
        Me.Fun7_Time.Text = "XX:XX:XX"
        Me.Fun7_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(6, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(153, 16)
        Me.Label27.TabIndex = 187
        Me.Label27.Text = "累计运行时间"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.GroupBox24)
        Me.GroupBox23.Controls.Add(Me.GroupBox25)
        Me.GroupBox23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox23.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox23.Location = New System.Drawing.Point(7, 906)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox23.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox23.TabIndex = 719
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "8"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label7)
        Me.GroupBox24.Controls.Add(Me.Label8)
        Me.GroupBox24.Controls.Add(Me.Fun8_h)
        Me.GroupBox24.Controls.Add(Me.Button8)
        Me.GroupBox24.Controls.Add(Me.Fun8_m)
        Me.GroupBox24.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox24.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox24.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox24.TabIndex = 717
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "时间"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(97, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 16)
        Me.Label7.TabIndex = 714
        Me.Label7.Text = "小时"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(195, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 16)
        Me.Label8.TabIndex = 716
        Me.Label8.Text = "分钟"
        '
        'Fun8_h
        '
        Me.Fun8_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun8_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun8_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun8_h.Name = "Fun8_h"
        Me.Fun8_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun8_h.TabIndex = 713
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button8.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(236, 17)
        Me.Button8.Name = "Button8"
        Me.Button8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button8.Size = New System.Drawing.Size(107, 25)
        Me.Button8.TabIndex = 184
        Me.Button8.Text = "设置"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Fun8_m
        '
        Me.Fun8_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun8_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun8_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun8_m.Name = "Fun8_m"
        Me.Fun8_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun8_m.TabIndex = 715
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Fun8_Time)
        Me.GroupBox25.Controls.Add(Me.Label18)
        Me.GroupBox25.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox25.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox25.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox25.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox25.TabIndex = 174
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "当前模块"
        '
        'Fun8_Time
        '
        Me.Fun8_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun8_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun8_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun8_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun8_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun8_Time.Name = "Fun8_Time"
        Me.Fun8_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun8_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun8_Time.TabIndex = 188
        Me.Fun8_Time.Text = "XX:XX:XX"
        Me.Fun8_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(6, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(153, 16)
        Me.Label18.TabIndex = 187
        Me.Label18.Text = "累计运行时间"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.GroupBox27)
        Me.GroupBox26.Controls.Add(Me.GroupBox28)
        Me.GroupBox26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox26.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox26.Location = New System.Drawing.Point(7, 1006)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox26.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox26.TabIndex = 719
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "9"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label22)
        Me.GroupBox27.Controls.Add(Me.Label26)
        Me.GroupBox27.Controls.Add(Me.Fun9_h)
        Me.GroupBox27.Controls.Add(Me.Button9)
        Me.GroupBox27.Controls.Add(Me.Fun9_m)
        Me.GroupBox27.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox27.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox27.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox27.TabIndex = 717
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "时间"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(97, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 16)
        Me.Label22.TabIndex = 714
        Me.Label22.Text = "小时"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(195, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 16)
        Me.Label26.TabIndex = 716
        Me.Label26.Text = "分钟"
        '
        'Fun9_h
        '
        Me.Fun9_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun9_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun9_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun9_h.Name = "Fun9_h"
        Me.Fun9_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun9_h.TabIndex = 713
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button9.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(236, 17)
        Me.Button9.Name = "Button9"
        Me.Button9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button9.Size = New System.Drawing.Size(107, 25)
        Me.Button9.TabIndex = 184
        Me.Button9.Text = "设置"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Fun9_m
        '
        Me.Fun9_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun9_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun9_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun9_m.Name = "Fun9_m"
        Me.Fun9_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun9_m.TabIndex = 715
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Fun9_Time)
        Me.GroupBox28.Controls.Add(Me.Label29)
        Me.GroupBox28.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox28.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox28.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox28.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox28.TabIndex = 174
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "当前模块"
        '
        'Fun9_Time
        '
        Me.Fun9_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun9_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun9_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun9_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun9_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun9_Time.Name = "Fun9_Time"
        Me.Fun9_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun9_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun9_Time.TabIndex = 188
        Me.Fun9_Time.Text = "XX:XX:XX"
        Me.Fun9_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(6, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(153, 16)
        Me.Label29.TabIndex = 187
        Me.Label29.Text = "累计运行时间"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.GroupBox30)
        Me.GroupBox29.Controls.Add(Me.GroupBox31)
        Me.GroupBox29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox29.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox29.Location = New System.Drawing.Point(7, 1106)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox29.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox29.TabIndex = 720
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "10"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label30)
        Me.GroupBox30.Controls.Add(Me.Label31)
        Me.GroupBox30.Controls.Add(Me.Fun10_h)
        Me.GroupBox30.Controls.Add(Me.Button10)
        Me.GroupBox30.Controls.Add(Me.Fun10_m)
        Me.GroupBox30.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox30.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox30.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox30.TabIndex = 717
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "时间"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(97, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 16)
        Me.Label30.TabIndex = 714
        Me.Label30.Text = "小时"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(195, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(36, 16)
        Me.Label31.TabIndex = 716
        Me.Label31.Text = "分钟"
        '
        'Fun10_h
        '
        Me.Fun10_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun10_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun10_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun10_h.Name = "Fun10_h"
        Me.Fun10_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun10_h.TabIndex = 713
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button10.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(236, 17)
        Me.Button10.Name = "Button10"
        Me.Button10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button10.Size = New System.Drawing.Size(107, 25)
        Me.Button10.TabIndex = 184
        Me.Button10.Text = "设置"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Fun10_m
        '
        Me.Fun10_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun10_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun10_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun10_m.Name = "Fun10_m"
        Me.Fun10_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun10_m.TabIndex = 715
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Fun10_Time)
        Me.GroupBox31.Controls.Add(Me.Label33)
        Me.GroupBox31.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox31.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox31.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox31.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox31.TabIndex = 174
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "当前模块"
        '
        'Fun10_Time
        '
        Me.Fun10_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun10_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun10_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun10_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun10_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun10_Time.Name = "Fun10_Time"
        Me.Fun10_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun10_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun10_Time.TabIndex = 188
        Me.Fun10_Time.Text = "XX:XX:XX"
        Me.Fun10_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(6, 24)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(153, 16)
        Me.Label33.TabIndex = 187
        Me.Label33.Text = "累计运行时间"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.GroupBox33)
        Me.GroupBox32.Controls.Add(Me.GroupBox34)
        Me.GroupBox32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox32.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox32.Location = New System.Drawing.Point(7, 1207)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox32.Size = New System.Drawing.Size(597, 94)
        Me.GroupBox32.TabIndex = 721
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "11"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label34)
        Me.GroupBox33.Controls.Add(Me.Label35)
        Me.GroupBox33.Controls.Add(Me.Fun11_h)
        Me.GroupBox33.Controls.Add(Me.Button11)
        Me.GroupBox33.Controls.Add(Me.Fun11_m)
        Me.GroupBox33.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox33.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox33.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox33.TabIndex = 717
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "时间"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(97, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(44, 16)
        Me.Label34.TabIndex = 714
        Me.Label34.Text = "小时"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(195, 22)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 16)
        Me.Label35.TabIndex = 716
        Me.Label35.Text = "分钟"
        '
        'Fun11_h
        '
        Me.Fun11_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun11_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun11_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun11_h.Name = "Fun11_h"
        Me.Fun11_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun11_h.TabIndex = 713
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button11.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(236, 17)
        Me.Button11.Name = "Button11"
        Me.Button11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button11.Size = New System.Drawing.Size(107, 25)
        Me.Button11.TabIndex = 184
        Me.Button11.Text = "设置"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Fun11_m
        '
        Me.Fun11_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun11_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun11_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun11_m.Name = "Fun11_m"
        Me.Fun11_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun11_m.TabIndex = 715
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Fun11_Time)
        Me.GroupBox34.Controls.Add(Me.Label37)
        Me.GroupBox34.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox34.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox34.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox34.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox34.TabIndex = 174
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "当前模块"
        '
        'Fun11_Time
        '
        Me.Fun11_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun11_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun11_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun11_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun11_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun11_Time.Name = "Fun11_Time"
        Me.Fun11_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun11_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun11_Time.TabIndex = 188
        Me.Fun11_Time.Text = "XX:XX:XX"
        Me.Fun11_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(6, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(153, 16)
        Me.Label37.TabIndex = 187
        Me.Label37.Text = "累计运行时间"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.GroupBox36)
        Me.GroupBox35.Controls.Add(Me.GroupBox37)
        Me.GroupBox35.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox35.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox35.Location = New System.Drawing.Point(7, 1309)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox35.Size = New System.Drawing.Size(597, 90)
        Me.GroupBox35.TabIndex = 722
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "12"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label38)
        Me.GroupBox36.Controls.Add(Me.Label39)
        Me.GroupBox36.Controls.Add(Me.Fun12_h)
        Me.GroupBox36.Controls.Add(Me.Button12)
        Me.GroupBox36.Controls.Add(Me.Fun12_m)
        Me.GroupBox36.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox36.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox36.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox36.TabIndex = 717
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "时间"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(97, 22)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 16)
        Me.Label38.TabIndex = 714
        Me.Label38.Text = "小时"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(195, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(36, 16)
        Me.Label39.TabIndex = 716
        Me.Label39.Text = "分钟"
        '
        'Fun12_h
        '
        Me.Fun12_h.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun12_h.Location = New System.Drawing.Point(10, 19)
        Me.Fun12_h.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.Fun12_h.Name = "Fun12_h"
        Me.Fun12_h.Size = New System.Drawing.Size(83, 24)
        Me.Fun12_h.TabIndex = 713
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button12.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(236, 17)
        Me.Button12.Name = "Button12"
        Me.Button12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button12.Size = New System.Drawing.Size(107, 25)
        Me.Button12.TabIndex = 184
        Me.Button12.Text = "设置"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Fun12_m
        '
        Me.Fun12_m.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Fun12_m.Location = New System.Drawing.Point(147, 19)
        Me.Fun12_m.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.Fun12_m.Name = "Fun12_m"
        Me.Fun12_m.Size = New System.Drawing.Size(42, 24)
        Me.Fun12_m.TabIndex = 715
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Fun12_Time)
        Me.GroupBox37.Controls.Add(Me.Label41)
        Me.GroupBox37.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox37.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox37.Location = New System.Drawing.Point(401, 14)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox37.Size = New System.Drawing.Size(182, 72)
        Me.GroupBox37.TabIndex = 174
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "当前模块"
        '
        'Fun12_Time
        '
        Me.Fun12_Time.Cursor = System.Windows.Forms.Cursors.Default
        Me.Fun12_Time.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Fun12_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Fun12_Time.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Fun12_Time.Location = New System.Drawing.Point(6, 40)
        Me.Fun12_Time.Name = "Fun12_Time"
        Me.Fun12_Time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Fun12_Time.Size = New System.Drawing.Size(153, 21)
        Me.Fun12_Time.TabIndex = 188
        Me.Fun12_Time.Text = "XX:XX:XX"
        Me.Fun12_Time.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(6, 24)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(153, 16)
        Me.Label41.TabIndex = 187
        Me.Label41.Text = "累计运行时间"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button13.Location = New System.Drawing.Point(215, 1407)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(173, 25)
        Me.Button13.TabIndex = 723
        Me.Button13.Text = "清除全部风机运行时间"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(47, 1409)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 12)
        Me.Label14.TabIndex = 724
        '
        'Label28
        '
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(391, 1410)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(213, 21)
        Me.Label28.TabIndex = 189
        Me.Label28.Text = "- - - - - - - - - - - - - - - - - - - - - -"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(12, 1410)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(194, 21)
        Me.Label36.TabIndex = 189
        Me.Label36.Text = "- - - - - - - - - - - - - - - - - - - - - -"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.GroupBox35)
        Me.Panel1.Controls.Add(Me.GroupBox32)
        Me.Panel1.Controls.Add(Me.GroupBox29)
        Me.Panel1.Controls.Add(Me.GroupBox26)
        Me.Panel1.Controls.Add(Me.GroupBox23)
        Me.Panel1.Controls.Add(Me.GroupBox20)
        Me.Panel1.Controls.Add(Me.GroupBox17)
        Me.Panel1.Controls.Add(Me.GroupBox14)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.Groupbox2)
        Me.Panel1.Location = New System.Drawing.Point(31, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(615, 1440)
        Me.Panel1.TabIndex = 161
        '
        'Frm_TimeAdjust_4020T
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(825, 1061)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_TimeAdjust_4020T"
        Me.Text = "Frm_TimeAdjust"
        Me.Groupbox2.ResumeLayout(False)
        Me._Frame2_88.ResumeLayout(False)
        Me._Frame2_89.ResumeLayout(False)
        Me._Frame2_90.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.Fun1_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun1_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.Fun2_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun2_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.Fun3_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun3_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.Fun4_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun4_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.Fun5_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun5_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        CType(Me.Fun6_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun6_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        CType(Me.Fun7_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun7_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        CType(Me.Fun8_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun8_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        CType(Me.Fun9_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun9_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        CType(Me.Fun10_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun10_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        CType(Me.Fun11_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun11_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        CType(Me.Fun12_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Fun12_m, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox37.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
