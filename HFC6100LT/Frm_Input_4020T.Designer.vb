Partial Class Frm_Input_4020T
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.ComboBox35 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_18 = New UserControl.EditConfig_()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.ComboBox36 = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ComboBox33 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_17 = New UserControl.EditConfig_()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.ComboBox34 = New System.Windows.Forms.ComboBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.ComboBox31 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_16 = New UserControl.EditConfig_()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.ComboBox32 = New System.Windows.Forms.ComboBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_15 = New UserControl.EditConfig_()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_14 = New UserControl.EditConfig_()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_13 = New UserControl.EditConfig_()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_12 = New UserControl.EditConfig_()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_11 = New UserControl.EditConfig_()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_10 = New UserControl.EditConfig_()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_9 = New UserControl.EditConfig_()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_8 = New UserControl.EditConfig_()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_7 = New UserControl.EditConfig_()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_6 = New UserControl.EditConfig_()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_5 = New UserControl.EditConfig_()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_4 = New UserControl.EditConfig_()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_3 = New UserControl.EditConfig_()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_2 = New UserControl.EditConfig_()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.EditConfig_1 = New UserControl.EditConfig_()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Location = New System.Drawing.Point(-68, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(764, 2047)
        Me.Panel1.TabIndex = 19
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel19)
        Me.GroupBox6.Controls.Add(Me.Panel18)
        Me.GroupBox6.Controls.Add(Me.Panel17)
        Me.GroupBox6.Controls.Add(Me.Panel16)
        Me.GroupBox6.Controls.Add(Me.Panel15)
        Me.GroupBox6.Controls.Add(Me.Panel14)
        Me.GroupBox6.Controls.Add(Me.Panel13)
        Me.GroupBox6.Controls.Add(Me.Panel12)
        Me.GroupBox6.Controls.Add(Me.Panel11)
        Me.GroupBox6.Controls.Add(Me.Panel10)
        Me.GroupBox6.Controls.Add(Me.Panel9)
        Me.GroupBox6.Controls.Add(Me.Panel8)
        Me.GroupBox6.Controls.Add(Me.Panel7)
        Me.GroupBox6.Controls.Add(Me.Panel6)
        Me.GroupBox6.Controls.Add(Me.Panel5)
        Me.GroupBox6.Controls.Add(Me.Panel4)
        Me.GroupBox6.Controls.Add(Me.Panel3)
        Me.GroupBox6.Controls.Add(Me.Panel2)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(750, 2038)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "开关量输入口设置"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.GroupBox19)
        Me.Panel19.Controls.Add(Me.Label71)
        Me.Panel19.Controls.Add(Me.Label72)
        Me.Panel19.Location = New System.Drawing.Point(6, 1912)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(738, 108)
        Me.Panel19.TabIndex = 835
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.ComboBox35)
        Me.GroupBox19.Controls.Add(Me.EditConfig_18)
        Me.GroupBox19.Controls.Add(Me.Label69)
        Me.GroupBox19.Controls.Add(Me.ComboBox36)
        Me.GroupBox19.Controls.Add(Me.Label70)
        Me.GroupBox19.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox19.TabIndex = 19
        Me.GroupBox19.TabStop = False
        '
        'ComboBox35
        '
        Me.ComboBox35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox35.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox35.TabIndex = 18
        '
        'EditConfig_18
        '
        Me.EditConfig_18.CName = "延时时间"
        Me.EditConfig_18.CNTScale = CType(10, Long)
        Me.EditConfig_18.CNumIncrement = 0.1R
        Me.EditConfig_18.CNumMax = 20.0R
        Me.EditConfig_18.CNumMin = 0R
        Me.EditConfig_18.CNumPoint = 1.0R
        Me.EditConfig_18.CNumRightMove = CType(-10, Long)
        Me.EditConfig_18.CRange = "(0-20.0)s"
        Me.EditConfig_18.CRangeRightMove = CType(0, Long)
        Me.EditConfig_18.CTrackMax = 200.0R
        Me.EditConfig_18.CTrackMin = 0R
        Me.EditConfig_18.CUnit = "s"
        Me.EditConfig_18.CValue = CType(1, Long)
        Me.EditConfig_18.CView = "CView"
        Me.EditConfig_18.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_18.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_18.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_18.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_18.Name = "EditConfig_18"
        Me.EditConfig_18.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_18.TabIndex = 0
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(8, 47)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(63, 14)
        Me.Label69.TabIndex = 15
        Me.Label69.Text = "有效类型"
        '
        'ComboBox36
        '
        Me.ComboBox36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox36.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox36.TabIndex = 18
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(8, 19)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(35, 14)
        Me.Label70.TabIndex = 15
        Me.Label70.Text = "设置"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(13, 59)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 25)
        Me.Label71.TabIndex = 822
        Me.Label71.Text = "T"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.Visible = False
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(13, 33)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(39, 29)
        Me.Label72.TabIndex = 822
        Me.Label72.Text = "18"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.GroupBox18)
        Me.Panel18.Controls.Add(Me.Label67)
        Me.Panel18.Controls.Add(Me.Label68)
        Me.Panel18.Location = New System.Drawing.Point(6, 1800)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(738, 108)
        Me.Panel18.TabIndex = 834
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ComboBox33)
        Me.GroupBox18.Controls.Add(Me.EditConfig_17)
        Me.GroupBox18.Controls.Add(Me.Label65)
        Me.GroupBox18.Controls.Add(Me.ComboBox34)
        Me.GroupBox18.Controls.Add(Me.Label66)
        Me.GroupBox18.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox18.TabIndex = 19
        Me.GroupBox18.TabStop = False
        '
        'ComboBox33
        '
        Me.ComboBox33.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox33.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox33.TabIndex = 18
        '
        'EditConfig_17
        '
        Me.EditConfig_17.CName = "延时时间"
        Me.EditConfig_17.CNTScale = CType(10, Long)
        Me.EditConfig_17.CNumIncrement = 0.1R
        Me.EditConfig_17.CNumMax = 20.0R
        Me.EditConfig_17.CNumMin = 0R
        Me.EditConfig_17.CNumPoint = 1.0R
        Me.EditConfig_17.CNumRightMove = CType(-10, Long)
        Me.EditConfig_17.CRange = "(0-20.0)s"
        Me.EditConfig_17.CRangeRightMove = CType(0, Long)
        Me.EditConfig_17.CTrackMax = 200.0R
        Me.EditConfig_17.CTrackMin = 0R
        Me.EditConfig_17.CUnit = "s"
        Me.EditConfig_17.CValue = CType(1, Long)
        Me.EditConfig_17.CView = "CView"
        Me.EditConfig_17.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_17.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_17.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_17.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_17.Name = "EditConfig_17"
        Me.EditConfig_17.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_17.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(8, 47)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 14)
        Me.Label65.TabIndex = 15
        Me.Label65.Text = "有效类型"
        '
        'ComboBox34
        '
        Me.ComboBox34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox34.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox34.TabIndex = 18
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(8, 19)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(35, 14)
        Me.Label66.TabIndex = 15
        Me.Label66.Text = "设置"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(13, 59)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(34, 25)
        Me.Label67.TabIndex = 822
        Me.Label67.Text = "T"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label67.Visible = False
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(13, 33)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(39, 29)
        Me.Label68.TabIndex = 822
        Me.Label68.Text = "17"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.GroupBox17)
        Me.Panel17.Controls.Add(Me.Label63)
        Me.Panel17.Controls.Add(Me.Label64)
        Me.Panel17.Location = New System.Drawing.Point(6, 1689)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(738, 108)
        Me.Panel17.TabIndex = 833
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.ComboBox31)
        Me.GroupBox17.Controls.Add(Me.EditConfig_16)
        Me.GroupBox17.Controls.Add(Me.Label61)
        Me.GroupBox17.Controls.Add(Me.ComboBox32)
        Me.GroupBox17.Controls.Add(Me.Label62)
        Me.GroupBox17.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox17.TabIndex = 19
        Me.GroupBox17.TabStop = False
        '
        'ComboBox31
        '
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox31.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox31.TabIndex = 18
        '
        'EditConfig_16
        '
        Me.EditConfig_16.CName = "延时时间"
        Me.EditConfig_16.CNTScale = CType(10, Long)
        Me.EditConfig_16.CNumIncrement = 0.1R
        Me.EditConfig_16.CNumMax = 20.0R
        Me.EditConfig_16.CNumMin = 0R
        Me.EditConfig_16.CNumPoint = 1.0R
        Me.EditConfig_16.CNumRightMove = CType(-10, Long)
        Me.EditConfig_16.CRange = "(0-20.0)s"
        Me.EditConfig_16.CRangeRightMove = CType(0, Long)
        Me.EditConfig_16.CTrackMax = 200.0R
        Me.EditConfig_16.CTrackMin = 0R
        Me.EditConfig_16.CUnit = "s"
        Me.EditConfig_16.CValue = CType(1, Long)
        Me.EditConfig_16.CView = "CView"
        Me.EditConfig_16.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_16.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_16.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_16.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_16.Name = "EditConfig_16"
        Me.EditConfig_16.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_16.TabIndex = 0
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(8, 47)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(63, 14)
        Me.Label61.TabIndex = 15
        Me.Label61.Text = "有效类型"
        '
        'ComboBox32
        '
        Me.ComboBox32.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox32.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox32.TabIndex = 18
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(8, 19)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(35, 14)
        Me.Label62.TabIndex = 15
        Me.Label62.Text = "设置"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(13, 59)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(34, 25)
        Me.Label63.TabIndex = 822
        Me.Label63.Text = "T"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(13, 33)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(39, 29)
        Me.Label64.TabIndex = 822
        Me.Label64.Text = "16"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.GroupBox16)
        Me.Panel16.Controls.Add(Me.Label59)
        Me.Panel16.Controls.Add(Me.Label60)
        Me.Panel16.Location = New System.Drawing.Point(6, 1578)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(738, 108)
        Me.Panel16.TabIndex = 832
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.ComboBox29)
        Me.GroupBox16.Controls.Add(Me.EditConfig_15)
        Me.GroupBox16.Controls.Add(Me.Label57)
        Me.GroupBox16.Controls.Add(Me.ComboBox30)
        Me.GroupBox16.Controls.Add(Me.Label58)
        Me.GroupBox16.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox16.TabIndex = 19
        Me.GroupBox16.TabStop = False
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox29.TabIndex = 18
        '
        'EditConfig_15
        '
        Me.EditConfig_15.CName = "延时时间"
        Me.EditConfig_15.CNTScale = CType(10, Long)
        Me.EditConfig_15.CNumIncrement = 0.1R
        Me.EditConfig_15.CNumMax = 20.0R
        Me.EditConfig_15.CNumMin = 0R
        Me.EditConfig_15.CNumPoint = 1.0R
        Me.EditConfig_15.CNumRightMove = CType(-10, Long)
        Me.EditConfig_15.CRange = "(0-20.0)s"
        Me.EditConfig_15.CRangeRightMove = CType(0, Long)
        Me.EditConfig_15.CTrackMax = 200.0R
        Me.EditConfig_15.CTrackMin = 0R
        Me.EditConfig_15.CUnit = "s"
        Me.EditConfig_15.CValue = CType(1, Long)
        Me.EditConfig_15.CView = "CView"
        Me.EditConfig_15.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_15.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_15.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_15.Name = "EditConfig_15"
        Me.EditConfig_15.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_15.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(8, 47)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(63, 14)
        Me.Label57.TabIndex = 15
        Me.Label57.Text = "有效类型"
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox30.TabIndex = 18
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(8, 19)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 14)
        Me.Label58.TabIndex = 15
        Me.Label58.Text = "设置"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(13, 59)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(34, 25)
        Me.Label59.TabIndex = 822
        Me.Label59.Text = "T"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.Visible = False
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(13, 33)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(39, 29)
        Me.Label60.TabIndex = 822
        Me.Label60.Text = "15"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.GroupBox15)
        Me.Panel15.Controls.Add(Me.Label55)
        Me.Panel15.Controls.Add(Me.Label56)
        Me.Panel15.Location = New System.Drawing.Point(6, 1467)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(738, 108)
        Me.Panel15.TabIndex = 831
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ComboBox27)
        Me.GroupBox15.Controls.Add(Me.EditConfig_14)
        Me.GroupBox15.Controls.Add(Me.Label53)
        Me.GroupBox15.Controls.Add(Me.ComboBox28)
        Me.GroupBox15.Controls.Add(Me.Label54)
        Me.GroupBox15.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox15.TabIndex = 19
        Me.GroupBox15.TabStop = False
        '
        'ComboBox27
        '
        Me.ComboBox27.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox27.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox27.TabIndex = 18
        '
        'EditConfig_14
        '
        Me.EditConfig_14.CName = "延时时间"
        Me.EditConfig_14.CNTScale = CType(10, Long)
        Me.EditConfig_14.CNumIncrement = 0.1R
        Me.EditConfig_14.CNumMax = 20.0R
        Me.EditConfig_14.CNumMin = 0R
        Me.EditConfig_14.CNumPoint = 1.0R
        Me.EditConfig_14.CNumRightMove = CType(-10, Long)
        Me.EditConfig_14.CRange = "(0-20.0)s"
        Me.EditConfig_14.CRangeRightMove = CType(0, Long)
        Me.EditConfig_14.CTrackMax = 200.0R
        Me.EditConfig_14.CTrackMin = 0R
        Me.EditConfig_14.CUnit = "s"
        Me.EditConfig_14.CValue = CType(1, Long)
        Me.EditConfig_14.CView = "CView"
        Me.EditConfig_14.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_14.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_14.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_14.Name = "EditConfig_14"
        Me.EditConfig_14.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_14.TabIndex = 0
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(8, 47)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(63, 14)
        Me.Label53.TabIndex = 15
        Me.Label53.Text = "有效类型"
        '
        'ComboBox28
        '
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox28.TabIndex = 18
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(8, 19)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(35, 14)
        Me.Label54.TabIndex = 15
        Me.Label54.Text = "设置"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(13, 59)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(34, 25)
        Me.Label55.TabIndex = 822
        Me.Label55.Text = "T"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.Visible = False
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(13, 33)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(39, 29)
        Me.Label56.TabIndex = 822
        Me.Label56.Text = "14"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.GroupBox14)
        Me.Panel14.Controls.Add(Me.Label51)
        Me.Panel14.Controls.Add(Me.Label52)
        Me.Panel14.Location = New System.Drawing.Point(6, 1356)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(738, 108)
        Me.Panel14.TabIndex = 830
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ComboBox25)
        Me.GroupBox14.Controls.Add(Me.EditConfig_13)
        Me.GroupBox14.Controls.Add(Me.Label49)
        Me.GroupBox14.Controls.Add(Me.ComboBox26)
        Me.GroupBox14.Controls.Add(Me.Label50)
        Me.GroupBox14.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox14.TabIndex = 19
        Me.GroupBox14.TabStop = False
        '
        'ComboBox25
        '
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox25.TabIndex = 18
        '
        'EditConfig_13
        '
        Me.EditConfig_13.CName = "延时时间"
        Me.EditConfig_13.CNTScale = CType(10, Long)
        Me.EditConfig_13.CNumIncrement = 0.1R
        Me.EditConfig_13.CNumMax = 20.0R
        Me.EditConfig_13.CNumMin = 0R
        Me.EditConfig_13.CNumPoint = 1.0R
        Me.EditConfig_13.CNumRightMove = CType(-10, Long)
        Me.EditConfig_13.CRange = "(0-20.0)s"
        Me.EditConfig_13.CRangeRightMove = CType(0, Long)
        Me.EditConfig_13.CTrackMax = 200.0R
        Me.EditConfig_13.CTrackMin = 0R
        Me.EditConfig_13.CUnit = "s"
        Me.EditConfig_13.CValue = CType(1, Long)
        Me.EditConfig_13.CView = "CView"
        Me.EditConfig_13.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_13.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_13.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_13.Name = "EditConfig_13"
        Me.EditConfig_13.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_13.TabIndex = 0
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(8, 47)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 14)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "有效类型"
        '
        'ComboBox26
        '
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox26.TabIndex = 18
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(8, 19)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(35, 14)
        Me.Label50.TabIndex = 15
        Me.Label50.Text = "设置"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(13, 59)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 25)
        Me.Label51.TabIndex = 822
        Me.Label51.Text = "T"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label51.Visible = False
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(13, 33)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(39, 29)
        Me.Label52.TabIndex = 822
        Me.Label52.Text = "13"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.GroupBox13)
        Me.Panel13.Controls.Add(Me.Label47)
        Me.Panel13.Controls.Add(Me.Label48)
        Me.Panel13.Location = New System.Drawing.Point(6, 1245)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(738, 108)
        Me.Panel13.TabIndex = 829
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ComboBox23)
        Me.GroupBox13.Controls.Add(Me.EditConfig_12)
        Me.GroupBox13.Controls.Add(Me.Label45)
        Me.GroupBox13.Controls.Add(Me.ComboBox24)
        Me.GroupBox13.Controls.Add(Me.Label46)
        Me.GroupBox13.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox13.TabIndex = 19
        Me.GroupBox13.TabStop = False
        '
        'ComboBox23
        '
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox23.TabIndex = 18
        '
        'EditConfig_12
        '
        Me.EditConfig_12.CName = "延时时间"
        Me.EditConfig_12.CNTScale = CType(10, Long)
        Me.EditConfig_12.CNumIncrement = 0.1R
        Me.EditConfig_12.CNumMax = 20.0R
        Me.EditConfig_12.CNumMin = 0R
        Me.EditConfig_12.CNumPoint = 1.0R
        Me.EditConfig_12.CNumRightMove = CType(-10, Long)
        Me.EditConfig_12.CRange = "(0-20.0)s"
        Me.EditConfig_12.CRangeRightMove = CType(0, Long)
        Me.EditConfig_12.CTrackMax = 200.0R
        Me.EditConfig_12.CTrackMin = 0R
        Me.EditConfig_12.CUnit = "s"
        Me.EditConfig_12.CValue = CType(1, Long)
        Me.EditConfig_12.CView = "CView"
        Me.EditConfig_12.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_12.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_12.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_12.Name = "EditConfig_12"
        Me.EditConfig_12.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_12.TabIndex = 0
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(8, 47)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(63, 14)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "有效类型"
        '
        'ComboBox24
        '
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox24.TabIndex = 18
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(8, 19)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(35, 14)
        Me.Label46.TabIndex = 15
        Me.Label46.Text = "设置"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(13, 59)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(34, 25)
        Me.Label47.TabIndex = 822
        Me.Label47.Text = "T"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.Visible = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(13, 33)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(39, 29)
        Me.Label48.TabIndex = 822
        Me.Label48.Text = "12"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.GroupBox12)
        Me.Panel12.Controls.Add(Me.Label43)
        Me.Panel12.Controls.Add(Me.Label44)
        Me.Panel12.Location = New System.Drawing.Point(6, 1134)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(738, 108)
        Me.Panel12.TabIndex = 828
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ComboBox21)
        Me.GroupBox12.Controls.Add(Me.EditConfig_11)
        Me.GroupBox12.Controls.Add(Me.Label41)
        Me.GroupBox12.Controls.Add(Me.ComboBox22)
        Me.GroupBox12.Controls.Add(Me.Label42)
        Me.GroupBox12.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox12.TabIndex = 19
        Me.GroupBox12.TabStop = False
        '
        'ComboBox21
        '
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox21.TabIndex = 18
        '
        'EditConfig_11
        '
        Me.EditConfig_11.CName = "延时时间"
        Me.EditConfig_11.CNTScale = CType(10, Long)
        Me.EditConfig_11.CNumIncrement = 0.1R
        Me.EditConfig_11.CNumMax = 20.0R
        Me.EditConfig_11.CNumMin = 0R
        Me.EditConfig_11.CNumPoint = 1.0R
        Me.EditConfig_11.CNumRightMove = CType(-10, Long)
        Me.EditConfig_11.CRange = "(0-20.0)s"
        Me.EditConfig_11.CRangeRightMove = CType(0, Long)
        Me.EditConfig_11.CTrackMax = 200.0R
        Me.EditConfig_11.CTrackMin = 0R
        Me.EditConfig_11.CUnit = "s"
        Me.EditConfig_11.CValue = CType(1, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_11.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_11.Name = "EditConfig_11"
        Me.EditConfig_11.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_11.TabIndex = 0
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(8, 47)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(63, 14)
        Me.Label41.TabIndex = 15
        Me.Label41.Text = "有效类型"
        '
        'ComboBox22
        '
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox22.TabIndex = 18
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(8, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 14)
        Me.Label42.TabIndex = 15
        Me.Label42.Text = "设置"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(13, 59)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(34, 25)
        Me.Label43.TabIndex = 822
        Me.Label43.Text = "T"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.Visible = False
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(13, 33)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(39, 29)
        Me.Label44.TabIndex = 822
        Me.Label44.Text = "11"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.GroupBox11)
        Me.Panel11.Controls.Add(Me.Label39)
        Me.Panel11.Controls.Add(Me.Label40)
        Me.Panel11.Location = New System.Drawing.Point(6, 1023)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(738, 108)
        Me.Panel11.TabIndex = 827
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ComboBox19)
        Me.GroupBox11.Controls.Add(Me.EditConfig_10)
        Me.GroupBox11.Controls.Add(Me.Label37)
        Me.GroupBox11.Controls.Add(Me.ComboBox20)
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox11.TabIndex = 19
        Me.GroupBox11.TabStop = False
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox19.TabIndex = 18
        '
        'EditConfig_10
        '
        Me.EditConfig_10.CName = "延时时间"
        Me.EditConfig_10.CNTScale = CType(10, Long)
        Me.EditConfig_10.CNumIncrement = 0.1R
        Me.EditConfig_10.CNumMax = 20.0R
        Me.EditConfig_10.CNumMin = 0R
        Me.EditConfig_10.CNumPoint = 1.0R
        Me.EditConfig_10.CNumRightMove = CType(-10, Long)
        Me.EditConfig_10.CRange = "(0-20.0)s"
        Me.EditConfig_10.CRangeRightMove = CType(0, Long)
        Me.EditConfig_10.CTrackMax = 200.0R
        Me.EditConfig_10.CTrackMin = 0R
        Me.EditConfig_10.CUnit = "s"
        Me.EditConfig_10.CValue = CType(1, Long)
        Me.EditConfig_10.CView = "CView"
        Me.EditConfig_10.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_10.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_10.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_10.Name = "EditConfig_10"
        Me.EditConfig_10.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_10.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(8, 47)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(63, 14)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "有效类型"
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox20.TabIndex = 18
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(8, 19)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 14)
        Me.Label38.TabIndex = 15
        Me.Label38.Text = "设置"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(13, 59)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(34, 25)
        Me.Label39.TabIndex = 822
        Me.Label39.Text = "T"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label39.Visible = False
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(13, 33)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(39, 29)
        Me.Label40.TabIndex = 822
        Me.Label40.Text = "10"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.GroupBox10)
        Me.Panel10.Controls.Add(Me.Label35)
        Me.Panel10.Controls.Add(Me.Label36)
        Me.Panel10.Location = New System.Drawing.Point(6, 912)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(738, 108)
        Me.Panel10.TabIndex = 826
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox17)
        Me.GroupBox10.Controls.Add(Me.EditConfig_9)
        Me.GroupBox10.Controls.Add(Me.Label33)
        Me.GroupBox10.Controls.Add(Me.ComboBox18)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox10.TabIndex = 19
        Me.GroupBox10.TabStop = False
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox17.TabIndex = 18
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "延时时间"
        Me.EditConfig_9.CNTScale = CType(10, Long)
        Me.EditConfig_9.CNumIncrement = 0.1R
        Me.EditConfig_9.CNumMax = 20.0R
        Me.EditConfig_9.CNumMin = 0R
        Me.EditConfig_9.CNumPoint = 1.0R
        Me.EditConfig_9.CNumRightMove = CType(-10, Long)
        Me.EditConfig_9.CRange = "(0-20.0)s"
        Me.EditConfig_9.CRangeRightMove = CType(0, Long)
        Me.EditConfig_9.CTrackMax = 200.0R
        Me.EditConfig_9.CTrackMin = 0R
        Me.EditConfig_9.CUnit = "s"
        Me.EditConfig_9.CValue = CType(1, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_9.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(8, 47)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 14)
        Me.Label33.TabIndex = 15
        Me.Label33.Text = "有效类型"
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox18.TabIndex = 18
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(8, 19)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 14)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "设置"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(13, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 25)
        Me.Label35.TabIndex = 822
        Me.Label35.Text = "T"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.Visible = False
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(16, 33)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(28, 29)
        Me.Label36.TabIndex = 822
        Me.Label36.Text = "9"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.GroupBox9)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Location = New System.Drawing.Point(6, 798)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(738, 108)
        Me.Panel9.TabIndex = 825
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox15)
        Me.GroupBox9.Controls.Add(Me.EditConfig_8)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.ComboBox16)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox9.TabIndex = 19
        Me.GroupBox9.TabStop = False
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox15.TabIndex = 18
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "延时时间"
        Me.EditConfig_8.CNTScale = CType(10, Long)
        Me.EditConfig_8.CNumIncrement = 0.1R
        Me.EditConfig_8.CNumMax = 20.0R
        Me.EditConfig_8.CNumMin = 0R
        Me.EditConfig_8.CNumPoint = 1.0R
        Me.EditConfig_8.CNumRightMove = CType(-10, Long)
        Me.EditConfig_8.CRange = "(0-20.0)s"
        Me.EditConfig_8.CRangeRightMove = CType(0, Long)
        Me.EditConfig_8.CTrackMax = 200.0R
        Me.EditConfig_8.CTrackMin = 0R
        Me.EditConfig_8.CUnit = "s"
        Me.EditConfig_8.CValue = CType(1, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_8.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(8, 47)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 14)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "有效类型"
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox16.TabIndex = 18
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(8, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 14)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "设置"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(13, 59)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 25)
        Me.Label31.TabIndex = 822
        Me.Label31.Text = "T"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(16, 33)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(28, 29)
        Me.Label32.TabIndex = 822
        Me.Label32.Text = "8"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.GroupBox8)
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Location = New System.Drawing.Point(6, 684)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(738, 108)
        Me.Panel8.TabIndex = 824
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox13)
        Me.GroupBox8.Controls.Add(Me.EditConfig_7)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.ComboBox14)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox8.TabIndex = 19
        Me.GroupBox8.TabStop = False
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox13.TabIndex = 18
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "延时时间"
        Me.EditConfig_7.CNTScale = CType(10, Long)
        Me.EditConfig_7.CNumIncrement = 0.1R
        Me.EditConfig_7.CNumMax = 20.0R
        Me.EditConfig_7.CNumMin = 0R
        Me.EditConfig_7.CNumPoint = 1.0R
        Me.EditConfig_7.CNumRightMove = CType(-10, Long)
        Me.EditConfig_7.CRange = "(0-20.0)s"
        Me.EditConfig_7.CRangeRightMove = CType(0, Long)
        Me.EditConfig_7.CTrackMax = 200.0R
        Me.EditConfig_7.CTrackMin = 0R
        Me.EditConfig_7.CUnit = "s"
        Me.EditConfig_7.CValue = CType(1, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_7.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(8, 47)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 14)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "有效类型"
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox14.TabIndex = 18
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(8, 19)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 14)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "设置"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(13, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 25)
        Me.Label27.TabIndex = 822
        Me.Label27.Text = "T"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.Visible = False
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(16, 33)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 29)
        Me.Label28.TabIndex = 822
        Me.Label28.Text = "7"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.GroupBox7)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Location = New System.Drawing.Point(6, 573)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(738, 108)
        Me.Panel7.TabIndex = 824
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox11)
        Me.GroupBox7.Controls.Add(Me.EditConfig_6)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.ComboBox12)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox11.TabIndex = 18
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "延时时间"
        Me.EditConfig_6.CNTScale = CType(10, Long)
        Me.EditConfig_6.CNumIncrement = 0.1R
        Me.EditConfig_6.CNumMax = 20.0R
        Me.EditConfig_6.CNumMin = 0R
        Me.EditConfig_6.CNumPoint = 1.0R
        Me.EditConfig_6.CNumRightMove = CType(-10, Long)
        Me.EditConfig_6.CRange = "(0-20.0)s"
        Me.EditConfig_6.CRangeRightMove = CType(0, Long)
        Me.EditConfig_6.CTrackMax = 200.0R
        Me.EditConfig_6.CTrackMin = 0R
        Me.EditConfig_6.CUnit = "s"
        Me.EditConfig_6.CValue = CType(1, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_6.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(8, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 14)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "有效类型"
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox12.TabIndex = 18
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(8, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 14)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "设置"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(13, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 25)
        Me.Label23.TabIndex = 822
        Me.Label23.Text = "T"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(16, 33)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(28, 29)
        Me.Label24.TabIndex = 822
        Me.Label24.Text = "6"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.GroupBox5)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Location = New System.Drawing.Point(6, 462)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(738, 108)
        Me.Panel6.TabIndex = 823
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox9)
        Me.GroupBox5.Controls.Add(Me.EditConfig_5)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.ComboBox10)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox5.TabIndex = 19
        Me.GroupBox5.TabStop = False
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox9.TabIndex = 18
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "延时时间"
        Me.EditConfig_5.CNTScale = CType(10, Long)
        Me.EditConfig_5.CNumIncrement = 0.1R
        Me.EditConfig_5.CNumMax = 20.0R
        Me.EditConfig_5.CNumMin = 0R
        Me.EditConfig_5.CNumPoint = 1.0R
        Me.EditConfig_5.CNumRightMove = CType(-10, Long)
        Me.EditConfig_5.CRange = "(0-20.0)s"
        Me.EditConfig_5.CRangeRightMove = CType(0, Long)
        Me.EditConfig_5.CTrackMax = 200.0R
        Me.EditConfig_5.CTrackMin = 0R
        Me.EditConfig_5.CUnit = "s"
        Me.EditConfig_5.CValue = CType(1, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_5.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(8, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 14)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "有效类型"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox10.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(8, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 14)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "设置"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(13, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 25)
        Me.Label15.TabIndex = 822
        Me.Label15.Text = "T"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(16, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 29)
        Me.Label20.TabIndex = 822
        Me.Label20.Text = "5"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.GroupBox4)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Location = New System.Drawing.Point(6, 352)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(738, 108)
        Me.Panel5.TabIndex = 823
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox7)
        Me.GroupBox4.Controls.Add(Me.EditConfig_4)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.ComboBox8)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox7.TabIndex = 18
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "延时时间"
        Me.EditConfig_4.CNTScale = CType(10, Long)
        Me.EditConfig_4.CNumIncrement = 0.1R
        Me.EditConfig_4.CNumMax = 20.0R
        Me.EditConfig_4.CNumMin = 0R
        Me.EditConfig_4.CNumPoint = 1.0R
        Me.EditConfig_4.CNumRightMove = CType(-10, Long)
        Me.EditConfig_4.CRange = "(0-20.0)s"
        Me.EditConfig_4.CRangeRightMove = CType(0, Long)
        Me.EditConfig_4.CTrackMax = 200.0R
        Me.EditConfig_4.CTrackMin = 0R
        Me.EditConfig_4.CUnit = "s"
        Me.EditConfig_4.CValue = CType(1, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_4.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(8, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 14)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "有效类型"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox8.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(8, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 14)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "设置"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(13, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 25)
        Me.Label19.TabIndex = 822
        Me.Label19.Text = "T"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(16, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 29)
        Me.Label11.TabIndex = 822
        Me.Label11.Text = "4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Location = New System.Drawing.Point(6, 243)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(738, 108)
        Me.Panel4.TabIndex = 823
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox5)
        Me.GroupBox3.Controls.Add(Me.EditConfig_3)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.ComboBox6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox5.TabIndex = 18
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "延时时间"
        Me.EditConfig_3.CNTScale = CType(10, Long)
        Me.EditConfig_3.CNumIncrement = 0.1R
        Me.EditConfig_3.CNumMax = 20.0R
        Me.EditConfig_3.CNumMin = 0R
        Me.EditConfig_3.CNumPoint = 1.0R
        Me.EditConfig_3.CNumRightMove = CType(-10, Long)
        Me.EditConfig_3.CRange = "(0-20.0)s"
        Me.EditConfig_3.CRangeRightMove = CType(0, Long)
        Me.EditConfig_3.CTrackMax = 200.0R
        Me.EditConfig_3.CTrackMin = 0R
        Me.EditConfig_3.CUnit = "s"
        Me.EditConfig_3.CValue = CType(1, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_3.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "有效类型"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox6.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(8, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 14)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "设置"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(13, 59)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 25)
        Me.Label18.TabIndex = 822
        Me.Label18.Text = "T"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(16, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 29)
        Me.Label8.TabIndex = 822
        Me.Label8.Text = "3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(6, 134)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(738, 108)
        Me.Panel3.TabIndex = 823
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.EditConfig_2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox3.TabIndex = 18
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "延时时间"
        Me.EditConfig_2.CNTScale = CType(10, Long)
        Me.EditConfig_2.CNumIncrement = 0.1R
        Me.EditConfig_2.CNumMax = 20.0R
        Me.EditConfig_2.CNumMin = 0R
        Me.EditConfig_2.CNumPoint = 1.0R
        Me.EditConfig_2.CNumRightMove = CType(-10, Long)
        Me.EditConfig_2.CRange = "(0-20.0)s"
        Me.EditConfig_2.CRangeRightMove = CType(0, Long)
        Me.EditConfig_2.CTrackMax = 200.0R
        Me.EditConfig_2.CTrackMin = 0R
        Me.EditConfig_2.CUnit = "s"
        Me.EditConfig_2.CValue = CType(1, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_2.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 14)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "有效类型"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox4.TabIndex = 18
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(8, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 14)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "设置"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(13, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 25)
        Me.Label17.TabIndex = 822
        Me.Label17.Text = "T"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(16, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 29)
        Me.Label5.TabIndex = 822
        Me.Label5.Text = "2"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Location = New System.Drawing.Point(6, 25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(738, 108)
        Me.Panel2.TabIndex = 823
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.EditConfig_1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(58, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(669, 104)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(124, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(235, 22)
        Me.ComboBox1.TabIndex = 18
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "延时时间"
        Me.EditConfig_1.CNTScale = CType(10, Long)
        Me.EditConfig_1.CNumIncrement = 0.1R
        Me.EditConfig_1.CNumMax = 20.0R
        Me.EditConfig_1.CNumMin = 0R
        Me.EditConfig_1.CNumPoint = 1.0R
        Me.EditConfig_1.CNumRightMove = CType(-10, Long)
        Me.EditConfig_1.CRange = "(0-20.0)s"
        Me.EditConfig_1.CRangeRightMove = CType(0, Long)
        Me.EditConfig_1.CTrackMax = 200.0R
        Me.EditConfig_1.CTrackMin = 0R
        Me.EditConfig_1.CUnit = "s"
        Me.EditConfig_1.CValue = CType(1, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(8, 69)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(658, 29)
        Me.EditConfig_1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "有效类型"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(124, 44)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(157, 22)
        Me.ComboBox2.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 14)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "设置"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(13, 61)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 25)
        Me.Label16.TabIndex = 822
        Me.Label16.Text = "T"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Visible = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(16, 33)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 29)
        Me.Label12.TabIndex = 822
        Me.Label12.Text = "1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frm_Input_4020T
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(790, 878)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Input_4020T"
        Me.Text = "Frm_Moudle"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_18 As UserControl.EditConfig_
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_17 As UserControl.EditConfig_
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_16 As UserControl.EditConfig_
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_15 As UserControl.EditConfig_
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_14 As UserControl.EditConfig_
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_13 As UserControl.EditConfig_
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_12 As UserControl.EditConfig_
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_11 As UserControl.EditConfig_
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_10 As UserControl.EditConfig_
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_7 As UserControl.EditConfig_
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_2 As UserControl.EditConfig_
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
