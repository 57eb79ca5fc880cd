' Stands in for System.Diagnostics.Process.Start(fileName) where the program hands a document or a link
' to the desktop (under Windows it opens in the program associated with it; Mono refuses): starts the
' desktop's opener, xdg-open (Debian's xdg-utils), with that one file or link, and returns that process.
' The program writes its paths with "\", which MONO_IOMAP maps for Mono's own file access only, so
' they are handed on with "/".
Namespace Global.GARVEBEX

    Public Class Process
        Inherits System.Diagnostics.Process

        Public Shared Shadows Function Start(ByVal fileName As String) As Process
            Dim proc As New Process
            proc.StartInfo = New ProcessStartInfo("xdg-open", """" & fileName.Replace("\", "/") & """") With {.UseShellExecute = False}
            CType(proc, System.Diagnostics.Process).Start()
            Return proc
        End Function

    End Class

End Namespace
