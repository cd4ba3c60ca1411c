Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' DorvoTix.exe started as a user starts it, under Mono, on a screen of its own with its settings
''' in a folder of its own; xdotool finds its windows and clicks for the user.
''' </summary>
Public Class ProgramTests
    Implements IDisposable

    Private ReadOnly settings As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly screen As Process
    Private ReadOnly display As String
    Private program As Process

    Public Sub New()
        screen = Process.Start(New ProcessStartInfo("Xvfb", "-displayfd 1 -screen 0 1280x800x24") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        display = ":" & screen.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not program.HasExited Then program.Kill()
        screen.Kill()
        If Directory.Exists(settings) Then Directory.Delete(settings, True)
    End Sub

    ''' <summary>A clock offset in seconds starts the program in a time namespace of its own whose
    ''' clock, and so the time since start, is that much later.</summary>
    Private Sub Start(ByVal arguments As String, Optional ByVal clockOffset As Integer = 0)
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DorvoTix.exe") & """ " & arguments)
        If clockOffset > 0 Then start = New ProcessStartInfo("unshare", "-r -T --monotonic " & clockOffset & " mono " & start.Arguments)
        start.UseShellExecute = False
        start.EnvironmentVariables("DISPLAY") = display
        start.EnvironmentVariables("XDG_DATA_HOME") = settings
        program = Process.Start(start)
    End Sub

    Private Function XDoTool(ByVal arguments As String) As String
        Dim start As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        start.EnvironmentVariables("DISPLAY") = display
        Using tool As Process = Process.Start(start)
            Dim output As String = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>Waits for the Information window and returns its id, or "" when none opens.</summary>
    Private Function InformationWindow() As String
        Dim found As String = ""
        For i As Integer = 1 To 60
            found = XDoTool("search --name ""^Information : DorvoTix$""")
            If found <> "" Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Return found
    End Function

    <Fact>
    Public Sub InfoOnTheCommandLineOpensTheInformationWindow()
        Start("/info")
        Assert.NotEmpty(InformationWindow())
    End Sub

    <Fact>
    Public Sub InformationWindowCountsTheMinutesSinceStartPastTwentyThreeDays()
        ' 2,000,000 s is 33,333 minutes, more than a Short holds.
        Start("/info", 2000000)
        Assert.NotEmpty(InformationWindow())
        Threading.Thread.Sleep(3000)
        Assert.False(program.HasExited)
    End Sub

    <Fact>
    Public Sub ExitFromTheMenuByItsShortcutEndsTheProgram()
        Start("")
        Dim saved As String = ""
        For i As Integer = 1 To 60
            saved = If(Directory.Exists(settings), String.Join("", Directory.GetFiles(settings, "user.config", SearchOption.AllDirectories).Select(AddressOf File.ReadAllText)), "")
            If saved.Contains("First") Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Threading.Thread.Sleep(3000)
        Dim left As Integer = CInt(Regex.Match(saved, "name=""Left""[^<]*<value>(-?[0-9]+)").Groups(1).Value)
        XDoTool("mousemove " & (left + 10) & " 8 sleep 0.2 key alt+F4")
        Assert.True(program.WaitForExit(10000))
        Assert.Equal(0, program.ExitCode)
    End Sub
End Class
