''' <summary>
''' Process-wide fields; SQLSetup loads its database settings from SystemIniPath.
''' </summary>
Public Class SharedStr
    ' 总线
    Private Shared SqlConnw As String
    Private Shared SqlConns As String

    ' IDS 数据
    Public Shared SystemIniPath As String
    Public Shared ConfigPath As String
End Class
