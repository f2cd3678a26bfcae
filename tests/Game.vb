' Opens Form1 in this test process as the program opens it, with My.Settings kept in a temporary
' folder, never the user's.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Game

    Friend ReadOnly Settings As Global.BlockClicker.My.MySettings = OpenSettings()

    Friend Function NewHome() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Private Function OpenSettings() As Global.BlockClicker.My.MySettings
        ' Mono keeps user.config under XDG_DATA_HOME.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", NewHome())
        Return Global.BlockClicker.My.MySettings.Default
    End Function

    ' Starts from the default settings, sets the saved progress and opens the game on it.
    Friend Function NewGame(Optional saved As Action(Of Global.BlockClicker.My.MySettings) = Nothing) As Form1
        Settings.Reset()
        If saved IsNot Nothing Then saved(Settings)
        Return Reopen()
    End Function

    ' Opens the game on what the settings hold now. The timers tick only when a test says so.
    Friend Function Reopen() As Form1
        Dim form As New Form1()
        form.Show()
        form.tmrBux.Stop()
        form.tmrSave.Stop()
        Return form
    End Function

    ' Raises an event through its protected On method, as a real tick or mouse press does.
    Friend Sub Raise(target As Object, onEvent As String, args As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    Friend Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub
End Module
