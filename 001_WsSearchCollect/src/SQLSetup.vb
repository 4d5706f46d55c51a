''' <summary>
''' Setup window for the database connection and web root; its controls are declared in the designer
''' part.
''' </summary>
Public Class SQLSetup

#Region "窗体事件"
    ''' <summary>
    ''' Fills the fields from the Database section of the file at SharedStr.SystemIniPath; a field
    ''' whose key is missing keeps its default.
    ''' </summary>
    Private Sub SQLSetup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim IniFile As String = SharedStr.SystemIniPath
        sqlhost.Text = Ini.ReadValue("Database", "sqlhost", sqlhost.Text, IniFile)
        sqluser.Text = Ini.ReadValue("Database", "sqluser", sqluser.Text, IniFile)
        sqlpass.Text = Ini.ReadValue("Database", "sqlpass", sqlpass.Text, IniFile)
        sqldata.Text = Ini.ReadValue("Database", "sqldata", sqldata.Text, IniFile)
        sqlyw.Checked = Ini.ReadValue("Database", "sqlyw", sqlyw.Checked, IniFile)
        sqlys.Checked = Not sqlyw.Checked
        WebRoot.Text = Ini.ReadValue("Database", "WebRoot", WebRoot.Text, IniFile)
    End Sub

#End Region
End Class
