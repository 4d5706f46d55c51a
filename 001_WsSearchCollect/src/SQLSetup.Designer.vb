<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQLSetup
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'InitializeComponent() 调用是 Windows 窗体设计器必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sqlhost = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sqluser = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sqlpass = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sqldata = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sqlys = New System.Windows.Forms.RadioButton()
        Me.sqlyw = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.WebRoot = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.sqlhost, Me.Label3, Me.sqluser, Me.Label4, Me.sqlpass, Me.Label5, Me.sqldata, Me.Label1, Me.sqlys, Me.sqlyw})
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 200)
        Me.GroupBox1.Text = "数据库连接"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "服务器"
        '
        'sqlhost
        '
        Me.sqlhost.Location = New System.Drawing.Point(100, 24)
        Me.sqlhost.Name = "sqlhost"
        Me.sqlhost.Size = New System.Drawing.Size(220, 21)
        Me.sqlhost.Text = "(local)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "用户名"
        '
        'sqluser
        '
        Me.sqluser.Location = New System.Drawing.Point(100, 54)
        Me.sqluser.Name = "sqluser"
        Me.sqluser.Size = New System.Drawing.Size(220, 21)
        Me.sqluser.Text = "sa"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "密码"
        '
        'sqlpass
        '
        Me.sqlpass.Location = New System.Drawing.Point(100, 84)
        Me.sqlpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sqlpass.Name = "sqlpass"
        Me.sqlpass.Size = New System.Drawing.Size(220, 21)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "数据库"
        '
        'sqldata
        '
        Me.sqldata.Location = New System.Drawing.Point(100, 114)
        Me.sqldata.Name = "sqldata"
        Me.sqldata.Size = New System.Drawing.Size(220, 21)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 148)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "验证方式"
        '
        'sqlys
        '
        Me.sqlys.AutoSize = True
        Me.sqlys.Location = New System.Drawing.Point(100, 146)
        Me.sqlys.Checked = True
        Me.sqlys.Name = "sqlys"
        Me.sqlys.Text = "SQL Server 验证"
        '
        'sqlyw
        '
        Me.sqlyw.AutoSize = True
        Me.sqlyw.Location = New System.Drawing.Point(100, 168)
        Me.sqlyw.Name = "sqlyw"
        Me.sqlyw.Text = "Windows 验证"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "网站根目录"
        '
        'WebRoot
        '
        Me.WebRoot.Location = New System.Drawing.Point(100, 220)
        Me.WebRoot.Name = "WebRoot"
        Me.WebRoot.Size = New System.Drawing.Size(248, 21)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(14, 262)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Text = "帮助"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(188, 256)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 24)
        Me.Button1.Text = "保存"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(272, 256)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(76, 24)
        Me.Button2.Text = "取消"
        '
        'SQLSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 294)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.Label6, Me.WebRoot, Me.LinkLabel1, Me.Button1, Me.Button2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "SQLSetup"
        Me.Text = "数据库设置"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents sqlpass As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sqluser As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sqlhost As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sqlys As System.Windows.Forms.RadioButton
    Friend WithEvents sqlyw As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents sqldata As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WebRoot As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
