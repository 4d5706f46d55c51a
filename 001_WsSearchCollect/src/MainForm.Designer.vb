<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenu5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenu7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenu8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenu4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Gb1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MbSid = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MbEid = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MbJid = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MbUrl = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MbRuleid = New System.Windows.Forms.ComboBox()
        Me.GbRun = New System.Windows.Forms.GroupBox()
        Me.Rc1 = New System.Windows.Forms.RadioButton()
        Me.Rc2 = New System.Windows.Forms.RadioButton()
        Me.Rc3 = New System.Windows.Forms.RadioButton()
        Me.Rc4 = New System.Windows.Forms.RadioButton()
        Me.Gb2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ProxyHost = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ProxyPort = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ProxyUser = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProxyPass = New System.Windows.Forms.TextBox()
        Me.Gb3 = New System.Windows.Forms.GroupBox()
        Me.CsNewBook = New System.Windows.Forms.CheckBox()
        Me.CsEditBook = New System.Windows.Forms.CheckBox()
        Me.CsDelAll = New System.Windows.Forms.CheckBox()
        Me.CsLog = New System.Windows.Forms.CheckBox()
        Me.CsProxy = New System.Windows.Forms.CheckBox()
        Me.CsTime = New System.Windows.Forms.CheckBox()
        Me.CsTimeNum = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CsConnTimeOut = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CsThreadNum = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RuleList = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BRun = New System.Windows.Forms.Button()
        Me.BStop = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.InfoBarz = New System.Windows.Forms.ProgressBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.InfoBarx = New System.Windows.Forms.ProgressBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.InfoState = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.InfoTime = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.InfoBook = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.InfoChapter = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.InfoMeg = New System.Windows.Forms.Label()
        Me.GbErr = New System.Windows.Forms.GroupBox()
        Me.InfoErrTxt = New System.Windows.Forms.RichTextBox()
        Me.Bgw = New System.ComponentModel.BackgroundWorker()
        Me.ReRunTimer = New System.Windows.Forms.Timer(Me.components)
        Me.StateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.Gb1.SuspendLayout()
        Me.GbRun.SuspendLayout()
        Me.Gb2.SuspendLayout()
        Me.Gb3.SuspendLayout()
        Me.GbErr.SuspendLayout()
        CType(Me.MbSid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MbEid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CsTimeNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CsConnTimeOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CsThreadNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu5, Me.ToolStripMenu2, Me.ToolStripMenu4})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(640, 25)
        '
        'ToolStripMenu5
        '
        Me.ToolStripMenu5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu6, Me.ToolStripSeparator1, Me.ToolStripMenu1})
        Me.ToolStripMenu5.Name = "ToolStripMenu5"
        Me.ToolStripMenu5.Text = "系统(&S)"
        Me.ToolStripMenu6.Name = "ToolStripMenu6"
        Me.ToolStripMenu6.Text = "数据库设置(&D)"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripMenu1.Name = "ToolStripMenu1"
        Me.ToolStripMenu1.Text = "退出(&X)"
        '
        'ToolStripMenu2
        '
        Me.ToolStripMenu2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenu3, Me.ToolStripSeparator2, Me.ToolStripMenu7, Me.ToolStripSeparator3, Me.ToolStripMenu8})
        Me.ToolStripMenu2.Name = "ToolStripMenu2"
        Me.ToolStripMenu2.Text = "采集规则(&R)"
        Me.ToolStripMenu3.Name = "ToolStripMenu3"
        Me.ToolStripMenu3.Text = "新建规则(&N)"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripMenu7.Name = "ToolStripMenu7"
        Me.ToolStripMenu7.Text = "规则说明(&H)"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripMenu8.Name = "ToolStripMenu8"
        Me.ToolStripMenu8.Text = "刷新规则列表"
        Me.ToolStripMenu4.Name = "ToolStripMenu4"
        Me.ToolStripMenu4.Text = "关于(&A)"
        '
        'Gb1
        '
        Me.Gb1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.MbSid, Me.Label2, Me.MbEid, Me.Label3, Me.MbJid, Me.Label4, Me.MbUrl, Me.Label5, Me.MbRuleid})
        Me.Gb1.Location = New System.Drawing.Point(12, 32)
        Me.Gb1.Name = "Gb1"
        Me.Gb1.Size = New System.Drawing.Size(300, 172)
        Me.Gb1.Text = "任务参数"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "站群编号"
        '
        'MbSid
        '
        Me.MbSid.Location = New System.Drawing.Point(130, 20)
        Me.MbSid.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.MbSid.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.MbSid.Name = "MbSid"
        Me.MbSid.Size = New System.Drawing.Size(160, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "任务所属站点接口"
        '
        'MbEid
        '
        Me.MbEid.Location = New System.Drawing.Point(130, 48)
        Me.MbEid.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.MbEid.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.MbEid.Name = "MbEid"
        Me.MbEid.Size = New System.Drawing.Size(160, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "操作任务"
        '
        'MbJid
        '
        Me.MbJid.Location = New System.Drawing.Point(130, 76)
        Me.MbJid.Name = "MbJid"
        Me.MbJid.Size = New System.Drawing.Size(160, 21)
        Me.MbJid.Text = "1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "采集目标"
        '
        'MbUrl
        '
        Me.MbUrl.Location = New System.Drawing.Point(130, 104)
        Me.MbUrl.Name = "MbUrl"
        Me.MbUrl.Size = New System.Drawing.Size(160, 21)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "开始规则编号"
        '
        'MbRuleid
        '
        Me.MbRuleid.Location = New System.Drawing.Point(130, 132)
        Me.MbRuleid.Name = "MbRuleid"
        Me.MbRuleid.Size = New System.Drawing.Size(160, 20)
        Me.MbRuleid.Text = "1"
        '
        'GbRun
        '
        Me.GbRun.Controls.AddRange(New System.Windows.Forms.Control() {Me.Rc1, Me.Rc2, Me.Rc3, Me.Rc4})
        Me.GbRun.Location = New System.Drawing.Point(320, 32)
        Me.GbRun.Name = "GbRun"
        Me.GbRun.Size = New System.Drawing.Size(308, 48)
        Me.GbRun.Text = "运行方式"
        '
        'Rc1
        '
        Me.Rc1.Location = New System.Drawing.Point(10, 20)
        Me.Rc1.Checked = True
        Me.Rc1.Name = "Rc1"
        Me.Rc1.Size = New System.Drawing.Size(66, 18)
        Me.Rc1.Text = "方式一"
        '
        'Rc2
        '
        Me.Rc2.Location = New System.Drawing.Point(82, 20)
        Me.Rc2.Name = "Rc2"
        Me.Rc2.Size = New System.Drawing.Size(66, 18)
        Me.Rc2.Text = "方式二"
        '
        'Rc3
        '
        Me.Rc3.Location = New System.Drawing.Point(154, 20)
        Me.Rc3.Name = "Rc3"
        Me.Rc3.Size = New System.Drawing.Size(66, 18)
        Me.Rc3.Text = "方式三"
        '
        'Rc4
        '
        Me.Rc4.Location = New System.Drawing.Point(226, 20)
        Me.Rc4.Name = "Rc4"
        Me.Rc4.Size = New System.Drawing.Size(66, 18)
        Me.Rc4.Text = "方式四"
        '
        'Gb2
        '
        Me.Gb2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.ProxyHost, Me.Label7, Me.ProxyPort, Me.Label8, Me.ProxyUser, Me.Label9, Me.ProxyPass})
        Me.Gb2.Location = New System.Drawing.Point(320, 84)
        Me.Gb2.Name = "Gb2"
        Me.Gb2.Size = New System.Drawing.Size(308, 120)
        Me.Gb2.Text = "代理服务器"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "代理服务器IP"
        '
        'ProxyHost
        '
        Me.ProxyHost.Location = New System.Drawing.Point(100, 20)
        Me.ProxyHost.Name = "ProxyHost"
        Me.ProxyHost.Size = New System.Drawing.Size(196, 21)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "端口"
        '
        'ProxyPort
        '
        Me.ProxyPort.Location = New System.Drawing.Point(100, 44)
        Me.ProxyPort.Name = "ProxyPort"
        Me.ProxyPort.Size = New System.Drawing.Size(196, 21)
        Me.ProxyPort.Text = "80"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "用户"
        '
        'ProxyUser
        '
        Me.ProxyUser.Location = New System.Drawing.Point(100, 68)
        Me.ProxyUser.Name = "ProxyUser"
        Me.ProxyUser.Size = New System.Drawing.Size(196, 21)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "密码"
        '
        'ProxyPass
        '
        Me.ProxyPass.Location = New System.Drawing.Point(100, 92)
        Me.ProxyPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ProxyPass.Name = "ProxyPass"
        Me.ProxyPass.Size = New System.Drawing.Size(196, 21)
        '
        'Gb3
        '
        Me.Gb3.Controls.AddRange(New System.Windows.Forms.Control() {Me.CsNewBook, Me.CsEditBook, Me.CsDelAll, Me.CsLog, Me.CsProxy, Me.CsTime, Me.CsTimeNum, Me.Label18, Me.CsConnTimeOut, Me.Label19, Me.CsThreadNum})
        Me.Gb3.Location = New System.Drawing.Point(12, 210)
        Me.Gb3.Name = "Gb3"
        Me.Gb3.Size = New System.Drawing.Size(616, 100)
        Me.Gb3.Text = "采集选项"
        '
        'CsNewBook
        '
        Me.CsNewBook.AutoSize = True
        Me.CsNewBook.Location = New System.Drawing.Point(10, 20)
        Me.CsNewBook.Checked = True
        Me.CsNewBook.Name = "CsNewBook"
        Me.CsNewBook.Text = "采集入库续更新被删除的书籍"
        '
        'CsEditBook
        '
        Me.CsEditBook.AutoSize = True
        Me.CsEditBook.Location = New System.Drawing.Point(210, 20)
        Me.CsEditBook.Checked = True
        Me.CsEditBook.Name = "CsEditBook"
        Me.CsEditBook.Text = "采集入库后续更换原始书籍"
        '
        'CsDelAll
        '
        Me.CsDelAll.AutoSize = True
        Me.CsDelAll.Location = New System.Drawing.Point(410, 20)
        Me.CsDelAll.Name = "CsDelAll"
        Me.CsDelAll.Text = "生成前先删除现有内容"
        '
        'CsLog
        '
        Me.CsLog.AutoSize = True
        Me.CsLog.Location = New System.Drawing.Point(10, 46)
        Me.CsLog.Name = "CsLog"
        Me.CsLog.Text = "生成运行日志"
        '
        'CsProxy
        '
        Me.CsProxy.AutoSize = True
        Me.CsProxy.Location = New System.Drawing.Point(210, 46)
        Me.CsProxy.Name = "CsProxy"
        Me.CsProxy.Text = "使用代理采集"
        '
        'CsTime
        '
        Me.CsTime.AutoSize = True
        Me.CsTime.Location = New System.Drawing.Point(410, 46)
        Me.CsTime.Name = "CsTime"
        Me.CsTime.Text = "最大采集时间"
        '
        'CsTimeNum
        '
        Me.CsTimeNum.Location = New System.Drawing.Point(530, 44)
        Me.CsTimeNum.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.CsTimeNum.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CsTimeNum.Name = "CsTimeNum"
        Me.CsTimeNum.Size = New System.Drawing.Size(70, 21)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 74)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "连接目标站点超时时间"
        '
        'CsConnTimeOut
        '
        Me.CsConnTimeOut.Location = New System.Drawing.Point(140, 70)
        Me.CsConnTimeOut.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.CsConnTimeOut.Value = New Decimal(New Integer() {30, 0, 0, 0})
        Me.CsConnTimeOut.Name = "CsConnTimeOut"
        Me.CsConnTimeOut.Size = New System.Drawing.Size(60, 21)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(230, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "线程数"
        '
        'CsThreadNum
        '
        Me.CsThreadNum.Location = New System.Drawing.Point(280, 70)
        Me.CsThreadNum.Value = New Decimal(New Integer() {10, 0, 0, 0})
        Me.CsThreadNum.Name = "CsThreadNum"
        Me.CsThreadNum.Size = New System.Drawing.Size(60, 21)
        '
        'GbErr
        '
        Me.GbErr.Controls.AddRange(New System.Windows.Forms.Control() {Me.InfoErrTxt})
        Me.GbErr.Location = New System.Drawing.Point(12, 500)
        Me.GbErr.Name = "GbErr"
        Me.GbErr.Size = New System.Drawing.Size(616, 90)
        Me.GbErr.Text = "错误信息"
        '
        'InfoErrTxt
        '
        Me.InfoErrTxt.Location = New System.Drawing.Point(8, 18)
        Me.InfoErrTxt.ReadOnly = True
        Me.InfoErrTxt.Name = "InfoErrTxt"
        Me.InfoErrTxt.Size = New System.Drawing.Size(600, 64)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 320)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "规则列表"
        '
        'RuleList
        '
        Me.RuleList.Location = New System.Drawing.Point(80, 316)
        Me.RuleList.Name = "RuleList"
        Me.RuleList.Size = New System.Drawing.Size(280, 20)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(370, 314)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 24)
        Me.Button2.Text = "编辑规则"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(458, 314)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 24)
        Me.Button3.Text = "删除规则"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(546, 314)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 24)
        Me.Button1.Text = "保存设置"
        '
        'BRun
        '
        Me.BRun.Location = New System.Drawing.Point(12, 348)
        Me.BRun.Name = "BRun"
        Me.BRun.Size = New System.Drawing.Size(90, 24)
        Me.BRun.Text = "开始采集"
        '
        'BStop
        '
        Me.BStop.Location = New System.Drawing.Point(110, 348)
        Me.BStop.Enabled = False
        Me.BStop.Name = "BStop"
        Me.BStop.Size = New System.Drawing.Size(90, 24)
        Me.BStop.Text = "停止采集"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 384)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "总进度"
        '
        'InfoBarz
        '
        Me.InfoBarz.Location = New System.Drawing.Point(80, 382)
        Me.InfoBarz.Name = "InfoBarz"
        Me.InfoBarz.Size = New System.Drawing.Size(548, 18)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 408)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "当前进度"
        '
        'InfoBarx
        '
        Me.InfoBarx.Location = New System.Drawing.Point(80, 406)
        Me.InfoBarx.Name = "InfoBarx"
        Me.InfoBarx.Size = New System.Drawing.Size(548, 18)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 432)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "状态"
        '
        'InfoState
        '
        Me.InfoState.AutoSize = True
        Me.InfoState.Location = New System.Drawing.Point(80, 432)
        Me.InfoState.Name = "InfoState"
        Me.InfoState.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(330, 432)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "运行时间"
        '
        'InfoTime
        '
        Me.InfoTime.AutoSize = True
        Me.InfoTime.Location = New System.Drawing.Point(398, 432)
        Me.InfoTime.Name = "InfoTime"
        Me.InfoTime.Text = "-"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 454)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "当前书籍"
        '
        'InfoBook
        '
        Me.InfoBook.AutoSize = True
        Me.InfoBook.Location = New System.Drawing.Point(80, 454)
        Me.InfoBook.Name = "InfoBook"
        Me.InfoBook.Text = "-"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(330, 454)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "当前章节"
        '
        'InfoChapter
        '
        Me.InfoChapter.AutoSize = True
        Me.InfoChapter.Location = New System.Drawing.Point(398, 454)
        Me.InfoChapter.Name = "InfoChapter"
        Me.InfoChapter.Text = "-"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 476)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "消息"
        '
        'InfoMeg
        '
        Me.InfoMeg.AutoSize = True
        Me.InfoMeg.Location = New System.Drawing.Point(80, 476)
        Me.InfoMeg.Name = "InfoMeg"
        Me.InfoMeg.Text = "-"
        '
        'Bgw
        '
        Me.Bgw.WorkerReportsProgress = True
        Me.Bgw.WorkerSupportsCancellation = True
        '
        'StateTimer
        '
        Me.StateTimer.Interval = 1000
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 600)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.MenuStrip, Me.Gb1, Me.GbRun, Me.Gb2, Me.Gb3, Me.GbErr, Me.Label10, Me.RuleList, Me.Button2, Me.Button3, Me.Button1, Me.BRun, Me.BStop, Me.Label11, Me.InfoBarz, Me.Label12, Me.InfoBarx, Me.Label13, Me.InfoState, Me.Label14, Me.InfoTime, Me.Label15, Me.InfoBook, Me.Label16, Me.InfoChapter, Me.Label17, Me.InfoMeg})
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MainForm"
        Me.Text = "WsSearchCollect"
        Me.MenuStrip.ResumeLayout(False)
        Me.Gb1.ResumeLayout(False)
        Me.GbRun.ResumeLayout(False)
        Me.Gb2.ResumeLayout(False)
        Me.Gb3.ResumeLayout(False)
        Me.GbErr.ResumeLayout(False)
        CType(Me.MbSid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MbEid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CsTimeNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CsConnTimeOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CsThreadNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip As MenuStrip
    Friend WithEvents ToolStripMenu1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenu5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenu6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenu2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenu3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenu4 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents Gb1 As GroupBox
    Friend WithEvents Gb3 As GroupBox
    Friend WithEvents GbRun As GroupBox
    Friend WithEvents Gb2 As GroupBox
    Friend WithEvents Rc3 As RadioButton
    Friend WithEvents Rc2 As RadioButton
    Friend WithEvents Rc1 As RadioButton
    Friend WithEvents Rc4 As RadioButton
    Friend WithEvents MbSid As NumericUpDown
    Friend WithEvents MbEid As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents MbJid As TextBox
    Friend WithEvents MbUrl As TextBox
    Friend WithEvents MbRuleid As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ProxyPass As TextBox
    Friend WithEvents ProxyUser As TextBox
    Friend WithEvents ProxyPort As TextBox
    Friend WithEvents ProxyHost As TextBox
    Friend WithEvents CsDelAll As CheckBox
    Friend WithEvents CsEditBook As CheckBox
    Friend WithEvents CsNewBook As CheckBox
    Friend WithEvents CsProxy As CheckBox
    Friend WithEvents CsLog As CheckBox
    Friend WithEvents CsTime As CheckBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents CsTimeNum As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents CsConnTimeOut As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents RuleList As ComboBox
    Friend WithEvents GbErr As GroupBox
    Friend WithEvents BRun As Button
    Friend WithEvents InfoBarz As ProgressBar
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents InfoBarx As ProgressBar
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents InfoTime As Label
    Friend WithEvents InfoChapter As Label
    Friend WithEvents InfoBook As Label
    Friend WithEvents InfoState As Label
    Friend WithEvents InfoMeg As Label
    Friend WithEvents InfoErrTxt As RichTextBox
    Friend WithEvents BStop As Button
    Friend WithEvents Bgw As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripMenu7 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents Button3 As Button
    Friend WithEvents ToolStripMenu8 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents CsThreadNum As NumericUpDown
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents ReRunTimer As Timer
    Friend WithEvents StateTimer As Timer
End Class
