<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_MDI
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    ' Menu captions are kept in Tag as "简体|English|繁體"; ShowLanguage picks one.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModelMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HGM4020TMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HFC6100LTMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadConfigMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteConfigMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChineseMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaiwanMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortLabel = New System.Windows.Forms.ToolStripLabel()
        Me.PortBox = New System.Windows.Forms.ToolStripComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.TopLabel = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ModelMenu, Me.ComMenu, Me.LanguageMenu, Me.PortLabel, Me.PortBox})
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenMenu, Me.SaveMenu, Me.ExitMenu})
        Me.FileMenu.Tag = "文件|File|文件"
        Me.OpenMenu.Tag = "打开...|Open...|打開..."
        Me.SaveMenu.Tag = "保存...|Save...|保存..."
        Me.ExitMenu.Tag = "退出|Exit|退出"
        Me.ModelMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HGM4020TMenu, Me.HFC6100LTMenu})
        Me.ModelMenu.Tag = "型号|Model|型號"
        Me.HGM4020TMenu.Text = "HGM4020T"
        Me.HFC6100LTMenu.Text = "HFC6100LT"
        Me.ComMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectMenu, Me.ReadConfigMenu, Me.WriteConfigMenu, Me.DefaultMenu})
        Me.ComMenu.Tag = "通讯|Communication|通訊"
        Me.ConnectMenu.Tag = "连接|Connect|連接"
        Me.ReadConfigMenu.Tag = "读取配置|Read Configuration|讀取配置"
        Me.WriteConfigMenu.Tag = "写入配置|Write Configuration|寫入配置"
        Me.DefaultMenu.Tag = "恢复默认值|Restore Defaults|恢復默認值"
        Me.LanguageMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChineseMenu, Me.EnglishMenu, Me.TaiwanMenu})
        Me.LanguageMenu.Tag = "语言|Language|語言"
        Me.ChineseMenu.Text = "简体中文"
        Me.EnglishMenu.Text = "English"
        Me.TaiwanMenu.Text = "繁體中文"
        Me.PortLabel.Tag = "端口|Port|端口"
        Me.PortBox.Size = New System.Drawing.Size(160, 23)
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel, Me.ProgressBar})
        Me.StatusLabel.Spring = True
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.StatusLabel.Text = NorleNix.Common._AlarmType.断开.ToString()
        Me.ProgressBar.Size = New System.Drawing.Size(200, 16)
        Me.ProgressBar.Visible = False
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Width = 220
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TopLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopLabel.Font = New System.Drawing.Font(Me.Font.FontFamily, 12.0!, System.Drawing.FontStyle.Bold)
        Me.TopLabel.Height = 28
        Me.TopLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Timer1.Interval = 100
        '
        Me.ClientSize = New System.Drawing.Size(1024, 720)
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.Add(Me.TopLabel)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Frm_MDI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu, OpenMenu, SaveMenu, ExitMenu, ModelMenu, HGM4020TMenu, HFC6100LTMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComMenu, ConnectMenu, ReadConfigMenu, WriteConfigMenu, DefaultMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageMenu, ChineseMenu, EnglishMenu, TaiwanMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PortBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents TopLabel As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
