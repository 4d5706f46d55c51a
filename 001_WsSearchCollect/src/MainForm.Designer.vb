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
    Friend WithEvents CsDelAl As CheckBox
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
