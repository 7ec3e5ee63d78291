''' <summary>
''' Tests the launcher window's start, update and exit buttons by clicking them and checking which
''' program ran and whether the window closed. Each test gets a fresh MainForm, and the constructor
''' first deletes every "*.exe.log" under the startup folder so an earlier run's record cannot
''' satisfy Started. A started program appends its file name and arguments to a ".log" beside
''' itself. Started polls for that file up to 100 times at 100 ms intervals, about ten seconds, and
''' returns its trimmed text, or Nothing if it never appears. The missing-program test moves both
''' program folders aside and restores them in Finally so later tests still find them. It expects
''' one error box per click.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly Launcher As New My_Game_Launcher.MainForm()

    Public Sub New()
        For Each record In IO.Directory.GetFiles(Application.StartupPath, "*.exe.log", IO.SearchOption.AllDirectories)
            IO.File.Delete(record)
        Next
        Launcher.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Launcher.Dispose()
    End Sub

    ''' <summary>What the stand-in at this path recorded of its start, once it has run.</summary>
    Private Shared Function Started(ByVal standIn As String) As String
        Dim record As String = IO.Path.Combine(Application.StartupPath, standIn & ".log")
        For tries = 1 To 100
            Threading.Thread.Sleep(100)
            If IO.File.Exists(record) Then Return IO.File.ReadAllText(record).Trim()
        Next
        Return Nothing
    End Function

    <Theory>
    <InlineData(False, "APB.exe -language=1033")>
    <InlineData(True, "APB.exe -language=1033 -nomoviestartup")>
    Public Sub StartRunsTheGameWithTheMovieChoiceAndCloses(ByVal noMovies As Boolean, ByVal commandLine As String)
        Launcher.NoMovies.Checked = noMovies
        Launcher.StartBtn.PerformClick()
        Assert.Equal(commandLine, Started("Binaries/APB.exe"))
        Assert.True(Launcher.IsDisposed)
    End Sub

    <Fact>
    Public Sub UpdaterRunsTheUpdaterAndStaysOpen()
        Launcher.UpdateBtn.PerformClick()
        Assert.Equal("APBLauncher.exe", Started("Launcher/APBLauncher.exe"))
        Assert.True(Launcher.Visible)
    End Sub

    <Fact>
    Public Sub ExitCloses()
        Launcher.ExitBtn.PerformClick()
        Assert.True(Launcher.IsDisposed)
    End Sub

    <Fact>
    Public Sub AMissingProgramShowsTheErrorBoxAndOnlyStartCloses()
        Dim away As String = Application.StartupPath & "/away"
        IO.Directory.CreateDirectory(away)
        IO.Directory.Move(Application.StartupPath & "/Binaries", away & "/Binaries")
        IO.Directory.Move(Application.StartupPath & "/Launcher", away & "/Launcher")
        Try
            Dim boxes As New List(Of Form)
            ClickWhileOpen(Launcher.UpdateBtn, AddressOf boxes.Add)
            Assert.True(Launcher.Visible)
            ClickWhileOpen(Launcher.StartBtn, AddressOf boxes.Add)
            Assert.True(Launcher.IsDisposed)
            Assert.Equal(2, boxes.Count)
        Finally
            IO.Directory.Move(away & "/Binaries", Application.StartupPath & "/Binaries")
            IO.Directory.Move(away & "/Launcher", Application.StartupPath & "/Launcher")
        End Try
    End Sub
End Class
