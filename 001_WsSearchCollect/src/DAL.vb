' Holds an empty DAL class and MsSql, which keeps one SqlConnection and one SqlCommand; its
' constructors only build the connection and set the command timeout, and nothing here opens a
' connection or runs a command.
Imports System.Data.SqlClient

Public Class DAL

End Class

#Region "  SQL Server 处理类"
Public Class MsSql

    Public Enum ConnClose
        No '不关闭
        Yes '要关闭
    End Enum

    '连接
    Private SqlConn As SqlConnection
    '命令
    Private SqlComm As New SqlCommand

#Region "构造函数"
    '空参数构造函数
    Public Sub New()
    End Sub

    Public Sub New(ByVal ConnectionString As String)
        '创建SqlConnection
        SqlConn = New SqlConnection(ConnectionString)
    End Sub

    ''' <summary>
    ''' Times goes to the command, not the connection, so it limits how long SqlComm may run, in
    ''' seconds.
    ''' </summary>
    Public Sub New(ByVal ConnectionString As String, ByVal Times As Integer)
        '设置超时多少秒 默认30秒
        '创建SqlConnection
        SqlComm.CommandTimeout = Times
        SqlConn = New SqlConnection(ConnectionString)
    End Sub
#End Region

End Class

#End Region
