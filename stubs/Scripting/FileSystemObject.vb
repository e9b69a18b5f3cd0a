' Stand-in for Windows' scripting runtime (Scripting.FileSystemObject), which the program makes
' with CreateObject by this name. Only FileExists, the one member the program calls, is here; it
' checks the file on disk for real.
Namespace Global.Scripting
    Public Class FileSystemObject
        Public Function FileExists(ByVal ruta As String) As Boolean
            Return System.IO.File.Exists(ruta)
        End Function
    End Class
End Namespace
