' The collector's jobs, driven through its own forms. Windows need a display (xvfb-run).
Public Class CollectorTests

    ''' <summary>
    ''' Returns the path of a fresh temporary file holding Text, which overwrites the empty file
    ''' GetTempFileName creates.
    ''' </summary>
    Private Shared Function TempFile(ByVal Text As String) As String
        Dim Path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(Path, Text)
        Return Path
    End Function

    <Fact>
    Public Sub SaveWritesTheFormIntoTheConfigFile()
        ' MbSid appears in two sections, so the result shows whether saving touches only the
        ' [RunConfig] key; bare LF endings still split in ReadAllLines.
        SharedStr.ConfigPath = TempFile("[Other]" & vbLf & "MbSid=9" & vbLf & "[RunConfig]" & vbLf & "MbSid=5" & vbLf)
        Using Form As New MainForm()
            Form.Show()
            Form.MbSid.Value = 7
            Form.Rc3.Checked = True
            Form.CsDelAll.Checked = True
            Form.MbUrl.Text = "http://novels.example/list"
            Form.ProxyPort.Text = "8080"
            Form.Button1.PerformClick()
        End Using
        Dim Lines As String() = IO.File.ReadAllLines(SharedStr.ConfigPath)
        ' The stale value in the section is replaced, the other section is left alone.
        Assert.Equal({"[Other]", "MbSid=9", "[RunConfig]", "MbSid=7"}, Lines.Take(4))
        ' Checking Rc3 is stored as MbRunClass=3, so the chosen option is saved as its number.
        Assert.Contains("MbRunClass=3", Lines)
        Assert.Contains("CsDelAll=True", Lines)
        Assert.Contains("MbUrl=http://novels.example/list", Lines)
        Assert.Contains("ProxyPort=8080", Lines)
        ' CsThreadNum is never set here, so 10 is the form's default, written out even though
        ' untouched.
        Assert.Contains("CsThreadNum=10", Lines)
    End Sub

    <Fact>
    Public Sub ExitDisposesTheMainWindow()
        ' No Using block: the exit click itself must dispose the form.
        Dim Form As New MainForm()
        Form.Show()
        Form.ToolStripMenu1.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub MenuItemsOpenTheirWindows()
        Using Form As New MainForm()
            Form.Show()
            Form.ToolStripMenu6.PerformClick()
            Form.ToolStripMenu3.PerformClick()
            Form.ToolStripMenu7.PerformClick()
            ' Application.OpenForms lists every open form in the process, so the three clicks must
            ' have opened exactly one of each window.
            Dim Opened = Application.OpenForms.Cast(Of Form)().ToList()
            Assert.Single(Opened.OfType(Of SQLSetup)())
            Assert.Single(Opened.OfType(Of Rule)())
            Assert.Single(Opened.OfType(Of RuleHelp)())
            Assert.Contains("gb2312", Opened.OfType(Of RuleHelp)().Single().RichTextBox1.Text)
            ' The child windows sit outside the Using, so they are disposed here rather than left
            ' open for later tests.
            Opened.ForEach(Sub(F) If F IsNot Form Then F.Dispose())
        End Using
    End Sub

    <Fact>
    Public Sub RuleWizardSelectsTheFirstCharsetAndIsqwTogglesItsFields()
        Using Form As New Rule()
            Form.Show()
            ' The wizard starts on the first charset, and the title and volume fields stay
            ' disabled until isqw is ticked.
            Assert.Equal("gb2312", Form.rulecharset.Text)
            Assert.False(Form.gbooktitle.Enabled)
            ' A user's click: CheckBox.OnClick ticks the box, then raises Click.
            Dim Click = GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Click.Invoke(Form.isqw, {EventArgs.Empty})
            Assert.True(Form.isqw.Checked)
            Assert.True(Form.gbooktitle.Enabled AndAlso Form.gvolumeurl.Enabled)
            ' A second click unticks isqw and disables both fields again.
            Click.Invoke(Form.isqw, {EventArgs.Empty})
            Assert.False(Form.gbooktitle.Enabled OrElse Form.gvolumeurl.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DatabaseSetupLoadsTheSavedSettings()
        ' The spaces around the sqlhost key and value check that loading trims them.
        SharedStr.SystemIniPath = TempFile("[Database]" & vbLf & "sqlhost = dbserver " & vbLf & "SQLDATA=novels" & vbLf & "sqlyw=True" & vbLf & "WebRoot=/srv/www" & vbLf)
        Using Form As New SQLSetup()
            Form.Show()
            Assert.Equal("dbserver", Form.sqlhost.Text)
            Assert.Equal("novels", Form.sqldata.Text)
            Assert.Equal("/srv/www", Form.WebRoot.Text)
            Assert.True(Form.sqlyw.Checked)
            Assert.False(Form.sqlys.Checked)
            ' A key the file lacks keeps the field's default.
            Assert.Equal("sa", Form.sqluser.Text)
        End Using
    End Sub
End Class
