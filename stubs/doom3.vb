' Stand-in for the game, which is a host program and is not rebuilt here: it only appends the
' arguments it was started with, as one line, to doom3.log in its working folder.
Module doom3
    Sub Main(ByVal args() As String)
        System.IO.File.AppendAllText("doom3.log", String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
