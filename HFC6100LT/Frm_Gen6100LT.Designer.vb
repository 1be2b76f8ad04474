Partial Class Frm_Gen6100LT
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox65 = New System.Windows.Forms.PictureBox
        Me.PictureBox79 = New System.Windows.Forms.PictureBox
        Me.PictureBox66 = New System.Windows.Forms.PictureBox
        Me.PictureBox80 = New System.Windows.Forms.PictureBox
        Me.PictureBox68 = New System.Windows.Forms.PictureBox
        Me.PictureBox77 = New System.Windows.Forms.PictureBox
        Me.PictureBox67 = New System.Windows.Forms.PictureBox
        Me.PictureBox78 = New System.Windows.Forms.PictureBox
        Me.PictureBox70 = New System.Windows.Forms.PictureBox
        Me.PictureBox75 = New System.Windows.Forms.PictureBox
        Me.PictureBox69 = New System.Windows.Forms.PictureBox
        Me.PictureBox76 = New System.Windows.Forms.PictureBox
        Me.PictureBox72 = New System.Windows.Forms.PictureBox
        Me.PictureBox73 = New System.Windows.Forms.PictureBox
        Me.PictureBox71 = New System.Windows.Forms.PictureBox
        Me.PictureBox74 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox81 = New System.Windows.Forms.PictureBox
        Me.PictureBox103 = New System.Windows.Forms.PictureBox
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.PictureBox104 = New System.Windows.Forms.PictureBox
        Me.PictureBox44 = New System.Windows.Forms.PictureBox
        Me.PictureBox101 = New System.Windows.Forms.PictureBox
        Me.PictureBox42 = New System.Windows.Forms.PictureBox
        Me.PictureBox102 = New System.Windows.Forms.PictureBox
        Me.PictureBox43 = New System.Windows.Forms.PictureBox
        Me.PictureBox99 = New System.Windows.Forms.PictureBox
        Me.PictureBox46 = New System.Windows.Forms.PictureBox
        Me.PictureBox100 = New System.Windows.Forms.PictureBox
        Me.PictureBox45 = New System.Windows.Forms.PictureBox
        Me.PictureBox97 = New System.Windows.Forms.PictureBox
        Me.PictureBox48 = New System.Windows.Forms.PictureBox
        Me.PictureBox98 = New System.Windows.Forms.PictureBox
        Me.PictureBox47 = New System.Windows.Forms.PictureBox
        Me.PictureBox95 = New System.Windows.Forms.PictureBox
        Me.PictureBox50 = New System.Windows.Forms.PictureBox
        Me.PictureBox96 = New System.Windows.Forms.PictureBox
        Me.PictureBox49 = New System.Windows.Forms.PictureBox
        Me.PictureBox93 = New System.Windows.Forms.PictureBox
        Me.PictureBox52 = New System.Windows.Forms.PictureBox
        Me.PictureBox94 = New System.Windows.Forms.PictureBox
        Me.PictureBox51 = New System.Windows.Forms.PictureBox
        Me.PictureBox91 = New System.Windows.Forms.PictureBox
        Me.PictureBox54 = New System.Windows.Forms.PictureBox
        Me.PictureBox92 = New System.Windows.Forms.PictureBox
        Me.PictureBox53 = New System.Windows.Forms.PictureBox
        Me.PictureBox89 = New System.Windows.Forms.PictureBox
        Me.PictureBox56 = New System.Windows.Forms.PictureBox
        Me.PictureBox90 = New System.Windows.Forms.PictureBox
        Me.PictureBox55 = New System.Windows.Forms.PictureBox
        Me.PictureBox87 = New System.Windows.Forms.PictureBox
        Me.PictureBox58 = New System.Windows.Forms.PictureBox
        Me.PictureBox88 = New System.Windows.Forms.PictureBox
        Me.PictureBox57 = New System.Windows.Forms.PictureBox
        Me.PictureBox85 = New System.Windows.Forms.PictureBox
        Me.PictureBox60 = New System.Windows.Forms.PictureBox
        Me.PictureBox86 = New System.Windows.Forms.PictureBox
        Me.PictureBox59 = New System.Windows.Forms.PictureBox
        Me.PictureBox83 = New System.Windows.Forms.PictureBox
        Me.PictureBox62 = New System.Windows.Forms.PictureBox
        Me.PictureBox84 = New System.Windows.Forms.PictureBox
        Me.PictureBox61 = New System.Windows.Forms.PictureBox
        Me.PictureBox64 = New System.Windows.Forms.PictureBox
        Me.PictureBox82 = New System.Windows.Forms.PictureBox
        Me.PictureBox63 = New System.Windows.Forms.PictureBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox17)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox16)
        Me.Panel1.Controls.Add(Me.GroupBox13)
        Me.Panel1.Location = New System.Drawing.Point(36, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1081, 629)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Controls.Add(Me.Label71)
        Me.GroupBox3.Controls.Add(Me.Label73)
        Me.GroupBox3.Controls.Add(Me.Label74)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(721, 333)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(301, 108)
        Me.GroupBox3.TabIndex = 75
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "信息"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label69.ForeColor = System.Drawing.Color.Sienna
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(175, 77)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(108, 15)
        Me.Label69.TabIndex = 36
        Me.Label69.Text = "- - -"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label70.ForeColor = System.Drawing.Color.Sienna
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(175, 53)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(108, 15)
        Me.Label70.TabIndex = 35
        Me.Label70.Text = "- - -"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label71.ForeColor = System.Drawing.Color.Sienna
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(175, 30)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(108, 15)
        Me.Label71.TabIndex = 34
        Me.Label71.Text = "- - -"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(11, 54)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(156, 16)
        Me.Label73.TabIndex = 32
        Me.Label73.Text = "LCD温度"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(11, 79)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(156, 16)
        Me.Label74.TabIndex = 29
        Me.Label74.Text = "单片机内部温度"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(11, 31)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(156, 16)
        Me.Label75.TabIndex = 29
        Me.Label75.Text = "电池电压"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.PictureBox35)
        Me.GroupBox2.Controls.Add(Me.PictureBox34)
        Me.GroupBox2.Controls.Add(Me.PictureBox33)
        Me.GroupBox2.Controls.Add(Me.PictureBox32)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.Label61)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(7, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(446, 168)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PWM输出"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.PictureBox65)
        Me.Panel3.Controls.Add(Me.PictureBox79)
        Me.Panel3.Controls.Add(Me.PictureBox66)
        Me.Panel3.Controls.Add(Me.PictureBox80)
        Me.Panel3.Controls.Add(Me.PictureBox68)
        Me.Panel3.Controls.Add(Me.PictureBox77)
        Me.Panel3.Controls.Add(Me.PictureBox67)
        Me.Panel3.Controls.Add(Me.PictureBox78)
        Me.Panel3.Controls.Add(Me.PictureBox70)
        Me.Panel3.Controls.Add(Me.PictureBox75)
        Me.Panel3.Controls.Add(Me.PictureBox69)
        Me.Panel3.Controls.Add(Me.PictureBox76)
        Me.Panel3.Controls.Add(Me.PictureBox72)
        Me.Panel3.Controls.Add(Me.PictureBox73)
        Me.Panel3.Controls.Add(Me.PictureBox71)
        Me.Panel3.Controls.Add(Me.PictureBox74)
        Me.Panel3.Location = New System.Drawing.Point(170, 13)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(94, 148)
        Me.Panel3.TabIndex = 93
        Me.Panel3.Visible = False
        '
        'PictureBox65
        '
        Me.PictureBox65.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox65.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox65.TabIndex = 78
        Me.PictureBox65.TabStop = False
        '
        'PictureBox79
        '
        Me.PictureBox79.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox79.Location = New System.Drawing.Point(49, 94)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox79.TabIndex = 92
        Me.PictureBox79.TabStop = False
        '
        'PictureBox66
        '
        Me.PictureBox66.Image = My.Resources.Resources.增加
        Me.PictureBox66.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox66.TabIndex = 77
        Me.PictureBox66.TabStop = False
        '
        'PictureBox80
        '
        Me.PictureBox80.Image = My.Resources.Resources.减少
        Me.PictureBox80.Location = New System.Drawing.Point(49, 94)
        Me.PictureBox80.Name = "PictureBox80"
        Me.PictureBox80.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox80.TabIndex = 91
        Me.PictureBox80.TabStop = False
        '
        'PictureBox68
        '
        Me.PictureBox68.Image = My.Resources.Resources.增加
        Me.PictureBox68.Location = New System.Drawing.Point(10, 38)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox68.TabIndex = 79
        Me.PictureBox68.TabStop = False
        '
        'PictureBox77
        '
        Me.PictureBox77.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox77.Location = New System.Drawing.Point(49, 66)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox77.TabIndex = 90
        Me.PictureBox77.TabStop = False
        '
        'PictureBox67
        '
        Me.PictureBox67.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox67.Location = New System.Drawing.Point(10, 38)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox67.TabIndex = 80
        Me.PictureBox67.TabStop = False
        '
        'PictureBox78
        '
        Me.PictureBox78.Image = My.Resources.Resources.减少
        Me.PictureBox78.Location = New System.Drawing.Point(49, 66)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox78.TabIndex = 89
        Me.PictureBox78.TabStop = False
        '
        'PictureBox70
        '
        Me.PictureBox70.Image = My.Resources.Resources.增加
        Me.PictureBox70.Location = New System.Drawing.Point(10, 66)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox70.TabIndex = 81
        Me.PictureBox70.TabStop = False
        '
        'PictureBox75
        '
        Me.PictureBox75.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox75.Location = New System.Drawing.Point(49, 38)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox75.TabIndex = 88
        Me.PictureBox75.TabStop = False
        '
        'PictureBox69
        '
        Me.PictureBox69.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox69.Location = New System.Drawing.Point(10, 66)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox69.TabIndex = 82
        Me.PictureBox69.TabStop = False
        '
        'PictureBox76
        '
        Me.PictureBox76.Image = My.Resources.Resources.减少
        Me.PictureBox76.Location = New System.Drawing.Point(49, 38)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox76.TabIndex = 87
        Me.PictureBox76.TabStop = False
        '
        'PictureBox72
        '
        Me.PictureBox72.Image = My.Resources.Resources.增加
        Me.PictureBox72.Location = New System.Drawing.Point(10, 94)
        Me.PictureBox72.Name = "PictureBox72"
        Me.PictureBox72.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox72.TabIndex = 83
        Me.PictureBox72.TabStop = False
        '
        'PictureBox73
        '
        Me.PictureBox73.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox73.Location = New System.Drawing.Point(49, 10)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox73.TabIndex = 86
        Me.PictureBox73.TabStop = False
        '
        'PictureBox71
        '
        Me.PictureBox71.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox71.Location = New System.Drawing.Point(10, 94)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox71.TabIndex = 84
        Me.PictureBox71.TabStop = False
        '
        'PictureBox74
        '
        Me.PictureBox74.Image = My.Resources.Resources.减少
        Me.PictureBox74.Location = New System.Drawing.Point(49, 10)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox74.TabIndex = 85
        Me.PictureBox74.TabStop = False
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox35.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox35.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox35.Location = New System.Drawing.Point(281, 111)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox35.TabIndex = 41
        Me.PictureBox35.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox34.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox34.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox34.Location = New System.Drawing.Point(281, 82)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox34.TabIndex = 40
        Me.PictureBox34.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox33.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox33.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox33.Location = New System.Drawing.Point(281, 57)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox33.TabIndex = 39
        Me.PictureBox33.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox32.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox32.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox32.Location = New System.Drawing.Point(281, 30)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox32.TabIndex = 38
        Me.PictureBox32.TabStop = False
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label62.ForeColor = System.Drawing.Color.Sienna
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(322, 112)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(73, 15)
        Me.Label62.TabIndex = 37
        Me.Label62.Text = "- - -"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.Color.Sienna
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(322, 84)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(73, 15)
        Me.Label61.TabIndex = 36
        Me.Label61.Text = "- - -"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.Color.Sienna
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(322, 56)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(73, 15)
        Me.Label60.TabIndex = 35
        Me.Label60.Text = "- - -"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.Color.Sienna
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(322, 29)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(73, 15)
        Me.Label59.TabIndex = 34
        Me.Label59.Text = "- - -"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(11, 114)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(96, 16)
        Me.Label63.TabIndex = 32
        Me.Label63.Text = "PWM4"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(11, 58)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(96, 16)
        Me.Label64.TabIndex = 32
        Me.Label64.Text = "PWM2"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(11, 86)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(96, 16)
        Me.Label65.TabIndex = 29
        Me.Label65.Text = "PWM3"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(11, 30)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(96, 16)
        Me.Label68.TabIndex = 29
        Me.Label68.Text = "PWM1"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(721, 165)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(301, 163)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "传感器"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Sienna
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(285, 178)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 15)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "- - -"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(176, 179)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(98, 14)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "传感器5电阻值"
        Me.Label25.Visible = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.Sienna
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(315, 142)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 15)
        Me.Label27.TabIndex = 50
        Me.Label27.Text = "- - -"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(251, 145)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 14)
        Me.Label28.TabIndex = 49
        Me.Label28.Text = "传感器4电阻值"
        Me.Label28.Visible = False
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.Sienna
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(315, 106)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 15)
        Me.Label29.TabIndex = 48
        Me.Label29.Text = "- - -"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(251, 108)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(98, 14)
        Me.Label30.TabIndex = 47
        Me.Label30.Text = "传感器3电阻值"
        Me.Label30.Visible = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.Sienna
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(315, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 15)
        Me.Label31.TabIndex = 46
        Me.Label31.Text = "- - -"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(251, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(98, 14)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "传感器2电阻值"
        Me.Label32.Visible = False
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.Sienna
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(315, 34)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 15)
        Me.Label33.TabIndex = 44
        Me.Label33.Text = "- - -"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(251, 34)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(98, 14)
        Me.Label34.TabIndex = 43
        Me.Label34.Text = "传感器1电阻值"
        Me.Label34.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Sienna
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(175, 135)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 15)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "- - -"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(11, 134)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 16)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "传感器5温度"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Sienna
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(175, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 15)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "- - -"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(11, 108)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(158, 16)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "传感器4温度"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Sienna
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(175, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 15)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "- - -"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(9, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(158, 16)
        Me.Label9.TabIndex = 37
        Me.Label9.Text = "传感器3温度"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Sienna
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(175, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "- - -"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(9, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 16)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "传感器2温度"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Sienna
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(175, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 15)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "- - -"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(9, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 16)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "传感器1温度"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel5)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(460, 441)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(250, 131)
        Me.GroupBox4.TabIndex = 80
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "状态"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Controls.Add(Me.PictureBox8)
        Me.Panel5.Controls.Add(Me.PictureBox36)
        Me.Panel5.Controls.Add(Me.PictureBox37)
        Me.Panel5.Controls.Add(Me.PictureBox38)
        Me.Panel5.Controls.Add(Me.PictureBox40)
        Me.Panel5.Location = New System.Drawing.Point(18, 21)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(222, 104)
        Me.Panel5.TabIndex = 80
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(135, 50)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(68, 38)
        Me.PictureBox7.TabIndex = 4
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(26, 50)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(68, 38)
        Me.PictureBox8.TabIndex = 4
        Me.PictureBox8.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = My.Resources.Resources.manual
        Me.PictureBox36.Location = New System.Drawing.Point(130, 48)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 2
        Me.PictureBox36.TabStop = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resources.Led_Q_gray
        Me.PictureBox37.Location = New System.Drawing.Point(142, 13)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(16, 10)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 0
        Me.PictureBox37.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Image = My.Resources.Resources.Led_Q_gray
        Me.PictureBox38.Location = New System.Drawing.Point(37, 13)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(16, 10)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 0
        Me.PictureBox38.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = My.Resources.Resources._auto
        Me.PictureBox40.Location = New System.Drawing.Point(22, 48)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(74, 42)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.TabIndex = 0
        Me.PictureBox40.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PictureBox31)
        Me.GroupBox17.Controls.Add(Me.Label86)
        Me.GroupBox17.Controls.Add(Me.PictureBox30)
        Me.GroupBox17.Controls.Add(Me.Label83)
        Me.GroupBox17.Controls.Add(Me.PictureBox29)
        Me.GroupBox17.Controls.Add(Me.Label82)
        Me.GroupBox17.Controls.Add(Me.PictureBox28)
        Me.GroupBox17.Controls.Add(Me.Label81)
        Me.GroupBox17.Controls.Add(Me.PictureBox27)
        Me.GroupBox17.Controls.Add(Me.Label80)
        Me.GroupBox17.Controls.Add(Me.PictureBox26)
        Me.GroupBox17.Controls.Add(Me.Label79)
        Me.GroupBox17.Controls.Add(Me.PictureBox25)
        Me.GroupBox17.Controls.Add(Me.Label78)
        Me.GroupBox17.Controls.Add(Me.PictureBox24)
        Me.GroupBox17.Controls.Add(Me.Label77)
        Me.GroupBox17.Controls.Add(Me.PictureBox23)
        Me.GroupBox17.Controls.Add(Me.Label76)
        Me.GroupBox17.Controls.Add(Me.PictureBox22)
        Me.GroupBox17.Controls.Add(Me.Label72)
        Me.GroupBox17.Controls.Add(Me.PictureBox21)
        Me.GroupBox17.Controls.Add(Me.Label67)
        Me.GroupBox17.Controls.Add(Me.PictureBox12)
        Me.GroupBox17.Controls.Add(Me.Label4)
        Me.GroupBox17.Controls.Add(Me.PictureBox11)
        Me.GroupBox17.Controls.Add(Me.Label3)
        Me.GroupBox17.Controls.Add(Me.PictureBox41)
        Me.GroupBox17.Controls.Add(Me.PictureBox4)
        Me.GroupBox17.Controls.Add(Me.PictureBox3)
        Me.GroupBox17.Controls.Add(Me.PictureBox2)
        Me.GroupBox17.Controls.Add(Me.PictureBox1)
        Me.GroupBox17.Controls.Add(Me.Label50)
        Me.GroupBox17.Controls.Add(Me.Label54)
        Me.GroupBox17.Controls.Add(Me.Label55)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.Label66)
        Me.GroupBox17.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox17.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox17.Location = New System.Drawing.Point(460, 14)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(250, 422)
        Me.GroupBox17.TabIndex = 71
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "输入口"
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox31.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox31.Image = My.Resources.Resources.开关_断
        Me.PictureBox31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox31.Location = New System.Drawing.Point(196, 395)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox31.TabIndex = 44
        Me.PictureBox31.TabStop = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(11, 397)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(70, 16)
        Me.Label86.TabIndex = 43
        Me.Label86.Text = "输入口 18"
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox30.Image = My.Resources.Resources.开关_断
        Me.PictureBox30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox30.Location = New System.Drawing.Point(196, 373)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox30.TabIndex = 42
        Me.PictureBox30.TabStop = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(11, 375)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(70, 16)
        Me.Label83.TabIndex = 41
        Me.Label83.Text = "输入口 17"
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox29.Image = My.Resources.Resources.开关_断
        Me.PictureBox29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox29.Location = New System.Drawing.Point(196, 351)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox29.TabIndex = 40
        Me.PictureBox29.TabStop = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(11, 353)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(70, 16)
        Me.Label82.TabIndex = 39
        Me.Label82.Text = "输入口 16"
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox28.Image = My.Resources.Resources.开关_断
        Me.PictureBox28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox28.Location = New System.Drawing.Point(196, 329)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 38
        Me.PictureBox28.TabStop = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(11, 331)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(70, 16)
        Me.Label81.TabIndex = 37
        Me.Label81.Text = "输入口 15"
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox27.Image = My.Resources.Resources.开关_断
        Me.PictureBox27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox27.Location = New System.Drawing.Point(196, 307)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox27.TabIndex = 36
        Me.PictureBox27.TabStop = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(11, 309)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(70, 16)
        Me.Label80.TabIndex = 35
        Me.Label80.Text = "输入口 14"
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox26.Image = My.Resources.Resources.开关_断
        Me.PictureBox26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox26.Location = New System.Drawing.Point(196, 285)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 34
        Me.PictureBox26.TabStop = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(11, 287)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(70, 16)
        Me.Label79.TabIndex = 33
        Me.Label79.Text = "输入口 13"
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox25.Image = My.Resources.Resources.开关_断
        Me.PictureBox25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox25.Location = New System.Drawing.Point(196, 263)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox25.TabIndex = 32
        Me.PictureBox25.TabStop = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(11, 265)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(70, 16)
        Me.Label78.TabIndex = 31
        Me.Label78.Text = "输入口 12"
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox24.Image = My.Resources.Resources.开关_断
        Me.PictureBox24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox24.Location = New System.Drawing.Point(196, 241)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 30
        Me.PictureBox24.TabStop = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(11, 243)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(70, 16)
        Me.Label77.TabIndex = 29
        Me.Label77.Text = "输入口 11"
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox23.Image = My.Resources.Resources.开关_断
        Me.PictureBox23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox23.Location = New System.Drawing.Point(196, 219)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 28
        Me.PictureBox23.TabStop = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(11, 221)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(70, 16)
        Me.Label76.TabIndex = 27
        Me.Label76.Text = "输入口 10"
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox22.Image = My.Resources.Resources.开关_断
        Me.PictureBox22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox22.Location = New System.Drawing.Point(196, 197)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox22.TabIndex = 26
        Me.PictureBox22.TabStop = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(11, 199)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(62, 16)
        Me.Label72.TabIndex = 25
        Me.Label72.Text = "输入口 9"
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox21.Image = My.Resources.Resources.开关_断
        Me.PictureBox21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox21.Location = New System.Drawing.Point(196, 175)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 24
        Me.PictureBox21.TabStop = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(11, 177)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(62, 16)
        Me.Label67.TabIndex = 23
        Me.Label67.Text = "输入口 8"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox12.Image = My.Resources.Resources.开关_断
        Me.PictureBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox12.Location = New System.Drawing.Point(196, 153)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 22
        Me.PictureBox12.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(11, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 16)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "输入口 7"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox11.Image = My.Resources.Resources.开关_断
        Me.PictureBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox11.Location = New System.Drawing.Point(196, 131)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 20
        Me.PictureBox11.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(11, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 16)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "输入口 6"
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox41.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox41.Image = My.Resources.Resources.开关_断
        Me.PictureBox41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox41.Location = New System.Drawing.Point(196, 109)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox41.TabIndex = 18
        Me.PictureBox41.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Image = My.Resources.Resources.开关_断
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(196, 87)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 18
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Image = My.Resources.Resources.开关_断
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(196, 65)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 16
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Image = My.Resources.Resources.开关_断
        Me.PictureBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox2.Location = New System.Drawing.Point(196, 43)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = My.Resources.Resources.开关_断
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(196, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(11, 111)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(62, 16)
        Me.Label50.TabIndex = 17
        Me.Label50.Text = "输入口 5"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(11, 89)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(62, 16)
        Me.Label54.TabIndex = 17
        Me.Label54.Text = "输入口 4"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(11, 67)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(62, 16)
        Me.Label55.TabIndex = 15
        Me.Label55.Text = "输入口 3"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(11, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(62, 16)
        Me.Label56.TabIndex = 13
        Me.Label56.Text = "输入口 1"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(11, 45)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(62, 16)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "输入口 2"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.Label14)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Label119)
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.Label120)
        Me.GroupBox9.Controls.Add(Me.Label117)
        Me.GroupBox9.Controls.Add(Me.Label118)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(721, 14)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(301, 148)
        Me.GroupBox9.TabIndex = 73
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "模块信息"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Sienna
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(177, 127)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(108, 15)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "- - -"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Sienna
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(177, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(108, 15)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "- - -"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Sienna
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(177, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 15)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "- - -"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(11, 125)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 16)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "发布日期"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(11, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 16)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "硬件版本"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(11, 54)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(160, 16)
        Me.Label119.TabIndex = 32
        Me.Label119.Text = "模块时间"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(11, 79)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 16)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "软件版本"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label120.ForeColor = System.Drawing.Color.Sienna
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(177, 55)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(114, 19)
        Me.Label120.TabIndex = 31
        Me.Label120.Text = "XX:XX:XX"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label117.ForeColor = System.Drawing.Color.Black
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(11, 31)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(160, 16)
        Me.Label117.TabIndex = 29
        Me.Label117.Text = "模块日期"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label118.ForeColor = System.Drawing.Color.Sienna
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(177, 30)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(114, 19)
        Me.Label118.TabIndex = 27
        Me.Label118.Text = "XX-XX-XX"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Panel2)
        Me.GroupBox16.Controls.Add(Me.Label58)
        Me.GroupBox16.Controls.Add(Me.Label57)
        Me.GroupBox16.Controls.Add(Me.Label53)
        Me.GroupBox16.Controls.Add(Me.Label52)
        Me.GroupBox16.Controls.Add(Me.Label51)
        Me.GroupBox16.Controls.Add(Me.Label48)
        Me.GroupBox16.Controls.Add(Me.Label47)
        Me.GroupBox16.Controls.Add(Me.Label46)
        Me.GroupBox16.Controls.Add(Me.Label45)
        Me.GroupBox16.Controls.Add(Me.Label44)
        Me.GroupBox16.Controls.Add(Me.Label41)
        Me.GroupBox16.Controls.Add(Me.Label40)
        Me.GroupBox16.Controls.Add(Me.PictureBox20)
        Me.GroupBox16.Controls.Add(Me.Label39)
        Me.GroupBox16.Controls.Add(Me.PictureBox19)
        Me.GroupBox16.Controls.Add(Me.Label38)
        Me.GroupBox16.Controls.Add(Me.PictureBox18)
        Me.GroupBox16.Controls.Add(Me.Label37)
        Me.GroupBox16.Controls.Add(Me.PictureBox13)
        Me.GroupBox16.Controls.Add(Me.Label36)
        Me.GroupBox16.Controls.Add(Me.PictureBox10)
        Me.GroupBox16.Controls.Add(Me.Label35)
        Me.GroupBox16.Controls.Add(Me.PictureBox9)
        Me.GroupBox16.Controls.Add(Me.Label26)
        Me.GroupBox16.Controls.Add(Me.PictureBox6)
        Me.GroupBox16.Controls.Add(Me.Label19)
        Me.GroupBox16.Controls.Add(Me.PictureBox5)
        Me.GroupBox16.Controls.Add(Me.PictureBox17)
        Me.GroupBox16.Controls.Add(Me.PictureBox16)
        Me.GroupBox16.Controls.Add(Me.PictureBox15)
        Me.GroupBox16.Controls.Add(Me.PictureBox14)
        Me.GroupBox16.Controls.Add(Me.Label49)
        Me.GroupBox16.Controls.Add(Me.Label23)
        Me.GroupBox16.Controls.Add(Me.Label22)
        Me.GroupBox16.Controls.Add(Me.Label42)
        Me.GroupBox16.Controls.Add(Me.Label21)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox16.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox16.Location = New System.Drawing.Point(7, 188)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(447, 384)
        Me.GroupBox16.TabIndex = 72
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "输出口"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.PictureBox81)
        Me.Panel2.Controls.Add(Me.PictureBox103)
        Me.Panel2.Controls.Add(Me.PictureBox39)
        Me.Panel2.Controls.Add(Me.PictureBox104)
        Me.Panel2.Controls.Add(Me.PictureBox44)
        Me.Panel2.Controls.Add(Me.PictureBox101)
        Me.Panel2.Controls.Add(Me.PictureBox42)
        Me.Panel2.Controls.Add(Me.PictureBox102)
        Me.Panel2.Controls.Add(Me.PictureBox43)
        Me.Panel2.Controls.Add(Me.PictureBox99)
        Me.Panel2.Controls.Add(Me.PictureBox46)
        Me.Panel2.Controls.Add(Me.PictureBox100)
        Me.Panel2.Controls.Add(Me.PictureBox45)
        Me.Panel2.Controls.Add(Me.PictureBox97)
        Me.Panel2.Controls.Add(Me.PictureBox48)
        Me.Panel2.Controls.Add(Me.PictureBox98)
        Me.Panel2.Controls.Add(Me.PictureBox47)
        Me.Panel2.Controls.Add(Me.PictureBox95)
        Me.Panel2.Controls.Add(Me.PictureBox50)
        Me.Panel2.Controls.Add(Me.PictureBox96)
        Me.Panel2.Controls.Add(Me.PictureBox49)
        Me.Panel2.Controls.Add(Me.PictureBox93)
        Me.Panel2.Controls.Add(Me.PictureBox52)
        Me.Panel2.Controls.Add(Me.PictureBox94)
        Me.Panel2.Controls.Add(Me.PictureBox51)
        Me.Panel2.Controls.Add(Me.PictureBox91)
        Me.Panel2.Controls.Add(Me.PictureBox54)
        Me.Panel2.Controls.Add(Me.PictureBox92)
        Me.Panel2.Controls.Add(Me.PictureBox53)
        Me.Panel2.Controls.Add(Me.PictureBox89)
        Me.Panel2.Controls.Add(Me.PictureBox56)
        Me.Panel2.Controls.Add(Me.PictureBox90)
        Me.Panel2.Controls.Add(Me.PictureBox55)
        Me.Panel2.Controls.Add(Me.PictureBox87)
        Me.Panel2.Controls.Add(Me.PictureBox58)
        Me.Panel2.Controls.Add(Me.PictureBox88)
        Me.Panel2.Controls.Add(Me.PictureBox57)
        Me.Panel2.Controls.Add(Me.PictureBox85)
        Me.Panel2.Controls.Add(Me.PictureBox60)
        Me.Panel2.Controls.Add(Me.PictureBox86)
        Me.Panel2.Controls.Add(Me.PictureBox59)
        Me.Panel2.Controls.Add(Me.PictureBox83)
        Me.Panel2.Controls.Add(Me.PictureBox62)
        Me.Panel2.Controls.Add(Me.PictureBox84)
        Me.Panel2.Controls.Add(Me.PictureBox61)
        Me.Panel2.Controls.Add(Me.PictureBox64)
        Me.Panel2.Controls.Add(Me.PictureBox82)
        Me.Panel2.Controls.Add(Me.PictureBox63)
        Me.Panel2.Location = New System.Drawing.Point(170, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(94, 355)
        Me.Panel2.TabIndex = 81
        Me.Panel2.Visible = False
        '
        'PictureBox81
        '
        Me.PictureBox81.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox81.Location = New System.Drawing.Point(49, 10)
        Me.PictureBox81.Name = "PictureBox81"
        Me.PictureBox81.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox81.TabIndex = 88
        Me.PictureBox81.TabStop = False
        '
        'PictureBox103
        '
        Me.PictureBox103.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox103.Location = New System.Drawing.Point(49, 318)
        Me.PictureBox103.Name = "PictureBox103"
        Me.PictureBox103.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox103.TabIndex = 110
        Me.PictureBox103.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox39.Image = My.Resources.Resources.output_on
        Me.PictureBox39.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox39.TabIndex = 52
        Me.PictureBox39.TabStop = False
        '
        'PictureBox104
        '
        Me.PictureBox104.Image = My.Resources.Resources.output_off
        Me.PictureBox104.Location = New System.Drawing.Point(49, 318)
        Me.PictureBox104.Name = "PictureBox104"
        Me.PictureBox104.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox104.TabIndex = 109
        Me.PictureBox104.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.Image = My.Resources.Resources.output_on
        Me.PictureBox44.Location = New System.Drawing.Point(10, 38)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox44.TabIndex = 53
        Me.PictureBox44.TabStop = False
        '
        'PictureBox101
        '
        Me.PictureBox101.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox101.Location = New System.Drawing.Point(49, 290)
        Me.PictureBox101.Name = "PictureBox101"
        Me.PictureBox101.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox101.TabIndex = 108
        Me.PictureBox101.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox42.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox42.TabIndex = 55
        Me.PictureBox42.TabStop = False
        '
        'PictureBox102
        '
        Me.PictureBox102.Image = My.Resources.Resources.output_off
        Me.PictureBox102.Location = New System.Drawing.Point(49, 290)
        Me.PictureBox102.Name = "PictureBox102"
        Me.PictureBox102.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox102.TabIndex = 107
        Me.PictureBox102.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox43.Location = New System.Drawing.Point(10, 38)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox43.TabIndex = 56
        Me.PictureBox43.TabStop = False
        '
        'PictureBox99
        '
        Me.PictureBox99.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox99.Location = New System.Drawing.Point(49, 262)
        Me.PictureBox99.Name = "PictureBox99"
        Me.PictureBox99.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox99.TabIndex = 106
        Me.PictureBox99.TabStop = False
        '
        'PictureBox46
        '
        Me.PictureBox46.Image = My.Resources.Resources.output_on
        Me.PictureBox46.Location = New System.Drawing.Point(10, 66)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox46.TabIndex = 57
        Me.PictureBox46.TabStop = False
        '
        'PictureBox100
        '
        Me.PictureBox100.Image = My.Resources.Resources.output_off
        Me.PictureBox100.Location = New System.Drawing.Point(49, 262)
        Me.PictureBox100.Name = "PictureBox100"
        Me.PictureBox100.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox100.TabIndex = 105
        Me.PictureBox100.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox45.Location = New System.Drawing.Point(10, 66)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox45.TabIndex = 58
        Me.PictureBox45.TabStop = False
        '
        'PictureBox97
        '
        Me.PictureBox97.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox97.Location = New System.Drawing.Point(49, 234)
        Me.PictureBox97.Name = "PictureBox97"
        Me.PictureBox97.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox97.TabIndex = 104
        Me.PictureBox97.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = My.Resources.Resources.output_on
        Me.PictureBox48.Location = New System.Drawing.Point(10, 94)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox48.TabIndex = 59
        Me.PictureBox48.TabStop = False
        '
        'PictureBox98
        '
        Me.PictureBox98.Image = My.Resources.Resources.output_off
        Me.PictureBox98.Location = New System.Drawing.Point(49, 234)
        Me.PictureBox98.Name = "PictureBox98"
        Me.PictureBox98.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox98.TabIndex = 103
        Me.PictureBox98.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox47.Location = New System.Drawing.Point(10, 94)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox47.TabIndex = 60
        Me.PictureBox47.TabStop = False
        '
        'PictureBox95
        '
        Me.PictureBox95.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox95.Location = New System.Drawing.Point(49, 206)
        Me.PictureBox95.Name = "PictureBox95"
        Me.PictureBox95.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox95.TabIndex = 102
        Me.PictureBox95.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = My.Resources.Resources.output_on
        Me.PictureBox50.Location = New System.Drawing.Point(10, 122)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox50.TabIndex = 61
        Me.PictureBox50.TabStop = False
        '
        'PictureBox96
        '
        Me.PictureBox96.Image = My.Resources.Resources.output_off
        Me.PictureBox96.Location = New System.Drawing.Point(49, 206)
        Me.PictureBox96.Name = "PictureBox96"
        Me.PictureBox96.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox96.TabIndex = 101
        Me.PictureBox96.TabStop = False
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox49.Location = New System.Drawing.Point(10, 122)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox49.TabIndex = 62
        Me.PictureBox49.TabStop = False
        '
        'PictureBox93
        '
        Me.PictureBox93.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox93.Location = New System.Drawing.Point(49, 178)
        Me.PictureBox93.Name = "PictureBox93"
        Me.PictureBox93.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox93.TabIndex = 100
        Me.PictureBox93.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = My.Resources.Resources.output_on
        Me.PictureBox52.Location = New System.Drawing.Point(10, 150)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox52.TabIndex = 63
        Me.PictureBox52.TabStop = False
        '
        'PictureBox94
        '
        Me.PictureBox94.Image = My.Resources.Resources.output_off
        Me.PictureBox94.Location = New System.Drawing.Point(49, 178)
        Me.PictureBox94.Name = "PictureBox94"
        Me.PictureBox94.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox94.TabIndex = 99
        Me.PictureBox94.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox51.Location = New System.Drawing.Point(10, 150)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox51.TabIndex = 64
        Me.PictureBox51.TabStop = False
        '
        'PictureBox91
        '
        Me.PictureBox91.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox91.Location = New System.Drawing.Point(49, 150)
        Me.PictureBox91.Name = "PictureBox91"
        Me.PictureBox91.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox91.TabIndex = 98
        Me.PictureBox91.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.Image = My.Resources.Resources.output_on
        Me.PictureBox54.Location = New System.Drawing.Point(10, 178)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox54.TabIndex = 65
        Me.PictureBox54.TabStop = False
        '
        'PictureBox92
        '
        Me.PictureBox92.Image = My.Resources.Resources.output_off
        Me.PictureBox92.Location = New System.Drawing.Point(49, 150)
        Me.PictureBox92.Name = "PictureBox92"
        Me.PictureBox92.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox92.TabIndex = 97
        Me.PictureBox92.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox53.Location = New System.Drawing.Point(10, 178)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox53.TabIndex = 66
        Me.PictureBox53.TabStop = False
        '
        'PictureBox89
        '
        Me.PictureBox89.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox89.Location = New System.Drawing.Point(49, 122)
        Me.PictureBox89.Name = "PictureBox89"
        Me.PictureBox89.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox89.TabIndex = 96
        Me.PictureBox89.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.Image = My.Resources.Resources.output_on
        Me.PictureBox56.Location = New System.Drawing.Point(10, 206)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox56.TabIndex = 67
        Me.PictureBox56.TabStop = False
        '
        'PictureBox90
        '
        Me.PictureBox90.Image = My.Resources.Resources.output_off
        Me.PictureBox90.Location = New System.Drawing.Point(49, 122)
        Me.PictureBox90.Name = "PictureBox90"
        Me.PictureBox90.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox90.TabIndex = 95
        Me.PictureBox90.TabStop = False
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox55.Location = New System.Drawing.Point(10, 206)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox55.TabIndex = 68
        Me.PictureBox55.TabStop = False
        '
        'PictureBox87
        '
        Me.PictureBox87.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox87.Location = New System.Drawing.Point(49, 94)
        Me.PictureBox87.Name = "PictureBox87"
        Me.PictureBox87.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox87.TabIndex = 94
        Me.PictureBox87.TabStop = False
        '
        'PictureBox58
        '
        Me.PictureBox58.Image = My.Resources.Resources.output_on
        Me.PictureBox58.Location = New System.Drawing.Point(10, 234)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox58.TabIndex = 69
        Me.PictureBox58.TabStop = False
        '
        'PictureBox88
        '
        Me.PictureBox88.Image = My.Resources.Resources.output_off
        Me.PictureBox88.Location = New System.Drawing.Point(49, 94)
        Me.PictureBox88.Name = "PictureBox88"
        Me.PictureBox88.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox88.TabIndex = 93
        Me.PictureBox88.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox57.Location = New System.Drawing.Point(10, 234)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox57.TabIndex = 70
        Me.PictureBox57.TabStop = False
        '
        'PictureBox85
        '
        Me.PictureBox85.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox85.Location = New System.Drawing.Point(49, 66)
        Me.PictureBox85.Name = "PictureBox85"
        Me.PictureBox85.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox85.TabIndex = 92
        Me.PictureBox85.TabStop = False
        '
        'PictureBox60
        '
        Me.PictureBox60.Image = My.Resources.Resources.output_on
        Me.PictureBox60.Location = New System.Drawing.Point(10, 262)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox60.TabIndex = 71
        Me.PictureBox60.TabStop = False
        '
        'PictureBox86
        '
        Me.PictureBox86.Image = My.Resources.Resources.output_off
        Me.PictureBox86.Location = New System.Drawing.Point(49, 66)
        Me.PictureBox86.Name = "PictureBox86"
        Me.PictureBox86.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox86.TabIndex = 91
        Me.PictureBox86.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox59.Location = New System.Drawing.Point(10, 262)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox59.TabIndex = 72
        Me.PictureBox59.TabStop = False
        '
        'PictureBox83
        '
        Me.PictureBox83.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox83.Location = New System.Drawing.Point(49, 38)
        Me.PictureBox83.Name = "PictureBox83"
        Me.PictureBox83.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox83.TabIndex = 90
        Me.PictureBox83.TabStop = False
        '
        'PictureBox62
        '
        Me.PictureBox62.Image = My.Resources.Resources.output_on
        Me.PictureBox62.Location = New System.Drawing.Point(10, 290)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox62.TabIndex = 73
        Me.PictureBox62.TabStop = False
        '
        'PictureBox84
        '
        Me.PictureBox84.Image = My.Resources.Resources.output_off
        Me.PictureBox84.Location = New System.Drawing.Point(49, 38)
        Me.PictureBox84.Name = "PictureBox84"
        Me.PictureBox84.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox84.TabIndex = 89
        Me.PictureBox84.TabStop = False
        '
        'PictureBox61
        '
        Me.PictureBox61.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox61.Location = New System.Drawing.Point(10, 290)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox61.TabIndex = 74
        Me.PictureBox61.TabStop = False
        '
        'PictureBox64
        '
        Me.PictureBox64.Image = My.Resources.Resources.output_on
        Me.PictureBox64.Location = New System.Drawing.Point(10, 318)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox64.TabIndex = 75
        Me.PictureBox64.TabStop = False
        '
        'PictureBox82
        '
        Me.PictureBox82.Image = My.Resources.Resources.output_off
        Me.PictureBox82.Location = New System.Drawing.Point(49, 10)
        Me.PictureBox82.Name = "PictureBox82"
        Me.PictureBox82.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox82.TabIndex = 87
        Me.PictureBox82.TabStop = False
        '
        'PictureBox63
        '
        Me.PictureBox63.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox63.Location = New System.Drawing.Point(10, 318)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(33, 27)
        Me.PictureBox63.TabIndex = 76
        Me.PictureBox63.TabStop = False
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.Sienna
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(322, 335)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(114, 19)
        Me.Label58.TabIndex = 51
        Me.Label58.Text = "XX:XX:XX"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.Color.Sienna
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(322, 307)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(114, 19)
        Me.Label57.TabIndex = 50
        Me.Label57.Text = "XX:XX:XX"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label53.ForeColor = System.Drawing.Color.Sienna
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(322, 279)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(114, 19)
        Me.Label53.TabIndex = 49
        Me.Label53.Text = "XX:XX:XX"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.ForeColor = System.Drawing.Color.Sienna
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(322, 251)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(114, 19)
        Me.Label52.TabIndex = 48
        Me.Label52.Text = "XX:XX:XX"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.ForeColor = System.Drawing.Color.Sienna
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(322, 223)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(114, 19)
        Me.Label51.TabIndex = 47
        Me.Label51.Text = "XX:XX:XX"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.ForeColor = System.Drawing.Color.Sienna
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(322, 195)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(114, 19)
        Me.Label48.TabIndex = 46
        Me.Label48.Text = "XX:XX:XX"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.Sienna
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(322, 167)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(114, 19)
        Me.Label47.TabIndex = 45
        Me.Label47.Text = "XX:XX:XX"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.Sienna
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(322, 139)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(114, 19)
        Me.Label46.TabIndex = 44
        Me.Label46.Text = "XX:XX:XX"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.ForeColor = System.Drawing.Color.Sienna
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(322, 111)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(114, 19)
        Me.Label45.TabIndex = 43
        Me.Label45.Text = "XX:XX:XX"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.Sienna
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(322, 83)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(114, 19)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "XX:XX:XX"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.Sienna
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(322, 55)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(114, 19)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "XX:XX:XX"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.Sienna
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(322, 27)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(114, 19)
        Me.Label40.TabIndex = 34
        Me.Label40.Text = "XX:XX:XX"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox20.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox20.Location = New System.Drawing.Point(278, 337)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 40
        Me.PictureBox20.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(9, 338)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 16)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = "输出口 12"
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox19.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox19.Location = New System.Drawing.Point(278, 309)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 38
        Me.PictureBox19.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(9, 310)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 16)
        Me.Label38.TabIndex = 37
        Me.Label38.Text = "输出口 11"
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox18.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox18.Location = New System.Drawing.Point(278, 281)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 36
        Me.PictureBox18.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(9, 282)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 16)
        Me.Label37.TabIndex = 35
        Me.Label37.Text = "输出口 10"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox13.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox13.Location = New System.Drawing.Point(278, 253)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 34
        Me.PictureBox13.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(9, 254)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(62, 16)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "输出口 9"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox10.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox10.Location = New System.Drawing.Point(278, 225)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 32
        Me.PictureBox10.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(9, 226)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(62, 16)
        Me.Label35.TabIndex = 31
        Me.Label35.Text = "输出口 8"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox9.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox9.Location = New System.Drawing.Point(278, 197)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 30
        Me.PictureBox9.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(9, 198)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 16)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "输出口 7"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox6.Location = New System.Drawing.Point(278, 169)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 28
        Me.PictureBox6.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(9, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 16)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "输出口 6"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox5.Location = New System.Drawing.Point(278, 141)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 26
        Me.PictureBox5.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox17.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox17.Location = New System.Drawing.Point(278, 113)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 26
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox16.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox16.Location = New System.Drawing.Point(278, 85)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 24
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox15.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox15.Location = New System.Drawing.Point(278, 57)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 22
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox14.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox14.Location = New System.Drawing.Point(278, 29)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 20
        Me.PictureBox14.TabStop = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(9, 142)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(62, 16)
        Me.Label49.TabIndex = 21
        Me.Label49.Text = "输出口 5"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(9, 114)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 16)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "输出口 4"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(9, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 16)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "输出口 3"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(9, 30)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(62, 16)
        Me.Label42.TabIndex = 17
        Me.Label42.Text = "输出口 1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(9, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 16)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "输出口 2"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ListBox1)
        Me.GroupBox13.Controls.Add(Me.Label43)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Location = New System.Drawing.Point(721, 454)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(301, 164)
        Me.GroupBox13.TabIndex = 68
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "报警"
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(43, 50)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(211, 100)
        Me.ListBox1.TabIndex = 12
        Me.ListBox1.Visible = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Red
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(43, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(211, 26)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "报警"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'Frm_Gen6100LT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1151, 698)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Gen6100LT"
        Me.Text = "Frm_Gen6100LT"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
