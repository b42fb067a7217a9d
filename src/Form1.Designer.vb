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
End Class
