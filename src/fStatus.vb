Public Class fStatus
    ''' <summary>
    ''' fInfo starts this timer once loading is done, so the dialog closes and its ShowDialog
    ''' returns.
    ''' </summary>
    Private Sub tmrUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrUpdate.Tick
        tmrUpdate.Stop()
        Me.Close()
    End Sub
End Class
