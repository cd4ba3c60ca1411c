''' <summary>The meter window, fMain, as My.Forms makes it for the start.</summary>
Public Class MeterTests
    Implements IDisposable

    ''' <summary>
    ''' Settings persist between tests, so WarnValue is put back to 80 and saved after each one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        My.MyProject.Forms.fMain = Nothing
        My.Settings.WarnValue = 80
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The green channel of the bar image's top-left pixel tells the normal bar (green above 100)
    ''' from the warning one (green 0); the cast throws if the image is not a Bitmap.
    ''' </summary>
    Private Function GreenOf(ByVal image As Image) As Integer
        Return CType(image, Bitmap).GetPixel(0, 0).G
    End Function

    <Fact>
    Public Sub FirstStartPlacesTheMeterAndLaterStartsRestoreIt()
        ' Reset returns every setting to its default, which is what makes this show a first start;
        ' the three options are then set to non-default values so the test can see that they are
        ' applied.
        My.Settings.Reset()
        My.Settings.TextShow = False
        My.Settings.Opacity = 80
        My.Settings.UpdateSpeed = 500
        Dim meter As fMain = My.MyProject.Forms.fMain
        meter.Show()

        ' On a first start the meter is centred on the three-quarter mark of the working area, at
        ' the top: with a width of 1280 and a meter 200 wide, 1280 / 4 * 3 - 100 = 860.
        Assert.Equal(CInt(My.Computer.Screen.WorkingArea.Width / 4 * 3 - meter.Width / 2), meter.Left)
        Assert.Equal(0, meter.Top)
        Assert.Equal(Color.FromArgb(255, 255, 255, 192), meter.lpres.ForeColor)
        Assert.False(meter.lpres.Visible)
        ' The Opacity setting is a percentage, so 80 becomes 0.8 on the form, compared to two
        ' decimal places.
        Assert.Equal(0.8, meter.Opacity, 2)
        Assert.Equal(500, meter.tUpdate.Interval)

        ' Closing the form and then reloading from disk shows what the first start saved: First is
        ' now False and Left holds the computed place.
        My.MyProject.Forms.fMain = Nothing
        My.Settings.Reload()
        Assert.False(My.Settings.First)
        Assert.Equal(meter.Left, My.Settings.Left)
        ' Left and Top are changed in memory only; the new form must take its place from them, not
        ' from the computed first-start place.
        My.Settings.Left = 100
        My.Settings.Top = 50
        meter = My.MyProject.Forms.fMain
        meter.Show()
        Assert.Equal(New Point(100, 50), meter.Location)
        Assert.Equal(Color.FromArgb(255, 255, 255, 192), meter.lpres.ForeColor)
    End Sub

    <Fact>
    Public Sub LiveMeterFollowsMemoryUseAndTurnsRedAboveWarnValue()
        Dim meter As fMain = My.MyProject.Forms.fMain
        meter.Show()
        ' A warn value of 100 is never exceeded, so the bar keeps its normal colour. Tick raises
        ' the timer's OnTick directly instead of waiting for its interval.
        My.Settings.WarnValue = 100
        Tick(meter.tUpdate)
        ' Used memory is measured after the tick. The tolerances, ±2 percent and ±3 pixels, absorb
        ' change between the two readings: at 60% used and a 200-pixel background, the bar must be
        ' 117 to 123 wide.
        Dim used As Double = 1 - My.Computer.Info.AvailablePhysicalMemory / My.Computer.Info.TotalPhysicalMemory
        Assert.InRange(CInt(meter.lpres.Text.TrimEnd("%"c)), CInt(used * 100) - 2, CInt(used * 100) + 2)
        Assert.InRange(meter.probar.Width, CInt(meter.proback.Width * used) - 3, CInt(meter.proback.Width * used) + 3)
        Assert.True(GreenOf(meter.probar.BackgroundImage) > 100)

        ' At a warn value of 0, any memory use is above it, so the next update must swap in the
        ' image with no green.
        My.Settings.WarnValue = 0
        Tick(meter.tUpdate)
        Assert.Equal(0, GreenOf(meter.probar.BackgroundImage))
    End Sub

    <Fact>
    Public Sub HoverShowsFreeAndTotalMemoryInReadableUnits()
        Dim meter As fMain = My.MyProject.Forms.fMain
        meter.Show()
        Raise(meter.probar, "OnMouseHover", EventArgs.Empty)
        Raise(meter.proback, "OnMouseHover", EventArgs.Empty)
        Raise(meter.lpres, "OnMouseHover", EventArgs.Empty)

        ' Each line is a label, a tab and a number in a unit, joined by CR LF, and a fixed hint
        ' ends the text; probar, proback and lpres must all carry it after a hover.
        Dim readable As String = "^Free\t: [0-9.]+ (Bytes|KB|MB|GB)\r\nTotal\t: [0-9.]+ (Bytes|KB|MB|GB)\r\n\(Right click here for more options\)$"
        Assert.Matches(readable, meter.ToolTip.GetToolTip(meter.probar))
        Assert.Matches(readable, meter.ToolTip.GetToolTip(meter.proback))
        Assert.Matches(readable, meter.ToolTip.GetToolTip(meter.lpres))
    End Sub

    <Fact>
    Public Sub DraggingMovesTheMeterByTheOffsetAndSavesThePlace()
        Dim meter As fMain = My.MyProject.Forms.fMain
        meter.Show()
        meter.Location = New Point(300, 100)
        ' A drag moves the form by the distance between the press and the release: (60−10, 14−4) =
        ' (50, 10), taking (300, 100) to (350, 110).
        Raise(meter.probar, "OnMouseDown", Mouse(10, 4))
        Raise(meter.probar, "OnMouseUp", Mouse(60, 14))
        Assert.Equal(New Point(350, 110), meter.Location)

        ' The offset can be negative: (40−60, 4−14) = (−20, −10) gives (330, 100), and Reload
        ' shows this place was saved, not just set.
        Raise(meter.proback, "OnMouseDown", Mouse(60, 14))
        Raise(meter.proback, "OnMouseUp", Mouse(40, 4))
        Assert.Equal(New Point(330, 100), meter.Location)
        My.Settings.Reload()
        Assert.Equal(330, My.Settings.Left)
        Assert.Equal(100, My.Settings.Top)
    End Sub

    <Fact>
    Public Sub WarningFlashesTheBarAboveWarnValueAndStopsOtherwise()
        Dim meter As fMain = My.MyProject.Forms.fMain
        meter.Show()
        ' Flashing needs both a warning beep and memory above the warn value. tUpdate reads
        ' memory, tWarn then enables tColour, and each tColour tick toggles the bar's visibility.
        My.Settings.WarnBeep = True
        My.Settings.WarnValue = 0
        Tick(meter.tUpdate)
        Tick(meter.tWarn)
        Assert.True(meter.tColour.Enabled)
        Tick(meter.tColour)
        Assert.False(meter.probar.Visible)
        Tick(meter.tColour)
        Assert.True(meter.probar.Visible)

        ' This third tColour tick leaves the bar hidden, so the tWarn tick below must both stop
        ' tColour and show the bar again.
        Tick(meter.tColour)
        My.Settings.WarnValue = 100
        Tick(meter.tWarn)
        Assert.False(meter.tColour.Enabled)
        Assert.True(meter.probar.Visible)

        My.Settings.WarnValue = 0
        Tick(meter.tWarn)
        Tick(meter.tColour)
        ' Turning WarnBeep off also stops the flashing and shows the bar, even while use is above
        ' the warn value.
        My.Settings.WarnBeep = False
        Tick(meter.tWarn)
        Assert.False(meter.tColour.Enabled)
        Assert.True(meter.probar.Visible)
    End Sub

    <Fact>
    Public Sub OptionsToggleAndSaveTheirSettingsAndTheMenuFollowsThem()
        Dim meter As fMain = My.MyProject.Forms.fMain
        meter.Show()
        My.Settings.TopMost = True
        My.Settings.WarnBeep = True
        My.Settings.TextShow = True
        meter.MenuTop.PerformClick()
        meter.MenuBeep.PerformClick()
        meter.MenuText.PerformClick()
        ' Each click flips its setting and saves it; Reload reading False proves the save as well
        ' as the flip.
        My.Settings.Reload()
        Assert.False(My.Settings.TopMost)
        Assert.False(My.Settings.WarnBeep)
        Assert.False(My.Settings.TextShow)
        Assert.False(meter.TopMost)
        Assert.False(meter.lpres.Visible)

        ' The menu is shown before Checked is read, so the marks are checked as a user opening the
        ' menu would see them.
        meter.rightClickMenu.Show(meter, Point.Empty)
        Assert.False(meter.MenuTop.Checked)
        Assert.False(meter.MenuBeep.Checked)
        Assert.False(meter.MenuText.Checked)
        meter.rightClickMenu.Close()

        meter.MenuTop.PerformClick()
        meter.MenuText.PerformClick()
        Assert.True(meter.TopMost)
        Assert.True(meter.lpres.Visible)
        meter.rightClickMenu.Show(meter, Point.Empty)
        Assert.True(meter.MenuTop.Checked)
        Assert.True(meter.MenuText.Checked)
        meter.rightClickMenu.Close()
    End Sub

    <Fact>
    Public Sub SettingsAndAboutOpenFromTheMenu()
        Dim meter As fMain = My.MyProject.Forms.fMain
        meter.Show()
        ' AddressOf PerformClick serves as the Action; DialogOpenedBy returns whichever modal form
        ' was open, so the type check tells which dialog the item opened.
        Assert.IsType(Of fSettings)(DialogOpenedBy(AddressOf meter.SettingsToolStripMenuItem.PerformClick))
        Assert.IsType(Of fAbout)(DialogOpenedBy(AddressOf meter.MenuAbout.PerformClick))
    End Sub
End Class
