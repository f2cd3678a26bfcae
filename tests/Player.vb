' Drives the built game in its own process, as a player does, with xdotool. The game keeps its
' user.config in its own temporary HOME, and shows on an Xvfb display of its own: where a second
' Mono program (this test run) is on the same display, the game's keys are lost once a message
' box has closed.
Friend Class Player
    Implements IDisposable

    Private Const Title As String = "ManiacMiner v1.0"
    Private ReadOnly home As String = NewHome()
    Private ReadOnly screen As Process = Process.Start(New ProcessStartInfo("Xvfb", "-displayfd 1 -nolisten tcp") With {.UseShellExecute = False, .RedirectStandardOutput = True})
    Private ReadOnly display As String = ":" & screen.StandardOutput.ReadLine()
    Private window As String
    Friend Running As Process

    Friend Sub Start()
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BlockClicker.exe") & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("HOME") = home
        info.EnvironmentVariables("XDG_DATA_HOME") = home
        info.EnvironmentVariables("DISPLAY") = display
        Running = Process.Start(info)
        FindGame()
    End Sub

    ' Finds the game's window, once it has opened.
    Friend Sub FindGame()
        window = Find(Title)
    End Sub

    ' Clicks the game at a point given in the designer's coordinates; Mono scales the form.
    Friend Sub Click(x As Integer, y As Integer)
        ClickAt(window, x / 687, y / 385)
    End Sub

    ' Answers the Reset User Data question with Yes or No.
    Friend Sub Answer(yes As Boolean)
        ClickAt(Find("Are You Sure"), If(yes, 0.25, 0.75), 0.7)
    End Sub

    Friend Sub PressEscape()
        Xdotool("windowfocus --sync " & window & " key Escape")
    End Sub

    ' Waits until no game window is left open.
    Friend Function Closed() As Boolean
        For i = 1 To 100
            If Xdotool("search --name """ & Title & """") = "" Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ' A value of the saved progress, as user.config holds it.
    Friend Function Saved(name As String) As String
        Dim config As New Xml.XmlDocument()
        config.Load(Directory.GetFiles(home, "user.config", SearchOption.AllDirectories).Single())
        Return config.SelectSingleNode("//setting[@name='" & name & "']/value").InnerText.Trim()
    End Function

    Private Function Find(name As String) As String
        Dim found = Xdotool("search --sync --onlyvisible --name """ & name & """").Split(ChrW(10))(0)
        Threading.Thread.Sleep(500)
        Return found
    End Function

    Private Sub ClickAt(target As String, across As Double, down As Double)
        Dim size = Xdotool("getwindowgeometry --shell " & target).Split(ChrW(10)).Select(Function(line) line.Split("="c)).ToDictionary(Function(pair) pair(0), Function(pair) CInt(pair(1)))
        Xdotool(String.Format("mousemove --window {0} {1} {2} click 1", target, CInt(size("WIDTH") * across), CInt(size("HEIGHT") * down)))
        Threading.Thread.Sleep(200)
    End Sub

    Private Function Xdotool(args As String) As String
        Dim info As New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        info.EnvironmentVariables("DISPLAY") = display
        Using tool = Process.Start(info)
            Dim output = tool.StandardOutput.ReadToEndAsync()
            If Not tool.WaitForExit(20000) Then tool.Kill()
            Return output.Result.Trim()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Running.HasExited Then Running.Kill()
        screen.Kill()
    End Sub
End Class
