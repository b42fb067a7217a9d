<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents SkinEngine1 As Sunisoft.IrisSkin.SkinEngine
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1添加任务 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6开始所有任务 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5停止所有任务 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4删除所有任务 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2退出软件 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3软件设置 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 开启老板键ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 开机自动启动ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 发送到桌面ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1IE添加任务 As System.Windows.Forms.Timer
    Friend WithEvents WebBrowser1数据列表 As System.Windows.Forms.WebBrowser
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents WebBrowser2统计表 As System.Windows.Forms.WebBrowser
    Friend WithEvents DataGridView1历史价格表 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1历史价格ts As System.Windows.Forms.Label
    Friend WithEvents Label2最高价格 As System.Windows.Forms.Label
    Friend WithEvents Label2最低价格 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripStatusLabel1状态 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 设置监控频率ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Timer1监控 As System.Windows.Forms.Timer
    Friend WithEvents 历史价格 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 历史日期 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripStatusLabel1监控频率 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1秒 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabel1倒时计 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1正在更新 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1托盘右键 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 显示窗口ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Private Sub InitializeComponent()
        Me.ToolStripButton1添加任务 = New ToolStripButton("添加任务")
        Me.ToolStripButton6开始所有任务 = New ToolStripButton("开始所有任务")
        Me.ToolStripButton5停止所有任务 = New ToolStripButton("停止所有任务")
        Me.ToolStripButton4删除所有任务 = New ToolStripButton("删除所有任务")
        Me.ToolStripButton3软件设置 = New ToolStripDropDownButton("软件设置")
        Me.设置监控频率ToolStripMenuItem = New ToolStripMenuItem("设置监控频率")
        Me.ToolStripMenuItem5 = New ToolStripSeparator
        Me.开启老板键ToolStripMenuItem = New ToolStripMenuItem("开启老板键")
        Me.ToolStripMenuItem1 = New ToolStripSeparator
        Me.开机自动启动ToolStripMenuItem = New ToolStripMenuItem("开机自动启动")
        Me.ToolStripMenuItem2 = New ToolStripSeparator
        Me.发送到桌面ToolStripMenuItem = New ToolStripMenuItem("发送到桌面")
        Me.ToolStripMenuItem3 = New ToolStripSeparator
        Me.ToolStripButton1 = New ToolStripButton
        Me.ToolStripButton2退出软件 = New ToolStripButton("退出软件")
        Me.ToolStrip1 = New ToolStrip
        Me.ToolStripStatusLabel1状态 = New ToolStripStatusLabel("状态")
        Me.ToolStripStatusLabel1监控频率 = New ToolStripStatusLabel("监控频率")
        Me.ToolStripStatusLabel1倒时计 = New ToolStripStatusLabel("倒时计")
        Me.ToolStripStatusLabel1正在更新 = New ToolStripStatusLabel("正在更新")
        Me.StatusStrip1 = New StatusStrip
        Me.WebBrowser1数据列表 = New WebBrowser With {.Dock = DockStyle.Fill}
        Me.WebBrowser2统计表 = New WebBrowser With {.Dock = DockStyle.Fill}
        Me.历史价格 = New DataGridViewTextBoxColumn With {.HeaderText = "历史价格"}
        Me.历史日期 = New DataGridViewTextBoxColumn With {.HeaderText = "历史日期"}
        Me.DataGridView1历史价格表 = New DataGridView With {.Dock = DockStyle.Left}
        Me.Label1历史价格ts = New Label With {.Text = "历史价格", .Dock = DockStyle.Top}
        Me.Label2最高价格 = New Label With {.Text = "最高价格", .Dock = DockStyle.Top}
        Me.Label2最低价格 = New Label With {.Text = "最低价格", .Dock = DockStyle.Top}
        Me.SplitContainer1 = New SplitContainer With {.Dock = DockStyle.Fill}
        Me.显示窗口ToolStripMenuItem = New ToolStripMenuItem("显示窗口")
        Me.ContextMenuStrip1托盘右键 = New ContextMenuStrip
        Me.NotifyIcon1 = New NotifyIcon With {.ContextMenuStrip = Me.ContextMenuStrip1托盘右键}
        Me.ToolStripButton3软件设置.DropDownItems.AddRange(New ToolStripItem() {Me.设置监控频率ToolStripMenuItem, Me.ToolStripMenuItem5, Me.开启老板键ToolStripMenuItem, Me.ToolStripMenuItem1, Me.开机自动启动ToolStripMenuItem, Me.ToolStripMenuItem2, Me.发送到桌面ToolStripMenuItem, Me.ToolStripMenuItem3})
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripButton1添加任务, Me.ToolStripButton6开始所有任务, Me.ToolStripButton5停止所有任务, Me.ToolStripButton4删除所有任务, Me.ToolStripButton3软件设置, Me.ToolStripButton1, Me.ToolStripButton2退出软件})
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel1状态, Me.ToolStripStatusLabel1监控频率, Me.ToolStripStatusLabel1倒时计, Me.ToolStripStatusLabel1正在更新})
        Me.DataGridView1历史价格表.Columns.AddRange(New DataGridViewColumn() {Me.历史价格, Me.历史日期})
        Me.SplitContainer1.Panel1.Controls.Add(Me.WebBrowser1数据列表)
        Me.SplitContainer1.Panel2.Controls.AddRange(New Control() {Me.WebBrowser2统计表, Me.DataGridView1历史价格表, Me.Label2最低价格, Me.Label2最高价格, Me.Label1历史价格ts})
        Me.ContextMenuStrip1托盘右键.Items.AddRange(New ToolStripItem() {Me.显示窗口ToolStripMenuItem})
        Me.ClientSize = New Size(900, 600)
        Me.Controls.AddRange(New Control() {Me.SplitContainer1, Me.StatusStrip1, Me.ToolStrip1})
    End Sub
End Class
