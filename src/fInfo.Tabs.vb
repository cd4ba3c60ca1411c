' Gathers system details into this form's labels in one pass and wires buttons that open Windows
' tools, control panel applets and special folders. tGetInfo_Tick fills the general, drive,
' screen, time, mouse, keyboard and folder sections in that order, raising fStatus.ProBar from 1
' to 7 and then starting fStatus.tmrUpdate. Byte counts pass through the lSize label: a raw number
' is written into it, bSize_Click is called, and whatever lSize.Text then holds is copied to the
' target label. So lSize is shared scratch state, and each result must be read right after its
' call. tmrTime, started during that pass, keeps the clock labels current afterwards.
Imports System.IO

Partial Public Class fInfo
    Inherits System.Windows.Forms.Form

    Private Sub tGetInfo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tGetInfo.Tick
        ' Stopping the timer first makes the body run once per start of tGetInfo instead of
        ' repeating on every interval.
        tGetInfo.Stop()

        fStatus.lStatus.Text = "General information..."
        ' The handler runs on the UI thread, so without Refresh the status form would not repaint
        ' until the whole pass returned.
        fStatus.Refresh()

        lComName.Text = ": " & My.Computer.Name
        lUseName.Text = ": " & Environment.UserName
        lOS.Text = ": " & My.Computer.Info.OSFullName
        lOSVersion.Text = ": " & My.Computer.Info.OSVersion & " (" & My.Computer.Info.OSPlatform & ")"
        ' TotalPhysicalMemory is a byte count, converted implicitly to text so bSize_Click can
        ' work on it through lSize.
        lSize.Text = My.Computer.Info.TotalPhysicalMemory
        bSize_Click(sender, e)
        lRAMFull.Text = ": " & lSize.Text

        Dim CPUCount As Integer = Environment.ProcessorCount

        If CPUCount = 1 Then
            lCPUs.Text = ": 1 CPU"
        Else
            lCPUs.Text = ": " & CPUCount.ToString & " CPUs"
        End If

        ' Registry.GetValue returns the "" default when the value name is missing and Nothing when
        ' the key is missing, which leaves the label empty. The Catch covers read failures such as
        ' denied access.
        Try
            lProcess1.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\System\CentralProcessor\0", "ProcessorNameString", "")
        Catch ex As Exception
            lProcess1.Text = vbNullString
        End Try

        Try
            lProcess2.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\System\CentralProcessor\1", "ProcessorNameString", "")
        Catch ex As Exception
            lProcess2.Text = vbNullString
        End Try

        fStatus.ProBar.Value = 1
        fStatus.lStatus.Text = "Drive information..."
        fStatus.Refresh()

        ' Only fixed drives add to the hard-disk totals and the partition count. CD-ROM and
        ' removable drives are counted whether ready or not.
        Dim dHardTotal As Long = 0, dHardFree As Long = 0, iPartiFixed As Integer = 0, iPartiCDrom As Integer = 0, iPartiRemovable As Integer = 0
        Dim Drives As DriveInfo() = DriveInfo.GetDrives()

        ' Clearing first keeps a rerun from stacking a second set of drive buttons.
        PanelDrivers.Controls.Clear()

        For Each mdrv As DriveInfo In Drives
            Dim Item As New Button

            ' Tag and Name both carry the drive root, such as "C:\", so the button itself
            ' identifies its drive when clicked.
            Item.Tag = mdrv.Name
            Item.Width = PanelDrivers.Width - 30
            Item.Height = 50
            Item.TextAlign = ContentAlignment.TopLeft
            Item.Cursor = Cursors.Hand
            Item.FlatStyle = FlatStyle.Flat
            Item.FlatAppearance.BorderSize = 1
            ' Drive names look like "C:\", so trimming the trailing backslash gives "C:", and a
            ' mount point such as "/" keeps its name. Drives that are not ready keep the
            ' parenthesised form.
            Dim tDrvTxt As String = "(" & mdrv.Name.TrimEnd("\"c) & ")"

            ' Size and label properties can throw on a drive that is not ready, so every size read
            ' stays inside this branch.
            If mdrv.IsReady Then
                Item.Enabled = True
                tDrvTxt = mdrv.Name.TrimEnd("\"c)
                tDrvTxt = mdrv.VolumeLabel & " (" & tDrvTxt & ")"

                lSize.Text = mdrv.TotalSize
                If mdrv.DriveType = DriveType.Fixed Then dHardTotal += mdrv.TotalSize
                bSize_Click(sender, e)
                Dim tGB As String = "Total : " & lSize.Text

                lSize.Text = mdrv.AvailableFreeSpace
                If mdrv.DriveType = DriveType.Fixed Then
                    dHardFree += mdrv.AvailableFreeSpace
                    iPartiFixed += 1
                End If
                bSize_Click(sender, e)
                Dim fGB As String = "Free : " & lSize.Text
                ' The button text becomes three lines: label and letter, a blank line, then
                ' totals. The bar placed at Top 19 sits over the blank line.
                tDrvTxt &= vbNewLine & vbNewLine & tGB & "          " & fGB

                ' Panel is a black frame. BarPanel sits inside it with a 2-pixel inset at top and
                ' bottom and 1 pixel on each side, which gives the usable width of Panel.Width -
                ' 2.
                Dim Panel As New PictureBox
                Panel.Width = Item.Width - 20
                Panel.Height = 10
                Panel.Left = 10
                Panel.Top = 19
                Panel.BackColor = Color.Black

                Dim BarPanel As New PictureBox
                BarPanel.BackColor = Color.GreenYellow

                BarPanel.BackgroundImageLayout = ImageLayout.Stretch
                BarPanel.BackgroundImage = My.Resources.GreenBack

                BarPanel.Height = Panel.Height - 4
                BarPanel.Top = 2
                BarPanel.Left = 1
                ' The bar width is the used share of the inner width. With an inner width of 198,
                ' 500 GB total and 100 GB free: 198 / 500 * 400 = 158.4, which CInt rounds to 158.
                BarPanel.Width = CInt((Panel.Width - 2) / mdrv.TotalSize * (mdrv.TotalSize - mdrv.AvailableFreeSpace))

                ' The threshold is compared in pixels, not percent. With nmRed at 75 it is 198 /
                ' 100 * 75 = 148.5, so a 158-pixel bar turns red. Below it the bar keeps its green
                ' colour and image.
                If BarPanel.Width > ((Panel.Width - 2) / 100 * CDbl(nmRed.Value)) Then
                    BarPanel.BackColor = Color.Red
                    BarPanel.BackgroundImage = My.Resources.RedBack
                End If

                ' Only ready drives get a click handler. Hidden buttons for drives that are not
                ' ready have none.
                AddHandler Item.Click, AddressOf item_select

                Panel.Controls.Add(BarPanel) 'ADD BARPANEL to PANEL
                Item.Controls.Add(Panel) 'ADD PANEL to ITEM
            Else
                ' The button is still added and named, just hidden, and the drive still counts
                ' toward the CD-ROM or removable totals below.
                Item.Visible = False 'DRIVE IS NOT READY
            End If

            Item.Text = tDrvTxt
            Item.Name = mdrv.Name

            PanelDrivers.Controls.Add(Item)

            If mdrv.DriveType = DriveType.CDRom Then
                iPartiCDrom += 1
            ElseIf mdrv.DriveType = DriveType.Removable Then
                iPartiRemovable += 1
            End If
        Next

        lSize.Text = dHardTotal
        bSize_Click(sender, e)
        lHardCapa.Text = ": " & lSize.Text
        ' The same fixed-drive total is shown in two labels.
        lHardFull.Text = ": " & lSize.Text

        lSize.Text = dHardFree
        bSize_Click(sender, e)
        lHardFree.Text = ": " & lSize.Text
        lHardParti.Text = ": " & iPartiFixed.ToString

        ' The same used-share formula as the per-drive bars, applied to the summed fixed drives
        ' and scaled to the width of ProHardBack.
        ProHard.Width = CInt(ProHardBack.Width / dHardTotal * (dHardTotal - dHardFree))
        ' sFree is the used percentage, not the free one, rounded to a whole number by CLng. With
        ' 500 GB total and 100 GB free it is 80, so lPreHard shows no decimals.
        Dim sFree As Long = CLng(100 / dHardTotal * (dHardTotal - dHardFree))

        ' Unlike the per-drive bars, this one is reset to green in the else branch, so repeated
        ' passes restore the colour when usage drops.
        If sFree > nmRed.Value Then
            ProHard.BackColor = Color.Red
            ProHard.BackgroundImage = My.Resources.RedBack
        Else
            ProHard.BackColor = Color.GreenYellow
            ProHard.BackgroundImage = My.Resources.GreenBack
        End If

        lPreHard.Text = sFree.ToString & "%"
        lCDs.Text = ": " & iPartiCDrom.ToString
        lRems.Text = ": " & iPartiRemovable.ToString

        fStatus.ProBar.Value = 2
        fStatus.lStatus.Text = "Screen information..."
        fStatus.Refresh()

        ' Bounds is in pixels and covers only the primary screen.
        lResolution.Text = ": " & System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width.ToString & " by " & System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height.ToString & " poxels"
        ' The quotient is rounded by the Int64 conversion, for example 1920 / 28 = 68.57, which is
        ' shown as 69.
        Dim iWidthScr As Int64 = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / 28
        lsWidth.Text = ": " & iWidthScr.ToString & " cm"
        Dim iHeightScr As Int64 = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height / 28
        lsHEight.Text = ": " & iHeightScr.ToString & " cm"
        lClrQlty.Text = ": " & System.Windows.Forms.Screen.PrimaryScreen.BitsPerPixel.ToString & " bits per pixel"

        fStatus.ProBar.Value = 3
        fStatus.lStatus.Text = "Time information..."
        fStatus.Refresh()

        ' The time labels are filled only by tmrTime_Tick, so they stay empty until the first
        ' interval passes.
        tmrTime.Start()

        fStatus.ProBar.Value = 4
        fStatus.lStatus.Text = "Mouse information..."
        fStatus.Refresh()

        mSpeed.Text = ": " & System.Windows.Forms.SystemInformation.MouseSpeed.ToString
        mButtons.Text = ": " & System.Windows.Forms.SystemInformation.MouseButtons.ToString

        If System.Windows.Forms.SystemInformation.MouseButtonsSwapped Then
            mSwapped.Text = ": Yes"
        Else
            mSwapped.Text = ": No"
        End If

        If System.Windows.Forms.SystemInformation.MouseWheelPresent Then
            mWheel.Text = ": Yes"
        Else
            mWheel.Text = ": No"
        End If

        Try
            ' If this property fails to read, the label shows N/A instead of aborting the rest of
            ' the pass.
            mWheelLines.Text = ": " & System.Windows.Forms.SystemInformation.MouseWheelScrollLines.ToString
        Catch ex As Exception
            mWheelLines.Text = ": N/A"
        End Try

        mHoverTime.Text = ": " & System.Windows.Forms.SystemInformation.MouseHoverTime.ToString & " milliseconds"

        fStatus.ProBar.Value = 5
        fStatus.lStatus.Text = "Keyboard information..."
        fStatus.Refresh()

        lKSpeed.Text = ": " & System.Windows.Forms.SystemInformation.KeyboardSpeed.ToString
        lKDelay.Text = ": " & System.Windows.Forms.SystemInformation.KeyboardDelay.ToString

        ' The key states are a snapshot taken at this moment. Nothing in this file updates them
        ' later.
        chkShift.Checked = My.Computer.Keyboard.ShiftKeyDown
        chkCtrl.Checked = My.Computer.Keyboard.CtrlKeyDown
        chkAlt.Checked = My.Computer.Keyboard.AltKeyDown
        chkCaps.Checked = My.Computer.Keyboard.CapsLock
        chkNum.Checked = My.Computer.Keyboard.NumLock
        chkScroll.Checked = My.Computer.Keyboard.ScrollLock

        fStatus.ProBar.Value = 6
        fStatus.lStatus.Text = "Folder information..."
        fStatus.Refresh()

        tDocuments.Text = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        tDesktop.Text = My.Computer.FileSystem.SpecialDirectories.Desktop
        tProgram.Text = My.Computer.FileSystem.SpecialDirectories.ProgramFiles
        tTemp.Text = My.Computer.FileSystem.SpecialDirectories.Temp
        tSystem.Text = Environment.SystemDirectory

        ' 7 is the last step value. fStatus.tmrUpdate takes over from here.
        fStatus.ProBar.Value = 7
        fStatus.tmrUpdate.Start()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shell with Wait set to True blocks until the launched program exits, so the wait cursor
        ' lasts exactly as long as the tool is open.
        Me.UseWaitCursor = True

        Shell("dxdiag", AppWinStyle.NormalFocus, True)

        Me.UseWaitCursor = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.UseWaitCursor = True

        Shell("winver", AppWinStyle.NormalFocus, True)

        Me.UseWaitCursor = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.UseWaitCursor = True

        Shell("cleanmgr", AppWinStyle.NormalFocus, True)

        Me.UseWaitCursor = False
    End Sub

    Private Sub tmrTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTime.Tick
        ' Each tick rereads the clock, so the local, GMT and uptime labels stay current while
        ' tmrTime runs.
        llocaltime.Text = ": " & My.Computer.Clock.LocalTime.ToLongTimeString
        lGMTtime.Text = ": " & My.Computer.Clock.GmtTime.ToLongTimeString
        ' TickCount is in milliseconds, so 3,600,000 becomes 60 minutes. The conversion to Long
        ' rounds to the nearest whole minute.
        Dim iTimeSta As Long = My.Computer.Clock.TickCount / 1000 / 60
        lStartupTime.Text = ": " & iTimeSta.ToString & " minutes"
        ' StandardName is shown even while daylight saving time is in effect.
        lTimeZone.Text = ": " & TimeZone.CurrentTimeZone.StandardName
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Passing a folder path to Process.Start opens that folder in the shell's file browser.
        Process.Start(tSystem.Text)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Process.Start(tTemp.Text)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Process.Start(tProgram.Text)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Process.Start(tDesktop.Text)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Process.Start(tDocuments.Text)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Shell throws when the program cannot be found. The Catch restores the cursor before
        ' showing the message so the form does not stay in the wait state.
        Try
            Me.UseWaitCursor = True

            Shell("perfmon", AppWinStyle.NormalFocus, True)

            Me.UseWaitCursor = False
        Catch ex As Exception
            Me.UseWaitCursor = False

            MsgBox("Does not support for your OS", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Performance")
        End Try
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            ' This is a fixed path under C:\WINDOWS. When it does not exist, Process.Start throws
            ' and the message is shown.
            Process.Start("C:\WINDOWS\system32\dfrg.msc")
        Catch ex As Exception
            MsgBox("Does not support for your OS", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Defragment")
        End Try
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' rundll32 with Control_RunDLL opens the named control panel applet. These calls wait for
        ' it to close but set no wait cursor.
        Shell("rundll32.exe shell32.dll,Control_RunDLL Access.cpl", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The trailing ",,number" in these commands selects the applet page to open first.
        Shell("rundll32.exe shell32.dll,Control_RunDLL Desk.cpl,,4", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Timedate.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Main.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Main.cpl keyboard", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Joy.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Appwiz.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Inetcpl.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Mmsys.cpl,,2", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Nusrmgr.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Powercfg.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Telephon.cpl,,1", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Help.exe is looked up relative to fMain.currPath and launched only if it exists. Wait is
        ' False, so this form stays usable, and the embedded quotes keep a path with spaces
        ' intact.
        If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") Then
            Shell("""" & fMain.currPath & "\Help Desk\Help.exe"" /How", AppWinStyle.NormalFocus, False)
        End If
    End Sub
End Class
