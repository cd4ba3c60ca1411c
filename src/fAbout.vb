''' <summary>
''' An about dialog that fills its labels from the application's assembly info and shows the process
''' working set, scaled to Bytes, KB, MB or GB. Load computes the size once, and bSize_Click
''' recomputes it; the tUpdate tick and the bSize button both go through that click handler. The
''' form can be dragged by its body. MouseDown stores the press point in the Text of X and Y and
''' sets sys.Enabled to False as a drag flag. MouseUp moves the form by the offset and clears the
''' flag. F1 starts a help program under fMain.currPath if it exists.
''' </summary>
Public Class fAbout
    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        ' The working set is held as a Double so the divisions below keep their fractional part.
        Dim Size As Double = My.Application.Info.WorkingSet
        If Size < 1024 Then
            lSize.Text = Size.ToString
            If lSize.Text.Length > 5 Then
                ' The number is cut to five characters, not rounded. For example, 1000000 bytes
                ' falls in the KB branch: 976.5625 becomes "976.5 KB", while 1536 bytes gives
                ' "1.5", which is short enough to keep whole.
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes"
            Else
                lSize.Text = lSize.Text & " Bytes"
            End If
        ElseIf Size < 1048576 Then
            Size = Size / 1024
            lSize.Text = Size.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB"
            Else
                lSize.Text = lSize.Text & " KB"
            End If
        ElseIf Size < 1073741824 Then
            Size = Size / 1048576
            lSize.Text = Size.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB"
            Else
                lSize.Text = lSize.Text & " MB"
            End If
        Else
            Size = Size / 1073741824
            lSize.Text = Size.ToString
            If lSize.Text.Length > 5 Then
                ' Cutting at five characters is only done when the decimal point comes before
                ' index 5; IndexOf gives -1 when there is no point, which also takes this branch.
                ' Otherwise the fraction is dropped so the integer part is not cut, so 123456.7 GB
                ' shows as "123456 GB".
                If lSize.Text.IndexOf(".") < 5 Then
                    lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
                Else
                    lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
                End If
            Else
                lSize.Text = lSize.Text & " GB"
            End If
        End If
        ' The prefix is added last so that the five-character limit above counts only the number.
        lSize.Text = ": " & lSize.Text
    End Sub

    Private Sub fAbout_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            If My.Computer.FileSystem.FileExists(fMain.currPath & "\Help Desk\Help.exe") = True Then
                ' The path is wrapped in quotes so spaces in it do not split the command line, and
                ' /About is passed as an argument.
                Shell("""" & fMain.currPath & "\Help Desk\Help.exe"" /About", AppWinStyle.NormalFocus)
            End If
        End If
    End Sub

    Private Sub fAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The icon is disposed once converted; the button keeps the bitmap made from it.
        Dim b As New Icon(My.Resources.OK, 16, 16)
        bOk.Image = b.ToBitmap
        b.Dispose()
        lDes.Text = My.Application.Info.Description
        lProduct.Text = ": " & My.Application.Info.ProductName
        lVersion.Text = ": " & My.Application.Info.Version.ToString
        lcopyright.Text = My.Application.Info.Copyright
        ' This is the same scaling as bSize_Click, but each branch adds the ": " prefix itself.
        Dim Size As Double = My.Application.Info.WorkingSet
        If Size < 1024 Then
            lSize.Text = Size.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes"
            Else
                lSize.Text = ": " & lSize.Text & " Bytes"
            End If
        ElseIf Size < 1048576 Then
            Size = Size / 1024
            lSize.Text = Size.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB"
            Else
                lSize.Text = ": " & lSize.Text & " KB"
            End If
        ElseIf Size < 1073741824 Then
            Size = Size / 1048576
            lSize.Text = Size.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB"
            Else
                lSize.Text = ": " & lSize.Text & " MB"
            End If
        Else
            Size = Size / 1073741824
            lSize.Text = Size.ToString
            If lSize.Text.Length > 5 Then
                If lSize.Text.IndexOf(".") < 5 Then
                    lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
                Else
                    lSize.Text = ": " & lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
                End If
            Else
                lSize.Text = ": " & lSize.Text & " GB"
            End If
        End If
        ' The picture box shows the icon associated with the running executable.
        Dim i As Icon = Icon.ExtractAssociatedIcon(Application.ExecutablePath)
        pIcon.BackgroundImage = i.ToBitmap()
        i.Dispose()
    End Sub

    Private Sub fAbout_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' The False state marks a drag in progress, and MouseUp only moves the form while it is
        ' set.
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fAbout_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The Text values are converted back to numbers, and the form moves by the pointer
            ' offset between press and release. For example, a press at (10,10) and release at
            ' (50,30) move it 40 right and 20 down.
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
        ' Each tick refreshes the size label by calling the click handler directly.
        bSize_Click(sender, e)
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' OK closes the form the same way as the close button.
        bclose_Click(sender, e)
    End Sub
End Class
