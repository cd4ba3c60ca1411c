Imports System.IO

''' <summary>The Information window, fInfo, with its progress dialog fStatus.</summary>
Public Class InformationWindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing both default instances disposes them, so each test starts with fresh forms.
        My.MyProject.Forms.fInfo = Nothing
        My.MyProject.Forms.fMain = Nothing
    End Sub

    <Fact>
    Public Sub MenuDoubleClickAndShowStartInfoEachOpenAFreshWindow()
        ' With ShowStartInfo on, showing fMain is expected to open the default fInfo. The setting
        ' is switched off again at the end.
        My.Settings.ShowStartInfo = True
        Dim meter As fMain = My.MyProject.Forms.fMain
        meter.Show()
        Dim first As fInfo = My.MyProject.Forms.fInfo
        Assert.True(first.Visible)

        ' Each way of opening the window should dispose the previous default instance and show a
        ' new one. IsDisposed on the old reference checks this.
        meter.InformationToolStripMenuItem.PerformClick()
        Dim second As fInfo = My.MyProject.Forms.fInfo
        Assert.True(first.IsDisposed)
        Assert.True(second.Visible)

        Raise(meter.probar, "OnDoubleClick", EventArgs.Empty)
        Assert.True(second.IsDisposed)
        Assert.True(My.MyProject.Forms.fInfo.Visible)
        My.Settings.ShowStartInfo = False
    End Sub

    <Fact>
    Public Sub LoadingStepsThroughTheStatusDialogAndFillsEverySection()
        Dim window As fInfo = My.MyProject.Forms.fInfo
        window.Show()
        ' Show runs Load, which calls bRefresh_Click. Its ShowDialog returns only after tGetInfo
        ' has run and tmrUpdate has closed fStatus. The bar therefore reads 7, and the text is
        ' still from step 6, because step 7 sets none.
        Assert.Equal(7, My.MyProject.Forms.fStatus.ProBar.Value)
        Assert.Equal("Folder information...", My.MyProject.Forms.fStatus.lStatus.Text)
        Assert.False(My.MyProject.Forms.fStatus.Visible)

        Assert.Equal(": " & My.Computer.Name, window.lComName.Text)
        Assert.Equal(": " & Environment.UserName, window.lUseName.Text)
        Assert.Equal(": " & My.Computer.Info.OSFullName, window.lOS.Text)
        Assert.StartsWith(": " & My.Computer.Info.OSVersion, window.lOSVersion.Text)
        Assert.Matches("^: [0-9.]+ GB$", window.lRAMFull.Text)
        Assert.Equal(": " & Environment.ProcessorCount & If(Environment.ProcessorCount = 1, " CPU", " CPUs"), window.lCPUs.Text)

        Dim drives As DriveInfo() = DriveInfo.GetDrives()
        Assert.Equal(drives.Length, window.PanelDrivers.Controls.Count)
        ' lHardParti counts only ready fixed drives, while lCDs counts CD drives whether ready or
        ' not, so only the first filter checks IsReady.
        Assert.Equal(": " & drives.Count(Function(d) d.IsReady AndAlso d.DriveType = DriveType.Fixed), window.lHardParti.Text)
        Assert.Equal(": " & drives.Count(Function(d) d.DriveType = DriveType.CDRom), window.lCDs.Text)
        Assert.Equal(window.lHardCapa.Text, window.lHardFull.Text)
        Assert.Matches("^[0-9]+%$", window.lPreHard.Text)
        ' Only ready drives get the usage frame as a child control, so this picks the first ready
        ' drive.
        Dim root As Button = window.PanelDrivers.Controls.OfType(Of Button).First(Function(b) b.Controls.Count > 0)
        Assert.Matches("^.* \(.+\)\r?\n\r?\nTotal : [0-9.]+ \w+ +Free : [0-9.]+ \w+$", root.Text)

        Dim screen As Rectangle = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        Assert.Equal(": " & screen.Width & " by " & screen.Height & " poxels", window.lResolution.Text)
        ' CLng rounds the same way as the Int64 assignment in tGetInfo_Tick.
        Assert.Equal(": " & CLng(screen.Width / 28) & " cm", window.lsWidth.Text)
        Assert.EndsWith(" bits per pixel", window.lClrQlty.Text)

        ' The time labels are filled only by tmrTime ticks, so one tick runs before they are
        ' checked.
        Tick(window.tmrTime)
        Assert.Equal(": " & TimeZone.CurrentTimeZone.StandardName, window.lTimeZone.Text)
        Assert.Matches("^: [0-9]+ minutes$", window.lStartupTime.Text)
        Assert.NotEmpty(window.llocaltime.Text)
        Assert.NotEmpty(window.lGMTtime.Text)
        Assert.EndsWith(" milliseconds", window.mHoverTime.Text)
        Assert.StartsWith(": ", window.lKSpeed.Text)
        Assert.Equal(My.Computer.FileSystem.SpecialDirectories.MyDocuments, window.tDocuments.Text)
        Assert.Equal(My.Computer.FileSystem.SpecialDirectories.Temp, window.tTemp.Text)

        ' Loading again clears PanelDrivers first, so the count stays at one per drive.
        window.bLoad.PerformClick()
        Assert.Equal(drives.Length, window.PanelDrivers.Controls.Count)
    End Sub

    <Fact>
    Public Sub UsageBarsTurnRedPastTheRedLimit()
        Dim window As fInfo = My.MyProject.Forms.fInfo
        window.Show()
        ' used is the whole-disk percentage from the first load. A limit of 100 always expects
        ' green, and 25 expects red when used is above 25.
        Dim used As Integer = CInt(window.lPreHard.Text.TrimEnd("%"c))
        For Each limit As Integer In {25, 100}
            window.nmRed.Value = limit
            window.bLoad.PerformClick()
            Assert.Equal(If(used > limit, Color.Red, Color.GreenYellow), window.ProHard.BackColor)
            Dim drive As Button = window.PanelDrivers.Controls.OfType(Of Button).First(Function(b) b.Controls.Count > 0)
            ' The button Name is the drive root, so DriveInfo reads the same drive. The bar is the
            ' inner box of the frame.
            Dim info As New DriveInfo(drive.Name)
            Dim bar As Control = drive.Controls(0).Controls(0)
            Assert.Equal(If((info.TotalSize - info.AvailableFreeSpace) / info.TotalSize * 100 > limit, Color.Red, Color.GreenYellow), bar.BackColor)
        Next
    End Sub

    <Fact>
    Public Sub CloseButtonsEndItAndItDrags()
        Dim window As fInfo = My.MyProject.Forms.fInfo
        window.Show()
        window.Location = New Point(100, 100)
        Raise(window, "OnMouseDown", Mouse(10, 20))
        Raise(window, "OnMouseUp", Mouse(110, 5))
        ' The window moves by release minus press, (100, -15), from (100, 100).
        Assert.Equal(New Point(200, 85), window.Location)
        window.bCan.PerformClick()
        Assert.False(window.Visible)

        Dim again As fInfo = New fInfo()
        again.Show()
        again.bclose.PerformClick()
        Assert.False(again.Visible)
    End Sub
End Class
