' Stand-in for what Windows does when a program hands Process.Start a document or a web address:
' open it with the program set for it. Mono here hands neither to an opener, so this type, compiled
' into the program, takes the place of System's Process for the program's calls and hands the file
' or address to the desktop's opener, xdg-open. A path written with \ is given with /, as
' MONO_IOMAP gives the program's own files. Only the member the program calls is here.
Namespace Global.System.Diagnostics

    Friend Class Process
        Public Shared Sub Start(fileName As String)
            Shell("xdg-open """ & fileName.Replace("\", "/") & """")
        End Sub
    End Class

End Namespace
