' Stand-in, not the real runtime: the shipped build was processed with a code-protection tool whose
' runtime unpacks the protected code when Startup is called. These sources are plain, so Startup
' has nothing to unpack and returns at once.
Public NotInheritable Class InfaceValtaLor
    Public Shared Sub Startup()
    End Sub
End Class
