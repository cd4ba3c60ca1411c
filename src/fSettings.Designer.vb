<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fSettings))
        Me.bDefault = New System.Windows.Forms.Button
        Me.bCan = New System.Windows.Forms.Button
        Me.bHelp = New System.Windows.Forms.Button
        Me.bSave = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.bClr = New System.Windows.Forms.Button
        Me.b8 = New System.Windows.Forms.Button
        Me.b7 = New System.Windows.Forms.Button
        Me.b6 = New System.Windows.Forms.Button
        Me.b5 = New System.Windows.Forms.Button
        Me.b4 = New System.Windows.Forms.Button
        Me.b3 = New System.Windows.Forms.Button
        Me.b2 = New System.Windows.Forms.Button
        Me.b1 = New System.Windows.Forms.Button
        Me.nmOpacity = New System.Windows.Forms.NumericUpDown
        Me.nmWarn = New System.Windows.Forms.NumericUpDown
        Me.nmSpeed = New System.Windows.Forms.NumericUpDown
        Me.chkStartInfo = New System.Windows.Forms.CheckBox
        Me.chkTopmost = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.chkBeep = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.probar = New System.Windows.Forms.PictureBox
        Me.proback = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkText = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.clrD = New System.Windows.Forms.ColorDialog
        CType(Me.nmOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmWarn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.probar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.proback, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'bDefault
        Me.bDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDefault.Location = New System.Drawing.Point(82, 341)
        Me.bDefault.Name = "bDefault"
        Me.bDefault.Size = New System.Drawing.Size(75, 23)
        Me.bDefault.TabIndex = 9
        Me.bDefault.Text = "Default "
        Me.ToolTip.SetToolTip(Me.bDefault, "Load default settings")
        Me.bDefault.UseVisualStyleBackColor = True
        'bCan
        Me.bCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(428, 338)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(75, 23)
        Me.bCan.TabIndex = 7
        Me.bCan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCan, "Cancel")
        Me.bCan.UseVisualStyleBackColor = True
        'bHelp
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(4, 340)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 8
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        'bSave
        Me.bSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSave.Location = New System.Drawing.Point(505, 338)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(75, 23)
        Me.bSave.TabIndex = 6
        Me.bSave.Text = "Save"
        Me.ToolTip.SetToolTip(Me.bSave, "Save settings")
        Me.bSave.UseVisualStyleBackColor = True
        'bclose
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(556, 5)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 10
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 18)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "Settings : DorvoTix"
        'ToolTip
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        'Button1
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(138, 220)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "..."
        Me.ToolTip.SetToolTip(Me.Button1, "Select a custom colour")
        Me.Button1.UseVisualStyleBackColor = False
        'bClr
        Me.bClr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bClr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bClr.Enabled = False
        Me.bClr.Location = New System.Drawing.Point(7, 220)
        Me.bClr.Name = "bClr"
        Me.bClr.Size = New System.Drawing.Size(125, 23)
        Me.bClr.TabIndex = 17
        Me.ToolTip.SetToolTip(Me.bClr, "Current custom colour")
        Me.bClr.UseVisualStyleBackColor = False
        'b8
        Me.b8.BackColor = System.Drawing.Color.SeaShell
        Me.b8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b8.Location = New System.Drawing.Point(86, 164)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(74, 23)
        Me.b8.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.b8, "Select this colour")
        Me.b8.UseVisualStyleBackColor = False
        'b7
        Me.b7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.b7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b7.Location = New System.Drawing.Point(6, 164)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(74, 23)
        Me.b7.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.b7, "Select this colour")
        Me.b7.UseVisualStyleBackColor = False
        'b6
        Me.b6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.b6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b6.Location = New System.Drawing.Point(86, 135)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(74, 23)
        Me.b6.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.b6, "Select this colour")
        Me.b6.UseVisualStyleBackColor = False
        'b5
        Me.b5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b5.Location = New System.Drawing.Point(6, 135)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(74, 23)
        Me.b5.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.b5, "Select this colour")
        Me.b5.UseVisualStyleBackColor = False
        'b4
        Me.b4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b4.Location = New System.Drawing.Point(86, 106)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(74, 23)
        Me.b4.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.b4, "Select this colour")
        Me.b4.UseVisualStyleBackColor = False
        'b3
        Me.b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.b3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b3.Location = New System.Drawing.Point(6, 106)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(74, 23)
        Me.b3.TabIndex = 2
        Me.ToolTip.SetToolTip(Me.b3, "Select this colour")
        Me.b3.UseVisualStyleBackColor = False
        'b2
        Me.b2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.b2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b2.Location = New System.Drawing.Point(86, 77)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(74, 23)
        Me.b2.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.b2, "Select this colour")
        Me.b2.UseVisualStyleBackColor = False
        'b1
        Me.b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.b1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b1.Location = New System.Drawing.Point(6, 77)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(74, 23)
        Me.b1.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.b1, "Select this colour")
        Me.b1.UseVisualStyleBackColor = False
        'nmOpacity
        Me.nmOpacity.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nmOpacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmOpacity.Location = New System.Drawing.Point(41, 225)
        Me.nmOpacity.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nmOpacity.Name = "nmOpacity"
        Me.nmOpacity.Size = New System.Drawing.Size(46, 20)
        Me.nmOpacity.TabIndex = 25
        Me.ToolTip.SetToolTip(Me.nmOpacity, "Transparency percentage of RAM meter")
        Me.nmOpacity.Value = New Decimal(New Integer() {30, 0, 0, 0})
        'nmWarn
        Me.nmWarn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nmWarn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmWarn.Location = New System.Drawing.Point(41, 142)
        Me.nmWarn.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nmWarn.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nmWarn.Name = "nmWarn"
        Me.nmWarn.Size = New System.Drawing.Size(46, 20)
        Me.nmWarn.TabIndex = 21
        Me.ToolTip.SetToolTip(Me.nmWarn, "Warning percentage")
        Me.nmWarn.Value = New Decimal(New Integer() {30, 0, 0, 0})
        'nmSpeed
        Me.nmSpeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nmSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmSpeed.Location = New System.Drawing.Point(9, 98)
        Me.nmSpeed.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nmSpeed.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nmSpeed.Name = "nmSpeed"
        Me.nmSpeed.Size = New System.Drawing.Size(70, 20)
        Me.nmSpeed.TabIndex = 21
        Me.ToolTip.SetToolTip(Me.nmSpeed, "Update interval time")
        Me.nmSpeed.Value = New Decimal(New Integer() {100, 0, 0, 0})
        'chkStartInfo
        Me.chkStartInfo.AutoSize = True
        Me.chkStartInfo.BackColor = System.Drawing.Color.Transparent
        Me.chkStartInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkStartInfo.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkStartInfo.Location = New System.Drawing.Point(12, 293)
        Me.chkStartInfo.Name = "chkStartInfo"
        Me.chkStartInfo.Size = New System.Drawing.Size(325, 19)
        Me.chkStartInfo.TabIndex = 27
        Me.chkStartInfo.Text = "Get computer information when the application starts."
        Me.ToolTip.SetToolTip(Me.chkStartInfo, "Show computer information at startup")
        Me.chkStartInfo.UseVisualStyleBackColor = False
        'chkTopmost
        Me.chkTopmost.AutoSize = True
        Me.chkTopmost.BackColor = System.Drawing.Color.Transparent
        Me.chkTopmost.Checked = True
        Me.chkTopmost.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTopmost.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTopmost.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkTopmost.Location = New System.Drawing.Point(12, 315)
        Me.chkTopmost.Name = "chkTopmost"
        Me.chkTopmost.Size = New System.Drawing.Size(174, 19)
        Me.chkTopmost.TabIndex = 70
        Me.chkTopmost.Text = "Always on top (RAM Meter)"
        Me.ToolTip.SetToolTip(Me.chkTopmost, "Always on the top")
        Me.chkTopmost.UseVisualStyleBackColor = False
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.nmOpacity)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.chkBeep)
        Me.GroupBox1.Controls.Add(Me.nmWarn)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.probar)
        Me.GroupBox1.Controls.Add(Me.proback)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 253)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "RAM Meter"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(86, 226)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 15)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "%"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 202)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 15)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Transparency"
        'chkBeep
        Me.chkBeep.AutoSize = True
        Me.chkBeep.Checked = True
        Me.chkBeep.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBeep.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkBeep.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkBeep.Location = New System.Drawing.Point(8, 177)
        Me.chkBeep.Name = "chkBeep"
        Me.chkBeep.Size = New System.Drawing.Size(140, 19)
        Me.chkBeep.TabIndex = 22
        Me.chkBeep.Text = "Enable warning beep"
        Me.chkBeep.UseVisualStyleBackColor = True
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 143)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 15)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "After "
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 60)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Here you can change the RAM usage percentage which is going to change the meter c" & _
            "olour theme."
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.Color.GreenYellow
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.RedBack
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(51, 110)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(95, 8)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        'PictureBox2
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(50, 108)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(111, 12)
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        'probar
        Me.probar.BackColor = System.Drawing.Color.GreenYellow
        Me.probar.BackgroundImage = My.Resources.Resources.GreenBack
        Me.probar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.probar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.probar.Location = New System.Drawing.Point(9, 94)
        Me.probar.Name = "probar"
        Me.probar.Size = New System.Drawing.Size(70, 8)
        Me.probar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.probar.TabIndex = 3
        Me.probar.TabStop = False
        'proback
        Me.proback.BackColor = System.Drawing.Color.Black
        Me.proback.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.proback.Location = New System.Drawing.Point(8, 92)
        Me.proback.Name = "proback"
        Me.proback.Size = New System.Drawing.Size(111, 12)
        Me.proback.TabIndex = 2
        Me.proback.TabStop = False
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(86, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 15)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "%"
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.chkText)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.bClr)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.b8)
        Me.GroupBox2.Controls.Add(Me.b7)
        Me.GroupBox2.Controls.Add(Me.b6)
        Me.GroupBox2.Controls.Add(Me.b5)
        Me.GroupBox2.Controls.Add(Me.b4)
        Me.GroupBox2.Controls.Add(Me.b3)
        Me.GroupBox2.Controls.Add(Me.b2)
        Me.GroupBox2.Controls.Add(Me.b1)
        Me.GroupBox2.Location = New System.Drawing.Point(200, 34)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(182, 253)
        Me.GroupBox2.TabIndex = 69
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "RAM Percentage"
        'chkText
        Me.chkText.AutoSize = True
        Me.chkText.Checked = True
        Me.chkText.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkText.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkText.Location = New System.Drawing.Point(7, 23)
        Me.chkText.Name = "chkText"
        Me.chkText.Size = New System.Drawing.Size(141, 19)
        Me.chkText.TabIndex = 23
        Me.chkText.Text = "Show percentage text"
        Me.chkText.UseVisualStyleBackColor = True
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 202)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 15)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Custome colours"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(4, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 15)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Default colours"
        'GroupBox3
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.nmSpeed)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.PictureBox5)
        Me.GroupBox3.Controls.Add(Me.PictureBox6)
        Me.GroupBox3.Location = New System.Drawing.Point(388, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 253)
        Me.GroupBox3.TabIndex = 69
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Update Speed"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(5, 121)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 15)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "(1000 milliseconds = 1 second)"
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 93)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Warning !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Low milliseconds mean, it has a higher speed. Please select a large time if" & _
            " your computer is not in a good performance."
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(85, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 15)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "milliseconds"
        'Label9
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 47)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Here you can change the update interval of the RAM meter."
        'PictureBox5
        Me.PictureBox5.BackColor = System.Drawing.Color.GreenYellow
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.GreenBack
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(41, 75)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(70, 8)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 3
        Me.PictureBox5.TabStop = False
        'PictureBox6
        Me.PictureBox6.BackColor = System.Drawing.Color.Black
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Location = New System.Drawing.Point(40, 73)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(111, 12)
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        'X
        Me.X.Location = New System.Drawing.Point(311, 2)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 92
        Me.X.Visible = False
        'Y
        Me.Y.Location = New System.Drawing.Point(370, 2)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 91
        Me.Y.Visible = False
        'sys
        Me.sys.Location = New System.Drawing.Point(265, 2)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 90
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        'clrD
        Me.clrD.FullOpen = True
        'fSettings
        Me.AcceptButton = Me.bSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.AllBack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(583, 368)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.chkTopmost)
        Me.Controls.Add(Me.chkStartInfo)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bDefault)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.bclose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings : DorvoTix"
        CType(Me.nmOpacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmWarn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.probar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.proback, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bDefault As System.Windows.Forms.Button
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bClr As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents probar As System.Windows.Forms.PictureBox
    Friend WithEvents proback As System.Windows.Forms.PictureBox
    Friend WithEvents chkBeep As System.Windows.Forms.CheckBox
    Friend WithEvents nmWarn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkText As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nmSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents nmOpacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkStartInfo As System.Windows.Forms.CheckBox
    Friend WithEvents chkTopmost As System.Windows.Forms.CheckBox
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents clrD As System.Windows.Forms.ColorDialog
End Class
