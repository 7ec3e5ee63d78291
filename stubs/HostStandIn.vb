' Stand-in for the game client and its updater, host programs that are not rebuilt here.
' It records its own file name and the arguments it was given, one line a start, in a file
' beside itself named after it with ".log" added, so that a run shows what the launcher started.
Module HostStandIn
    Sub Main(ByVal args As String())
        Dim self As String = System.Reflection.Assembly.GetEntryAssembly().Location
        System.IO.File.AppendAllText(self & ".log", System.IO.Path.GetFileName(self) & " " & String.Join(" ", args) & Environment.NewLine)
    End Sub
End Module
