' Persists the form's run settings to the RunConfig section of the file at SharedStr.ConfigPath,
' and opens the setup, rule and rule-help windows from menu items. SaveRunConfig reads each
' control, passes it through SaveValue, and stores the returned value in RunCfg. After a save,
' RunCfg and the file hold the same values.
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
        ' Disposing the form closes its window and releases its controls.
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Call SaveRunConfig()
    End Sub

    Private Sub ToolStripMenu6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu6.Click
        ' Each click creates a new modeless window, so repeated clicks leave several copies open.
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
        ' The checks run in the order Rc4, Rc3, Rc2, and class 1 is the fallback when none of them
        ' is checked. For example, if Rc3 and Rc2 were both checked, 3 would win.
        Dim RunClass As Short = If(Rc4.Checked, 4, If(Rc3.Checked, 3, If(Rc2.Checked, 2, 1)))
        RunCfg.MbRunClass = SaveValue("MbRunClass", RunClass)
        RunCfg.MbSid = SaveValue("MbSid", CInt(MbSid.Value))
        RunCfg.MbEid = SaveValue("MbEid", CInt(MbEid.Value))
        RunCfg.MbJid = SaveValue("MbJid", MbJid.Text)
        RunCfg.MbUrl = SaveValue("MbUrl", MbUrl.Text)
        ' Val reads only the leading number and gives 0 for empty text, so "12abc" saves as 12
        ' instead of throwing.
        RunCfg.MbRuleid = SaveValue("MbRuleid", CInt(Val(MbRuleid.Text)))
        RunCfg.ProxyHost = SaveValue("ProxyHost", ProxyHost.Text)
        RunCfg.ProxyPort = SaveValue("ProxyPort", CInt(Val(ProxyPort.Text)))
        RunCfg.ProxyUser = SaveValue("ProxyUser", ProxyUser.Text)
        RunCfg.ProxyPass = SaveValue("ProxyPass", ProxyPass.Text)
        RunCfg.CsNewBook = SaveValue("CsNewBook", CsNewBook.Checked)
        RunCfg.CsEditBook = SaveValue("CsEditBook", CsEditBook.Checked)
        RunCfg.CsDelAll = SaveValue("CsDelAll", CsDelAll.Checked)
        RunCfg.CsLog = SaveValue("CsLog", CsLog.Checked)
        RunCfg.CsProxy = SaveValue("CsProxy", CsProxy.Checked)
        RunCfg.CsTime = SaveValue("CsTime", CsTime.Checked)
        RunCfg.CsTimeNum = SaveValue("CsTimeNum", CInt(CsTimeNum.Value))
        RunCfg.CsConnTimeOut = SaveValue("CsConnTimeOut", CInt(CsConnTimeOut.Value))
        RunCfg.CsThreadNum = SaveValue("CsThreadNum", CInt(CsThreadNum.Value))
    End Sub

    ''' <summary>
    ''' Writes Value under Key in the RunConfig section of the file at SharedStr.ConfigPath and returns it.
    ''' </summary>
    Private Function SaveValue(ByVal Key As String, ByVal Value As Object) As Object
        ' CStr stores Booleans as "True" or "False" and numbers as decimal text, so every entry in
        ' the file is a string.
        Ini.WriteValue("RunConfig", Key, CStr(Value), SharedStr.ConfigPath)
        ' Returning the input lets each caller save a setting and assign it to RunCfg in one
        ' statement.
        Return Value
    End Function

End Class
