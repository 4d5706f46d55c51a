''' <summary>
''' Writes INI values through kernel32 WritePrivateProfileString.
''' </summary>
Public Class Ini
    ''' <summary>
    ''' A Declare without Unicode uses ANSI marshalling, so characters outside the system code page
    ''' may not survive.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileString" (ByVal section As String, ByVal key As String, ByVal val As String, ByVal filePath As String) As Long
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileString" (ByVal section As String, ByVal key As String, ByVal def As String, ByVal retVal As System.Text.StringBuilder, ByVal size As Integer, ByVal filePath As String) As Integer

    Public Shared Sub WriteValue(ByVal Section As String, ByVal Key As String, ByVal Value As String, ByVal filepath As String)
        WritePrivateProfileString(Section, Key, Value, filepath)
    End Sub
End Class
