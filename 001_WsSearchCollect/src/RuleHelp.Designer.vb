<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RuleHelp
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Text = "采集规则说明" & Global.Microsoft.VisualBasic.ChrW(10) & "规则名称：规则在列表中显示的名字。" & Global.Microsoft.VisualBasic.ChrW(10) & "站点地址 / 列表页地址：目标站点的首页与书籍列表页。" & Global.Microsoft.VisualBasic.ChrW(10) & "网页编码：目标站点网页的字符集，默认 gb2312。" & Global.Microsoft.VisualBasic.ChrW(10) & "规则级别：数字，默认 1。" & Global.Microsoft.VisualBasic.ChrW(10) & "书号规则：从列表页取得书号的规则。" & Global.Microsoft.VisualBasic.ChrW(10) & "书籍页地址、书名、作者、状态、简介、封面：书籍信息页上各项内容的规则。" & Global.Microsoft.VisualBasic.ChrW(10) & "简介替换：简介中要替换掉的内容。错误页标识：目标站点错误页上的文字。" & Global.Microsoft.VisualBasic.ChrW(10) & "目录页地址、分卷名：目录页与其中分卷的规则。" & Global.Microsoft.VisualBasic.ChrW(10) & "全网：勾选后可填写全网书名与全网目录地址的规则。" & Global.Microsoft.VisualBasic.ChrW(10) & "章节名、章节地址、章节真实地址：目录页上各章节的规则。"
        '
        'RuleHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 300)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Name = "RuleHelp"
        Me.Text = "规则说明"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
