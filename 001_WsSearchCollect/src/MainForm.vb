Imports ValtaLor
Partial Public Class MainForm
    Private RunCfg As New RunConfig()
    Private RunTime As DateTime
    Private RunThread As Threading.Thread
    Private IsCancelPending As Boolean = False
    Private LogFile As String
    Private CurSearchList As Ws_Rule = New Ws_Rule()

    ''' <summary>
    ''' Runs once, before the first MainForm is built, so InfaceValtaLor starts before any form uses
    ''' it.
    ''' </summary>
    Shared Sub New()
        InfaceValtaLor.Startup()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ToolStripMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu1.Click
        ' Disposing closes the form and frees its controls.
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call SaveRunConfig()
    End Sub

    Private Sub ToolStripMenu6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu6.Click
        Call New SQLSetup().Show()
    End Sub

    Private Sub ToolStripMenu3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu3.Click
        Call New Rule().Show()
    End Sub

    Private Sub ToolStripMenu7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu7.Click
        Call New RuleHelp().Show()
    End Sub

    ''' <summary>
    ''' Copies the run settings from the form into RunCfg and writes each to the file at
    ''' SharedStr.ConfigPath, section RunConfig.
    ''' </summary>
    Private Sub SaveRunConfig()
        Dim RunClass As Short = If(Rc4.Checked, 4, If(Rc3.Checked, 3, If(Rc2.Checked, 2, 1)))
        RunCfg.MbRunClass = RunClass : SaveValue("MbRunClass", RunClass)
        RunCfg.MbSid = CInt(MbSid.Value) : SaveValue("MbSid", CInt(MbSid.Value))
        RunCfg.MbEid = CInt(MbEid.Value) : SaveValue("MbEid", CInt(MbEid.Value))
        RunCfg.MbJid = MbJid.Text : SaveValue("MbJid", MbJid.Text)
        RunCfg.MbUrl = MbUrl.Text : SaveValue("MbUrl", MbUrl.Text)
        RunCfg.MbRuleid = CInt(Val(MbRuleid.Text)) : SaveValue("MbRuleid", CInt(Val(MbRuleid.Text)))
        RunCfg.ProxyHost = ProxyHost.Text : SaveValue("ProxyHost", ProxyHost.Text)
        RunCfg.ProxyPort = CInt(Val(ProxyPort.Text)) : SaveValue("ProxyPort", CInt(Val(ProxyPort.Text)))
        RunCfg.ProxyUser = ProxyUser.Text : SaveValue("ProxyUser", ProxyUser.Text)
        RunCfg.ProxyPass = ProxyPass.Text : SaveValue("ProxyPass", ProxyPass.Text)
        RunCfg.CsNewBook = CsNewBook.Checked : SaveValue("CsNewBook", CsNewBook.Checked)
        RunCfg.CsEditBook = CsEditBook.Checked : SaveValue("CsEditBook", CsEditBook.Checked)
        RunCfg.CsDelAll = CsDelAl.Checked : SaveValue("CsDelAll", CsDelAl.Checked)
        RunCfg.CsLog = CsLog.Checked : SaveValue("CsLog", CsLog.Checked)
        RunCfg.CsProxy = CsProxy.Checked : SaveValue("CsProxy", CsProxy.Checked)
        RunCfg.CsTime = CsTime.Checked : SaveValue("CsTime", CsTime.Checked)
        RunCfg.CsTimeNum = CInt(CsTimeNum.Value) : SaveValue("CsTimeNum", CInt(CsTimeNum.Value))
        RunCfg.CsConnTimeOut = CInt(CsConnTimeOut.Value) : SaveValue("CsConnTimeOut", CInt(CsConnTimeOut.Value))
        RunCfg.CsThreadNum = CInt(CsThreadNum.Value) : SaveValue("CsThreadNum", CInt(CsThreadNum.Value))
    End Sub

    Private Sub SaveValue(ByVal Key As String, ByVal Value As Object)
        Ini.WriteValue("RunConfig", Key, CStr(Value), SharedStr.ConfigPath)
    End Sub

End Class
