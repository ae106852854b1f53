' Stand-in for Windows' rundll32 and the dialogs it opens (Internet Options, the history
' cleaner), which are the host's: it appends its arguments, as given, as a line to rundll32.log
' in the working directory, and exits.
Module rundll32

    Sub Main(ByVal args As String())
        IO.File.AppendAllText("rundll32.log", String.Join(" ", args) & vbLf)
    End Sub

End Module
