' Shows an information window: buttons close or minimize it, F1 goes to help, and a mouse press
' followed by a release drags the window by the distance between the two points. Loading the form
' or clicking the load button resets the progress bar on fStatus, starts the tGetInfo timer and
' then shows fStatus modally. bSize rewrites the byte count in lSize as Bytes, KB, MB or GB, cut
' to five characters.
Partial Public Class fInfo
    Inherits System.Windows.Forms.Form

    Private WithEvents chkCtrl As System.Windows.Forms.CheckBox
    Private WithEvents chkScroll As System.Windows.Forms.CheckBox
    Private WithEvents chkNum As System.Windows.Forms.CheckBox
    Private WithEvents chkCaps As System.Windows.Forms.CheckBox
    Private WithEvents chkAlt As System.Windows.Forms.CheckBox
    Private WithEvents chkShift As System.Windows.Forms.CheckBox

    Private Sub item_select(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim objBtn As Button = DirectCast(sender, Button)
        ' The button's Name, not its caption, is the target passed to Process.Start.
        Process.Start(objBtn.Name)
    End Sub

    Private Sub bclose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click
        bclose_Click(sender, e)
    End Sub


    Private Sub fInfo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bRefresh_Click(sender, e)
    End Sub

    Private Sub fInfo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The press point is kept as text, and MouseUp converts it back to a number when it
        ' subtracts. Disabling sys marks a drag in progress.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fInfo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' The window moves only after a press has started a drag. Example: a press at (10,20) and
        ' a release at (60,25) move the window 50 right and 5 down.
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            Me.Left += (e.Location.X - X.Text)
            Me.Top += (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub bRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLoad.Click

        Me.Refresh()

        'Working Progress
        fStatus.ProBar.Value = 0

        ' The timer starts before ShowDialog because ShowDialog blocks until fStatus closes. If
        ' the order were reversed, the work would wait until the dialog was dismissed.
        tGetInfo.Start()

        fStatus.ShowDialog()

    End Sub

    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        'format file size
        Dim dblSize As Double

        ' lSize must hold a plain number here, or the conversion to Double throws.
        dblSize = lSize.Text

        If dblSize < 1024 Then
            lSize.Text = dblSize.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes"
            Else : lSize.Text = lSize.Text & " Bytes"
            End If
            Exit Sub
        End If
        'Bytes To KB To MB To GB

        If dblSize < 1024 * 1024 Then
            dblSize /= 1024
            lSize.Text = dblSize.ToString
            ' Example: 1000000 / 1024 = 976.5625, which is cut to "976.5 KB".
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB"
            Else : lSize.Text = lSize.Text & " KB"
            End If
            Exit Sub
        End If
        If dblSize < 1024 * 1024 * 1024 Then
            dblSize /= (1024 * 1024)
            lSize.Text = dblSize.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB"
            Else : lSize.Text = lSize.Text & " MB"
            End If
            Exit Sub
        End If

        ' If the decimal point falls past index 5, the text is cut at the point instead, so
        ' 123456.7 becomes "123456 GB". If there is no point, IndexOf returns -1, and the text is
        ' cut at 5.
        dblSize /= (1024 * 1024 * 1024)
        lSize.Text = dblSize.ToString
        If lSize.Text.Length > 5 Then
            If lSize.Text.IndexOf(".") < 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
            Else : lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
            End If
        Else : lSize.Text = lSize.Text & " GB"
        End If

    End Sub

End Class
