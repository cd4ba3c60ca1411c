<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fStatus
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lStatus = New System.Windows.Forms.Label
        Me.ProBar = New System.Windows.Forms.ProgressBar
        Me.tmrUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lStatus
        '
        Me.lStatus.AutoSize = True
        Me.lStatus.Location = New System.Drawing.Point(12, 9)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(63, 13)
        Me.lStatus.TabIndex = 0
        Me.lStatus.Text = "Loading..."
        '
        'ProBar
        '
        Me.ProBar.Location = New System.Drawing.Point(12, 30)
        Me.ProBar.Maximum = 7
        Me.ProBar.Name = "ProBar"
        Me.ProBar.Size = New System.Drawing.Size(260, 16)
        Me.ProBar.TabIndex = 1
        '
        'tmrUpdate
        '
        Me.tmrUpdate.Interval = 250
        '
        'fStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 58)
        Me.ControlBox = False
        Me.Controls.Add(Me.ProBar)
        Me.Controls.Add(Me.lStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "fStatus"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Please wait : DorvoTix"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents ProBar As System.Windows.Forms.ProgressBar
    Friend WithEvents tmrUpdate As System.Windows.Forms.Timer
End Class
