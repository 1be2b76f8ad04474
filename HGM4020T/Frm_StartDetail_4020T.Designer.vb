<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_StartDetail_4020T
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.EditConfig_3 = New UserControl.EditConfig_
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.EditConfig_4 = New UserControl.EditConfig_
        Me.EditConfig_5 = New UserControl.EditConfig_
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.EditConfig_12 = New UserControl.EditConfig_
        Me.EditConfig_7 = New UserControl.EditConfig_
        Me.EditConfig_6 = New UserControl.EditConfig_
        Me.EditConfig_11 = New UserControl.EditConfig_
        Me.EditConfig_8 = New UserControl.EditConfig_
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.EditConfig_2 = New UserControl.EditConfig_
        Me.EditConfig_1 = New UserControl.EditConfig_
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.EditConfig_9 = New UserControl.EditConfig_
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(6, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(755, 714)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox5.Controls.Add(Me.Panel11)
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 115)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(730, 200)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel8)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel9)
        Me.FlowLayoutPanel1.Controls.Add(Me.Panel10)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 19)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(724, 178)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.ComboBox1)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Location = New System.Drawing.Point(0, 1)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(721, 27)
        Me.Panel5.TabIndex = 0
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(155, 2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(192, 22)
        Me.ComboBox1.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(10, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "带载设置"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.ComboBox2)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Location = New System.Drawing.Point(0, 29)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(721, 27)
        Me.Panel6.TabIndex = 0
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(155, 2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(192, 22)
        Me.ComboBox2.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(10, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 14)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "循环选择"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.ComboBox3)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Location = New System.Drawing.Point(0, 57)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(721, 27)
        Me.Panel7.TabIndex = 0
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(155, 2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(192, 22)
        Me.ComboBox3.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(10, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 14)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "开机时刻(日)"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.ComboBox5)
        Me.Panel8.Location = New System.Drawing.Point(0, 85)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(721, 27)
        Me.Panel8.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(10, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 14)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "开机时刻(时)"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(155, 2)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(192, 22)
        Me.ComboBox5.TabIndex = 6
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label6)
        Me.Panel9.Controls.Add(Me.ComboBox6)
        Me.Panel9.Location = New System.Drawing.Point(0, 113)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(721, 27)
        Me.Panel9.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(10, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 14)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "开机时刻(分)"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(155, 2)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(192, 22)
        Me.ComboBox6.TabIndex = 16
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.EditConfig_3)
        Me.Panel10.Location = New System.Drawing.Point(0, 141)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(721, 34)
        Me.Panel10.TabIndex = 0
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "持续运行时间"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1.0R
        Me.EditConfig_3.CNumMax = 30000.0R
        Me.EditConfig_3.CNumMin = 0.0R
        Me.EditConfig_3.CNumPoint = 0.0R
        Me.EditConfig_3.CNumRightMove = CType(20, Long)
        Me.EditConfig_3.CRange = "(0-30000)min"
        Me.EditConfig_3.CRangeRightMove = CType(0, Long)
        Me.EditConfig_3.CTrackMax = 30000.0R
        Me.EditConfig_3.CTrackMin = 0.0R
        Me.EditConfig_3.CUnit = "min"
        Me.EditConfig_3.CValue = CType(0, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(9, 3)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_3.TabIndex = 17
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(3, 76)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(721, 27)
        Me.Panel11.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(8, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "定时开机"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(9, 579)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(733, 101)
        Me.GroupBox4.TabIndex = 24
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "市电异常且机房温度高"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.EditConfig_4)
        Me.Panel3.Controls.Add(Me.EditConfig_5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 22)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(727, 76)
        Me.Panel3.TabIndex = 0
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "机房温度下限"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1.0R
        Me.EditConfig_4.CNumMax = 55.0R
        Me.EditConfig_4.CNumMin = 15.0R
        Me.EditConfig_4.CNumPoint = 0.0R
        Me.EditConfig_4.CNumRightMove = CType(20, Long)
        Me.EditConfig_4.CRange = "(15-55)°C"
        Me.EditConfig_4.CRangeRightMove = CType(0, Long)
        Me.EditConfig_4.CTrackMax = 55.0R
        Me.EditConfig_4.CTrackMin = 15.0R
        Me.EditConfig_4.CUnit = "°C"
        Me.EditConfig_4.CValue = CType(15, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(9, 38)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_4.TabIndex = 20
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "机房温度上限"
        Me.EditConfig_5.CNTScale = CType(1, Long)
        Me.EditConfig_5.CNumIncrement = 1.0R
        Me.EditConfig_5.CNumMax = 55.0R
        Me.EditConfig_5.CNumMin = 15.0R
        Me.EditConfig_5.CNumPoint = 0.0R
        Me.EditConfig_5.CNumRightMove = CType(20, Long)
        Me.EditConfig_5.CRange = "(15-55)°C"
        Me.EditConfig_5.CRangeRightMove = CType(0, Long)
        Me.EditConfig_5.CTrackMax = 55.0R
        Me.EditConfig_5.CTrackMin = 15.0R
        Me.EditConfig_5.CUnit = "°C"
        Me.EditConfig_5.CValue = CType(20, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(9, 9)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_5.TabIndex = 21
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(9, 321)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(733, 245)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "市电异常且电池组电压低"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.EditConfig_9)
        Me.Panel4.Controls.Add(Me.ComboBox4)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.EditConfig_12)
        Me.Panel4.Controls.Add(Me.EditConfig_7)
        Me.Panel4.Controls.Add(Me.EditConfig_6)
        Me.Panel4.Controls.Add(Me.EditConfig_11)
        Me.Panel4.Controls.Add(Me.EditConfig_8)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 22)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(727, 220)
        Me.Panel4.TabIndex = 0
        '
        'EditConfig_12
        '
        Me.EditConfig_12.CName = "电池组最低充电时间"
        Me.EditConfig_12.CNTScale = CType(1, Long)
        Me.EditConfig_12.CNumIncrement = 1.0R
        Me.EditConfig_12.CNumMax = 360.0R
        Me.EditConfig_12.CNumMin = 0.0R
        Me.EditConfig_12.CNumPoint = 0.0R
        Me.EditConfig_12.CNumRightMove = CType(20, Long)
        Me.EditConfig_12.CRange = "(0-360)min"
        Me.EditConfig_12.CRangeRightMove = CType(0, Long)
        Me.EditConfig_12.CTrackMax = 360.0R
        Me.EditConfig_12.CTrackMin = 0.0R
        Me.EditConfig_12.CUnit = "min"
        Me.EditConfig_12.CValue = CType(30, Long)
        Me.EditConfig_12.CView = "CView"
        Me.EditConfig_12.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_12.Location = New System.Drawing.Point(9, 124)
        Me.EditConfig_12.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_12.Name = "EditConfig_12"
        Me.EditConfig_12.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_12.TabIndex = 28
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "电池组充电完成时间"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1.0R
        Me.EditConfig_7.CNumMax = 6000.0R
        Me.EditConfig_7.CNumMin = 1.0R
        Me.EditConfig_7.CNumPoint = 0.0R
        Me.EditConfig_7.CNumRightMove = CType(20, Long)
        Me.EditConfig_7.CRange = "(1-6000)min"
        Me.EditConfig_7.CRangeRightMove = CType(0, Long)
        Me.EditConfig_7.CTrackMax = 6000.0R
        Me.EditConfig_7.CTrackMin = 1.0R
        Me.EditConfig_7.CUnit = "min"
        Me.EditConfig_7.CValue = CType(1, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(9, 95)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_7.TabIndex = 21
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "电池组电压下限"
        Me.EditConfig_6.CNTScale = CType(10, Long)
        Me.EditConfig_6.CNumIncrement = 0.1R
        Me.EditConfig_6.CNumMax = 100.0R
        Me.EditConfig_6.CNumMin = 0.0R
        Me.EditConfig_6.CNumPoint = 1.0R
        Me.EditConfig_6.CNumRightMove = CType(20, Long)
        Me.EditConfig_6.CRange = "(0-100.0)V"
        Me.EditConfig_6.CRangeRightMove = CType(0, Long)
        Me.EditConfig_6.CTrackMax = 1000.0R
        Me.EditConfig_6.CTrackMin = 0.0R
        Me.EditConfig_6.CUnit = "V"
        Me.EditConfig_6.CValue = CType(450, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(9, 66)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_6.TabIndex = 27
        '
        'EditConfig_11
        '
        Me.EditConfig_11.CName = "负载电流下限"
        Me.EditConfig_11.CNTScale = CType(1, Long)
        Me.EditConfig_11.CNumIncrement = 1.0R
        Me.EditConfig_11.CNumMax = 100.0R
        Me.EditConfig_11.CNumMin = 1.0R
        Me.EditConfig_11.CNumPoint = 0.0R
        Me.EditConfig_11.CNumRightMove = CType(20, Long)
        Me.EditConfig_11.CRange = "(1-100)%"
        Me.EditConfig_11.CRangeRightMove = CType(0, Long)
        Me.EditConfig_11.CTrackMax = 100.0R
        Me.EditConfig_11.CTrackMin = 1.0R
        Me.EditConfig_11.CUnit = "%"
        Me.EditConfig_11.CValue = CType(15, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_11.Location = New System.Drawing.Point(9, 153)
        Me.EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_11.Name = "EditConfig_11"
        Me.EditConfig_11.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_11.TabIndex = 26
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "电池组电压上限"
        Me.EditConfig_8.CNTScale = CType(10, Long)
        Me.EditConfig_8.CNumIncrement = 0.1R
        Me.EditConfig_8.CNumMax = 100.0R
        Me.EditConfig_8.CNumMin = 0.0R
        Me.EditConfig_8.CNumPoint = 1.0R
        Me.EditConfig_8.CNumRightMove = CType(20, Long)
        Me.EditConfig_8.CRange = "(0-100.0)V"
        Me.EditConfig_8.CRangeRightMove = CType(0, Long)
        Me.EditConfig_8.CTrackMax = 1000.0R
        Me.EditConfig_8.CTrackMin = 0.0R
        Me.EditConfig_8.CUnit = "V"
        Me.EditConfig_8.CValue = CType(580, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(9, 37)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_8.TabIndex = 23
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(9, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(730, 99)
        Me.GroupBox2.TabIndex = 21
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "循环开停机"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.EditConfig_2)
        Me.Panel2.Controls.Add(Me.EditConfig_1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.Panel2.ForeColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(3, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(724, 74)
        Me.Panel2.TabIndex = 25
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "循环运行停机时间"
        Me.EditConfig_2.CNTScale = CType(1, Long)
        Me.EditConfig_2.CNumIncrement = 1.0R
        Me.EditConfig_2.CNumMax = 6000.0R
        Me.EditConfig_2.CNumMin = 0.0R
        Me.EditConfig_2.CNumPoint = 0.0R
        Me.EditConfig_2.CNumRightMove = CType(20, Long)
        Me.EditConfig_2.CRange = "(0-6000)min"
        Me.EditConfig_2.CRangeRightMove = CType(0, Long)
        Me.EditConfig_2.CTrackMax = 6000.0R
        Me.EditConfig_2.CTrackMin = 0.0R
        Me.EditConfig_2.CUnit = "min"
        Me.EditConfig_2.CValue = CType(0, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(9, 38)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_2.TabIndex = 20
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "循环运行开机时间"
        Me.EditConfig_1.CNTScale = CType(1, Long)
        Me.EditConfig_1.CNumIncrement = 1.0R
        Me.EditConfig_1.CNumMax = 6000.0R
        Me.EditConfig_1.CNumMin = 0.0R
        Me.EditConfig_1.CNumPoint = 0.0R
        Me.EditConfig_1.CNumRightMove = CType(20, Long)
        Me.EditConfig_1.CRange = "(0-6000)min"
        Me.EditConfig_1.CRangeRightMove = CType(0, Long)
        Me.EditConfig_1.CTrackMax = 6000.0R
        Me.EditConfig_1.CTrackMin = 0.0R
        Me.EditConfig_1.CUnit = "min"
        Me.EditConfig_1.CValue = CType(0, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(9, 9)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_1.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(10, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 14)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "停机条件选择"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(155, 10)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(311, 22)
        Me.ComboBox4.TabIndex = 17
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "负载电流检测延时"
        Me.EditConfig_9.CNTScale = CType(1, Long)
        Me.EditConfig_9.CNumIncrement = 1.0R
        Me.EditConfig_9.CNumMax = 3600.0R
        Me.EditConfig_9.CNumMin = 10.0R
        Me.EditConfig_9.CNumPoint = 0.0R
        Me.EditConfig_9.CNumRightMove = CType(20, Long)
        Me.EditConfig_9.CRange = "(10-3600)s"
        Me.EditConfig_9.CRangeRightMove = CType(0, Long)
        Me.EditConfig_9.CTrackMax = 3600.0R
        Me.EditConfig_9.CTrackMin = 10.0R
        Me.EditConfig_9.CUnit = "s"
        Me.EditConfig_9.CValue = CType(30, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = UserControl.EditConfig_.CVType.CView
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(9, 182)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(700, 29)
        Me.EditConfig_9.TabIndex = 29
        '
        'Frm_StartDetail_4020T
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(771, 719)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_StartDetail_4020T"
        Me.Text = "Frm_StartDetail_4020T"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_11 As UserControl.EditConfig_
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_1 As UserControl.EditConfig_
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents EditConfig_2 As UserControl.EditConfig_
    Friend WithEvents EditConfig_12 As UserControl.EditConfig_
    Friend WithEvents EditConfig_7 As UserControl.EditConfig_
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
End Class
