''' <summary>The Settings window, fSettings, beside the meter it previews on.</summary>
Public Class SettingsWindowTests
    Implements IDisposable

    ''' <summary>
    ''' The default instance is used because the Settings window previews on that same meter.
    ''' </summary>
    Private ReadOnly meter As fMain = My.MyProject.Forms.fMain
    Private ReadOnly window As fSettings

    Public Sub New()
        ' A known set of non-default values is saved first, so the load test and each later Reload
        ' compare against these.
        My.Settings.WarnValue = 70
        My.Settings.WarnBeep = False
        My.Settings.Opacity = 90
        My.Settings.TextShow = True
        My.Settings.TextColour = Color.FromArgb(255, 1, 2, 3)
        My.Settings.UpdateSpeed = 1000
        My.Settings.ShowStartInfo = True
        My.Settings.TopMost = False
        My.Settings.Save()
        meter.Show()
        window = My.MyProject.Forms.fSettings
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        My.MyProject.Forms.fSettings = Nothing
        My.MyProject.Forms.fMain = Nothing
    End Sub

    <Fact>
    Public Sub LoadShowsTheSavedSettingsAndTheIcons()
        ' NumericUpDown.Value is Decimal, hence the D literals.
        Assert.Equal(70D, window.nmWarn.Value)
        Assert.False(window.chkBeep.Checked)
        Assert.Equal(90D, window.nmOpacity.Value)
        Assert.True(window.chkText.Checked)
        Assert.Equal(Color.FromArgb(255, 1, 2, 3), window.bClr.BackColor)
        Assert.Equal(1000D, window.nmSpeed.Value)
        Assert.True(window.chkStartInfo.Checked)
        Assert.False(window.chkTopmost.Checked)
        Assert.NotNull(window.bSave.Image)
        Assert.NotNull(window.bHelp.Image)
    End Sub

    <Fact>
    Public Sub OpacityTextAndColourPreviewOnTheMeter()
        ' Changes reach the meter at once, before any save.
        window.nmOpacity.Value = 50
        Assert.Equal(0.5, meter.Opacity, 2)
        window.chkText.Checked = False
        Assert.False(meter.lpres.Visible)
        ' Each preset button must give the meter's text its own BackColor.
        For Each preset As Button In {window.b1, window.b2, window.b3, window.b4, window.b5, window.b6, window.b7, window.b8}
            preset.PerformClick()
            Assert.Equal(preset.BackColor, meter.lpres.ForeColor)
        Next
        ' Button1 opens a dialog that DialogOpenedBy closes without accepting it, so the colour
        ' must stay at the last preset, b8.
        Assert.NotNull(DialogOpenedBy(AddressOf window.Button1.PerformClick))
        Assert.Equal(window.b8.BackColor, meter.lpres.ForeColor)
    End Sub

    <Fact>
    Public Sub SaveStoresAndAppliesEverySettingAndCancelRestoresTheMeter()
        window.nmWarn.Value = 60
        window.chkBeep.Checked = True
        window.nmOpacity.Value = 40
        window.chkText.Checked = False
        window.b2.PerformClick()
        window.nmSpeed.Value = 300
        window.chkStartInfo.Checked = False
        window.chkTopmost.Checked = True
        ' Save hides the window; Reload then proves each value reached the settings file.
        window.bSave.PerformClick()
        Assert.False(window.Visible)
        My.Settings.Reload()
        Assert.Equal(60, My.Settings.WarnValue)
        Assert.True(My.Settings.WarnBeep)
        Assert.Equal(40, My.Settings.Opacity)
        Assert.False(My.Settings.TextShow)
        ' Colours are compared by ToArgb because Color equality also compares the colour's name,
        ' and a named colour and a colour loaded from settings with the same ARGB can differ.
        Assert.Equal(window.b2.BackColor.ToArgb(), My.Settings.TextColour.ToArgb())
        Assert.Equal(300, My.Settings.UpdateSpeed)
        Assert.False(My.Settings.ShowStartInfo)
        Assert.True(My.Settings.TopMost)
        Assert.True(meter.TopMost)
        Assert.Equal(300, meter.tUpdate.Interval)

        ' A separate instance rather than the default one; Cancel must undo its previews and put
        ' the meter back to the values saved above: 40% opacity, hidden text and b2's colour.
        Dim again As fSettings = New fSettings()
        again.Show()
        again.nmOpacity.Value = 100
        again.chkText.Checked = True
        again.b5.PerformClick()
        again.bCan.PerformClick()
        Assert.False(again.Visible)
        Assert.Equal(0.4, meter.Opacity, 2)
        Assert.False(meter.lpres.Visible)
        Assert.Equal(window.b2.BackColor, meter.lpres.ForeColor)
    End Sub

    <Fact>
    Public Sub DefaultFillsTheControlsAndStoresNothing()
        ' Default only fills the controls; Reload shows that the saved 70 and 1000 are unchanged.
        window.bDefault.PerformClick()
        Assert.Equal(80D, window.nmWarn.Value)
        Assert.True(window.chkBeep.Checked)
        Assert.Equal(100D, window.nmOpacity.Value)
        Assert.True(window.chkText.Checked)
        Assert.Equal(window.b1.BackColor, window.bClr.BackColor)
        Assert.Equal(250D, window.nmSpeed.Value)
        Assert.False(window.chkStartInfo.Checked)
        Assert.True(window.chkTopmost.Checked)
        My.Settings.Reload()
        Assert.Equal(70, My.Settings.WarnValue)
        Assert.Equal(1000, My.Settings.UpdateSpeed)
    End Sub

    <Fact>
    Public Sub TheWindowDragsAndCloses()
        ' The window drags like the meter: (40−10, 25−5) = (30, 20) moves (200, 200) to (230,
        ' 220).
        window.Location = New Point(200, 200)
        Raise(window, "OnMouseDown", Mouse(10, 5))
        Raise(window, "OnMouseUp", Mouse(40, 25))
        Assert.Equal(New Point(230, 220), window.Location)
        window.bclose.PerformClick()
        Assert.False(window.Visible)
    End Sub
End Class
