Partial Class fInfo
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fInfo))
        Me.X = New System.Windows.Forms.TextBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bCan = New System.Windows.Forms.Button
        Me.bHelp = New System.Windows.Forms.Button
        Me.TabImages = New System.Windows.Forms.ImageList(Me.components)
        Me.bclose = New System.Windows.Forms.Button
        Me.bLoad = New System.Windows.Forms.Button
        Me.bMin = New System.Windows.Forms.Button
        Me.lPreHard = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.ProHard = New System.Windows.Forms.PictureBox
        Me.ProHardBack = New System.Windows.Forms.PictureBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.TabC = New System.Windows.Forms.TabControl
        Me.TabClock = New System.Windows.Forms.TabPage
        Me.lProcess2 = New System.Windows.Forms.Label
        Me.lProcess1 = New System.Windows.Forms.Label
        Me.lCPUs = New System.Windows.Forms.Label
        Me.lHardFull = New System.Windows.Forms.Label
        Me.lRAMFull = New System.Windows.Forms.Label
        Me.lOSVersion = New System.Windows.Forms.Label
        Me.lOS = New System.Windows.Forms.Label
        Me.lUseName = New System.Windows.Forms.Label
        Me.lComName = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.lRems = New System.Windows.Forms.Label
        Me.lCDs = New System.Windows.Forms.Label
        Me.lHardParti = New System.Windows.Forms.Label
        Me.lHardFree = New System.Windows.Forms.Label
        Me.lHardCapa = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PanelDrivers = New System.Windows.Forms.FlowLayoutPanel
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.lClrQlty = New System.Windows.Forms.Label
        Me.lsHEight = New System.Windows.Forms.Label
        Me.lsWidth = New System.Windows.Forms.Label
        Me.lResolution = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lTimeZone = New System.Windows.Forms.Label
        Me.lStartupTime = New System.Windows.Forms.Label
        Me.lGMTtime = New System.Windows.Forms.Label
        Me.llocaltime = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.mHoverTime = New System.Windows.Forms.Label
        Me.mButtons = New System.Windows.Forms.Label
        Me.mSpeed = New System.Windows.Forms.Label
        Me.mWheelLines = New System.Windows.Forms.Label
        Me.mWheel = New System.Windows.Forms.Label
        Me.mSwapped = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.chkShift = New System.Windows.Forms.CheckBox
        Me.chkScroll = New System.Windows.Forms.CheckBox
        Me.chkNum = New System.Windows.Forms.CheckBox
        Me.chkCaps = New System.Windows.Forms.CheckBox
        Me.chkAlt = New System.Windows.Forms.CheckBox
        Me.chkCtrl = New System.Windows.Forms.CheckBox
        Me.lKDelay = New System.Windows.Forms.Label
        Me.lKSpeed = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label38 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.Label26 = New System.Windows.Forms.Label
        Me.tDocuments = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.tDesktop = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.tProgram = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.tTemp = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.tSystem = New System.Windows.Forms.TextBox
        Me.clrD = New System.Windows.Forms.ColorDialog
        Me.OpenD = New System.Windows.Forms.OpenFileDialog
        Me.FontD = New System.Windows.Forms.FontDialog
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lSize = New System.Windows.Forms.TextBox
        Me.bSize = New System.Windows.Forms.Button
        Me.nmRed = New System.Windows.Forms.NumericUpDown
        Me.tGetInfo = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTime = New System.Windows.Forms.Timer(Me.components)
        CType(Me.ProHard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProHardBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabC.SuspendLayout()
        Me.TabClock.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.nmRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(368, 5)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 69
        Me.X.Text = "0"
        Me.X.Visible = False
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 1000
        Me.ToolTip.BackColor = System.Drawing.Color.Honeydew
        Me.ToolTip.ShowAlways = True
        '
        'bCan
        '
        Me.bCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(513, 362)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(75, 23)
        Me.bCan.TabIndex = 60
        Me.bCan.Text = "Close"
        Me.ToolTip.SetToolTip(Me.bCan, "Close")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.ImageIndex = 12
        Me.bHelp.ImageList = Me.TabImages
        Me.bHelp.Location = New System.Drawing.Point(435, 362)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 61
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'TabImages
        '
        Me.TabImages.ImageStream = CType(resources.GetObject("TabImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TabImages.TransparentColor = System.Drawing.Color.Transparent
        Me.TabImages.Images.SetKeyName(0, "Info.ico")
        Me.TabImages.Images.SetKeyName(1, "OS.ico")
        Me.TabImages.Images.SetKeyName(2, "Hard.ico")
        Me.TabImages.Images.SetKeyName(3, "Screen.ico")
        Me.TabImages.Images.SetKeyName(4, "Time.ico")
        Me.TabImages.Images.SetKeyName(5, "Mouse.ico")
        Me.TabImages.Images.SetKeyName(6, "kBoard.ico")
        Me.TabImages.Images.SetKeyName(7, "Path.ico")
        Me.TabImages.Images.SetKeyName(8, "DX.ico")
        Me.TabImages.Images.SetKeyName(9, "Configure.ico")
        Me.TabImages.Images.SetKeyName(10, "DFRG.ico")
        Me.TabImages.Images.SetKeyName(11, "Joy.ico")
        Me.TabImages.Images.SetKeyName(12, "helpIcon.ico")
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(566, 5)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 63
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'bLoad
        '
        Me.bLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bLoad.Location = New System.Drawing.Point(5, 362)
        Me.bLoad.Name = "bLoad"
        Me.bLoad.Size = New System.Drawing.Size(75, 23)
        Me.bLoad.TabIndex = 62
        Me.bLoad.Text = "Refresh"
        Me.ToolTip.SetToolTip(Me.bLoad, "Refresh information")
        Me.bLoad.UseVisualStyleBackColor = True
        '
        'bMin
        '
        Me.bMin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bMin.BackgroundImage = My.Resources.Resources.bMin
        Me.bMin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bMin.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bMin.Location = New System.Drawing.Point(542, 6)
        Me.bMin.Name = "bMin"
        Me.bMin.Size = New System.Drawing.Size(23, 23)
        Me.bMin.TabIndex = 70
        Me.bMin.TabStop = False
        Me.ToolTip.SetToolTip(Me.bMin, "Minimize")
        Me.bMin.UseVisualStyleBackColor = True
        '
        'lPreHard
        '
        Me.lPreHard.AutoSize = True
        Me.lPreHard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lPreHard.Location = New System.Drawing.Point(222, 39)
        Me.lPreHard.Name = "lPreHard"
        Me.lPreHard.Size = New System.Drawing.Size(37, 15)
        Me.lPreHard.TabIndex = 78
        Me.lPreHard.Text = "100%"
        Me.lPreHard.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip.SetToolTip(Me.lPreHard, "Hard disk usage")
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.TabImages
        Me.Button9.Location = New System.Drawing.Point(363, 248)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(103, 23)
        Me.Button9.TabIndex = 82
        Me.Button9.Text = " Performance"
        Me.ToolTip.SetToolTip(Me.Button9, "System performance")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.ImageIndex = 8
        Me.Button2.ImageList = Me.TabImages
        Me.Button2.Location = New System.Drawing.Point(221, 248)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(138, 23)
        Me.Button2.TabIndex = 81
        Me.Button2.Text = "DrectX diagnostic"
        Me.ToolTip.SetToolTip(Me.Button2, "DirectX diagnostic tool")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.TabImages
        Me.Button1.Location = New System.Drawing.Point(469, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 23)
        Me.Button1.TabIndex = 80
        Me.Button1.Text = "About OS"
        Me.ToolTip.SetToolTip(Me.Button1, "About Operating System")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.ImageIndex = 10
        Me.Button10.ImageList = Me.TabImages
        Me.Button10.Location = New System.Drawing.Point(113, 248)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(103, 23)
        Me.Button10.TabIndex = 89
        Me.Button10.Text = "Defragment"
        Me.ToolTip.SetToolTip(Me.Button10, "Run Disk defragmenter")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.ImageIndex = 9
        Me.Button3.ImageList = Me.TabImages
        Me.Button3.Location = New System.Drawing.Point(6, 248)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(103, 23)
        Me.Button3.TabIndex = 88
        Me.Button3.Text = "Clean disk"
        Me.ToolTip.SetToolTip(Me.Button3, "Run Disk cleanup")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ProHard
        '
        Me.ProHard.BackColor = System.Drawing.Color.GreenYellow
        Me.ProHard.BackgroundImage = My.Resources.Resources.GreenBack
        Me.ProHard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ProHard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProHard.Location = New System.Drawing.Point(28, 45)
        Me.ProHard.Name = "ProHard"
        Me.ProHard.Size = New System.Drawing.Size(132, 9)
        Me.ProHard.TabIndex = 77
        Me.ProHard.TabStop = False
        Me.ToolTip.SetToolTip(Me.ProHard, "Used space")
        '
        'ProHardBack
        '
        Me.ProHardBack.BackColor = System.Drawing.Color.Black
        Me.ProHardBack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProHardBack.Location = New System.Drawing.Point(27, 44)
        Me.ProHardBack.Name = "ProHardBack"
        Me.ProHardBack.Size = New System.Drawing.Size(189, 12)
        Me.ProHardBack.TabIndex = 76
        Me.ProHardBack.TabStop = False
        Me.ToolTip.SetToolTip(Me.ProHardBack, "Free space")
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.ImageIndex = 9
        Me.Button12.ImageList = Me.TabImages
        Me.Button12.Location = New System.Drawing.Point(292, 248)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(143, 23)
        Me.Button12.TabIndex = 91
        Me.Button12.Text = "Accessibility options"
        Me.ToolTip.SetToolTip(Me.Button12, "Get Accessibility options")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.ImageIndex = 3
        Me.Button11.ImageList = Me.TabImages
        Me.Button11.Location = New System.Drawing.Point(438, 248)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(133, 23)
        Me.Button11.TabIndex = 90
        Me.Button11.Text = "Display Properties"
        Me.ToolTip.SetToolTip(Me.Button11, "Get display properties")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.ImageIndex = 4
        Me.Button14.ImageList = Me.TabImages
        Me.Button14.Location = New System.Drawing.Point(451, 248)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(118, 23)
        Me.Button14.TabIndex = 92
        Me.Button14.Text = "Change time"
        Me.ToolTip.SetToolTip(Me.Button14, "Change time and date")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.ImageIndex = 5
        Me.Button13.ImageList = Me.TabImages
        Me.Button13.Location = New System.Drawing.Point(426, 248)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(143, 23)
        Me.Button13.TabIndex = 93
        Me.Button13.Text = "Mouse properties"
        Me.ToolTip.SetToolTip(Me.Button13, "Mouse settings")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.ImageIndex = 11
        Me.Button16.ImageList = Me.TabImages
        Me.Button16.Location = New System.Drawing.Point(281, 248)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(143, 23)
        Me.Button16.TabIndex = 96
        Me.Button16.Text = "Joystick properties"
        Me.ToolTip.SetToolTip(Me.Button16, "Configure joystick")
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.ImageIndex = 6
        Me.Button15.ImageList = Me.TabImages
        Me.Button15.Location = New System.Drawing.Point(426, 248)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(143, 23)
        Me.Button15.TabIndex = 95
        Me.Button15.Text = "Keyboard properties"
        Me.ToolTip.SetToolTip(Me.Button15, "Keyboard settings")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button4.ImageIndex = 7
        Me.Button4.ImageList = Me.TabImages
        Me.Button4.Location = New System.Drawing.Point(351, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(35, 23)
        Me.Button4.TabIndex = 80
        Me.Button4.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button4, "Go to folder")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.ImageIndex = 7
        Me.Button5.ImageList = Me.TabImages
        Me.Button5.Location = New System.Drawing.Point(351, 77)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(35, 23)
        Me.Button5.TabIndex = 83
        Me.Button5.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button5, "Go to folder")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button6.ImageIndex = 7
        Me.Button6.ImageList = Me.TabImages
        Me.Button6.Location = New System.Drawing.Point(351, 136)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(35, 23)
        Me.Button6.TabIndex = 86
        Me.Button6.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button6, "Go to folder")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button7.ImageIndex = 7
        Me.Button7.ImageList = Me.TabImages
        Me.Button7.Location = New System.Drawing.Point(351, 195)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(35, 23)
        Me.Button7.TabIndex = 89
        Me.Button7.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button7, "Go to folder")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button8.ImageIndex = 7
        Me.Button8.ImageList = Me.TabImages
        Me.Button8.Location = New System.Drawing.Point(351, 254)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(35, 23)
        Me.Button8.TabIndex = 92
        Me.Button8.TabStop = False
        Me.ToolTip.SetToolTip(Me.Button8, "Go to folder")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.ImageIndex = 9
        Me.Button22.ImageList = Me.TabImages
        Me.Button22.Location = New System.Drawing.Point(426, 174)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(143, 23)
        Me.Button22.TabIndex = 88
        Me.Button22.Text = "Phone and Modem"
        Me.ToolTip.SetToolTip(Me.Button22, "Phone and Modem properties")
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.ImageIndex = 9
        Me.Button21.ImageList = Me.TabImages
        Me.Button21.Location = New System.Drawing.Point(426, 145)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(143, 23)
        Me.Button21.TabIndex = 87
        Me.Button21.Text = "Power Options"
        Me.ToolTip.SetToolTip(Me.Button21, "Change power options")
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.ImageIndex = 9
        Me.Button20.ImageList = Me.TabImages
        Me.Button20.Location = New System.Drawing.Point(426, 116)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(143, 23)
        Me.Button20.TabIndex = 86
        Me.Button20.Text = "User accounts"
        Me.ToolTip.SetToolTip(Me.Button20, "Manage user accounts")
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.ImageIndex = 9
        Me.Button19.ImageList = Me.TabImages
        Me.Button19.Location = New System.Drawing.Point(426, 87)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(143, 23)
        Me.Button19.TabIndex = 85
        Me.Button19.Text = "Multimedia options"
        Me.ToolTip.SetToolTip(Me.Button19, "Sounds and other multimedia")
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.ImageIndex = 9
        Me.Button18.ImageList = Me.TabImages
        Me.Button18.Location = New System.Drawing.Point(426, 58)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(143, 23)
        Me.Button18.TabIndex = 84
        Me.Button18.Text = "Internet options"
        Me.ToolTip.SetToolTip(Me.Button18, "Internet options")
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.ImageIndex = 9
        Me.Button17.ImageList = Me.TabImages
        Me.Button17.Location = New System.Drawing.Point(426, 29)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(143, 23)
        Me.Button17.TabIndex = 83
        Me.Button17.Text = "Program features"
        Me.ToolTip.SetToolTip(Me.Button17, "Add/Remove programs")
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TabC
        '
        Me.TabC.Controls.Add(Me.TabClock)
        Me.TabC.Controls.Add(Me.TabPage7)
        Me.TabC.Controls.Add(Me.TabPage2)
        Me.TabC.Controls.Add(Me.TabPage3)
        Me.TabC.Controls.Add(Me.TabPage4)
        Me.TabC.Controls.Add(Me.TabPage5)
        Me.TabC.Controls.Add(Me.TabPage6)
        Me.TabC.ImageList = Me.TabImages
        Me.TabC.Location = New System.Drawing.Point(5, 42)
        Me.TabC.Name = "TabC"
        Me.TabC.Padding = New System.Drawing.Point(10, 6)
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(583, 310)
        Me.TabC.TabIndex = 65
        '
        'TabClock
        '
        Me.TabClock.BackgroundImage = My.Resources.Resources.General
        Me.TabClock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabClock.Controls.Add(Me.Button9)
        Me.TabClock.Controls.Add(Me.Button2)
        Me.TabClock.Controls.Add(Me.Button1)
        Me.TabClock.Controls.Add(Me.lProcess2)
        Me.TabClock.Controls.Add(Me.lProcess1)
        Me.TabClock.Controls.Add(Me.lCPUs)
        Me.TabClock.Controls.Add(Me.lHardFull)
        Me.TabClock.Controls.Add(Me.lRAMFull)
        Me.TabClock.Controls.Add(Me.lOSVersion)
        Me.TabClock.Controls.Add(Me.lOS)
        Me.TabClock.Controls.Add(Me.lUseName)
        Me.TabClock.Controls.Add(Me.lComName)
        Me.TabClock.Controls.Add(Me.Label8)
        Me.TabClock.Controls.Add(Me.Label7)
        Me.TabClock.Controls.Add(Me.Label6)
        Me.TabClock.Controls.Add(Me.Label4)
        Me.TabClock.Controls.Add(Me.Label3)
        Me.TabClock.Controls.Add(Me.Label2)
        Me.TabClock.Controls.Add(Me.Label5)
        Me.TabClock.ImageIndex = 0
        Me.TabClock.Location = New System.Drawing.Point(4, 29)
        Me.TabClock.Name = "TabClock"
        Me.TabClock.Padding = New System.Windows.Forms.Padding(3)
        Me.TabClock.Size = New System.Drawing.Size(575, 277)
        Me.TabClock.TabIndex = 0
        Me.TabClock.Text = "General"
        Me.TabClock.UseVisualStyleBackColor = True
        '
        'lProcess2
        '
        Me.lProcess2.BackColor = System.Drawing.Color.Transparent
        Me.lProcess2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lProcess2.ForeColor = System.Drawing.Color.Black
        Me.lProcess2.Location = New System.Drawing.Point(9, 215)
        Me.lProcess2.Name = "lProcess2"
        Me.lProcess2.Size = New System.Drawing.Size(547, 15)
        Me.lProcess2.TabIndex = 79
        '
        'lProcess1
        '
        Me.lProcess1.BackColor = System.Drawing.Color.Transparent
        Me.lProcess1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lProcess1.ForeColor = System.Drawing.Color.Black
        Me.lProcess1.Location = New System.Drawing.Point(9, 190)
        Me.lProcess1.Name = "lProcess1"
        Me.lProcess1.Size = New System.Drawing.Size(547, 15)
        Me.lProcess1.TabIndex = 78
        '
        'lCPUs
        '
        Me.lCPUs.AutoSize = True
        Me.lCPUs.BackColor = System.Drawing.Color.Transparent
        Me.lCPUs.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCPUs.ForeColor = System.Drawing.Color.Black
        Me.lCPUs.Location = New System.Drawing.Point(162, 165)
        Me.lCPUs.Name = "lCPUs"
        Me.lCPUs.Size = New System.Drawing.Size(62, 15)
        Me.lCPUs.TabIndex = 77
        Me.lCPUs.Text = "Processor"
        '
        'lHardFull
        '
        Me.lHardFull.AutoSize = True
        Me.lHardFull.BackColor = System.Drawing.Color.Transparent
        Me.lHardFull.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lHardFull.ForeColor = System.Drawing.Color.Black
        Me.lHardFull.Location = New System.Drawing.Point(162, 140)
        Me.lHardFull.Name = "lHardFull"
        Me.lHardFull.Size = New System.Drawing.Size(60, 15)
        Me.lHardFull.TabIndex = 76
        Me.lHardFull.Text = "Hard disk"
        '
        'lRAMFull
        '
        Me.lRAMFull.AutoSize = True
        Me.lRAMFull.BackColor = System.Drawing.Color.Transparent
        Me.lRAMFull.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lRAMFull.ForeColor = System.Drawing.Color.Black
        Me.lRAMFull.Location = New System.Drawing.Point(162, 115)
        Me.lRAMFull.Name = "lRAMFull"
        Me.lRAMFull.Size = New System.Drawing.Size(101, 15)
        Me.lRAMFull.TabIndex = 75
        Me.lRAMFull.Text = "Physical memory"
        '
        'lOSVersion
        '
        Me.lOSVersion.AutoSize = True
        Me.lOSVersion.BackColor = System.Drawing.Color.Transparent
        Me.lOSVersion.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lOSVersion.ForeColor = System.Drawing.Color.Black
        Me.lOSVersion.Location = New System.Drawing.Point(162, 90)
        Me.lOSVersion.Name = "lOSVersion"
        Me.lOSVersion.Size = New System.Drawing.Size(147, 15)
        Me.lOSVersion.TabIndex = 74
        Me.lOSVersion.Text = "Operating system version"
        '
        'lOS
        '
        Me.lOS.AutoSize = True
        Me.lOS.BackColor = System.Drawing.Color.Transparent
        Me.lOS.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lOS.ForeColor = System.Drawing.Color.Black
        Me.lOS.Location = New System.Drawing.Point(162, 65)
        Me.lOS.Name = "lOS"
        Me.lOS.Size = New System.Drawing.Size(103, 15)
        Me.lOS.TabIndex = 73
        Me.lOS.Text = "Operating system"
        '
        'lUseName
        '
        Me.lUseName.AutoSize = True
        Me.lUseName.BackColor = System.Drawing.Color.Transparent
        Me.lUseName.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lUseName.ForeColor = System.Drawing.Color.Black
        Me.lUseName.Location = New System.Drawing.Point(162, 40)
        Me.lUseName.Name = "lUseName"
        Me.lUseName.Size = New System.Drawing.Size(65, 15)
        Me.lUseName.TabIndex = 72
        Me.lUseName.Text = "User name"
        '
        'lComName
        '
        Me.lComName.AutoSize = True
        Me.lComName.BackColor = System.Drawing.Color.Transparent
        Me.lComName.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lComName.ForeColor = System.Drawing.Color.Black
        Me.lComName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lComName.ImageIndex = 0
        Me.lComName.Location = New System.Drawing.Point(162, 15)
        Me.lComName.Name = "lComName"
        Me.lComName.Size = New System.Drawing.Size(93, 15)
        Me.lComName.TabIndex = 71
        Me.lComName.Text = "Computer name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 15)
        Me.Label8.TabIndex = 70
        Me.Label8.Text = "Hard disk"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 15)
        Me.Label7.TabIndex = 69
        Me.Label7.Text = "Physical memory"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 15)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Processor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 15)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Operating system version"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 15)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Operating system"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 15)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "User name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.ImageIndex = 0
        Me.Label5.Location = New System.Drawing.Point(6, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 15)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Computer name"
        '
        'TabPage7
        '
        Me.TabPage7.BackgroundImage = My.Resources.Resources.Drive
        Me.TabPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage7.Controls.Add(Me.Button10)
        Me.TabPage7.Controls.Add(Me.Button3)
        Me.TabPage7.Controls.Add(Me.lRems)
        Me.TabPage7.Controls.Add(Me.lCDs)
        Me.TabPage7.Controls.Add(Me.lHardParti)
        Me.TabPage7.Controls.Add(Me.lHardFree)
        Me.TabPage7.Controls.Add(Me.lHardCapa)
        Me.TabPage7.Controls.Add(Me.Label11)
        Me.TabPage7.Controls.Add(Me.PanelDrivers)
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.TabPage7.Controls.Add(Me.Label9)
        Me.TabPage7.Controls.Add(Me.lPreHard)
        Me.TabPage7.Controls.Add(Me.Label29)
        Me.TabPage7.Controls.Add(Me.Label30)
        Me.TabPage7.Controls.Add(Me.Label31)
        Me.TabPage7.Controls.Add(Me.Label32)
        Me.TabPage7.Controls.Add(Me.ProHard)
        Me.TabPage7.Controls.Add(Me.ProHardBack)
        Me.TabPage7.ImageIndex = 2
        Me.TabPage7.Location = New System.Drawing.Point(4, 29)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(575, 277)
        Me.TabPage7.TabIndex = 7
        Me.TabPage7.Text = "Drives"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'lRems
        '
        Me.lRems.AutoSize = True
        Me.lRems.BackColor = System.Drawing.Color.Transparent
        Me.lRems.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lRems.ForeColor = System.Drawing.Color.Black
        Me.lRems.Location = New System.Drawing.Point(122, 185)
        Me.lRems.Name = "lRems"
        Me.lRems.Size = New System.Drawing.Size(110, 15)
        Me.lRems.TabIndex = 87
        Me.lRems.Text = "Removeable drives"
        '
        'lCDs
        '
        Me.lCDs.AutoSize = True
        Me.lCDs.BackColor = System.Drawing.Color.Transparent
        Me.lCDs.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lCDs.ForeColor = System.Drawing.Color.Black
        Me.lCDs.Location = New System.Drawing.Point(122, 160)
        Me.lCDs.Name = "lCDs"
        Me.lCDs.Size = New System.Drawing.Size(87, 15)
        Me.lCDs.TabIndex = 86
        Me.lCDs.Text = "CD/DVD drives"
        '
        'lHardParti
        '
        Me.lHardParti.AutoSize = True
        Me.lHardParti.BackColor = System.Drawing.Color.Transparent
        Me.lHardParti.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lHardParti.ForeColor = System.Drawing.Color.Black
        Me.lHardParti.Location = New System.Drawing.Point(122, 116)
        Me.lHardParti.Name = "lHardParti"
        Me.lHardParti.Size = New System.Drawing.Size(93, 15)
        Me.lHardParti.TabIndex = 85
        Me.lHardParti.Text = "Total partitions"
        '
        'lHardFree
        '
        Me.lHardFree.AutoSize = True
        Me.lHardFree.BackColor = System.Drawing.Color.Transparent
        Me.lHardFree.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lHardFree.ForeColor = System.Drawing.Color.Black
        Me.lHardFree.Location = New System.Drawing.Point(122, 91)
        Me.lHardFree.Name = "lHardFree"
        Me.lHardFree.Size = New System.Drawing.Size(65, 15)
        Me.lHardFree.TabIndex = 84
        Me.lHardFree.Text = "Free space"
        '
        'lHardCapa
        '
        Me.lHardCapa.AutoSize = True
        Me.lHardCapa.BackColor = System.Drawing.Color.Transparent
        Me.lHardCapa.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lHardCapa.ForeColor = System.Drawing.Color.Black
        Me.lHardCapa.Location = New System.Drawing.Point(122, 66)
        Me.lHardCapa.Name = "lHardCapa"
        Me.lHardCapa.Size = New System.Drawing.Size(85, 15)
        Me.lHardCapa.TabIndex = 83
        Me.lHardCapa.Text = "Total capacity"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.ImageIndex = 0
        Me.Label11.Location = New System.Drawing.Point(310, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 15)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "Drive spaces" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PanelDrivers
        '
        Me.PanelDrivers.AutoScroll = True
        Me.PanelDrivers.BackColor = System.Drawing.Color.Transparent
        Me.PanelDrivers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelDrivers.Location = New System.Drawing.Point(313, 39)
        Me.PanelDrivers.Name = "PanelDrivers"
        Me.PanelDrivers.Size = New System.Drawing.Size(247, 214)
        Me.PanelDrivers.TabIndex = 81
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.ImageIndex = 0
        Me.Label10.Location = New System.Drawing.Point(6, 185)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 15)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "Removeable drives"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.ImageIndex = 0
        Me.Label9.Location = New System.Drawing.Point(6, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 15)
        Me.Label9.TabIndex = 79
        Me.Label9.Text = "CD/DVD drives"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(24, 116)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(93, 15)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "Total partitions"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(24, 91)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 15)
        Me.Label30.TabIndex = 74
        Me.Label30.Text = "Free space"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(24, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 15)
        Me.Label31.TabIndex = 73
        Me.Label31.Text = "Total capacity"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.ImageIndex = 0
        Me.Label32.Location = New System.Drawing.Point(6, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(97, 15)
        Me.Label32.TabIndex = 72
        Me.Label32.Text = "Hard disk drives"
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = My.Resources.Resources.Screen
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.lClrQlty)
        Me.TabPage2.Controls.Add(Me.lsHEight)
        Me.TabPage2.Controls.Add(Me.lsWidth)
        Me.TabPage2.Controls.Add(Me.lResolution)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.ImageIndex = 3
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(575, 277)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Screen"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lClrQlty
        '
        Me.lClrQlty.AutoSize = True
        Me.lClrQlty.BackColor = System.Drawing.Color.Transparent
        Me.lClrQlty.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lClrQlty.ForeColor = System.Drawing.Color.Black
        Me.lClrQlty.Location = New System.Drawing.Point(116, 90)
        Me.lClrQlty.Name = "lClrQlty"
        Me.lClrQlty.Size = New System.Drawing.Size(86, 15)
        Me.lClrQlty.TabIndex = 79
        Me.lClrQlty.Text = "Colour quality"
        '
        'lsHEight
        '
        Me.lsHEight.AutoSize = True
        Me.lsHEight.BackColor = System.Drawing.Color.Transparent
        Me.lsHEight.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsHEight.ForeColor = System.Drawing.Color.Black
        Me.lsHEight.Location = New System.Drawing.Point(116, 65)
        Me.lsHEight.Name = "lsHEight"
        Me.lsHEight.Size = New System.Drawing.Size(80, 15)
        Me.lsHEight.TabIndex = 78
        Me.lsHEight.Text = "Screen height"
        '
        'lsWidth
        '
        Me.lsWidth.AutoSize = True
        Me.lsWidth.BackColor = System.Drawing.Color.Transparent
        Me.lsWidth.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsWidth.ForeColor = System.Drawing.Color.Black
        Me.lsWidth.Location = New System.Drawing.Point(116, 40)
        Me.lsWidth.Name = "lsWidth"
        Me.lsWidth.Size = New System.Drawing.Size(77, 15)
        Me.lsWidth.TabIndex = 77
        Me.lsWidth.Text = "Screen width"
        '
        'lResolution
        '
        Me.lResolution.AutoSize = True
        Me.lResolution.BackColor = System.Drawing.Color.Transparent
        Me.lResolution.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lResolution.ForeColor = System.Drawing.Color.Black
        Me.lResolution.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lResolution.ImageIndex = 0
        Me.lResolution.Location = New System.Drawing.Point(116, 15)
        Me.lResolution.Name = "lResolution"
        Me.lResolution.Size = New System.Drawing.Size(66, 15)
        Me.lResolution.TabIndex = 76
        Me.lResolution.Text = "Resolution"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(6, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 15)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Colour quality"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(6, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 15)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Screen height"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(6, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 15)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "Screen width"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.ImageIndex = 0
        Me.Label16.Location = New System.Drawing.Point(6, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 15)
        Me.Label16.TabIndex = 72
        Me.Label16.Text = "Resolution"
        '
        'TabPage3
        '
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Time
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(Me.lTimeZone)
        Me.TabPage3.Controls.Add(Me.lStartupTime)
        Me.TabPage3.Controls.Add(Me.lGMTtime)
        Me.TabPage3.Controls.Add(Me.llocaltime)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.ImageIndex = 4
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(575, 277)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Time"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lTimeZone
        '
        Me.lTimeZone.AutoSize = True
        Me.lTimeZone.BackColor = System.Drawing.Color.Transparent
        Me.lTimeZone.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTimeZone.ForeColor = System.Drawing.Color.Black
        Me.lTimeZone.Location = New System.Drawing.Point(106, 90)
        Me.lTimeZone.Name = "lTimeZone"
        Me.lTimeZone.Size = New System.Drawing.Size(61, 15)
        Me.lTimeZone.TabIndex = 83
        Me.lTimeZone.Text = "Time zone"
        '
        'lStartupTime
        '
        Me.lStartupTime.AutoSize = True
        Me.lStartupTime.BackColor = System.Drawing.Color.Transparent
        Me.lStartupTime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStartupTime.ForeColor = System.Drawing.Color.Black
        Me.lStartupTime.Location = New System.Drawing.Point(106, 65)
        Me.lStartupTime.Name = "lStartupTime"
        Me.lStartupTime.Size = New System.Drawing.Size(82, 15)
        Me.lStartupTime.TabIndex = 82
        Me.lStartupTime.Text = "From statrtup"
        '
        'lGMTtime
        '
        Me.lGMTtime.AutoSize = True
        Me.lGMTtime.BackColor = System.Drawing.Color.Transparent
        Me.lGMTtime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lGMTtime.ForeColor = System.Drawing.Color.Black
        Me.lGMTtime.Location = New System.Drawing.Point(106, 40)
        Me.lGMTtime.Name = "lGMTtime"
        Me.lGMTtime.Size = New System.Drawing.Size(59, 15)
        Me.lGMTtime.TabIndex = 81
        Me.lGMTtime.Text = "GMT time"
        '
        'llocaltime
        '
        Me.llocaltime.AutoSize = True
        Me.llocaltime.BackColor = System.Drawing.Color.Transparent
        Me.llocaltime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llocaltime.ForeColor = System.Drawing.Color.Black
        Me.llocaltime.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.llocaltime.ImageIndex = 0
        Me.llocaltime.Location = New System.Drawing.Point(106, 15)
        Me.llocaltime.Name = "llocaltime"
        Me.llocaltime.Size = New System.Drawing.Size(63, 15)
        Me.llocaltime.TabIndex = 80
        Me.llocaltime.Text = "Local time"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(6, 90)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 15)
        Me.Label17.TabIndex = 79
        Me.Label17.Text = "Time zone"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(82, 15)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "From statrtup"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(6, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 15)
        Me.Label19.TabIndex = 77
        Me.Label19.Text = "GMT time"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.ImageIndex = 0
        Me.Label20.Location = New System.Drawing.Point(6, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 15)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "Local time"
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Mouse
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.mHoverTime)
        Me.TabPage4.Controls.Add(Me.mButtons)
        Me.TabPage4.Controls.Add(Me.mSpeed)
        Me.TabPage4.Controls.Add(Me.mWheelLines)
        Me.TabPage4.Controls.Add(Me.mWheel)
        Me.TabPage4.Controls.Add(Me.mSwapped)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label12)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.ImageIndex = 5
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(575, 277)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Mouse"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'mHoverTime
        '
        Me.mHoverTime.AutoSize = True
        Me.mHoverTime.BackColor = System.Drawing.Color.Transparent
        Me.mHoverTime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mHoverTime.ForeColor = System.Drawing.Color.Black
        Me.mHoverTime.Location = New System.Drawing.Point(122, 140)
        Me.mHoverTime.Name = "mHoverTime"
        Me.mHoverTime.Size = New System.Drawing.Size(105, 15)
        Me.mHoverTime.TabIndex = 92
        Me.mHoverTime.Text = "Mouse hover time"
        '
        'mButtons
        '
        Me.mButtons.AutoSize = True
        Me.mButtons.BackColor = System.Drawing.Color.Transparent
        Me.mButtons.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mButtons.ForeColor = System.Drawing.Color.Black
        Me.mButtons.Location = New System.Drawing.Point(122, 40)
        Me.mButtons.Name = "mButtons"
        Me.mButtons.Size = New System.Drawing.Size(89, 15)
        Me.mButtons.TabIndex = 91
        Me.mButtons.Text = "Mouse buttons"
        '
        'mSpeed
        '
        Me.mSpeed.AutoSize = True
        Me.mSpeed.BackColor = System.Drawing.Color.Transparent
        Me.mSpeed.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mSpeed.ForeColor = System.Drawing.Color.Black
        Me.mSpeed.Location = New System.Drawing.Point(122, 15)
        Me.mSpeed.Name = "mSpeed"
        Me.mSpeed.Size = New System.Drawing.Size(79, 15)
        Me.mSpeed.TabIndex = 90
        Me.mSpeed.Text = "Mouse speed"
        '
        'mWheelLines
        '
        Me.mWheelLines.AutoSize = True
        Me.mWheelLines.BackColor = System.Drawing.Color.Transparent
        Me.mWheelLines.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mWheelLines.ForeColor = System.Drawing.Color.Black
        Me.mWheelLines.Location = New System.Drawing.Point(122, 115)
        Me.mWheelLines.Name = "mWheelLines"
        Me.mWheelLines.Size = New System.Drawing.Size(27, 15)
        Me.mWheelLines.TabIndex = 89
        Me.mWheelLines.Text = "N/A"
        '
        'mWheel
        '
        Me.mWheel.AutoSize = True
        Me.mWheel.BackColor = System.Drawing.Color.Transparent
        Me.mWheel.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mWheel.ForeColor = System.Drawing.Color.Black
        Me.mWheel.Location = New System.Drawing.Point(122, 90)
        Me.mWheel.Name = "mWheel"
        Me.mWheel.Size = New System.Drawing.Size(77, 15)
        Me.mWheel.TabIndex = 88
        Me.mWheel.Text = "Wheel exists"
        '
        'mSwapped
        '
        Me.mSwapped.AutoSize = True
        Me.mSwapped.BackColor = System.Drawing.Color.Transparent
        Me.mSwapped.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mSwapped.ForeColor = System.Drawing.Color.Black
        Me.mSwapped.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mSwapped.ImageIndex = 0
        Me.mSwapped.Location = New System.Drawing.Point(122, 65)
        Me.mSwapped.Name = "mSwapped"
        Me.mSwapped.Size = New System.Drawing.Size(96, 15)
        Me.mSwapped.TabIndex = 87
        Me.mSwapped.Text = "Mouse swapped"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(6, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(105, 15)
        Me.Label34.TabIndex = 86
        Me.Label34.Text = "Mouse hover time"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(6, 40)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(89, 15)
        Me.Label33.TabIndex = 85
        Me.Label33.Text = "Mouse buttons"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(6, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(79, 15)
        Me.Label12.TabIndex = 84
        Me.Label12.Text = "Mouse speed"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(6, 115)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 15)
        Me.Label22.TabIndex = 82
        Me.Label22.Text = "Wheel scroll lines"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(6, 90)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 15)
        Me.Label23.TabIndex = 81
        Me.Label23.Text = "Wheel exists"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.ImageIndex = 0
        Me.Label24.Location = New System.Drawing.Point(6, 65)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 15)
        Me.Label24.TabIndex = 80
        Me.Label24.Text = "Mouse swapped"
        '
        'TabPage5
        '
        Me.TabPage5.BackgroundImage = My.Resources.Resources.KeyBoard
        Me.TabPage5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage5.Controls.Add(Me.Button16)
        Me.TabPage5.Controls.Add(Me.Button15)
        Me.TabPage5.Controls.Add(Me.chkShift)
        Me.TabPage5.Controls.Add(Me.chkScroll)
        Me.TabPage5.Controls.Add(Me.chkNum)
        Me.TabPage5.Controls.Add(Me.chkCaps)
        Me.TabPage5.Controls.Add(Me.chkAlt)
        Me.TabPage5.Controls.Add(Me.chkCtrl)
        Me.TabPage5.Controls.Add(Me.lKDelay)
        Me.TabPage5.Controls.Add(Me.lKSpeed)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.ImageIndex = 6
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(575, 277)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Keyboard"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'chkShift
        '
        Me.chkShift.AutoSize = True
        Me.chkShift.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkShift.Location = New System.Drawing.Point(36, 105)
        Me.chkShift.Name = "chkShift"
        Me.chkShift.Size = New System.Drawing.Size(72, 19)
        Me.chkShift.TabIndex = 94
        Me.chkShift.Text = "Shift key"
        Me.chkShift.UseVisualStyleBackColor = True
        '
        'chkScroll
        '
        Me.chkScroll.AutoSize = True
        Me.chkScroll.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkScroll.Location = New System.Drawing.Point(36, 230)
        Me.chkScroll.Name = "chkScroll"
        Me.chkScroll.Size = New System.Drawing.Size(106, 19)
        Me.chkScroll.TabIndex = 93
        Me.chkScroll.Text = "Scroll Lock key"
        Me.chkScroll.UseVisualStyleBackColor = True
        '
        'chkNum
        '
        Me.chkNum.AutoSize = True
        Me.chkNum.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkNum.Location = New System.Drawing.Point(36, 205)
        Me.chkNum.Name = "chkNum"
        Me.chkNum.Size = New System.Drawing.Size(99, 19)
        Me.chkNum.TabIndex = 92
        Me.chkNum.Text = "Num Lock key"
        Me.chkNum.UseVisualStyleBackColor = True
        '
        'chkCaps
        '
        Me.chkCaps.AutoSize = True
        Me.chkCaps.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkCaps.Location = New System.Drawing.Point(36, 180)
        Me.chkCaps.Name = "chkCaps"
        Me.chkCaps.Size = New System.Drawing.Size(101, 19)
        Me.chkCaps.TabIndex = 91
        Me.chkCaps.Text = "Caps Lock key"
        Me.chkCaps.UseVisualStyleBackColor = True
        '
        'chkAlt
        '
        Me.chkAlt.AutoSize = True
        Me.chkAlt.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkAlt.Location = New System.Drawing.Point(36, 155)
        Me.chkAlt.Name = "chkAlt"
        Me.chkAlt.Size = New System.Drawing.Size(73, 19)
        Me.chkAlt.TabIndex = 90
        Me.chkAlt.Text = "Alter key"
        Me.chkAlt.UseVisualStyleBackColor = True
        '
        'chkCtrl
        '
        Me.chkCtrl.AutoSize = True
        Me.chkCtrl.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkCtrl.Location = New System.Drawing.Point(36, 130)
        Me.chkCtrl.Name = "chkCtrl"
        Me.chkCtrl.Size = New System.Drawing.Size(88, 19)
        Me.chkCtrl.TabIndex = 89
        Me.chkCtrl.Text = "Control key"
        Me.chkCtrl.UseVisualStyleBackColor = True
        '
        'lKDelay
        '
        Me.lKDelay.AutoSize = True
        Me.lKDelay.BackColor = System.Drawing.Color.Transparent
        Me.lKDelay.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lKDelay.ForeColor = System.Drawing.Color.Black
        Me.lKDelay.Location = New System.Drawing.Point(120, 40)
        Me.lKDelay.Name = "lKDelay"
        Me.lKDelay.Size = New System.Drawing.Size(92, 15)
        Me.lKDelay.TabIndex = 88
        Me.lKDelay.Text = "Keyboard delay"
        '
        'lKSpeed
        '
        Me.lKSpeed.AutoSize = True
        Me.lKSpeed.BackColor = System.Drawing.Color.Transparent
        Me.lKSpeed.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lKSpeed.ForeColor = System.Drawing.Color.Black
        Me.lKSpeed.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lKSpeed.ImageIndex = 0
        Me.lKSpeed.Location = New System.Drawing.Point(120, 15)
        Me.lKSpeed.Name = "lKSpeed"
        Me.lKSpeed.Size = New System.Drawing.Size(94, 15)
        Me.lKSpeed.TabIndex = 87
        Me.lKSpeed.Text = "Keyboard speed"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(8, 82)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(115, 15)
        Me.Label21.TabIndex = 86
        Me.Label21.Text = "Current keys' status"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(6, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(92, 15)
        Me.Label27.TabIndex = 85
        Me.Label27.Text = "Keyboard delay"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.ImageIndex = 0
        Me.Label28.Location = New System.Drawing.Point(6, 15)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(94, 15)
        Me.Label28.TabIndex = 84
        Me.Label28.Text = "Keyboard speed"
        '
        'TabPage6
        '
        Me.TabPage6.BackgroundImage = My.Resources.Resources.Other
        Me.TabPage6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage6.Controls.Add(Me.Label38)
        Me.TabPage6.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage6.Controls.Add(Me.Button22)
        Me.TabPage6.Controls.Add(Me.Button21)
        Me.TabPage6.Controls.Add(Me.Button20)
        Me.TabPage6.Controls.Add(Me.Button19)
        Me.TabPage6.Controls.Add(Me.Button18)
        Me.TabPage6.Controls.Add(Me.Button17)
        Me.TabPage6.ImageIndex = 7
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(575, 277)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Other"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.ImageIndex = 0
        Me.Label38.Location = New System.Drawing.Point(6, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(98, 15)
        Me.Label38.TabIndex = 89
        Me.Label38.Text = "Special folders..."
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel1.Controls.Add(Me.Label26)
        Me.FlowLayoutPanel1.Controls.Add(Me.tDocuments)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button4)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label25)
        Me.FlowLayoutPanel1.Controls.Add(Me.tDesktop)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button5)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label35)
        Me.FlowLayoutPanel1.Controls.Add(Me.tProgram)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button6)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label36)
        Me.FlowLayoutPanel1.Controls.Add(Me.tTemp)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button7)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label37)
        Me.FlowLayoutPanel1.Controls.Add(Me.tSystem)
        Me.FlowLayoutPanel1.Controls.Add(Me.Button8)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(6, 27)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(414, 233)
        Me.FlowLayoutPanel1.TabIndex = 82
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.ImageIndex = 0
        Me.Label26.Location = New System.Drawing.Point(3, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(95, 15)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "User documents"
        '
        'tDocuments
        '
        Me.tDocuments.BackColor = System.Drawing.Color.White
        Me.tDocuments.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tDocuments.Location = New System.Drawing.Point(3, 18)
        Me.tDocuments.Name = "tDocuments"
        Me.tDocuments.ReadOnly = True
        Me.tDocuments.Size = New System.Drawing.Size(342, 23)
        Me.tDocuments.TabIndex = 73
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.ImageIndex = 0
        Me.Label25.Location = New System.Drawing.Point(3, 44)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(78, 30)
        Me.Label25.TabIndex = 81
        Me.Label25.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "User desktop"
        '
        'tDesktop
        '
        Me.tDesktop.BackColor = System.Drawing.Color.White
        Me.tDesktop.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tDesktop.Location = New System.Drawing.Point(3, 77)
        Me.tDesktop.Name = "tDesktop"
        Me.tDesktop.ReadOnly = True
        Me.tDesktop.Size = New System.Drawing.Size(342, 23)
        Me.tDesktop.TabIndex = 82
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.ImageIndex = 0
        Me.Label35.Location = New System.Drawing.Point(3, 103)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(81, 30)
        Me.Label35.TabIndex = 84
        Me.Label35.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Program files"
        '
        'tProgram
        '
        Me.tProgram.BackColor = System.Drawing.Color.White
        Me.tProgram.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tProgram.Location = New System.Drawing.Point(3, 136)
        Me.tProgram.Name = "tProgram"
        Me.tProgram.ReadOnly = True
        Me.tProgram.Size = New System.Drawing.Size(342, 23)
        Me.tProgram.TabIndex = 85
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.ImageIndex = 0
        Me.Label36.Location = New System.Drawing.Point(3, 162)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(102, 30)
        Me.Label36.TabIndex = 87
        Me.Label36.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temporary folder"
        '
        'tTemp
        '
        Me.tTemp.BackColor = System.Drawing.Color.White
        Me.tTemp.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tTemp.Location = New System.Drawing.Point(3, 195)
        Me.tTemp.Name = "tTemp"
        Me.tTemp.ReadOnly = True
        Me.tTemp.Size = New System.Drawing.Size(342, 23)
        Me.tTemp.TabIndex = 88
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.ImageIndex = 0
        Me.Label37.Location = New System.Drawing.Point(3, 221)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(98, 30)
        Me.Label37.TabIndex = 90
        Me.Label37.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "System directory"
        '
        'tSystem
        '
        Me.tSystem.BackColor = System.Drawing.Color.White
        Me.tSystem.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tSystem.Location = New System.Drawing.Point(3, 254)
        Me.tSystem.Name = "tSystem"
        Me.tSystem.ReadOnly = True
        Me.tSystem.Size = New System.Drawing.Size(342, 23)
        Me.tSystem.TabIndex = 91
        '
        'clrD
        '
        Me.clrD.FullOpen = True
        '
        'OpenD
        '
        Me.OpenD.Filter = "Audio files (*.wav)|*.wav"
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(427, 5)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 68
        Me.Y.Text = "0"
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(322, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 67
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 18)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Information : DorvoTix"
        '
        'lSize
        '
        Me.lSize.Location = New System.Drawing.Point(184, 365)
        Me.lSize.Name = "lSize"
        Me.lSize.Size = New System.Drawing.Size(100, 20)
        Me.lSize.TabIndex = 78
        Me.lSize.Text = "0"
        Me.lSize.Visible = False
        '
        'bSize
        '
        Me.bSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSize.Location = New System.Drawing.Point(86, 362)
        Me.bSize.Name = "bSize"
        Me.bSize.Size = New System.Drawing.Size(92, 23)
        Me.bSize.TabIndex = 77
        Me.bSize.Text = "Size"
        Me.bSize.UseVisualStyleBackColor = True
        Me.bSize.Visible = False
        '
        'nmRed
        '
        Me.nmRed.Location = New System.Drawing.Point(290, 365)
        Me.nmRed.Minimum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.nmRed.Name = "nmRed"
        Me.nmRed.Size = New System.Drawing.Size(44, 20)
        Me.nmRed.TabIndex = 79
        Me.nmRed.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.nmRed.Visible = False
        '
        'tmrTime
        '
        Me.tmrTime.Interval = 1000
        '
        'fInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.BackgroundImage = My.Resources.Resources.AllBack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(592, 390)
        Me.Controls.Add(Me.nmRed)
        Me.Controls.Add(Me.lSize)
        Me.Controls.Add(Me.bMin)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.bSize)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bLoad)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Information : DorvoTix"
        CType(Me.ProHard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProHardBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabC.ResumeLayout(False)
        Me.TabClock.ResumeLayout(False)
        Me.TabClock.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.nmRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
