''' <summary>
''' Loads stored preferences into the controls and previews some changes live on fMain: its opacity,
''' and the visibility and colour of its label lpres. Save writes every control back to My.Settings,
''' then applies TopMost and the update interval to fMain and closes. Cancel undoes the live
''' previews by reloading them from My.Settings, not from the controls. Dragging the form stores the
''' press point in labels X and Y and uses the enabled state of sys as the flag that links MouseDown
''' to MouseUp.
''' </summary>
Public Class fSettings

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click
        ' Only these three properties are previewed live; other settings reach fMain only on save,
        ' so nothing else needs reverting.
        fMain.Opacity = My.Settings.Opacity / 100
        fMain.lpres.Visible = My.Settings.TextShow
        fMain.lpres.ForeColor = My.Settings.TextColour
        Me.bclose_Click(sender, e)
    End Sub

    Private Sub bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSave.Click
        My.Settings.WarnValue = Convert.ToInt32(nmWarn.Value)
        My.Settings.WarnBeep = chkBeep.Checked
        My.Settings.Opacity = Convert.ToInt32(nmOpacity.Value)
        My.Settings.TextShow = chkText.Checked
        ' The colour is read from fMain's label rather than bClr, so a colour picked with a preset
        ' button, which leaves bClr unchanged, is still saved.
        My.Settings.TextColour = fMain.lpres.ForeColor
        My.Settings.UpdateSpeed = Convert.ToInt32(nmSpeed.Value)
        My.Settings.ShowStartInfo = chkStartInfo.Checked
        My.Settings.TopMost = chkTopmost.Checked

        My.Settings.Save()

        ' TopMost and the timer interval are not previewed, so they are applied only here, after
        ' the values are persisted.
        fMain.TopMost = My.Settings.TopMost
        fMain.tUpdate.Interval = My.Settings.UpdateSpeed
        Me.bclose_Click(sender, e)
    End Sub

    Private Sub fSettings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' The key arguments are passed on as plain EventArgs, which the help handler does not
        ' read.
        If e.KeyCode = Keys.F1 Then Me.bHelp_Click(sender, e)
    End Sub

    Private Sub fSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim icSave As New Icon(My.Resources.Save, 16, 16)
        bSave.Image = icSave.ToBitmap

        Dim icHelp As New Icon(My.Resources.Help, 16, 16)
        bHelp.Image = icHelp.ToBitmap

        ' Setting nmOpacity and chkText here fires their change handlers, which reapply the stored
        ' opacity and label visibility to fMain. A stored value outside a NumericUpDown's Minimum
        ' and Maximum would raise an exception.
        nmWarn.Value = My.Settings.WarnValue
        chkBeep.Checked = My.Settings.WarnBeep
        nmOpacity.Value = My.Settings.Opacity
        chkText.Checked = My.Settings.TextShow
        bClr.BackColor = My.Settings.TextColour
        nmSpeed.Value = My.Settings.UpdateSpeed
        chkStartInfo.Checked = My.Settings.ShowStartInfo
        chkTopmost.Checked = My.Settings.TopMost
    End Sub

    Private Sub fSettings_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' The press point is kept as label text and converted back to numbers in MouseUp.
        X.Text = e.Location.X
        Y.Text = e.Location.Y

        ' A disabled sys marks a drag in progress; MouseUp moves the form only while it is
        ' disabled.
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fSettings_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If Not (sys.Enabled) Then
            Me.Cursor = Cursors.Arrow
            ' Example: pressed at (10, 10) and released at (60, 30), the form moves 50 pixels
            ' right and 20 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        clrD.Color = bClr.BackColor

        If clrD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            bClr.BackColor = clrD.Color
            ' Only the dialog updates the bClr swatch; the preset buttons below change the label
            ' colour alone.
            fMain.lpres.ForeColor = clrD.Color
        End If
    End Sub

    Private Sub nmOpacity_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nmOpacity.ValueChanged
        fMain.Opacity = nmOpacity.Value / 100
    End Sub

    Private Sub b2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b2.Click
        fMain.lpres.ForeColor = b2.BackColor
    End Sub

    Private Sub b1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1.Click
        fMain.lpres.ForeColor = b1.BackColor
    End Sub

    Private Sub b3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b3.Click
        fMain.lpres.ForeColor = b3.BackColor
    End Sub

    Private Sub b4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b4.Click
        fMain.lpres.ForeColor = b4.BackColor
    End Sub

    Private Sub b5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b5.Click
        fMain.lpres.ForeColor = b5.BackColor
    End Sub

    Private Sub b6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b6.Click
        fMain.lpres.ForeColor = b6.BackColor
    End Sub

    Private Sub b7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b7.Click
        fMain.lpres.ForeColor = b7.BackColor
    End Sub

    Private Sub b8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b8.Click
        fMain.lpres.ForeColor = b8.BackColor
    End Sub

    Private Sub bDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDefault.Click
        ' Defaults go through the controls, so the live previews fire, but nothing is stored until
        ' Save, and Cancel still reverts them.
        nmWarn.Value = 80
        chkBeep.Checked = True
        nmOpacity.Value = 100
        chkText.Checked = True
        bClr.BackColor = b1.BackColor
        fMain.lpres.ForeColor = b1.BackColor
        nmSpeed.Value = 250
        chkStartInfo.Checked = False
        chkTopmost.Checked = True
    End Sub

    Private Sub chkText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkText.CheckedChanged
        fMain.lpres.Visible = chkText.Checked
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") Then
            ' Runs only if the helper exists under fMain.currPath, passing /Settings; with Wait
            ' set to False, Shell returns without waiting for it.
            Shell(fMain.currPath & "\Help Desk\Help.exe /Settings", AppWinStyle.NormalFocus, False, -1)
        End If
    End Sub

End Class
