Imports System.IO

''' <summary>
''' What the menus and buttons start, each kind once: a menu's Process.Start, a Shell, a Shell
''' that waits behind the wait cursor, and the help program. The stand-ins record each start.
''' </summary>
Public Class LaunchTests
    Implements IDisposable

    ''' <summary>
    ''' Read once per test-class instance from the My.Forms default instance, so each test gets the
    ''' same form that its menus and the other windows see; Dispose sets it to Nothing so the next
    ''' test starts with a new one.
    ''' </summary>
    Private ReadOnly meter As fMain = My.MyProject.Forms.fMain

    Public Sub New()
        ClearLaunches()
        meter.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms default instance disposes that form, and the next access
        ' builds a new one, so no window or its state carries over between tests.
        My.MyProject.Forms.fSettings = Nothing
        My.MyProject.Forms.fAbout = Nothing
        My.MyProject.Forms.fInfo = Nothing
        My.MyProject.Forms.fMain = Nothing
    End Sub

    <Fact>
    Public Sub MenuStartsTheWindowsPrograms()
        meter.ManageTasksToolStripMenuItem.PerformClick()
        ' Launched polls launches.log up to 100 times, 100 ms apart (about 10 s), for the whole
        ' line followed by a line feed. The expected line is the program name, a space and the
        ' arguments, so a start with no arguments ends in a space.
        Assert.True(Launched("taskmgr "))
        meter.ToolStripMenuItem2.PerformClick()
        Assert.True(Launched("appwiz.cpl "))
        meter.SystemPropertiesToolStripMenuItem.PerformClick()
        Assert.True(Launched("sysdm.cpl "))
        meter.DisplayPropertiesToolStripMenuItem.PerformClick()
        Assert.True(Launched("Desk.cpl "))
    End Sub

    <Fact>
    Public Sub MenuShellsAboutWindowsAndPerformance()
        meter.AboutWindowsToolStripMenuItem1.PerformClick()
        Assert.True(Launched("winver "))
        meter.AboutPerformanceToolStripMenuItem.PerformClick()
        Assert.True(Launched("perfmon "))
    End Sub

    <Fact>
    Public Sub InformationButtonsWaitForTheirProgramsBehindTheWaitCursor()
        Dim window As fInfo = My.MyProject.Forms.fInfo
        window.Show()
        Dim buttons As New Dictionary(Of Button, String) From {
            {window.Button1, "winver "}, {window.Button2, "dxdiag "}, {window.Button3, "cleanmgr "}, {window.Button9, "perfmon "},
            {window.Button12, "rundll32.exe shell32.dll,Control_RunDLL Access.cpl"},
            {window.Button11, "rundll32.exe shell32.dll,Control_RunDLL Desk.cpl,,4"},
            {window.Button14, "rundll32.exe shell32.dll,Control_RunDLL Timedate.cpl,,0"},
            {window.Button13, "rundll32.exe shell32.dll,Control_RunDLL Main.cpl,,0"},
            {window.Button15, "rundll32.exe shell32.dll,Control_RunDLL Main.cpl keyboard"},
            {window.Button16, "rundll32.exe shell32.dll,Control_RunDLL Joy.cpl,,0"},
            {window.Button17, "rundll32.exe shell32.dll,Control_RunDLL Appwiz.cpl,,0"},
            {window.Button18, "rundll32.exe shell32.dll,Control_RunDLL Inetcpl.cpl,,0"},
            {window.Button19, "rundll32.exe shell32.dll,Control_RunDLL Mmsys.cpl,,2"},
            {window.Button20, "rundll32.exe shell32.dll,Control_RunDLL Nusrmgr.cpl,,0"},
            {window.Button21, "rundll32.exe shell32.dll,Control_RunDLL Powercfg.cpl,,0"},
            {window.Button22, "rundll32.exe shell32.dll,Control_RunDLL Telephon.cpl,,1"}}
        For Each launch As KeyValuePair(Of Button, String) In buttons
            ' Raise calls the button's protected OnClick by reflection, which raises Click as a
            ' press would. The log is read straight after, without Launched's polling, because
            ' each of these clicks waits for its program to end before returning.
            Raise(launch.Key, "OnClick", EventArgs.Empty)
            Assert.Contains(launch.Value & vbLf, File.ReadAllText("launches.log"))
            ' The wait cursor must be reset once the waited-for program has ended, before the next
            ' button is tried.
            Assert.False(window.UseWaitCursor)
        Next
    End Sub

    <Fact>
    Public Sub PerformanceAndDefragmentSayWhenTheyCannotStart()
        Dim window As fInfo = My.MyProject.Forms.fInfo
        window.Show()
        Environment.CurrentDirectory = Path.GetTempPath()
        Assert.Equal("Performance", DialogOpenedBy(Sub() Raise(window.Button9, "OnClick", EventArgs.Empty)).Text)
        ' The wait cursor must be reset on the failure path too.
        Assert.False(window.UseWaitCursor)
        Assert.Equal("Defragment", DialogOpenedBy(Sub() Raise(window.Button10, "OnClick", EventArgs.Empty)).Text)
    End Sub

    <Fact>
    Public Sub HelpAndF1StartTheHelpProgramWhereItExists()
        Dim program As String = Path.Combine(Path.GetTempPath(), "DorvoTixProgram")
        Directory.CreateDirectory(Path.Combine(program, "Help Desk"))
        ' Overwrite is True so that a Help.exe left by an earlier run does not make the copy
        ' throw.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StandIn.exe"), Path.Combine(program, "Help Desk", "Help.exe"), True)
        meter.currPath = program
        ' One F1 event is reused for the Settings, About and Information windows, each raised
        ' through its OnKeyDown.
        Dim f1 As New KeyEventArgs(Keys.F1)

        meter.MenuHelp.PerformClick()
        Assert.True(Launched("Help.exe /Start"))
        Dim settings As fSettings = My.MyProject.Forms.fSettings
        settings.Show()
        Raise(settings, "OnKeyDown", f1)
        Assert.True(Launched("Help.exe /Settings"))
        Dim about As fAbout = My.MyProject.Forms.fAbout
        about.Show()
        Raise(about, "OnKeyDown", f1)
        Assert.True(Launched("Help.exe /About"))
        Dim window As fInfo = My.MyProject.Forms.fInfo
        window.Show()
        Raise(window, "OnKeyDown", f1)
        Assert.True(Launched("Help.exe /How"))

        ' Second half: currPath is now the temp folder, one level above the folder that holds
        ' "Help Desk", so neither help button may start anything.
        ClearLaunches()
        meter.currPath = Path.GetTempPath()
        settings.bHelp.PerformClick()
        Raise(window.bHelp, "OnClick", EventArgs.Empty)
        ' The one-second pause gives a late start time to reach the log before the log is checked
        ' to be empty.
        Threading.Thread.Sleep(1000)
        Assert.Equal("", File.ReadAllText("launches.log"))
    End Sub
End Class
