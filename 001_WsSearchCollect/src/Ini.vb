''' <summary>
''' Writes and reads INI values through kernel32 WritePrivateProfileString and GetPrivateProfileString.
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

    ''' <summary>
    ''' Returns the value of Key in Section, or Def when the file, the section or the key is missing.
    ''' </summary>
    Public Shared Function ReadValue(ByVal Section As String, ByVal Key As String, ByVal Def As String, ByVal filepath As String) As String
        Dim temp As New System.Text.StringBuilder(1024)
        GetPrivateProfileString(Section, Key, Def, temp, temp.Capacity, filepath)
        Return temp.ToString()
    End Function
End Class
