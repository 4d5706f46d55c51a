' CheckUrl returns exactly the string it is given, including Nothing.
Imports System

Public Class Url

#Region " URL操作函数 "

    Public Shared Function CheckUrl(ByVal [Url] As String) As String
        Return Url
    End Function
#End Region


End Class
