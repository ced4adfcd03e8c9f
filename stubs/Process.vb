' Stand-in for System.Diagnostics.Process, built only off Windows: Mono no longer hands a document
' or a folder to the desktop, so Start(fileName) passes the path, with / for \, to xdg-open.
Public Class Process
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Return System.Diagnostics.Process.Start("xdg-open", """" & fileName.Replace("\", "/") & """")
    End Function
End Class
