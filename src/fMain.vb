' A small memory gauge form: a timer reads total and available physical memory, sizes a bar inside
' a background picture box to the used share, writes the rounded percentage into a label and turns
' the bar red above the saved warning value. A second timer beeps and starts a third timer that
' toggles the bar's visibility to flash it while usage stays above that value. Dragging stores the
' press point in the X and Y controls and disables sys as an in-progress flag until mouse up moves
' the form and saves its position. Hover tooltips reuse Bsize_Click by writing a raw byte count
' into lsize and reading back the formatted text, and the context menu toggles saved settings and
' launches system tools.
Imports System.IO, Microsoft.VisualBasic.FileIO


Public Class fMain
    ''' <summary>
    ''' Startup folder, used by MenuHelp_Click to find the help program.
    ''' </summary>
    Friend currPath As String = Application.StartupPath
    'declare some varibles for later usage
    Dim tot As Long = My.Computer.Info.TotalPhysicalMemory
    Dim usage As Long = tot - My.Computer.Info.AvailablePhysicalMemory
    ''' <summary>
    ''' Last rounded percentage, shared with tWarn_Tick; it is 0 until the first tick, so no warning
    ''' can fire before then.
    ''' </summary>
    Dim prs As Double = 0

    ''' <summary>
    ''' Flash phase for tColour_Tick: False means the next tick hides the bar.
    ''' </summary>
    Private kWarn As Boolean = False
    'the code for startup
    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'checks if /info is in the command line
        For Each s As String In My.Application.CommandLineArgs
            If s.ToLower = "/info" Then
                InformationToolStripMenuItem_Click(sender, e)
            End If
        Next
        If My.Settings.First Then
            ' First run only: with a 1920 px working area and a 200 px form, 1920 / 4 * 3 - 100 =
            ' 1340, so the form's centre sits three quarters across at the top edge; the spot is
            ' saved so later runs restore it.
            Left = My.Computer.Screen.WorkingArea.Width / 4 * 3 - Me.Width / 2
            Top = 0
            My.Settings.Top = Top
            My.Settings.Left = Left
            My.Settings.First = False
            My.Settings.Save()
        Else
            Top = My.Settings.Top
            Left = My.Settings.Left
        End If
        'misc var. for textbox on picturebox
        lpres.ForeColor = My.Settings.TextColour
        lpres.Visible = My.Settings.TextShow
        If My.Settings.ShowStartInfo Then
            InformationToolStripMenuItem_Click(sender, e)
        End If
        ' Opacity is stored as a percentage, so 80 becomes 0.8.
        Opacity = My.Settings.Opacity / 100
        ' UpdateSpeed is the tick interval in milliseconds.
        tUpdate.Interval = My.Settings.UpdateSpeed
    End Sub
    'the "main" ticker, almost all code used for updating something is here
    Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
        'variable declarations as used above for use
        tot = My.Computer.Info.TotalPhysicalMemory
        usage = tot - My.Computer.Info.AvailablePhysicalMemory
        'formula for updating the bar, relative usage of ram is used for simple calculation
        probar.Width = (proback.Width / tot) * usage
        'percentage is derived using a simillar formula and is rounded out for smoothness, and returns an interger
        Dim kprs As Long = 100 / tot * usage
        'this is when the fun starts.
        'for warning, text shows percentage
        prs = kprs
        'update text value
        lpres.Text = prs & "%"
        ' The test is strictly greater, so usage exactly at WarnValue stays green.
        If prs > My.Settings.WarnValue Then
            probar.BackgroundImage = My.Resources.RedBack
        Else
            probar.BackgroundImage = My.Resources.GreenBack
        End If

    End Sub
    'converts text to a readable format, ie bytes to KB/MB/GB/...
    Private Sub Bsize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reads lsize.Text as a number, so the text must be numeric. It picks a unit by the
        ' thresholds 1024, 1024^2 and 1024^3, divides, then keeps only the first five characters:
        ' 1536 gives "1.5 KB", and 1000000 gives 976.5625, cut to "976.5 KB".
        Dim ms As Double
        ms = lsize.Text
        If ms < 1024 Then
            lsize.Text = ms.ToString
            If lsize.Text.Length > 5 Then
                lsize.Text = lsize.Text.Remove(5, lsize.Text.Length - 5) + " Bytes"
            Else
                lsize.Text = lsize.Text + " Bytes"
            End If
        ElseIf ms < 1048576 Then
            ms = ms / 1024
            lsize.Text = ms.ToString
            If lsize.Text.Length > 5 Then
                lsize.Text = lsize.Text.Remove(5, lsize.Text.Length - 5) + " KB"
            Else
                lsize.Text = lsize.Text + " KB"
            End If
        ElseIf ms < 1073741824 Then
            ms = ms / 1048576
            lsize.Text = ms.ToString
            If lsize.Text.Length > 5 Then
                lsize.Text = lsize.Text.Remove(5, lsize.Text.Length - 5) + " MB"
            Else
                lsize.Text = lsize.Text + " MB"
            End If
        Else
            ms = ms / 1073741824
            lsize.Text = ms.ToString
            If lsize.Text.Length > 5 Then
                ' IndexOf returns -1 when there is no point, which also takes the five-character
                ' cut. When the point sits at index 5 or later, the whole integer part is kept
                ' instead, so 123456.78 GB shows as "123456 GB" rather than a misleading "12345
                ' GB".
                If lsize.Text.IndexOf(".") < 5 Then
                    lsize.Text = lsize.Text.Remove(5, lsize.Text.Length - 5) + " GB"
                Else
                    lsize.Text = lsize.Text.Remove(lsize.Text.IndexOf("."), lsize.Text.Length - lsize.Text.IndexOf(".")) + " GB"
                End If
            Else
                lsize.Text = lsize.Text + " GB"
            End If
        End If
    End Sub
    'no function
    Private Sub proback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles proback.Click

    End Sub
    'allows dragging of the form
    Private Sub proback_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles proback.MouseDown
        ' The press point is kept in control coordinates; a disabled sys marks a drag in progress,
        ' which the MouseUp handlers check.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Cursor = Cursors.SizeAll
    End Sub
    'when moused over, shows tooltip
    Private Sub proback_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles proback.MouseHover
        ' lsize serves as scratch space: a byte count is written in, formatted in place by
        ' Bsize_Click, and read back, once for free and once for total memory.
        lsize.Text = My.Computer.Info.AvailablePhysicalMemory
        Bsize_Click(sender, e)
        Dim k As String = lsize.Text
        lsize.Text = My.Computer.Info.TotalPhysicalMemory
        Bsize_Click(sender, e)
        Dim tk As String = lsize.Text
        ToolTip.SetToolTip(proback, "Free" + vbTab + ": " + k + vbCrLf + "Total" + vbTab + ": " + tk + vbCrLf + "(Right click here for more options)")
    End Sub
    'no function
    Private Sub probar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles probar.Click
    End Sub
    'set currnet information window
    Private Sub probar_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles probar.DoubleClick
        InformationToolStripMenuItem_Click(sender, e)
    End Sub
    'init for dragging of form
    Private Sub probar_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles probar.MouseDown
        ' Same drag start as proback, so the drag can begin on either the bar or its background.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Cursor = Cursors.SizeAll
    End Sub
    'when moused over, shows tooltip
    Private Sub probar_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles probar.MouseHover
        lsize.Text = My.Computer.Info.AvailablePhysicalMemory
        Bsize_Click(sender, e)
        Dim k As String = lsize.Text
        lsize.Text = My.Computer.Info.TotalPhysicalMemory
        Bsize_Click(sender, e)
        Dim tk As String = lsize.Text
        ToolTip.SetToolTip(probar, "Free" + vbTab + ": " + k + vbCrLf + "Total" + vbTab + ": " + tk + vbCrLf + "(Right click here for more options)")
    End Sub
    'no function
    Private Sub lpres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lpres.Click
    End Sub
    'when moused over, shows tooltip
    Private Sub lpres_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lpres.MouseHover
        lsize.Text = My.Computer.Info.AvailablePhysicalMemory
        Bsize_Click(sender, e)
        Dim k As String = lsize.Text
        lsize.Text = My.Computer.Info.TotalPhysicalMemory
        Bsize_Click(sender, e)
        Dim tk As String = lsize.Text
        ToolTip.SetToolTip(lpres, "Free" + vbTab + ": " + k + vbCrLf + "Total" + vbTab + ": " + tk + vbCrLf + "(Right click here for more options)")
    End Sub
    'exits
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub
    'moves form after dragging
    Private Sub proback_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles proback.MouseUp
        If sys.Enabled = False Then
            Cursor = Cursors.Arrow
            ' X.Text is converted back to a number, and the form moves by the offset between
            ' release and press: pressed at (10,5) and released at (60,25), it moves 50 px right
            ' and 20 px down.
            Left = Left + (e.Location.X - X.Text)
            Top = Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
            ' Saving here lets fMain_Load restore the spot on the next run.
            My.Settings.Top = Top
            My.Settings.Left = Left
            My.Settings.Save()
        End If
    End Sub
    'moves form after dragging
    Private Sub probar_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles probar.MouseUp
        If sys.Enabled = False Then
            Cursor = Cursors.Arrow
            ' Same move as the proback handler, applied when the drag ends over the bar.
            Left = Left + (e.Location.X - X.Text)
            Top = Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
            My.Settings.Top = Top
            My.Settings.Left = Left
            My.Settings.Save()
        End If
    End Sub
    'from right click menu, opens info window
    Friend Sub InformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationToolStripMenuItem.Click
        ' Disposing the default instance first means Show gets a newly created form, even after
        ' the previous one was closed.
        fInfo.Dispose()
        fInfo.Show()
    End Sub

    'opens site
    Private Sub MenuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuUpdate.Click
        Process.Start("http://updates.example/performance.php")
    End Sub
    'open about window, modally here
    Private Sub MenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAbout.Click
        ' Same dispose-then-show pattern, but modal, so the gauge waits until the about window
        ' closes.
        fAbout.Dispose()
        fAbout.ShowDialog()
    End Sub
    'manage tasks
    Private Sub ManageTasksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageTasksToolStripMenuItem.Click
        Process.Start("taskmgr")
    End Sub
    'open add/remove...
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Process.Start("appwiz.cpl")
    End Sub
    'opens about windows
    Private Sub AboutWindowsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutWindowsToolStripMenuItem1.Click
        Shell("winver")
    End Sub
    'opens the performance monitor
    Private Sub AboutPerformanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutPerformanceToolStripMenuItem.Click
        Shell("perfmon")
    End Sub
    'opens system properties
    Private Sub SystemPropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemPropertiesToolStripMenuItem.Click
        Process.Start("sysdm.cpl")
    End Sub
    'opens display properties
    Private Sub DisplayPropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisplayPropertiesToolStripMenuItem.Click
        Process.Start("Desk.cpl")
    End Sub
    'opens options
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        fSettings.Dispose()
        ' Modal like the about window; the dispose before it gives a newly created settings form
        ' each time.
        fSettings.ShowDialog()
    End Sub
    'changes the checked state of the menu
    Private Sub rightClickMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles rightClickMenu.Opening
        ' The check marks are refreshed from settings each time the menu opens, so they match the
        ' last toggle.
        MenuTop.Checked = My.Settings.TopMost
        MenuBeep.Checked = My.Settings.WarnBeep
        MenuText.Checked = My.Settings.TextShow
    End Sub
    'toggle ontop
    Private Sub MenuTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuTop.Click
        If My.Settings.TopMost Then
            My.Settings.TopMost = False
        Else
            My.Settings.TopMost = True
        End If
        My.Settings.Save()
        ' The saved value is applied to the form at once.
        TopMost = My.Settings.TopMost
    End Sub
    'toggle beep
    Private Sub MenuBeep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuBeep.Click
        If My.Settings.WarnBeep Then
            My.Settings.WarnBeep = False
        Else
            My.Settings.WarnBeep = True
        End If
        My.Settings.Save()
    End Sub
    'toggle percentage text
    Private Sub MenuText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuText.Click
        If My.Settings.TextShow Then
            My.Settings.TextShow = False
        Else
            My.Settings.TextShow = True
        End If
        My.Settings.Save()
        ' The label is shown or hidden right away, matching what fMain_Load applies at startup.
        lpres.Visible = My.Settings.TextShow
    End Sub
    'beeps and starts the flashing while usage is above the warning value
    Private Sub tWarn_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tWarn.Tick
        ' Flashing runs only while beeping is enabled and prs is over the threshold. In every
        ' other case the flash timer stops and the bar is forced visible, so a stop during the
        ' hidden phase never leaves it invisible.
        If My.Settings.WarnBeep Then
            If prs > My.Settings.WarnValue Then
                tColour.Start()
                ' Playing in the background keeps the tick from blocking while the sound plays.
                My.Computer.Audio.Play(My.Resources.Sound, AudioPlayMode.Background)
            Else
                tColour.Stop()
                probar.Visible = True
            End If
        Else
            tColour.Stop()
            probar.Visible = True
        End If

    End Sub
    'make the bar flash, interval timer
    Private Sub tColour_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tColour.Tick
        ' Each tick flips visibility, so one full flash cycle takes two tColour intervals.
        If kWarn = False Then
            kWarn = True
            probar.Visible = False
        Else
            probar.Visible = True
            kWarn = False
        End If
    End Sub
    'if the help files are there, shows help
    Private Sub MenuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuHelp.Click
        ' The help program is started only if it exists under the startup folder; otherwise the
        ' click does nothing.
        If My.Computer.FileSystem.FileExists(currPath + "\Help Desk\Help.exe") Then
            Shell(currPath + "\Help Desk\Help.exe /Start")
        End If
    End Sub
End Class
