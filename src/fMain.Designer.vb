<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.tUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.lpres = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lsize = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.probar = New System.Windows.Forms.PictureBox()
        Me.proback = New System.Windows.Forms.PictureBox()
        Me.tWarn = New System.Windows.Forms.Timer(Me.components)
        Me.tColour = New System.Windows.Forms.Timer(Me.components)
        Me.InformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutWindowsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutPerformanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayPropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ManageTasksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuBeep = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuText = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        CType(Me.probar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.proback, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rightClickMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'tUpdate
        '
        Me.tUpdate.Enabled = True
        Me.tUpdate.Interval = 250
        '
        'lpres
        '
        Me.lpres.AutoSize = True
        Me.lpres.BackColor = System.Drawing.Color.Transparent
        Me.lpres.ContextMenuStrip = Me.rightClickMenu
        Me.lpres.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lpres.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lpres.ForeColor = System.Drawing.Color.Yellow
        Me.lpres.Location = New System.Drawing.Point(117, 3)
        Me.lpres.Name = "lpres"
        Me.lpres.Size = New System.Drawing.Size(37, 15)
        Me.lpres.TabIndex = 2
        Me.lpres.Text = "100%"
        Me.lpres.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 92)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "size"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lsize
        '
        Me.lsize.AutoSize = True
        Me.lsize.Location = New System.Drawing.Point(93, 97)
        Me.lsize.Name = "lsize"
        Me.lsize.Size = New System.Drawing.Size(37, 13)
        Me.lsize.TabIndex = 4
        Me.lsize.Text = "00000"
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 15000
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ForeColor = System.Drawing.Color.Black
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.IsBalloon = True
        Me.ToolTip.ReshowDelay = 100
        Me.ToolTip.ShowAlways = True
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip.ToolTipTitle = "RAM Usage : DorvoTix"
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(14, 64)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 19
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(73, 64)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 18
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(120, 64)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 17
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'probar
        '
        Me.probar.BackColor = System.Drawing.Color.GreenYellow
        Me.probar.BackgroundImage = My.Resources.GreenBack
        Me.probar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.probar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.probar.ContextMenuStrip = Me.rightClickMenu
        Me.probar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.probar.Location = New System.Drawing.Point(6, 7)
        Me.probar.Name = "probar"
        Me.probar.Size = New System.Drawing.Size(70, 8)
        Me.probar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.probar.TabIndex = 1
        Me.probar.TabStop = False
        '
        'proback
        '
        Me.proback.BackColor = System.Drawing.Color.Black
        Me.proback.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.proback.ContextMenuStrip = Me.rightClickMenu
        Me.proback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.proback.Location = New System.Drawing.Point(5, 5)
        Me.proback.Name = "proback"
        Me.proback.Size = New System.Drawing.Size(111, 12)
        Me.proback.TabIndex = 0
        Me.proback.TabStop = False
        '
        'tWarn
        '
        Me.tWarn.Enabled = True
        Me.tWarn.Interval = 5000
        '
        'tColour
        '
        Me.tColour.Interval = 500
        '
        'InformationToolStripMenuItem
        '
        Me.InformationToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InformationToolStripMenuItem.Name = "InformationToolStripMenuItem"
        Me.InformationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.InformationToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.InformationToolStripMenuItem.Text = "Information"
        '
        'AboutWindowsToolStripMenuItem
        '
        Me.AboutWindowsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutWindowsToolStripMenuItem1, Me.AboutPerformanceToolStripMenuItem, Me.SystemPropertiesToolStripMenuItem, Me.DisplayPropertiesToolStripMenuItem})
        Me.AboutWindowsToolStripMenuItem.Name = "AboutWindowsToolStripMenuItem"
        Me.AboutWindowsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AboutWindowsToolStripMenuItem.Text = "System"
        '
        'AboutWindowsToolStripMenuItem1
        '
        Me.AboutWindowsToolStripMenuItem1.BackColor = System.Drawing.Color.Honeydew
        Me.AboutWindowsToolStripMenuItem1.Name = "AboutWindowsToolStripMenuItem1"
        Me.AboutWindowsToolStripMenuItem1.Size = New System.Drawing.Size(184, 22)
        Me.AboutWindowsToolStripMenuItem1.Text = "About windows"
        '
        'AboutPerformanceToolStripMenuItem
        '
        Me.AboutPerformanceToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.AboutPerformanceToolStripMenuItem.Name = "AboutPerformanceToolStripMenuItem"
        Me.AboutPerformanceToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AboutPerformanceToolStripMenuItem.Text = "System performance"
        '
        'SystemPropertiesToolStripMenuItem
        '
        Me.SystemPropertiesToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.SystemPropertiesToolStripMenuItem.Name = "SystemPropertiesToolStripMenuItem"
        Me.SystemPropertiesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.SystemPropertiesToolStripMenuItem.Text = "System properties"
        '
        'DisplayPropertiesToolStripMenuItem
        '
        Me.DisplayPropertiesToolStripMenuItem.BackColor = System.Drawing.Color.Honeydew
        Me.DisplayPropertiesToolStripMenuItem.Name = "DisplayPropertiesToolStripMenuItem"
        Me.DisplayPropertiesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.DisplayPropertiesToolStripMenuItem.Text = "Display properties"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'ManageTasksToolStripMenuItem
        '
        Me.ManageTasksToolStripMenuItem.Name = "ManageTasksToolStripMenuItem"
        Me.ManageTasksToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ManageTasksToolStripMenuItem.Text = "Manage tasks"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem2.Text = "Programs and features"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(167, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings..."
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuTop, Me.MenuBeep, Me.MenuText})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.OptionsToolStripMenuItem.Text = "Options..."
        '
        'MenuTop
        '
        Me.MenuTop.BackColor = System.Drawing.Color.Honeydew
        Me.MenuTop.Checked = True
        Me.MenuTop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuTop.Name = "MenuTop"
        Me.MenuTop.Size = New System.Drawing.Size(169, 22)
        Me.MenuTop.Text = "On top"
        '
        'MenuBeep
        '
        Me.MenuBeep.BackColor = System.Drawing.Color.Honeydew
        Me.MenuBeep.Checked = True
        Me.MenuBeep.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuBeep.Name = "MenuBeep"
        Me.MenuBeep.Size = New System.Drawing.Size(169, 22)
        Me.MenuBeep.Text = "Warning beep"
        '
        'MenuText
        '
        Me.MenuText.BackColor = System.Drawing.Color.Honeydew
        Me.MenuText.Checked = True
        Me.MenuText.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuText.Name = "MenuText"
        Me.MenuText.Size = New System.Drawing.Size(169, 22)
        Me.MenuText.Text = "Show percentage"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(167, 6)
        '
        'MenuAbout
        '
        Me.MenuAbout.Name = "MenuAbout"
        Me.MenuAbout.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.MenuAbout.Size = New System.Drawing.Size(170, 22)
        Me.MenuAbout.Text = "About.."
        '
        'MenuUpdate
        '
        Me.MenuUpdate.Name = "MenuUpdate"
        Me.MenuUpdate.Size = New System.Drawing.Size(170, 22)
        Me.MenuUpdate.Text = "&Updates"
        '
        'MenuHelp
        '
        Me.MenuHelp.Name = "MenuHelp"
        Me.MenuHelp.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.MenuHelp.Size = New System.Drawing.Size(170, 22)
        Me.MenuHelp.Text = "Help "
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(167, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'rightClickMenu
        '
        Me.rightClickMenu.BackColor = System.Drawing.Color.Honeydew
        Me.rightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InformationToolStripMenuItem, Me.AboutWindowsToolStripMenuItem, Me.ToolStripSeparator1, Me.ManageTasksToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripSeparator5, Me.SettingsToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolStripSeparator4, Me.MenuAbout, Me.MenuUpdate, Me.MenuHelp, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.rightClickMenu.Name = "rightClickMenu"
        Me.rightClickMenu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.rightClickMenu.ShowImageMargin = False
        Me.rightClickMenu.ShowItemToolTips = False
        Me.rightClickMenu.Size = New System.Drawing.Size(171, 270)
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(158, 20)
        Me.ContextMenuStrip = Me.rightClickMenu
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.lsize)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.probar)
        Me.Controls.Add(Me.proback)
        Me.Controls.Add(Me.lpres)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fMain"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        CType(Me.probar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.proback, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rightClickMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents proback As System.Windows.Forms.PictureBox
    Friend WithEvents probar As System.Windows.Forms.PictureBox
    Friend WithEvents tUpdate As System.Windows.Forms.Timer
    Friend WithEvents lpres As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lsize As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents tWarn As System.Windows.Forms.Timer
    Friend WithEvents tColour As System.Windows.Forms.Timer
    Friend WithEvents rightClickMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutWindowsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutPerformanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayPropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ManageTasksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuBeep As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
