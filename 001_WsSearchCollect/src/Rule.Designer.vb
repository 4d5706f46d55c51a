<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rule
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
        Me.Wizards = New WizardBase.WizardControl()
        Me.S1 = New WizardBase.StartStep()
        Me.S2 = New WizardBase.IntermediateStep()
        Me.S3 = New WizardBase.IntermediateStep()
        Me.S4 = New WizardBase.IntermediateStep()
        Me.S5 = New WizardBase.IntermediateStep()
        Me.S6 = New WizardBase.FinishStep()
        Me.S1Txt = New System.Windows.Forms.RichTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ruletitle = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.hosturl = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.listurl = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rulecharset = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.rulelevel = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bookid = New System.Windows.Forms.RichTextBox()
        Me.S3txt = New System.Windows.Forms.RichTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.bookurl = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.booktitle = New System.Windows.Forms.RichTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.bookwriter = New System.Windows.Forms.RichTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.bookstate = New System.Windows.Forms.RichTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.booksum = New System.Windows.Forms.RichTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.bookimg = New System.Windows.Forms.RichTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.booksumreplace = New System.Windows.Forms.RichTextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.errtxt = New System.Windows.Forms.RichTextBox()
        Me.S4txt = New System.Windows.Forms.RichTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.volumeUrl = New System.Windows.Forms.RichTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.volumetitle = New System.Windows.Forms.RichTextBox()
        Me.isqw = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.gbooktitle = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.gvolumeurl = New System.Windows.Forms.TextBox()
        Me.S5txt = New System.Windows.Forms.RichTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chaptername = New System.Windows.Forms.RichTextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chapterurl = New System.Windows.Forms.RichTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chapterrealurl = New System.Windows.Forms.RichTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.rulelevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Wizards
        '
        Me.Wizards.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Wizards.Name = "Wizards"
        Me.Wizards.WizardSteps.AddRange(New WizardBase.WizardStep() {Me.S1, Me.S2, Me.S3, Me.S4, Me.S5, Me.S6})
        '
        'S1
        '
        Me.S1.Controls.AddRange(New System.Windows.Forms.Control() {Me.S1Txt})
        Me.S1.Name = "S1"
        '
        'S1Txt
        '
        Me.S1Txt.ReadOnly = True
        Me.S1Txt.Location = New System.Drawing.Point(20, 20)
        Me.S1Txt.Name = "S1Txt"
        Me.S1Txt.Size = New System.Drawing.Size(500, 300)
        Me.S1Txt.Text = "欢迎使用采集规则向导。" & Global.Microsoft.VisualBasic.ChrW(10) & "按「下一步」依次设置规则的基本信息、书籍信息、目录与分卷、章节。"
        '
        'S2
        '
        Me.S2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.Label1, Me.ruletitle, Me.Label2, Me.hosturl, Me.Label3, Me.listurl, Me.Label5, Me.rulecharset, Me.Label24, Me.rulelevel, Me.Label4, Me.bookid})
        Me.S2.Name = "S2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "第一步：规则的基本信息"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "规则名称"
        '
        'ruletitle
        '
        Me.ruletitle.Location = New System.Drawing.Point(120, 50)
        Me.ruletitle.Name = "ruletitle"
        Me.ruletitle.Size = New System.Drawing.Size(400, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "站点地址"
        '
        'hosturl
        '
        Me.hosturl.Location = New System.Drawing.Point(120, 84)
        Me.hosturl.Name = "hosturl"
        Me.hosturl.Size = New System.Drawing.Size(400, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "列表页地址"
        '
        'listurl
        '
        Me.listurl.Location = New System.Drawing.Point(120, 118)
        Me.listurl.Name = "listurl"
        Me.listurl.Size = New System.Drawing.Size(400, 21)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "网页编码"
        '
        'rulecharset
        '
        Me.rulecharset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.rulecharset.Items.AddRange(New Object() {"gb2312", "utf-8", "gbk", "big5"})
        Me.rulecharset.Location = New System.Drawing.Point(120, 152)
        Me.rulecharset.Name = "rulecharset"
        Me.rulecharset.Size = New System.Drawing.Size(400, 21)
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(20, 190)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "规则级别"
        '
        'rulelevel
        '
        Me.rulelevel.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rulelevel.Location = New System.Drawing.Point(120, 186)
        Me.rulelevel.Name = "rulelevel"
        Me.rulelevel.Size = New System.Drawing.Size(400, 21)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 224)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "书号规则"
        '
        'bookid
        '
        Me.bookid.Location = New System.Drawing.Point(120, 220)
        Me.bookid.Name = "bookid"
        Me.bookid.Size = New System.Drawing.Size(400, 60)
        '
        'S3
        '
        Me.S3.Controls.AddRange(New System.Windows.Forms.Control() {Me.S3txt, Me.Label7, Me.bookurl, Me.Label8, Me.booktitle, Me.Label9, Me.bookwriter, Me.Label10, Me.bookstate, Me.Label11, Me.booksum, Me.Label12, Me.bookimg, Me.Label19, Me.booksumreplace, Me.Label18, Me.errtxt})
        Me.S3.Name = "S3"
        '
        'S3txt
        '
        Me.S3txt.ReadOnly = True
        Me.S3txt.Location = New System.Drawing.Point(20, 10)
        Me.S3txt.Name = "S3txt"
        Me.S3txt.Size = New System.Drawing.Size(500, 30)
        Me.S3txt.Text = "第二步：书籍信息页上各项内容的规则。"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "书籍页地址"
        '
        'bookurl
        '
        Me.bookurl.Location = New System.Drawing.Point(120, 50)
        Me.bookurl.Name = "bookurl"
        Me.bookurl.Size = New System.Drawing.Size(400, 21)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "书名"
        '
        'booktitle
        '
        Me.booktitle.Location = New System.Drawing.Point(120, 90)
        Me.booktitle.Name = "booktitle"
        Me.booktitle.Size = New System.Drawing.Size(400, 34)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 134)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "作者"
        '
        'bookwriter
        '
        Me.bookwriter.Location = New System.Drawing.Point(120, 130)
        Me.bookwriter.Name = "bookwriter"
        Me.bookwriter.Size = New System.Drawing.Size(400, 34)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "状态"
        '
        'bookstate
        '
        Me.bookstate.Location = New System.Drawing.Point(120, 170)
        Me.bookstate.Name = "bookstate"
        Me.bookstate.Size = New System.Drawing.Size(400, 34)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 214)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "简介"
        '
        'booksum
        '
        Me.booksum.Location = New System.Drawing.Point(120, 210)
        Me.booksum.Name = "booksum"
        Me.booksum.Size = New System.Drawing.Size(400, 34)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 254)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "封面"
        '
        'bookimg
        '
        Me.bookimg.Location = New System.Drawing.Point(120, 250)
        Me.bookimg.Name = "bookimg"
        Me.bookimg.Size = New System.Drawing.Size(400, 34)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 294)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "简介替换"
        '
        'booksumreplace
        '
        Me.booksumreplace.Location = New System.Drawing.Point(120, 290)
        Me.booksumreplace.Name = "booksumreplace"
        Me.booksumreplace.Size = New System.Drawing.Size(400, 34)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(20, 334)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "错误页标识"
        '
        'errtxt
        '
        Me.errtxt.Location = New System.Drawing.Point(120, 330)
        Me.errtxt.Name = "errtxt"
        Me.errtxt.Size = New System.Drawing.Size(400, 34)
        '
        'S4
        '
        Me.S4.Controls.AddRange(New System.Windows.Forms.Control() {Me.S4txt, Me.Label13, Me.volumeUrl, Me.Label21, Me.volumetitle, Me.isqw, Me.Label17, Me.Label23, Me.gbooktitle, Me.Label20, Me.gvolumeurl})
        Me.S4.Name = "S4"
        '
        'S4txt
        '
        Me.S4txt.ReadOnly = True
        Me.S4txt.Location = New System.Drawing.Point(20, 10)
        Me.S4txt.Name = "S4txt"
        Me.S4txt.Size = New System.Drawing.Size(500, 30)
        Me.S4txt.Text = "第三步：目录与分卷的规则。"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "目录页地址"
        '
        'volumeUrl
        '
        Me.volumeUrl.Location = New System.Drawing.Point(120, 50)
        Me.volumeUrl.Name = "volumeUrl"
        Me.volumeUrl.Size = New System.Drawing.Size(400, 50)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 114)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "分卷名"
        '
        'volumetitle
        '
        Me.volumetitle.Location = New System.Drawing.Point(120, 110)
        Me.volumetitle.Name = "volumetitle"
        Me.volumetitle.Size = New System.Drawing.Size(400, 50)
        '
        'isqw
        '
        Me.isqw.AutoSize = True
        Me.isqw.Location = New System.Drawing.Point(120, 172)
        Me.isqw.Name = "isqw"
        Me.isqw.Text = "全网"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(180, 174)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "勾选后填写全网书名与全网目录地址的规则"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(20, 208)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "全网书名"
        '
        'gbooktitle
        '
        Me.gbooktitle.Enabled = False
        Me.gbooktitle.Location = New System.Drawing.Point(120, 204)
        Me.gbooktitle.Name = "gbooktitle"
        Me.gbooktitle.Size = New System.Drawing.Size(400, 21)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 242)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "全网目录地址"
        '
        'gvolumeurl
        '
        Me.gvolumeurl.Enabled = False
        Me.gvolumeurl.Location = New System.Drawing.Point(120, 238)
        Me.gvolumeurl.Name = "gvolumeurl"
        Me.gvolumeurl.Size = New System.Drawing.Size(400, 21)
        '
        'S5
        '
        Me.S5.Controls.AddRange(New System.Windows.Forms.Control() {Me.S5txt, Me.Label22, Me.Label14, Me.chaptername, Me.Label15, Me.chapterurl, Me.Label25, Me.chapterrealurl})
        Me.S5.Name = "S5"
        '
        'S5txt
        '
        Me.S5txt.ReadOnly = True
        Me.S5txt.Location = New System.Drawing.Point(20, 10)
        Me.S5txt.Name = "S5txt"
        Me.S5txt.Size = New System.Drawing.Size(500, 30)
        Me.S5txt.Text = "第四步：章节的规则。"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "章节名与章节地址取自目录页。"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "章节名"
        '
        'chaptername
        '
        Me.chaptername.Location = New System.Drawing.Point(120, 80)
        Me.chaptername.Name = "chaptername"
        Me.chaptername.Size = New System.Drawing.Size(400, 50)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 144)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "章节地址"
        '
        'chapterurl
        '
        Me.chapterurl.Location = New System.Drawing.Point(120, 140)
        Me.chapterurl.Name = "chapterurl"
        Me.chapterurl.Size = New System.Drawing.Size(400, 50)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(20, 204)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "章节真实地址"
        '
        'chapterrealurl
        '
        Me.chapterrealurl.Location = New System.Drawing.Point(120, 200)
        Me.chapterrealurl.Name = "chapterrealurl"
        Me.chapterrealurl.Size = New System.Drawing.Size(400, 50)
        '
        'S6
        '
        Me.S6.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label16})
        Me.S6.Name = "S6"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "规则设置完成。"
        '
        'Rule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 440)
        Me.Controls.Add(Me.Wizards)
        Me.Name = "Rule"
        Me.Text = "采集规则向导"
        CType(Me.rulelevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Wizards As WizardBase.WizardControl
    Friend WithEvents S1 As WizardBase.StartStep
    Friend WithEvents S2 As WizardBase.IntermediateStep
    Friend WithEvents S6 As WizardBase.FinishStep
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents listurl As System.Windows.Forms.TextBox
    Friend WithEvents hosturl As System.Windows.Forms.TextBox
    Friend WithEvents ruletitle As System.Windows.Forms.TextBox
    Friend WithEvents bookid As System.Windows.Forms.RichTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents S1Txt As System.Windows.Forms.RichTextBox
    Friend WithEvents S3 As WizardBase.IntermediateStep
    Friend WithEvents S4 As WizardBase.IntermediateStep
    Friend WithEvents rulecharset As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents booktitle As System.Windows.Forms.RichTextBox
    Friend WithEvents volumeUrl As System.Windows.Forms.RichTextBox
    Friend WithEvents bookimg As System.Windows.Forms.RichTextBox
    Friend WithEvents bookstate As System.Windows.Forms.RichTextBox
    Friend WithEvents booksum As System.Windows.Forms.RichTextBox
    Friend WithEvents bookwriter As System.Windows.Forms.RichTextBox
    Friend WithEvents bookurl As System.Windows.Forms.TextBox
    Friend WithEvents chapterurl As System.Windows.Forms.RichTextBox
    Friend WithEvents chaptername As System.Windows.Forms.RichTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents S3txt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents errtxt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents booksumreplace As System.Windows.Forms.RichTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents gvolumeurl As System.Windows.Forms.TextBox
    Friend WithEvents isqw As System.Windows.Forms.CheckBox
    Friend WithEvents S5 As WizardBase.IntermediateStep
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents S4txt As System.Windows.Forms.RichTextBox
    Friend WithEvents volumetitle As System.Windows.Forms.RichTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents S5txt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents gbooktitle As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents rulelevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents chapterrealurl As System.Windows.Forms.RichTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
