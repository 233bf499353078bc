' Stand-in for Windows' scripting runtime (Scripting.FileSystemObject, a COM class not to be had
' here). CreateObject("Scripting.FileSystemObject") finds this class by its ProgId. It has only
' the member the program calls, answering from the real file system.
Imports System.Runtime.InteropServices

Namespace Scripting
    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        Public Function FileExists(ByVal FileSpec As String) As Boolean
            Return System.IO.File.Exists(FileSpec)
        End Function
    End Class
End Namespace
