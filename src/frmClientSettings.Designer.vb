Partial Public Class frmClientSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientSettings))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.chkAutoImporter = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cboServerStart = New System.Windows.Forms.ComboBox
        Me.chkSteealthMode = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.nudInitalizationDelay = New System.Windows.Forms.NumericUpDown
        Me.cboRecovery = New System.Windows.Forms.ComboBox
        Me.chkAutoRecovery = New System.Windows.Forms.CheckBox
        Me.cboAppSelection = New System.Windows.Forms.ComboBox
        Me.cboWorkingMode = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.chkAutoStart = New System.Windows.Forms.CheckBox
        Me.chkMoveToTray = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.chkHackPrevention = New System.Windows.Forms.CheckBox
        Me.btnChangeHackFile = New System.Windows.Forms.Button
        Me.txtHackPrevention = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.rbProtectionB = New System.Windows.Forms.RadioButton
        Me.rbProtectionA = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.chkPassProtection = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtTitlePersonalCodes = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtTitleDevs = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtTitleMain = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.btnSetLogo = New System.Windows.Forms.Button
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtTitleDiscover = New System.Windows.Forms.TextBox
        Me.lblLogoName = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTitleRS = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtCampaignFolderPath = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.btnCampaignFolderPath = New System.Windows.Forms.Button
        Me.txtBmailFolderPath = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.btnBmailFolderPath = New System.Windows.Forms.Button
        Me.txtImagesFolderPath = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.btnImagesFolderPath = New System.Windows.Forms.Button
        Me.txtOrderingFolderName = New System.Windows.Forms.TextBox
        Me.btnOrderingFolder = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtOutboxFolderPath = New System.Windows.Forms.TextBox
        Me.txtInboxFolderPath = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnOutboxFolderPath = New System.Windows.Forms.Button
        Me.btnInboxFolderPath = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.chkSoundEffects = New System.Windows.Forms.CheckBox
        Me.txtSoundServerStop = New System.Windows.Forms.TextBox
        Me.txtSoundServerStart = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnSoundServerStop = New System.Windows.Forms.Button
        Me.btnSoundServerStart = New System.Windows.Forms.Button
        Me.TabPageClient = New System.Windows.Forms.TabPage
        Me.chkLogXML = New System.Windows.Forms.CheckBox
        Me.txtDatabaseFolder = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnDatabaseFolder = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtNetSyncPassword = New System.Windows.Forms.TextBox
        Me.txtNetSyncUserName = New System.Windows.Forms.TextBox
        Me.chkNetPassiveMode = New System.Windows.Forms.CheckBox
        Me.cboNetSyncOption = New System.Windows.Forms.ComboBox
        Me.chkNetSyncStart = New System.Windows.Forms.CheckBox
        Me.txtNetSyncRemoteDir = New System.Windows.Forms.TextBox
        Me.txtNetSyncHostName = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkNetStart = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.nudLocalPort = New System.Windows.Forms.NumericUpDown
        Me.txtRemoteHost = New System.Windows.Forms.TextBox
        Me.nudRemotePort = New System.Windows.Forms.NumericUpDown
        Me.btnUndo = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.chkDevRecognition = New System.Windows.Forms.CheckBox
        Me.chkTracer = New System.Windows.Forms.CheckBox
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.chkRememberDevs = New System.Windows.Forms.CheckBox
        Me.chkDiscoverDelay = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.nudDevDiscoverNo = New System.Windows.Forms.NumericUpDown
        Me.nudDiscoverTimer = New System.Windows.Forms.NumericUpDown
        Me.chkDevDiscNo = New System.Windows.Forms.CheckBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblDiscoveryLength = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.nudRememberTimer = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.lblRetries = New System.Windows.Forms.Label
        Me.TrackBarRetries = New System.Windows.Forms.TrackBar
        Me.lblRetryStatus = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.chkRequestPIN = New System.Windows.Forms.CheckBox
        Me.lblConnTimeout = New System.Windows.Forms.Label
        Me.mtxtPIN = New System.Windows.Forms.MaskedTextBox
        Me.TrackBarConn = New System.Windows.Forms.TrackBar
        Me.nudConnSend = New System.Windows.Forms.NumericUpDown
        Me.Label41 = New System.Windows.Forms.Label
        Me.nudConnReceive = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.nudConnDiscover = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label45 = New System.Windows.Forms.Label
        Me.chkRssGif = New System.Windows.Forms.CheckBox
        Me.chkBmailDelete = New System.Windows.Forms.CheckBox
        Me.txtBmail = New System.Windows.Forms.TextBox
        Me.chkBmail = New System.Windows.Forms.CheckBox
        Me.txtVirusExtensions = New System.Windows.Forms.TextBox
        Me.chkVirusProtection = New System.Windows.Forms.CheckBox
        Me.txtPPCadminAddress = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.chkPPCactivation = New System.Windows.Forms.CheckBox
        Me.chkPictureRecognition = New System.Windows.Forms.CheckBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.chkFilesOrdering = New System.Windows.Forms.CheckBox
        Me.nudReceiveFileSizeMax = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.chkReceiveUnique = New System.Windows.Forms.CheckBox
        Me.nudOrderingPause = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.chkPersonalSending = New System.Windows.Forms.CheckBox
        Me.nudRSSfeedTimer = New System.Windows.Forms.NumericUpDown
        Me.chkSendRSSfeed = New System.Windows.Forms.CheckBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.chkSingleSendWithCodes = New System.Windows.Forms.CheckBox
        Me.rbSendCampaign = New System.Windows.Forms.RadioButton
        Me.txtWelcomeFile = New System.Windows.Forms.TextBox
        Me.lvwWelcomeFiles = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.btnWelcomeFile = New System.Windows.Forms.Button
        Me.rbSendSingle = New System.Windows.Forms.RadioButton
        Me.rbSendSingleRandom = New System.Windows.Forms.RadioButton
        Me.rbSendMulti = New System.Windows.Forms.RadioButton
        Me.rbSendSmart = New System.Windows.Forms.RadioButton
        Me.rbSendRandom = New System.Windows.Forms.RadioButton
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label51 = New System.Windows.Forms.Label
        Me.nudImageThumbSize = New System.Windows.Forms.NumericUpDown
        Me.txtImageAprooveDevAddress = New System.Windows.Forms.TextBox
        Me.chkImageAproove = New System.Windows.Forms.CheckBox
        Me.chkImageHeaderGreetings = New System.Windows.Forms.CheckBox
        Me.chkImageFooterScroll = New System.Windows.Forms.CheckBox
        Me.LinkLblChatBackgroundClear = New System.Windows.Forms.LinkLabel
        Me.Label52 = New System.Windows.Forms.Label
        Me.btnChatFontChange = New System.Windows.Forms.Button
        Me.txtChatFont = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.btnChatBackgroundChange = New System.Windows.Forms.Button
        Me.txtChatBackgroundImage = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.nudImageDelay = New System.Windows.Forms.NumericUpDown
        Me.txtChatText = New System.Windows.Forms.TextBox
        Me.chkChat = New System.Windows.Forms.CheckBox
        Me.txtImageFooterText = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.chkImageViewer = New System.Windows.Forms.CheckBox
        Me.txtImageHeaderText = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.chkWatermarkMacAddress = New System.Windows.Forms.CheckBox
        Me.chkWatermarkDateTime = New System.Windows.Forms.CheckBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.chkWatermarkTicketNumber = New System.Windows.Forms.CheckBox
        Me.cboLotteryType = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.nudMaxTickets = New System.Windows.Forms.NumericUpDown
        Me.chkLottaryTicket = New System.Windows.Forms.CheckBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.chkWatermarked = New System.Windows.Forms.CheckBox
        Me.nudLottaryDiscNo = New System.Windows.Forms.NumericUpDown
        Me.btnLottaryWinFile = New System.Windows.Forms.Button
        Me.txtLottaryWinFile = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.nudInitalizationDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPageClient.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nudLocalPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRemotePort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDevDiscoverNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDiscoverTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRememberTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.TrackBarRetries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarConn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudConnSend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudConnReceive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudConnDiscover, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.nudReceiveFileSizeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudOrderingPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudRSSfeedTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.nudImageThumbSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudImageDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.nudMaxTickets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLottaryDiscNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPageClient)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.ItemSize = New System.Drawing.Size(64, 18)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(414, 190)
        Me.TabControl1.TabIndex = 26
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.chkAutoImporter)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.cboServerStart)
        Me.TabPage1.Controls.Add(Me.chkSteealthMode)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.nudInitalizationDelay)
        Me.TabPage1.Controls.Add(Me.cboRecovery)
        Me.TabPage1.Controls.Add(Me.chkAutoRecovery)
        Me.TabPage1.Controls.Add(Me.cboAppSelection)
        Me.TabPage1.Controls.Add(Me.cboWorkingMode)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.chkAutoStart)
        Me.TabPage1.Controls.Add(Me.chkMoveToTray)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(406, 164)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Application"
        '
        'chkAutoImporter
        '
        Me.chkAutoImporter.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAutoImporter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAutoImporter.Location = New System.Drawing.Point(19, 138)
        Me.chkAutoImporter.Name = "chkAutoImporter"
        Me.chkAutoImporter.Size = New System.Drawing.Size(227, 23)
        Me.chkAutoImporter.TabIndex = 38
        Me.chkAutoImporter.Text = "Automatic file importer ('Settings')"
        Me.chkAutoImporter.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 64)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(125, 13)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "Start server upon loading"
        '
        'cboServerStart
        '
        Me.cboServerStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboServerStart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboServerStart.FormattingEnabled = True
        Me.cboServerStart.Items.AddRange(New Object() {"- Do NOT start -", "- Sending/Ordering -", "- Ordering -"})
        Me.cboServerStart.Location = New System.Drawing.Point(149, 62)
        Me.cboServerStart.Name = "cboServerStart"
        Me.cboServerStart.Size = New System.Drawing.Size(121, 21)
        Me.cboServerStart.TabIndex = 36
        '
        'chkSteealthMode
        '
        Me.chkSteealthMode.AutoSize = True
        Me.chkSteealthMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSteealthMode.Location = New System.Drawing.Point(282, 36)
        Me.chkSteealthMode.Name = "chkSteealthMode"
        Me.chkSteealthMode.Size = New System.Drawing.Size(104, 17)
        Me.chkSteealthMode.TabIndex = 35
        Me.chkSteealthMode.Text = "in 'stealth' mode!"
        Me.chkSteealthMode.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(342, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 13)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "sec. delay."
        '
        'nudInitalizationDelay
        '
        Me.nudInitalizationDelay.Location = New System.Drawing.Point(299, 62)
        Me.nudInitalizationDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudInitalizationDelay.Name = "nudInitalizationDelay"
        Me.nudInitalizationDelay.Size = New System.Drawing.Size(37, 20)
        Me.nudInitalizationDelay.TabIndex = 33
        Me.nudInitalizationDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboRecovery
        '
        Me.cboRecovery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboRecovery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRecovery.FormattingEnabled = True
        Me.cboRecovery.Items.AddRange(New Object() {"Low", "Medium", "High", "Real-Time"})
        Me.cboRecovery.Location = New System.Drawing.Point(290, 115)
        Me.cboRecovery.Name = "cboRecovery"
        Me.cboRecovery.Size = New System.Drawing.Size(79, 21)
        Me.cboRecovery.TabIndex = 31
        '
        'chkAutoRecovery
        '
        Me.chkAutoRecovery.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAutoRecovery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAutoRecovery.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAutoRecovery.Location = New System.Drawing.Point(19, 115)
        Me.chkAutoRecovery.Name = "chkAutoRecovery"
        Me.chkAutoRecovery.Size = New System.Drawing.Size(227, 21)
        Me.chkAutoRecovery.TabIndex = 30
        Me.chkAutoRecovery.Text = "Auto recovery"
        '
        'cboAppSelection
        '
        Me.cboAppSelection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboAppSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAppSelection.FormattingEnabled = True
        Me.cboAppSelection.Items.AddRange(New Object() {"Main app.", "Scheduler"})
        Me.cboAppSelection.Location = New System.Drawing.Point(275, 7)
        Me.cboAppSelection.Name = "cboAppSelection"
        Me.cboAppSelection.Size = New System.Drawing.Size(94, 21)
        Me.cboAppSelection.TabIndex = 29
        '
        'cboWorkingMode
        '
        Me.cboWorkingMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboWorkingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWorkingMode.FormattingEnabled = True
        Me.cboWorkingMode.Items.AddRange(New Object() {"* Stand alone", "SERVER", "CLIENT"})
        Me.cboWorkingMode.Location = New System.Drawing.Point(259, 88)
        Me.cboWorkingMode.Name = "cboWorkingMode"
        Me.cboWorkingMode.Size = New System.Drawing.Size(110, 21)
        Me.cboWorkingMode.TabIndex = 28
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Working mode"
        '
        'chkAutoStart
        '
        Me.chkAutoStart.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAutoStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAutoStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.chkAutoStart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkAutoStart.Location = New System.Drawing.Point(19, 7)
        Me.chkAutoStart.Name = "chkAutoStart"
        Me.chkAutoStart.Size = New System.Drawing.Size(227, 21)
        Me.chkAutoStart.TabIndex = 24
        Me.chkAutoStart.Text = "Automatic start with Windows"
        '
        'chkMoveToTray
        '
        Me.chkMoveToTray.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMoveToTray.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMoveToTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.chkMoveToTray.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkMoveToTray.Location = New System.Drawing.Point(19, 34)
        Me.chkMoveToTray.Name = "chkMoveToTray"
        Me.chkMoveToTray.Size = New System.Drawing.Size(227, 21)
        Me.chkMoveToTray.TabIndex = 25
        Me.chkMoveToTray.Text = "Hide to taskbar after application is loaded"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(272, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(26, 13)
        Me.Label19.TabIndex = 32
        Me.Label19.Text = "with"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.chkHackPrevention)
        Me.TabPage3.Controls.Add(Me.btnChangeHackFile)
        Me.TabPage3.Controls.Add(Me.txtHackPrevention)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.rbProtectionB)
        Me.TabPage3.Controls.Add(Me.rbProtectionA)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.txtUserName)
        Me.TabPage3.Controls.Add(Me.txtPassword)
        Me.TabPage3.Controls.Add(Me.chkPassProtection)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(406, 164)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Protection"
        '
        'chkHackPrevention
        '
        Me.chkHackPrevention.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkHackPrevention.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.chkHackPrevention.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkHackPrevention.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkHackPrevention.Location = New System.Drawing.Point(252, 108)
        Me.chkHackPrevention.Name = "chkHackPrevention"
        Me.chkHackPrevention.Size = New System.Drawing.Size(112, 48)
        Me.chkHackPrevention.TabIndex = 39
        Me.chkHackPrevention.Text = "Enable prevention"
        Me.chkHackPrevention.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnChangeHackFile
        '
        Me.btnChangeHackFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeHackFile.Location = New System.Drawing.Point(378, 66)
        Me.btnChangeHackFile.Name = "btnChangeHackFile"
        Me.btnChangeHackFile.Size = New System.Drawing.Size(25, 23)
        Me.btnChangeHackFile.TabIndex = 38
        Me.btnChangeHackFile.Text = "..."
        Me.btnChangeHackFile.UseVisualStyleBackColor = True
        '
        'txtHackPrevention
        '
        Me.txtHackPrevention.BackColor = System.Drawing.Color.White
        Me.txtHackPrevention.Location = New System.Drawing.Point(228, 68)
        Me.txtHackPrevention.Name = "txtHackPrevention"
        Me.txtHackPrevention.ReadOnly = True
        Me.txtHackPrevention.Size = New System.Drawing.Size(144, 20)
        Me.txtHackPrevention.TabIndex = 37
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(254, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Send this warning file:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(257, 11)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 15)
        Me.Label22.TabIndex = 35
        Me.Label22.Text = "Hack prevention"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(78, 11)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 15)
        Me.Label21.TabIndex = 34
        Me.Label21.Text = "Application"
        '
        'rbProtectionB
        '
        Me.rbProtectionB.AutoSize = True
        Me.rbProtectionB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbProtectionB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbProtectionB.Location = New System.Drawing.Point(149, 33)
        Me.rbProtectionB.Name = "rbProtectionB"
        Me.rbProtectionB.Size = New System.Drawing.Size(33, 17)
        Me.rbProtectionB.TabIndex = 33
        Me.rbProtectionB.Text = "B"
        Me.rbProtectionB.UseVisualStyleBackColor = True
        '
        'rbProtectionA
        '
        Me.rbProtectionA.AutoSize = True
        Me.rbProtectionA.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rbProtectionA.Checked = True
        Me.rbProtectionA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbProtectionA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbProtectionA.Location = New System.Drawing.Point(96, 33)
        Me.rbProtectionA.Name = "rbProtectionA"
        Me.rbProtectionA.Size = New System.Drawing.Size(33, 17)
        Me.rbProtectionA.TabIndex = 32
        Me.rbProtectionA.TabStop = True
        Me.rbProtectionA.Text = "A"
        Me.rbProtectionA.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(4, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 23)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Level:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(4, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 23)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Password:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txtUserName.Location = New System.Drawing.Point(82, 56)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(112, 20)
        Me.txtUserName.TabIndex = 26
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPassword.Location = New System.Drawing.Point(82, 82)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(112, 20)
        Me.txtPassword.TabIndex = 27
        '
        'chkPassProtection
        '
        Me.chkPassProtection.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPassProtection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPassProtection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.chkPassProtection.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkPassProtection.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkPassProtection.Location = New System.Drawing.Point(48, 108)
        Me.chkPassProtection.Name = "chkPassProtection"
        Me.chkPassProtection.Size = New System.Drawing.Size(112, 48)
        Me.chkPassProtection.TabIndex = 28
        Me.chkPassProtection.Text = "Enable protection"
        Me.chkPassProtection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(4, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 23)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "User name:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.txtTitlePersonalCodes)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtTitleDevs)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.txtTitleMain)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.btnSetLogo)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.txtTitleDiscover)
        Me.TabPage2.Controls.Add(Me.lblLogoName)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.txtTitleRS)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(406, 164)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Reports"
        '
        'Label16
        '
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(40, 101)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 24)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Personal codes title:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitlePersonalCodes
        '
        Me.txtTitlePersonalCodes.Location = New System.Drawing.Point(158, 101)
        Me.txtTitlePersonalCodes.Name = "txtTitlePersonalCodes"
        Me.txtTitlePersonalCodes.Size = New System.Drawing.Size(193, 20)
        Me.txtTitlePersonalCodes.TabIndex = 27
        '
        'Label8
        '
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(40, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 24)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Devices title:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitleDevs
        '
        Me.txtTitleDevs.Location = New System.Drawing.Point(158, 77)
        Me.txtTitleDevs.Name = "txtTitleDevs"
        Me.txtTitleDevs.Size = New System.Drawing.Size(193, 20)
        Me.txtTitleDevs.TabIndex = 25
        '
        'Label17
        '
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(40, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 24)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "Main title:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitleMain
        '
        Me.txtTitleMain.Location = New System.Drawing.Point(158, 5)
        Me.txtTitleMain.Name = "txtTitleMain"
        Me.txtTitleMain.Size = New System.Drawing.Size(193, 20)
        Me.txtTitleMain.TabIndex = 19
        '
        'Label18
        '
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(40, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 24)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Discover title:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSetLogo
        '
        Me.btnSetLogo.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSetLogo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnSetLogo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSetLogo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSetLogo.Location = New System.Drawing.Point(157, 132)
        Me.btnSetLogo.Name = "btnSetLogo"
        Me.btnSetLogo.Size = New System.Drawing.Size(75, 23)
        Me.btnSetLogo.TabIndex = 15
        Me.btnSetLogo.Text = "Set logo"
        Me.btnSetLogo.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(39, 132)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(112, 24)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "Header logo (80*80):"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitleDiscover
        '
        Me.txtTitleDiscover.Location = New System.Drawing.Point(158, 29)
        Me.txtTitleDiscover.Name = "txtTitleDiscover"
        Me.txtTitleDiscover.Size = New System.Drawing.Size(193, 20)
        Me.txtTitleDiscover.TabIndex = 21
        '
        'lblLogoName
        '
        Me.lblLogoName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLogoName.Location = New System.Drawing.Point(238, 132)
        Me.lblLogoName.Name = "lblLogoName"
        Me.lblLogoName.Size = New System.Drawing.Size(156, 23)
        Me.lblLogoName.TabIndex = 17
        Me.lblLogoName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(40, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Receive/Send title:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTitleRS
        '
        Me.txtTitleRS.Location = New System.Drawing.Point(158, 53)
        Me.txtTitleRS.Name = "txtTitleRS"
        Me.txtTitleRS.Size = New System.Drawing.Size(193, 20)
        Me.txtTitleRS.TabIndex = 23
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.txtCampaignFolderPath)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.btnCampaignFolderPath)
        Me.TabPage4.Controls.Add(Me.txtBmailFolderPath)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.btnBmailFolderPath)
        Me.TabPage4.Controls.Add(Me.txtImagesFolderPath)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.btnImagesFolderPath)
        Me.TabPage4.Controls.Add(Me.txtOrderingFolderName)
        Me.TabPage4.Controls.Add(Me.btnOrderingFolder)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.txtOutboxFolderPath)
        Me.TabPage4.Controls.Add(Me.txtInboxFolderPath)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.btnOutboxFolderPath)
        Me.TabPage4.Controls.Add(Me.btnInboxFolderPath)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(406, 164)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "IO Paths"
        '
        'txtCampaignFolderPath
        '
        Me.txtCampaignFolderPath.Location = New System.Drawing.Point(134, 138)
        Me.txtCampaignFolderPath.Name = "txtCampaignFolderPath"
        Me.txtCampaignFolderPath.Size = New System.Drawing.Size(224, 20)
        Me.txtCampaignFolderPath.TabIndex = 35
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(18, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 13)
        Me.Label33.TabIndex = 34
        Me.Label33.Text = "Campaign folder path:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCampaignFolderPath
        '
        Me.btnCampaignFolderPath.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCampaignFolderPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCampaignFolderPath.Location = New System.Drawing.Point(364, 136)
        Me.btnCampaignFolderPath.Name = "btnCampaignFolderPath"
        Me.btnCampaignFolderPath.Size = New System.Drawing.Size(24, 23)
        Me.btnCampaignFolderPath.TabIndex = 36
        Me.btnCampaignFolderPath.Text = "..."
        '
        'txtBmailFolderPath
        '
        Me.txtBmailFolderPath.Location = New System.Drawing.Point(134, 112)
        Me.txtBmailFolderPath.Name = "txtBmailFolderPath"
        Me.txtBmailFolderPath.Size = New System.Drawing.Size(224, 20)
        Me.txtBmailFolderPath.TabIndex = 32
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(37, 115)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(91, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "B-mail folder path:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBmailFolderPath
        '
        Me.btnBmailFolderPath.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBmailFolderPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnBmailFolderPath.Location = New System.Drawing.Point(364, 110)
        Me.btnBmailFolderPath.Name = "btnBmailFolderPath"
        Me.btnBmailFolderPath.Size = New System.Drawing.Size(24, 23)
        Me.btnBmailFolderPath.TabIndex = 33
        Me.btnBmailFolderPath.Text = "..."
        '
        'txtImagesFolderPath
        '
        Me.txtImagesFolderPath.Location = New System.Drawing.Point(134, 86)
        Me.txtImagesFolderPath.Name = "txtImagesFolderPath"
        Me.txtImagesFolderPath.Size = New System.Drawing.Size(224, 20)
        Me.txtImagesFolderPath.TabIndex = 29
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(31, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(97, 13)
        Me.Label29.TabIndex = 28
        Me.Label29.Text = "Images folder path:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnImagesFolderPath
        '
        Me.btnImagesFolderPath.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImagesFolderPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnImagesFolderPath.Location = New System.Drawing.Point(364, 84)
        Me.btnImagesFolderPath.Name = "btnImagesFolderPath"
        Me.btnImagesFolderPath.Size = New System.Drawing.Size(24, 23)
        Me.btnImagesFolderPath.TabIndex = 30
        Me.btnImagesFolderPath.Text = "..."
        '
        'txtOrderingFolderName
        '
        Me.txtOrderingFolderName.Location = New System.Drawing.Point(134, 60)
        Me.txtOrderingFolderName.Name = "txtOrderingFolderName"
        Me.txtOrderingFolderName.Size = New System.Drawing.Size(224, 20)
        Me.txtOrderingFolderName.TabIndex = 26
        '
        'btnOrderingFolder
        '
        Me.btnOrderingFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOrderingFolder.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOrderingFolder.Location = New System.Drawing.Point(364, 58)
        Me.btnOrderingFolder.Name = "btnOrderingFolder"
        Me.btnOrderingFolder.Size = New System.Drawing.Size(24, 23)
        Me.btnOrderingFolder.TabIndex = 27
        Me.btnOrderingFolder.Text = "..."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(25, 63)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(103, 13)
        Me.Label28.TabIndex = 25
        Me.Label28.Text = "Ordering folder path:"
        '
        'txtOutboxFolderPath
        '
        Me.txtOutboxFolderPath.Location = New System.Drawing.Point(134, 34)
        Me.txtOutboxFolderPath.Name = "txtOutboxFolderPath"
        Me.txtOutboxFolderPath.Size = New System.Drawing.Size(224, 20)
        Me.txtOutboxFolderPath.TabIndex = 23
        '
        'txtInboxFolderPath
        '
        Me.txtInboxFolderPath.Location = New System.Drawing.Point(134, 8)
        Me.txtInboxFolderPath.Name = "txtInboxFolderPath"
        Me.txtInboxFolderPath.Size = New System.Drawing.Size(224, 20)
        Me.txtInboxFolderPath.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(39, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Inbox folder path:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(31, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Outbox folder path:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOutboxFolderPath
        '
        Me.btnOutboxFolderPath.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOutboxFolderPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOutboxFolderPath.Location = New System.Drawing.Point(364, 32)
        Me.btnOutboxFolderPath.Name = "btnOutboxFolderPath"
        Me.btnOutboxFolderPath.Size = New System.Drawing.Size(24, 23)
        Me.btnOutboxFolderPath.TabIndex = 24
        Me.btnOutboxFolderPath.Text = "..."
        '
        'btnInboxFolderPath
        '
        Me.btnInboxFolderPath.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInboxFolderPath.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnInboxFolderPath.Location = New System.Drawing.Point(364, 6)
        Me.btnInboxFolderPath.Name = "btnInboxFolderPath"
        Me.btnInboxFolderPath.Size = New System.Drawing.Size(24, 23)
        Me.btnInboxFolderPath.TabIndex = 21
        Me.btnInboxFolderPath.Text = "..."
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.chkSoundEffects)
        Me.TabPage6.Controls.Add(Me.txtSoundServerStop)
        Me.TabPage6.Controls.Add(Me.txtSoundServerStart)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.btnSoundServerStop)
        Me.TabPage6.Controls.Add(Me.btnSoundServerStart)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(406, 164)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Sound paths"
        '
        'chkSoundEffects
        '
        Me.chkSoundEffects.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkSoundEffects.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkSoundEffects.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSoundEffects.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkSoundEffects.Location = New System.Drawing.Point(321, 16)
        Me.chkSoundEffects.Name = "chkSoundEffects"
        Me.chkSoundEffects.Size = New System.Drawing.Size(59, 23)
        Me.chkSoundEffects.TabIndex = 33
        Me.chkSoundEffects.Text = "SOUND"
        Me.chkSoundEffects.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSoundServerStop
        '
        Me.txtSoundServerStop.Location = New System.Drawing.Point(75, 107)
        Me.txtSoundServerStop.Name = "txtSoundServerStop"
        Me.txtSoundServerStop.Size = New System.Drawing.Size(224, 20)
        Me.txtSoundServerStop.TabIndex = 29
        '
        'txtSoundServerStart
        '
        Me.txtSoundServerStart.Location = New System.Drawing.Point(75, 60)
        Me.txtSoundServerStart.Name = "txtSoundServerStart"
        Me.txtSoundServerStart.Size = New System.Drawing.Size(224, 20)
        Me.txtSoundServerStart.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(75, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 23)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Server start file path:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(75, 83)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 23)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Server stop file path:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSoundServerStop
        '
        Me.btnSoundServerStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSoundServerStop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSoundServerStop.Location = New System.Drawing.Point(307, 107)
        Me.btnSoundServerStop.Name = "btnSoundServerStop"
        Me.btnSoundServerStop.Size = New System.Drawing.Size(24, 23)
        Me.btnSoundServerStop.TabIndex = 30
        Me.btnSoundServerStop.Text = "..."
        '
        'btnSoundServerStart
        '
        Me.btnSoundServerStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSoundServerStart.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSoundServerStart.Location = New System.Drawing.Point(307, 60)
        Me.btnSoundServerStart.Name = "btnSoundServerStart"
        Me.btnSoundServerStart.Size = New System.Drawing.Size(24, 23)
        Me.btnSoundServerStart.TabIndex = 27
        Me.btnSoundServerStart.Text = "..."
        '
        'TabPageClient
        '
        Me.TabPageClient.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageClient.Controls.Add(Me.chkLogXML)
        Me.TabPageClient.Controls.Add(Me.txtDatabaseFolder)
        Me.TabPageClient.Controls.Add(Me.Label5)
        Me.TabPageClient.Controls.Add(Me.btnDatabaseFolder)
        Me.TabPageClient.Location = New System.Drawing.Point(4, 22)
        Me.TabPageClient.Name = "TabPageClient"
        Me.TabPageClient.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageClient.Size = New System.Drawing.Size(406, 164)
        Me.TabPageClient.TabIndex = 4
        Me.TabPageClient.Text = "Database"
        '
        'chkLogXML
        '
        Me.chkLogXML.AutoSize = True
        Me.chkLogXML.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkLogXML.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkLogXML.Location = New System.Drawing.Point(127, 141)
        Me.chkLogXML.Name = "chkLogXML"
        Me.chkLogXML.Size = New System.Drawing.Size(150, 17)
        Me.chkLogXML.TabIndex = 4
        Me.chkLogXML.Text = "Save log only in XML files!"
        Me.chkLogXML.UseVisualStyleBackColor = True
        '
        'txtDatabaseFolder
        '
        Me.txtDatabaseFolder.BackColor = System.Drawing.Color.White
        Me.txtDatabaseFolder.ForeColor = System.Drawing.Color.Black
        Me.txtDatabaseFolder.Location = New System.Drawing.Point(38, 29)
        Me.txtDatabaseFolder.Multiline = True
        Me.txtDatabaseFolder.Name = "txtDatabaseFolder"
        Me.txtDatabaseFolder.ReadOnly = True
        Me.txtDatabaseFolder.Size = New System.Drawing.Size(310, 70)
        Me.txtDatabaseFolder.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Database path:"
        '
        'btnDatabaseFolder
        '
        Me.btnDatabaseFolder.Location = New System.Drawing.Point(354, 58)
        Me.btnDatabaseFolder.Name = "btnDatabaseFolder"
        Me.btnDatabaseFolder.Size = New System.Drawing.Size(24, 23)
        Me.btnDatabaseFolder.TabIndex = 0
        Me.btnDatabaseFolder.Text = "..."
        Me.btnDatabaseFolder.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.GroupBox2)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(406, 164)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Network"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtNetSyncPassword)
        Me.GroupBox2.Controls.Add(Me.txtNetSyncUserName)
        Me.GroupBox2.Controls.Add(Me.chkNetPassiveMode)
        Me.GroupBox2.Controls.Add(Me.cboNetSyncOption)
        Me.GroupBox2.Controls.Add(Me.chkNetSyncStart)
        Me.GroupBox2.Controls.Add(Me.txtNetSyncRemoteDir)
        Me.GroupBox2.Controls.Add(Me.txtNetSyncHostName)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Location = New System.Drawing.Point(194, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(206, 152)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sync"
        '
        'txtNetSyncPassword
        '
        Me.txtNetSyncPassword.Location = New System.Drawing.Point(73, 96)
        Me.txtNetSyncPassword.Name = "txtNetSyncPassword"
        Me.txtNetSyncPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNetSyncPassword.Size = New System.Drawing.Size(77, 20)
        Me.txtNetSyncPassword.TabIndex = 7
        '
        'txtNetSyncUserName
        '
        Me.txtNetSyncUserName.Location = New System.Drawing.Point(73, 70)
        Me.txtNetSyncUserName.Name = "txtNetSyncUserName"
        Me.txtNetSyncUserName.Size = New System.Drawing.Size(77, 20)
        Me.txtNetSyncUserName.TabIndex = 6
        '
        'chkNetPassiveMode
        '
        Me.chkNetPassiveMode.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.chkNetPassiveMode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkNetPassiveMode.Location = New System.Drawing.Point(155, 70)
        Me.chkNetPassiveMode.Name = "chkNetPassiveMode"
        Me.chkNetPassiveMode.Size = New System.Drawing.Size(48, 46)
        Me.chkNetPassiveMode.TabIndex = 24
        Me.chkNetPassiveMode.Text = "Passive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mode"
        Me.chkNetPassiveMode.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.chkNetPassiveMode.UseVisualStyleBackColor = True
        '
        'cboNetSyncOption
        '
        Me.cboNetSyncOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboNetSyncOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNetSyncOption.FormattingEnabled = True
        Me.cboNetSyncOption.Items.AddRange(New Object() {"on software load", "from Control Platform", "* soft load/CP *"})
        Me.cboNetSyncOption.Location = New System.Drawing.Point(6, 124)
        Me.cboNetSyncOption.Name = "cboNetSyncOption"
        Me.cboNetSyncOption.Size = New System.Drawing.Size(124, 21)
        Me.cboNetSyncOption.TabIndex = 23
        '
        'chkNetSyncStart
        '
        Me.chkNetSyncStart.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkNetSyncStart.AutoSize = True
        Me.chkNetSyncStart.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkNetSyncStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkNetSyncStart.Location = New System.Drawing.Point(147, 122)
        Me.chkNetSyncStart.Name = "chkNetSyncStart"
        Me.chkNetSyncStart.Size = New System.Drawing.Size(53, 23)
        Me.chkNetSyncStart.TabIndex = 22
        Me.chkNetSyncStart.Text = "START"
        Me.chkNetSyncStart.UseVisualStyleBackColor = True
        '
        'txtNetSyncRemoteDir
        '
        Me.txtNetSyncRemoteDir.Location = New System.Drawing.Point(73, 45)
        Me.txtNetSyncRemoteDir.Name = "txtNetSyncRemoteDir"
        Me.txtNetSyncRemoteDir.Size = New System.Drawing.Size(127, 20)
        Me.txtNetSyncRemoteDir.TabIndex = 5
        '
        'txtNetSyncHostName
        '
        Me.txtNetSyncHostName.Location = New System.Drawing.Point(73, 19)
        Me.txtNetSyncHostName.Name = "txtNetSyncHostName"
        Me.txtNetSyncHostName.Size = New System.Drawing.Size(127, 20)
        Me.txtNetSyncHostName.TabIndex = 4
        Me.txtNetSyncHostName.Text = "ftp://"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(11, 99)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(56, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Password:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 73)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 13)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "User name:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 48)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Remote dir:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Host name:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.chkNetStart)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.nudLocalPort)
        Me.GroupBox1.Controls.Add(Me.txtRemoteHost)
        Me.GroupBox1.Controls.Add(Me.nudRemotePort)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 133)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Control"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Remote host:"
        '
        'chkNetStart
        '
        Me.chkNetStart.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkNetStart.AutoSize = True
        Me.chkNetStart.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkNetStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkNetStart.Location = New System.Drawing.Point(65, 104)
        Me.chkNetStart.Name = "chkNetStart"
        Me.chkNetStart.Size = New System.Drawing.Size(53, 23)
        Me.chkNetStart.TabIndex = 21
        Me.chkNetStart.Text = "START"
        Me.chkNetStart.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(32, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Local port:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(21, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Remote port:"
        '
        'nudLocalPort
        '
        Me.nudLocalPort.Location = New System.Drawing.Point(95, 71)
        Me.nudLocalPort.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudLocalPort.Name = "nudLocalPort"
        Me.nudLocalPort.Size = New System.Drawing.Size(54, 20)
        Me.nudLocalPort.TabIndex = 15
        Me.nudLocalPort.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudLocalPort.Value = New Decimal(New Integer() {1001, 0, 0, 0})
        '
        'txtRemoteHost
        '
        Me.txtRemoteHost.Location = New System.Drawing.Point(95, 19)
        Me.txtRemoteHost.Name = "txtRemoteHost"
        Me.txtRemoteHost.Size = New System.Drawing.Size(76, 20)
        Me.txtRemoteHost.TabIndex = 13
        Me.txtRemoteHost.Text = "127.0.0.1"
        '
        'nudRemotePort
        '
        Me.nudRemotePort.Location = New System.Drawing.Point(95, 45)
        Me.nudRemotePort.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudRemotePort.Name = "nudRemotePort"
        Me.nudRemotePort.Size = New System.Drawing.Size(54, 20)
        Me.nudRemotePort.TabIndex = 14
        Me.nudRemotePort.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudRemotePort.Value = New Decimal(New Integer() {1501, 0, 0, 0})
        '
        'btnUndo
        '
        Me.btnUndo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUndo.Image = CType(resources.GetObject("btnUndo.Image"), System.Drawing.Image)
        Me.btnUndo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUndo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnUndo.Location = New System.Drawing.Point(185, 517)
        Me.btnUndo.Name = "btnUndo"
        Me.btnUndo.Size = New System.Drawing.Size(75, 23)
        Me.btnUndo.TabIndex = 42
        Me.btnUndo.Text = "Undo"
        Me.btnUndo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCancel.Location = New System.Drawing.Point(328, 517)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 41
        Me.btnCancel.Text = "Back"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnOK
        '
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Image = CType(resources.GetObject("btnOK.Image"), System.Drawing.Image)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOK.Location = New System.Drawing.Point(34, 517)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 40
        Me.btnOK.Text = "OK"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Location = New System.Drawing.Point(12, 208)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(413, 299)
        Me.TabControl2.TabIndex = 43
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Controls.Add(Me.chkDevRecognition)
        Me.TabPage7.Controls.Add(Me.chkTracer)
        Me.TabPage7.Controls.Add(Me.TrackBar1)
        Me.TabPage7.Controls.Add(Me.chkRememberDevs)
        Me.TabPage7.Controls.Add(Me.chkDiscoverDelay)
        Me.TabPage7.Controls.Add(Me.Label12)
        Me.TabPage7.Controls.Add(Me.Label34)
        Me.TabPage7.Controls.Add(Me.Label35)
        Me.TabPage7.Controls.Add(Me.nudDevDiscoverNo)
        Me.TabPage7.Controls.Add(Me.nudDiscoverTimer)
        Me.TabPage7.Controls.Add(Me.chkDevDiscNo)
        Me.TabPage7.Controls.Add(Me.Label36)
        Me.TabPage7.Controls.Add(Me.lblDiscoveryLength)
        Me.TabPage7.Controls.Add(Me.Label37)
        Me.TabPage7.Controls.Add(Me.nudRememberTimer)
        Me.TabPage7.Controls.Add(Me.Label38)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(405, 273)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Discovering"
        '
        'chkDevRecognition
        '
        Me.chkDevRecognition.AutoSize = True
        Me.chkDevRecognition.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDevRecognition.Location = New System.Drawing.Point(64, 201)
        Me.chkDevRecognition.Name = "chkDevRecognition"
        Me.chkDevRecognition.Size = New System.Drawing.Size(180, 17)
        Me.chkDevRecognition.TabIndex = 46
        Me.chkDevRecognition.Text = "Device manufacturer recognition"
        Me.chkDevRecognition.UseVisualStyleBackColor = True
        '
        'chkTracer
        '
        Me.chkTracer.AutoSize = True
        Me.chkTracer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTracer.Location = New System.Drawing.Point(64, 241)
        Me.chkTracer.Name = "chkTracer"
        Me.chkTracer.Size = New System.Drawing.Size(57, 17)
        Me.chkTracer.TabIndex = 29
        Me.chkTracer.Text = "Tracer"
        Me.chkTracer.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        Me.TrackBar1.AutoSize = False
        Me.TrackBar1.LargeChange = 4
        Me.TrackBar1.Location = New System.Drawing.Point(130, 153)
        Me.TrackBar1.Maximum = 16
        Me.TrackBar1.Minimum = 4
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(199, 32)
        Me.TrackBar1.TabIndex = 28
        Me.TrackBar1.Value = 4
        '
        'chkRememberDevs
        '
        Me.chkRememberDevs.AutoSize = True
        Me.chkRememberDevs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkRememberDevs.Location = New System.Drawing.Point(275, 106)
        Me.chkRememberDevs.Name = "chkRememberDevs"
        Me.chkRememberDevs.Size = New System.Drawing.Size(83, 17)
        Me.chkRememberDevs.TabIndex = 27
        Me.chkRememberDevs.Text = "save on exit"
        Me.chkRememberDevs.UseVisualStyleBackColor = True
        '
        'chkDiscoverDelay
        '
        Me.chkDiscoverDelay.AutoSize = True
        Me.chkDiscoverDelay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDiscoverDelay.Location = New System.Drawing.Point(275, 69)
        Me.chkDiscoverDelay.Name = "chkDiscoverDelay"
        Me.chkDiscoverDelay.Size = New System.Drawing.Size(120, 17)
        Me.chkDiscoverDelay.TabIndex = 26
        Me.chkDiscoverDelay.Text = "with 1 second delay"
        Me.chkDiscoverDelay.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(42, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 13)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "Discover devices every:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(230, 17)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 20)
        Me.Label34.TabIndex = 25
        Me.Label34.Text = "devices in every search."
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(219, 70)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 13)
        Me.Label35.TabIndex = 16
        Me.Label35.Text = "seconds."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudDevDiscoverNo
        '
        Me.nudDevDiscoverNo.Location = New System.Drawing.Point(169, 19)
        Me.nudDevDiscoverNo.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudDevDiscoverNo.Name = "nudDevDiscoverNo"
        Me.nudDevDiscoverNo.Size = New System.Drawing.Size(53, 20)
        Me.nudDevDiscoverNo.TabIndex = 24
        Me.nudDevDiscoverNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudDevDiscoverNo.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'nudDiscoverTimer
        '
        Me.nudDiscoverTimer.Location = New System.Drawing.Point(169, 69)
        Me.nudDiscoverTimer.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.nudDiscoverTimer.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudDiscoverTimer.Name = "nudDiscoverTimer"
        Me.nudDiscoverTimer.Size = New System.Drawing.Size(48, 20)
        Me.nudDiscoverTimer.TabIndex = 15
        Me.nudDiscoverTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudDiscoverTimer.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'chkDevDiscNo
        '
        Me.chkDevDiscNo.AutoSize = True
        Me.chkDevDiscNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkDevDiscNo.Location = New System.Drawing.Point(64, 20)
        Me.chkDevDiscNo.Name = "chkDevDiscNo"
        Me.chkDevDiscNo.Size = New System.Drawing.Size(99, 17)
        Me.chkDevDiscNo.TabIndex = 23
        Me.chkDevDiscNo.Text = "Discover (max):"
        Me.chkDevDiscNo.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(30, 107)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(133, 13)
        Me.Label36.TabIndex = 17
        Me.Label36.Text = "Remember devices period:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDiscoveryLength
        '
        Me.lblDiscoveryLength.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDiscoveryLength.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDiscoveryLength.Location = New System.Drawing.Point(339, 153)
        Me.lblDiscoveryLength.Name = "lblDiscoveryLength"
        Me.lblDiscoveryLength.Size = New System.Drawing.Size(24, 23)
        Me.lblDiscoveryLength.TabIndex = 22
        Me.lblDiscoveryLength.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(223, 107)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 13)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "minutes."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudRememberTimer
        '
        Me.nudRememberTimer.Location = New System.Drawing.Point(169, 105)
        Me.nudRememberTimer.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.nudRememberTimer.Name = "nudRememberTimer"
        Me.nudRememberTimer.Size = New System.Drawing.Size(48, 20)
        Me.nudRememberTimer.TabIndex = 18
        Me.nudRememberTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudRememberTimer.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(35, 158)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 13)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "Discovery length:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage8.Controls.Add(Me.lblRetries)
        Me.TabPage8.Controls.Add(Me.TrackBarRetries)
        Me.TabPage8.Controls.Add(Me.lblRetryStatus)
        Me.TabPage8.Controls.Add(Me.Label39)
        Me.TabPage8.Controls.Add(Me.Label40)
        Me.TabPage8.Controls.Add(Me.chkRequestPIN)
        Me.TabPage8.Controls.Add(Me.lblConnTimeout)
        Me.TabPage8.Controls.Add(Me.mtxtPIN)
        Me.TabPage8.Controls.Add(Me.TrackBarConn)
        Me.TabPage8.Controls.Add(Me.nudConnSend)
        Me.TabPage8.Controls.Add(Me.Label41)
        Me.TabPage8.Controls.Add(Me.nudConnReceive)
        Me.TabPage8.Controls.Add(Me.Label42)
        Me.TabPage8.Controls.Add(Me.nudConnDiscover)
        Me.TabPage8.Controls.Add(Me.Label43)
        Me.TabPage8.Controls.Add(Me.Label44)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(405, 273)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Connecting"
        '
        'lblRetries
        '
        Me.lblRetries.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRetries.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblRetries.Location = New System.Drawing.Point(332, 91)
        Me.lblRetries.Name = "lblRetries"
        Me.lblRetries.Size = New System.Drawing.Size(24, 23)
        Me.lblRetries.TabIndex = 40
        Me.lblRetries.Text = "1"
        Me.lblRetries.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBarRetries
        '
        Me.TrackBarRetries.AutoSize = False
        Me.TrackBarRetries.LargeChange = 1
        Me.TrackBarRetries.Location = New System.Drawing.Point(142, 86)
        Me.TrackBarRetries.Maximum = 9
        Me.TrackBarRetries.Minimum = 1
        Me.TrackBarRetries.Name = "TrackBarRetries"
        Me.TrackBarRetries.Size = New System.Drawing.Size(184, 35)
        Me.TrackBarRetries.TabIndex = 39
        Me.TrackBarRetries.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBarRetries.Value = 1
        '
        'lblRetryStatus
        '
        Me.lblRetryStatus.AutoSize = True
        Me.lblRetryStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRetryStatus.ForeColor = System.Drawing.Color.Green
        Me.lblRetryStatus.Location = New System.Drawing.Point(243, 124)
        Me.lblRetryStatus.Name = "lblRetryStatus"
        Me.lblRetryStatus.Size = New System.Drawing.Size(35, 13)
        Me.lblRetryStatus.TabIndex = 38
        Me.lblRetryStatus.Text = "LOW"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(147, 124)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 13)
        Me.Label39.TabIndex = 37
        Me.Label39.Text = "Annoying status:"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(30, 91)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(106, 36)
        Me.Label40.TabIndex = 35
        Me.Label40.Text = "Number of connection re-tries:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkRequestPIN
        '
        Me.chkRequestPIN.AutoSize = True
        Me.chkRequestPIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkRequestPIN.Location = New System.Drawing.Point(33, 235)
        Me.chkRequestPIN.Name = "chkRequestPIN"
        Me.chkRequestPIN.Size = New System.Drawing.Size(233, 17)
        Me.chkRequestPIN.TabIndex = 34
        Me.chkRequestPIN.Text = "Choose PIN code (for devices that support):"
        Me.chkRequestPIN.UseVisualStyleBackColor = True
        '
        'lblConnTimeout
        '
        Me.lblConnTimeout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblConnTimeout.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblConnTimeout.Location = New System.Drawing.Point(332, 171)
        Me.lblConnTimeout.Name = "lblConnTimeout"
        Me.lblConnTimeout.Size = New System.Drawing.Size(24, 23)
        Me.lblConnTimeout.TabIndex = 23
        Me.lblConnTimeout.Text = "50"
        Me.lblConnTimeout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mtxtPIN
        '
        Me.mtxtPIN.Culture = New System.Globalization.CultureInfo("")
        Me.mtxtPIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtxtPIN.Location = New System.Drawing.Point(303, 233)
        Me.mtxtPIN.Mask = "0000"
        Me.mtxtPIN.Name = "mtxtPIN"
        Me.mtxtPIN.Size = New System.Drawing.Size(68, 20)
        Me.mtxtPIN.TabIndex = 33
        Me.mtxtPIN.Text = "1111"
        Me.mtxtPIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TrackBarConn
        '
        Me.TrackBarConn.AutoSize = False
        Me.TrackBarConn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TrackBarConn.Location = New System.Drawing.Point(142, 171)
        Me.TrackBarConn.Maximum = 60
        Me.TrackBarConn.Minimum = 5
        Me.TrackBarConn.Name = "TrackBarConn"
        Me.TrackBarConn.Size = New System.Drawing.Size(184, 32)
        Me.TrackBarConn.TabIndex = 1
        Me.TrackBarConn.TickFrequency = 5
        Me.TrackBarConn.Value = 50
        '
        'nudConnSend
        '
        Me.nudConnSend.BackColor = System.Drawing.Color.White
        Me.nudConnSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudConnSend.ForeColor = System.Drawing.Color.Green
        Me.nudConnSend.Location = New System.Drawing.Point(335, 26)
        Me.nudConnSend.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudConnSend.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudConnSend.Name = "nudConnSend"
        Me.nudConnSend.Size = New System.Drawing.Size(48, 20)
        Me.nudConnSend.TabIndex = 30
        Me.nudConnSend.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudConnSend.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(35, 176)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 13)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Connection timeout:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'nudConnReceive
        '
        Me.nudConnReceive.BackColor = System.Drawing.Color.White
        Me.nudConnReceive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudConnReceive.ForeColor = System.Drawing.Color.Orange
        Me.nudConnReceive.Location = New System.Drawing.Point(213, 26)
        Me.nudConnReceive.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nudConnReceive.Name = "nudConnReceive"
        Me.nudConnReceive.Size = New System.Drawing.Size(48, 20)
        Me.nudConnReceive.TabIndex = 29
        Me.nudConnReceive.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudConnReceive.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(21, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(52, 13)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Discover:"
        '
        'nudConnDiscover
        '
        Me.nudConnDiscover.BackColor = System.Drawing.Color.White
        Me.nudConnDiscover.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudConnDiscover.ForeColor = System.Drawing.Color.DeepPink
        Me.nudConnDiscover.Location = New System.Drawing.Point(79, 26)
        Me.nudConnDiscover.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudConnDiscover.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudConnDiscover.Name = "nudConnDiscover"
        Me.nudConnDiscover.ReadOnly = True
        Me.nudConnDiscover.Size = New System.Drawing.Size(48, 20)
        Me.nudConnDiscover.TabIndex = 28
        Me.nudConnDiscover.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudConnDiscover.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(157, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 13)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Receive:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(294, 28)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 13)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "Send:"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage9.Controls.Add(Me.Label45)
        Me.TabPage9.Controls.Add(Me.chkRssGif)
        Me.TabPage9.Controls.Add(Me.chkBmailDelete)
        Me.TabPage9.Controls.Add(Me.txtBmail)
        Me.TabPage9.Controls.Add(Me.chkBmail)
        Me.TabPage9.Controls.Add(Me.txtVirusExtensions)
        Me.TabPage9.Controls.Add(Me.chkVirusProtection)
        Me.TabPage9.Controls.Add(Me.txtPPCadminAddress)
        Me.TabPage9.Controls.Add(Me.Label46)
        Me.TabPage9.Controls.Add(Me.Label47)
        Me.TabPage9.Controls.Add(Me.chkPPCactivation)
        Me.TabPage9.Controls.Add(Me.chkPictureRecognition)
        Me.TabPage9.Controls.Add(Me.Label48)
        Me.TabPage9.Controls.Add(Me.chkFilesOrdering)
        Me.TabPage9.Controls.Add(Me.nudReceiveFileSizeMax)
        Me.TabPage9.Controls.Add(Me.Label49)
        Me.TabPage9.Controls.Add(Me.chkReceiveUnique)
        Me.TabPage9.Controls.Add(Me.nudOrderingPause)
        Me.TabPage9.Controls.Add(Me.Label50)
        Me.TabPage9.Controls.Add(Me.chkPersonalSending)
        Me.TabPage9.Controls.Add(Me.nudRSSfeedTimer)
        Me.TabPage9.Controls.Add(Me.chkSendRSSfeed)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(405, 273)
        Me.TabPage9.TabIndex = 2
        Me.TabPage9.Text = "Receiving"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(260, 86)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(49, 13)
        Me.Label45.TabIndex = 51
        Me.Label45.Text = "sec. with"
        '
        'chkRssGif
        '
        Me.chkRssGif.AutoSize = True
        Me.chkRssGif.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkRssGif.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkRssGif.Location = New System.Drawing.Point(310, 85)
        Me.chkRssGif.Name = "chkRssGif"
        Me.chkRssGif.Size = New System.Drawing.Size(81, 17)
        Me.chkRssGif.TabIndex = 50
        Me.chkRssGif.Text = "GIF support"
        Me.chkRssGif.UseVisualStyleBackColor = True
        '
        'chkBmailDelete
        '
        Me.chkBmailDelete.AutoSize = True
        Me.chkBmailDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkBmailDelete.Location = New System.Drawing.Point(266, 177)
        Me.chkBmailDelete.Name = "chkBmailDelete"
        Me.chkBmailDelete.Size = New System.Drawing.Size(125, 17)
        Me.chkBmailDelete.TabIndex = 49
        Me.chkBmailDelete.Text = "delete upon first read"
        Me.chkBmailDelete.UseVisualStyleBackColor = True
        '
        'txtBmail
        '
        Me.txtBmail.Location = New System.Drawing.Point(185, 175)
        Me.txtBmail.MaxLength = 10
        Me.txtBmail.Name = "txtBmail"
        Me.txtBmail.Size = New System.Drawing.Size(75, 20)
        Me.txtBmail.TabIndex = 48
        Me.txtBmail.Text = "bmail"
        '
        'chkBmail
        '
        Me.chkBmail.AutoSize = True
        Me.chkBmail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkBmail.Location = New System.Drawing.Point(19, 177)
        Me.chkBmail.Name = "chkBmail"
        Me.chkBmail.Size = New System.Drawing.Size(163, 17)
        Me.chkBmail.TabIndex = 47
        Me.chkBmail.Text = "B-mail             starts with text:"
        Me.chkBmail.UseVisualStyleBackColor = True
        '
        'txtVirusExtensions
        '
        Me.txtVirusExtensions.Location = New System.Drawing.Point(186, 198)
        Me.txtVirusExtensions.Name = "txtVirusExtensions"
        Me.txtVirusExtensions.Size = New System.Drawing.Size(206, 20)
        Me.txtVirusExtensions.TabIndex = 46
        Me.txtVirusExtensions.Text = ".ade;.adp;.bas;.bat;.chm;.cmd;.com;.cpl;.crt;.exe;.hlp;.hta;.inf;.ins;.isp;.js;.jse;" & _
            ".lnk;.mdb;.mde;.msc;.msi;.msp;.mst;.pcd;.pif;.reg;.scr;.sis;.shb;.shs;.url;.vb;." & _
            "vbe;.vbs;.wsc;.wsf;.wsh"
        '
        'chkVirusProtection
        '
        Me.chkVirusProtection.AutoSize = True
        Me.chkVirusProtection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkVirusProtection.Location = New System.Drawing.Point(19, 200)
        Me.chkVirusProtection.Name = "chkVirusProtection"
        Me.chkVirusProtection.Size = New System.Drawing.Size(161, 17)
        Me.chkVirusProtection.TabIndex = 45
        Me.chkVirusProtection.Text = "Virus protection - extensions:"
        Me.chkVirusProtection.UseVisualStyleBackColor = True
        '
        'txtPPCadminAddress
        '
        Me.txtPPCadminAddress.Location = New System.Drawing.Point(286, 152)
        Me.txtPPCadminAddress.MaxLength = 12
        Me.txtPPCadminAddress.Name = "txtPPCadminAddress"
        Me.txtPPCadminAddress.Size = New System.Drawing.Size(106, 20)
        Me.txtPPCadminAddress.TabIndex = 37
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(174, 155)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(108, 13)
        Me.Label46.TabIndex = 38
        Me.Label46.Text = "-Admin MAC address:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.UseMnemonic = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(77, 47)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(82, 13)
        Me.Label47.TabIndex = 42
        Me.Label47.Text = "Ordering pause:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'chkPPCactivation
        '
        Me.chkPPCactivation.AutoSize = True
        Me.chkPPCactivation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPPCactivation.Location = New System.Drawing.Point(19, 154)
        Me.chkPPCactivation.Name = "chkPPCactivation"
        Me.chkPPCactivation.Size = New System.Drawing.Size(157, 17)
        Me.chkPPCactivation.TabIndex = 36
        Me.chkPPCactivation.Text = "Admin/PocketPC activation"
        Me.chkPPCactivation.UseVisualStyleBackColor = True
        '
        'chkPictureRecognition
        '
        Me.chkPictureRecognition.AutoSize = True
        Me.chkPictureRecognition.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPictureRecognition.Location = New System.Drawing.Point(19, 108)
        Me.chkPictureRecognition.Name = "chkPictureRecognition"
        Me.chkPictureRecognition.Size = New System.Drawing.Size(110, 17)
        Me.chkPictureRecognition.TabIndex = 43
        Me.chkPictureRecognition.Text = "Image recognition"
        Me.chkPictureRecognition.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(267, 239)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 13)
        Me.Label48.TabIndex = 32
        Me.Label48.Text = "B (bytes)"
        '
        'chkFilesOrdering
        '
        Me.chkFilesOrdering.AutoSize = True
        Me.chkFilesOrdering.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkFilesOrdering.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFilesOrdering.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkFilesOrdering.Location = New System.Drawing.Point(20, 24)
        Me.chkFilesOrdering.Name = "chkFilesOrdering"
        Me.chkFilesOrdering.Size = New System.Drawing.Size(128, 17)
        Me.chkFilesOrdering.TabIndex = 18
        Me.chkFilesOrdering.Text = "Ordering files activate"
        '
        'nudReceiveFileSizeMax
        '
        Me.nudReceiveFileSizeMax.Location = New System.Drawing.Point(193, 237)
        Me.nudReceiveFileSizeMax.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudReceiveFileSizeMax.Name = "nudReceiveFileSizeMax"
        Me.nudReceiveFileSizeMax.Size = New System.Drawing.Size(68, 20)
        Me.nudReceiveFileSizeMax.TabIndex = 31
        Me.nudReceiveFileSizeMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(28, 239)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(159, 13)
        Me.Label49.TabIndex = 30
        Me.Label49.Text = "Maximize receiving file length to:"
        '
        'chkReceiveUnique
        '
        Me.chkReceiveUnique.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkReceiveUnique.Location = New System.Drawing.Point(323, 15)
        Me.chkReceiveUnique.Name = "chkReceiveUnique"
        Me.chkReceiveUnique.Size = New System.Drawing.Size(70, 34)
        Me.chkReceiveUnique.TabIndex = 33
        Me.chkReceiveUnique.Text = "Unique receiving"
        Me.chkReceiveUnique.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkReceiveUnique.UseVisualStyleBackColor = True
        '
        'nudOrderingPause
        '
        Me.nudOrderingPause.Location = New System.Drawing.Point(162, 45)
        Me.nudOrderingPause.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudOrderingPause.Name = "nudOrderingPause"
        Me.nudOrderingPause.Size = New System.Drawing.Size(48, 20)
        Me.nudOrderingPause.TabIndex = 40
        Me.nudOrderingPause.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(216, 47)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(50, 13)
        Me.Label50.TabIndex = 41
        Me.Label50.Text = "seconds."
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkPersonalSending
        '
        Me.chkPersonalSending.AutoSize = True
        Me.chkPersonalSending.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPersonalSending.Location = New System.Drawing.Point(19, 131)
        Me.chkPersonalSending.Name = "chkPersonalSending"
        Me.chkPersonalSending.Size = New System.Drawing.Size(107, 17)
        Me.chkPersonalSending.TabIndex = 26
        Me.chkPersonalSending.Text = "Personal sending"
        Me.chkPersonalSending.UseVisualStyleBackColor = True
        '
        'nudRSSfeedTimer
        '
        Me.nudRSSfeedTimer.Location = New System.Drawing.Point(206, 84)
        Me.nudRSSfeedTimer.Maximum = New Decimal(New Integer() {7200, 0, 0, 0})
        Me.nudRSSfeedTimer.Minimum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudRSSfeedTimer.Name = "nudRSSfeedTimer"
        Me.nudRSSfeedTimer.Size = New System.Drawing.Size(48, 20)
        Me.nudRSSfeedTimer.TabIndex = 28
        Me.nudRSSfeedTimer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudRSSfeedTimer.Value = New Decimal(New Integer() {3600, 0, 0, 0})
        '
        'chkSendRSSfeed
        '
        Me.chkSendRSSfeed.AutoSize = True
        Me.chkSendRSSfeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSendRSSfeed.Location = New System.Drawing.Point(19, 85)
        Me.chkSendRSSfeed.Name = "chkSendRSSfeed"
        Me.chkSendRSSfeed.Size = New System.Drawing.Size(188, 17)
        Me.chkSendRSSfeed.TabIndex = 26
        Me.chkSendRSSfeed.Text = "RSS feeds sending - check every:"
        Me.chkSendRSSfeed.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage10.Controls.Add(Me.chkSingleSendWithCodes)
        Me.TabPage10.Controls.Add(Me.rbSendCampaign)
        Me.TabPage10.Controls.Add(Me.txtWelcomeFile)
        Me.TabPage10.Controls.Add(Me.lvwWelcomeFiles)
        Me.TabPage10.Controls.Add(Me.btnWelcomeFile)
        Me.TabPage10.Controls.Add(Me.rbSendSingle)
        Me.TabPage10.Controls.Add(Me.rbSendSingleRandom)
        Me.TabPage10.Controls.Add(Me.rbSendMulti)
        Me.TabPage10.Controls.Add(Me.rbSendSmart)
        Me.TabPage10.Controls.Add(Me.rbSendRandom)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(405, 273)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "Sending"
        '
        'chkSingleSendWithCodes
        '
        Me.chkSingleSendWithCodes.AutoSize = True
        Me.chkSingleSendWithCodes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkSingleSendWithCodes.Location = New System.Drawing.Point(54, 42)
        Me.chkSingleSendWithCodes.Name = "chkSingleSendWithCodes"
        Me.chkSingleSendWithCodes.Size = New System.Drawing.Size(160, 17)
        Me.chkSingleSendWithCodes.TabIndex = 31
        Me.chkSingleSendWithCodes.Text = "watermark image with codes"
        Me.chkSingleSendWithCodes.UseVisualStyleBackColor = True
        '
        'rbSendCampaign
        '
        Me.rbSendCampaign.AutoSize = True
        Me.rbSendCampaign.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSendCampaign.Location = New System.Drawing.Point(19, 233)
        Me.rbSendCampaign.Name = "rbSendCampaign"
        Me.rbSendCampaign.Size = New System.Drawing.Size(112, 17)
        Me.rbSendCampaign.TabIndex = 30
        Me.rbSendCampaign.TabStop = True
        Me.rbSendCampaign.Text = "Campaign sending"
        Me.rbSendCampaign.UseVisualStyleBackColor = True
        '
        'txtWelcomeFile
        '
        Me.txtWelcomeFile.Location = New System.Drawing.Point(127, 16)
        Me.txtWelcomeFile.Name = "txtWelcomeFile"
        Me.txtWelcomeFile.Size = New System.Drawing.Size(208, 20)
        Me.txtWelcomeFile.TabIndex = 16
        '
        'lvwWelcomeFiles
        '
        Me.lvwWelcomeFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvwWelcomeFiles.FullRowSelect = True
        Me.lvwWelcomeFiles.GridLines = True
        Me.lvwWelcomeFiles.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvwWelcomeFiles.Location = New System.Drawing.Point(126, 74)
        Me.lvwWelcomeFiles.Name = "lvwWelcomeFiles"
        Me.lvwWelcomeFiles.Size = New System.Drawing.Size(253, 84)
        Me.lvwWelcomeFiles.TabIndex = 21
        Me.lvwWelcomeFiles.UseCompatibleStateImageBehavior = False
        Me.lvwWelcomeFiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "No."
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 29
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "File name"
        Me.ColumnHeader3.Width = 152
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "File length"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnWelcomeFile
        '
        Me.btnWelcomeFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWelcomeFile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnWelcomeFile.Location = New System.Drawing.Point(341, 14)
        Me.btnWelcomeFile.Name = "btnWelcomeFile"
        Me.btnWelcomeFile.Size = New System.Drawing.Size(24, 23)
        Me.btnWelcomeFile.TabIndex = 17
        Me.btnWelcomeFile.Text = "..."
        '
        'rbSendSingle
        '
        Me.rbSendSingle.AutoSize = True
        Me.rbSendSingle.Checked = True
        Me.rbSendSingle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSendSingle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbSendSingle.Location = New System.Drawing.Point(20, 17)
        Me.rbSendSingle.Name = "rbSendSingle"
        Me.rbSendSingle.Size = New System.Drawing.Size(110, 17)
        Me.rbSendSingle.TabIndex = 19
        Me.rbSendSingle.TabStop = True
        Me.rbSendSingle.Text = "Single file sending"
        '
        'rbSendSingleRandom
        '
        Me.rbSendSingleRandom.AutoSize = True
        Me.rbSendSingleRandom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSendSingleRandom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbSendSingleRandom.Location = New System.Drawing.Point(19, 187)
        Me.rbSendSingleRandom.Name = "rbSendSingleRandom"
        Me.rbSendSingleRandom.Size = New System.Drawing.Size(146, 17)
        Me.rbSendSingleRandom.TabIndex = 25
        Me.rbSendSingleRandom.Text = "Single + Random sending"
        '
        'rbSendMulti
        '
        Me.rbSendMulti.AutoSize = True
        Me.rbSendMulti.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSendMulti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbSendMulti.Location = New System.Drawing.Point(19, 74)
        Me.rbSendMulti.Name = "rbSendMulti"
        Me.rbSendMulti.Size = New System.Drawing.Size(103, 17)
        Me.rbSendMulti.TabIndex = 20
        Me.rbSendMulti.Text = "Multi file sending"
        '
        'rbSendSmart
        '
        Me.rbSendSmart.AutoSize = True
        Me.rbSendSmart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSendSmart.Location = New System.Drawing.Point(19, 210)
        Me.rbSendSmart.Name = "rbSendSmart"
        Me.rbSendSmart.Size = New System.Drawing.Size(103, 17)
        Me.rbSendSmart.TabIndex = 24
        Me.rbSendSmart.TabStop = True
        Me.rbSendSmart.Text = "SMART sending"
        Me.rbSendSmart.UseVisualStyleBackColor = True
        '
        'rbSendRandom
        '
        Me.rbSendRandom.AutoSize = True
        Me.rbSendRandom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSendRandom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbSendRandom.Location = New System.Drawing.Point(19, 164)
        Me.rbSendRandom.Name = "rbSendRandom"
        Me.rbSendRandom.Size = New System.Drawing.Size(200, 17)
        Me.rbSendRandom.TabIndex = 23
        Me.rbSendRandom.Text = "Random sending (from Outbox folder)"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage11.Controls.Add(Me.Label51)
        Me.TabPage11.Controls.Add(Me.nudImageThumbSize)
        Me.TabPage11.Controls.Add(Me.txtImageAprooveDevAddress)
        Me.TabPage11.Controls.Add(Me.chkImageAproove)
        Me.TabPage11.Controls.Add(Me.chkImageHeaderGreetings)
        Me.TabPage11.Controls.Add(Me.chkImageFooterScroll)
        Me.TabPage11.Controls.Add(Me.LinkLblChatBackgroundClear)
        Me.TabPage11.Controls.Add(Me.Label52)
        Me.TabPage11.Controls.Add(Me.btnChatFontChange)
        Me.TabPage11.Controls.Add(Me.txtChatFont)
        Me.TabPage11.Controls.Add(Me.Label53)
        Me.TabPage11.Controls.Add(Me.btnChatBackgroundChange)
        Me.TabPage11.Controls.Add(Me.txtChatBackgroundImage)
        Me.TabPage11.Controls.Add(Me.Label54)
        Me.TabPage11.Controls.Add(Me.nudImageDelay)
        Me.TabPage11.Controls.Add(Me.txtChatText)
        Me.TabPage11.Controls.Add(Me.chkChat)
        Me.TabPage11.Controls.Add(Me.txtImageFooterText)
        Me.TabPage11.Controls.Add(Me.Label55)
        Me.TabPage11.Controls.Add(Me.chkImageViewer)
        Me.TabPage11.Controls.Add(Me.txtImageHeaderText)
        Me.TabPage11.Controls.Add(Me.Label56)
        Me.TabPage11.Controls.Add(Me.Label57)
        Me.TabPage11.Controls.Add(Me.Label58)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(405, 273)
        Me.TabPage11.TabIndex = 4
        Me.TabPage11.Text = "Chat/Image viewer"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label51.Location = New System.Drawing.Point(311, 239)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 13)
        Me.Label51.TabIndex = 66
        Me.Label51.Text = "thumb:"
        '
        'nudImageThumbSize
        '
        Me.nudImageThumbSize.Location = New System.Drawing.Point(356, 237)
        Me.nudImageThumbSize.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.nudImageThumbSize.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudImageThumbSize.Name = "nudImageThumbSize"
        Me.nudImageThumbSize.Size = New System.Drawing.Size(43, 20)
        Me.nudImageThumbSize.TabIndex = 65
        Me.nudImageThumbSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudImageThumbSize.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'txtImageAprooveDevAddress
        '
        Me.txtImageAprooveDevAddress.Location = New System.Drawing.Point(205, 236)
        Me.txtImageAprooveDevAddress.MaxLength = 12
        Me.txtImageAprooveDevAddress.Name = "txtImageAprooveDevAddress"
        Me.txtImageAprooveDevAddress.Size = New System.Drawing.Size(100, 20)
        Me.txtImageAprooveDevAddress.TabIndex = 64
        '
        'chkImageAproove
        '
        Me.chkImageAproove.AutoSize = True
        Me.chkImageAproove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkImageAproove.Location = New System.Drawing.Point(42, 238)
        Me.chkImageAproove.Name = "chkImageAproove"
        Me.chkImageAproove.Size = New System.Drawing.Size(157, 17)
        Me.chkImageAproove.TabIndex = 63
        Me.chkImageAproove.Text = "Aproove image with device:"
        Me.chkImageAproove.UseVisualStyleBackColor = True
        '
        'chkImageHeaderGreetings
        '
        Me.chkImageHeaderGreetings.AutoSize = True
        Me.chkImageHeaderGreetings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkImageHeaderGreetings.Location = New System.Drawing.Point(311, 186)
        Me.chkImageHeaderGreetings.Name = "chkImageHeaderGreetings"
        Me.chkImageHeaderGreetings.Size = New System.Drawing.Size(83, 17)
        Me.chkImageHeaderGreetings.TabIndex = 60
        Me.chkImageHeaderGreetings.Text = "image name"
        Me.chkImageHeaderGreetings.UseVisualStyleBackColor = True
        '
        'chkImageFooterScroll
        '
        Me.chkImageFooterScroll.AutoSize = True
        Me.chkImageFooterScroll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkImageFooterScroll.Location = New System.Drawing.Point(311, 212)
        Me.chkImageFooterScroll.Name = "chkImageFooterScroll"
        Me.chkImageFooterScroll.Size = New System.Drawing.Size(50, 17)
        Me.chkImageFooterScroll.TabIndex = 59
        Me.chkImageFooterScroll.Text = "scroll"
        Me.chkImageFooterScroll.UseVisualStyleBackColor = True
        '
        'LinkLblChatBackgroundClear
        '
        Me.LinkLblChatBackgroundClear.AutoSize = True
        Me.LinkLblChatBackgroundClear.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLblChatBackgroundClear.Location = New System.Drawing.Point(338, 104)
        Me.LinkLblChatBackgroundClear.Name = "LinkLblChatBackgroundClear"
        Me.LinkLblChatBackgroundClear.Size = New System.Drawing.Size(61, 13)
        Me.LinkLblChatBackgroundClear.TabIndex = 58
        Me.LinkLblChatBackgroundClear.TabStop = True
        Me.LinkLblChatBackgroundClear.Text = "clear/blank"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(291, 160)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(50, 13)
        Me.Label52.TabIndex = 57
        Me.Label52.Text = "seconds."
        '
        'btnChatFontChange
        '
        Me.btnChatFontChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChatFontChange.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnChatFontChange.Location = New System.Drawing.Point(311, 40)
        Me.btnChatFontChange.Name = "btnChatFontChange"
        Me.btnChatFontChange.Size = New System.Drawing.Size(24, 23)
        Me.btnChatFontChange.TabIndex = 50
        Me.btnChatFontChange.Text = "..."
        '
        'txtChatFont
        '
        Me.txtChatFont.BackColor = System.Drawing.Color.White
        Me.txtChatFont.Location = New System.Drawing.Point(129, 43)
        Me.txtChatFont.MaximumSize = New System.Drawing.Size(0, 50)
        Me.txtChatFont.Name = "txtChatFont"
        Me.txtChatFont.ReadOnly = True
        Me.txtChatFont.Size = New System.Drawing.Size(176, 20)
        Me.txtChatFont.TabIndex = 49
        Me.txtChatFont.Text = "Chat font!"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(92, 46)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(31, 13)
        Me.Label53.TabIndex = 48
        Me.Label53.Text = "Font:"
        '
        'btnChatBackgroundChange
        '
        Me.btnChatBackgroundChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChatBackgroundChange.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnChatBackgroundChange.Location = New System.Drawing.Point(311, 99)
        Me.btnChatBackgroundChange.Name = "btnChatBackgroundChange"
        Me.btnChatBackgroundChange.Size = New System.Drawing.Size(24, 23)
        Me.btnChatBackgroundChange.TabIndex = 47
        Me.btnChatBackgroundChange.Text = "..."
        '
        'txtChatBackgroundImage
        '
        Me.txtChatBackgroundImage.Location = New System.Drawing.Point(129, 101)
        Me.txtChatBackgroundImage.Name = "txtChatBackgroundImage"
        Me.txtChatBackgroundImage.Size = New System.Drawing.Size(176, 20)
        Me.txtChatBackgroundImage.TabIndex = 46
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(24, 104)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(99, 13)
        Me.Label54.TabIndex = 45
        Me.Label54.Text = "Background image:"
        '
        'nudImageDelay
        '
        Me.nudImageDelay.Location = New System.Drawing.Point(237, 158)
        Me.nudImageDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudImageDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudImageDelay.Name = "nudImageDelay"
        Me.nudImageDelay.Size = New System.Drawing.Size(48, 20)
        Me.nudImageDelay.TabIndex = 44
        Me.nudImageDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudImageDelay.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'txtChatText
        '
        Me.txtChatText.Location = New System.Drawing.Point(174, 17)
        Me.txtChatText.MaxLength = 12
        Me.txtChatText.Name = "txtChatText"
        Me.txtChatText.Size = New System.Drawing.Size(111, 20)
        Me.txtChatText.TabIndex = 35
        '
        'chkChat
        '
        Me.chkChat.AutoSize = True
        Me.chkChat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkChat.Location = New System.Drawing.Point(27, 19)
        Me.chkChat.Name = "chkChat"
        Me.chkChat.Size = New System.Drawing.Size(141, 17)
        Me.chkChat.TabIndex = 34
        Me.chkChat.Text = "Chat activate - start text:"
        Me.chkChat.UseVisualStyleBackColor = True
        '
        'txtImageFooterText
        '
        Me.txtImageFooterText.Location = New System.Drawing.Point(129, 210)
        Me.txtImageFooterText.MaxLength = 255
        Me.txtImageFooterText.Name = "txtImageFooterText"
        Me.txtImageFooterText.Size = New System.Drawing.Size(176, 20)
        Me.txtImageFooterText.TabIndex = 41
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(63, 213)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(60, 13)
        Me.Label55.TabIndex = 42
        Me.Label55.Text = "Footer text:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.UseMnemonic = False
        '
        'chkImageViewer
        '
        Me.chkImageViewer.AutoSize = True
        Me.chkImageViewer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkImageViewer.Location = New System.Drawing.Point(27, 161)
        Me.chkImageViewer.Name = "chkImageViewer"
        Me.chkImageViewer.Size = New System.Drawing.Size(209, 17)
        Me.chkImageViewer.TabIndex = 35
        Me.chkImageViewer.Text = "Image viewer activation - with delay of:"
        Me.chkImageViewer.UseVisualStyleBackColor = True
        '
        'txtImageHeaderText
        '
        Me.txtImageHeaderText.Location = New System.Drawing.Point(129, 184)
        Me.txtImageHeaderText.MaxLength = 100
        Me.txtImageHeaderText.Name = "txtImageHeaderText"
        Me.txtImageHeaderText.Size = New System.Drawing.Size(176, 20)
        Me.txtImageHeaderText.TabIndex = 39
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(58, 187)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 13)
        Me.Label56.TabIndex = 40
        Me.Label56.Text = "Header text:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.UseMnemonic = False
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(21, 83)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(376, 13)
        Me.Label57.TabIndex = 61
        Me.Label57.Text = "---------------------------------------------------------------------------------------------------------------------------"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(21, 124)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(376, 13)
        Me.Label58.TabIndex = 62
        Me.Label58.Text = "---------------------------------------------------------------------------------------------------------------------------"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage12.Controls.Add(Me.chkWatermarkMacAddress)
        Me.TabPage12.Controls.Add(Me.chkWatermarkDateTime)
        Me.TabPage12.Controls.Add(Me.Label59)
        Me.TabPage12.Controls.Add(Me.chkWatermarkTicketNumber)
        Me.TabPage12.Controls.Add(Me.cboLotteryType)
        Me.TabPage12.Controls.Add(Me.Label60)
        Me.TabPage12.Controls.Add(Me.nudMaxTickets)
        Me.TabPage12.Controls.Add(Me.chkLottaryTicket)
        Me.TabPage12.Controls.Add(Me.Label61)
        Me.TabPage12.Controls.Add(Me.chkWatermarked)
        Me.TabPage12.Controls.Add(Me.nudLottaryDiscNo)
        Me.TabPage12.Controls.Add(Me.btnLottaryWinFile)
        Me.TabPage12.Controls.Add(Me.txtLottaryWinFile)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(405, 273)
        Me.TabPage12.TabIndex = 5
        Me.TabPage12.Text = "Lottery"
        '
        'chkWatermarkMacAddress
        '
        Me.chkWatermarkMacAddress.AutoCheck = False
        Me.chkWatermarkMacAddress.AutoSize = True
        Me.chkWatermarkMacAddress.Checked = True
        Me.chkWatermarkMacAddress.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWatermarkMacAddress.Cursor = System.Windows.Forms.Cursors.No
        Me.chkWatermarkMacAddress.Location = New System.Drawing.Point(205, 201)
        Me.chkWatermarkMacAddress.Name = "chkWatermarkMacAddress"
        Me.chkWatermarkMacAddress.Size = New System.Drawing.Size(89, 17)
        Me.chkWatermarkMacAddress.TabIndex = 28
        Me.chkWatermarkMacAddress.Text = "MAC address"
        Me.chkWatermarkMacAddress.UseVisualStyleBackColor = True
        '
        'chkWatermarkDateTime
        '
        Me.chkWatermarkDateTime.AutoCheck = False
        Me.chkWatermarkDateTime.AutoSize = True
        Me.chkWatermarkDateTime.Checked = True
        Me.chkWatermarkDateTime.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWatermarkDateTime.Cursor = System.Windows.Forms.Cursors.No
        Me.chkWatermarkDateTime.Location = New System.Drawing.Point(115, 201)
        Me.chkWatermarkDateTime.Name = "chkWatermarkDateTime"
        Me.chkWatermarkDateTime.Size = New System.Drawing.Size(77, 17)
        Me.chkWatermarkDateTime.TabIndex = 27
        Me.chkWatermarkDateTime.Text = "Date/Time"
        Me.chkWatermarkDateTime.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(34, 101)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(50, 13)
        Me.Label59.TabIndex = 25
        Me.Label59.Text = "File path:"
        '
        'chkWatermarkTicketNumber
        '
        Me.chkWatermarkTicketNumber.AutoSize = True
        Me.chkWatermarkTicketNumber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkWatermarkTicketNumber.Location = New System.Drawing.Point(300, 201)
        Me.chkWatermarkTicketNumber.Name = "chkWatermarkTicketNumber"
        Me.chkWatermarkTicketNumber.Size = New System.Drawing.Size(94, 17)
        Me.chkWatermarkTicketNumber.TabIndex = 24
        Me.chkWatermarkTicketNumber.Text = "Ticket number"
        Me.chkWatermarkTicketNumber.UseVisualStyleBackColor = True
        '
        'cboLotteryType
        '
        Me.cboLotteryType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboLotteryType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLotteryType.FormattingEnabled = True
        Me.cboLotteryType.Items.AddRange(New Object() {"discovered", "sent"})
        Me.cboLotteryType.Location = New System.Drawing.Point(210, 50)
        Me.cboLotteryType.Name = "cboLotteryType"
        Me.cboLotteryType.Size = New System.Drawing.Size(108, 21)
        Me.cboLotteryType.TabIndex = 23
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(111, 142)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(118, 13)
        Me.Label60.TabIndex = 21
        Me.Label60.Text = "Maximum no. of tickets:"
        '
        'nudMaxTickets
        '
        Me.nudMaxTickets.Location = New System.Drawing.Point(245, 140)
        Me.nudMaxTickets.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.nudMaxTickets.Name = "nudMaxTickets"
        Me.nudMaxTickets.Size = New System.Drawing.Size(52, 20)
        Me.nudMaxTickets.TabIndex = 22
        Me.nudMaxTickets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkLottaryTicket
        '
        Me.chkLottaryTicket.AutoSize = True
        Me.chkLottaryTicket.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkLottaryTicket.Location = New System.Drawing.Point(37, 27)
        Me.chkLottaryTicket.Name = "chkLottaryTicket"
        Me.chkLottaryTicket.Size = New System.Drawing.Size(183, 17)
        Me.chkLottaryTicket.TabIndex = 0
        Me.chkLottaryTicket.Text = "Enable grand prize win on every: "
        Me.chkLottaryTicket.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(162, 54)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(44, 13)
        Me.Label61.TabIndex = 2
        Me.Label61.Text = "devices"
        '
        'chkWatermarked
        '
        Me.chkWatermarked.AutoSize = True
        Me.chkWatermarked.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkWatermarked.Location = New System.Drawing.Point(37, 182)
        Me.chkWatermarked.Name = "chkWatermarked"
        Me.chkWatermarked.Size = New System.Drawing.Size(149, 17)
        Me.chkWatermarked.TabIndex = 20
        Me.chkWatermarked.Text = "Unique (watermarked) win"
        Me.chkWatermarked.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkWatermarked.UseVisualStyleBackColor = True
        '
        'nudLottaryDiscNo
        '
        Me.nudLottaryDiscNo.Location = New System.Drawing.Point(94, 51)
        Me.nudLottaryDiscNo.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudLottaryDiscNo.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudLottaryDiscNo.Name = "nudLottaryDiscNo"
        Me.nudLottaryDiscNo.Size = New System.Drawing.Size(62, 20)
        Me.nudLottaryDiscNo.TabIndex = 1
        Me.nudLottaryDiscNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudLottaryDiscNo.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'btnLottaryWinFile
        '
        Me.btnLottaryWinFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLottaryWinFile.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnLottaryWinFile.Location = New System.Drawing.Point(326, 96)
        Me.btnLottaryWinFile.Name = "btnLottaryWinFile"
        Me.btnLottaryWinFile.Size = New System.Drawing.Size(24, 23)
        Me.btnLottaryWinFile.TabIndex = 19
        Me.btnLottaryWinFile.Text = "..."
        '
        'txtLottaryWinFile
        '
        Me.txtLottaryWinFile.Location = New System.Drawing.Point(94, 98)
        Me.txtLottaryWinFile.Name = "txtLottaryWinFile"
        Me.txtLottaryWinFile.Size = New System.Drawing.Size(226, 20)
        Me.txtLottaryWinFile.TabIndex = 18
        '
        'frmClientSettings
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(433, 552)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.btnUndo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmClientSettings"
        Me.Text = "Client settings"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.nudInitalizationDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPageClient.ResumeLayout(False)
        Me.TabPageClient.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nudLocalPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRemotePort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDevDiscoverNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDiscoverTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRememberTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.TrackBarRetries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarConn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudConnSend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudConnReceive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudConnDiscover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.nudReceiveFileSizeMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudOrderingPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRSSfeedTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.nudImageThumbSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudImageDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.nudMaxTickets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLottaryDiscNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
