Partial Public Class frmServer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProtectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.cboClients = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.btnSync = New System.Windows.Forms.ToolStripMenuItem
        Me.btnUpload = New System.Windows.Forms.ToolStripMenuItem
        Me.btnDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripDropDownButton
        Me.btnSettingsDownload = New System.Windows.Forms.ToolStripMenuItem
        Me.btnSettingsUpload = New System.Windows.Forms.ToolStripMenuItem
        Me.btnSettingsEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.ErrorLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnErrorLogDownload = New System.Windows.Forms.ToolStripMenuItem
        Me.btnErrorLogOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.ServerLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnServerLogDownload = New System.Windows.Forms.ToolStripMenuItem
        Me.btnServerLogOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripDropDownButton
        Me.btnWebFolder = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.btnRestart = New System.Windows.Forms.ToolStripMenuItem
        Me.SendSpecialCommandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txtSpecialCommand = New System.Windows.Forms.ToolStripTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblPing1 = New System.Windows.Forms.Label
        Me.lblJob1 = New System.Windows.Forms.Label
        Me.lblSuccess1 = New System.Windows.Forms.Label
        Me.btnReset1 = New System.Windows.Forms.Button
        Me.chkSelect1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblPing2 = New System.Windows.Forms.Label
        Me.lblJob2 = New System.Windows.Forms.Label
        Me.lblSuccess2 = New System.Windows.Forms.Label
        Me.btnReset2 = New System.Windows.Forms.Button
        Me.chkSelect2 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblPing3 = New System.Windows.Forms.Label
        Me.lblJob3 = New System.Windows.Forms.Label
        Me.lblSuccess3 = New System.Windows.Forms.Label
        Me.btnReset3 = New System.Windows.Forms.Button
        Me.chkSelect3 = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblPing4 = New System.Windows.Forms.Label
        Me.lblJob4 = New System.Windows.Forms.Label
        Me.lblSuccess4 = New System.Windows.Forms.Label
        Me.btnReset4 = New System.Windows.Forms.Button
        Me.chkSelect4 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblPing5 = New System.Windows.Forms.Label
        Me.lblJob5 = New System.Windows.Forms.Label
        Me.lblSuccess5 = New System.Windows.Forms.Label
        Me.btnReset5 = New System.Windows.Forms.Button
        Me.chkSelect5 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblPing6 = New System.Windows.Forms.Label
        Me.lblJob6 = New System.Windows.Forms.Label
        Me.lblSuccess6 = New System.Windows.Forms.Label
        Me.btnReset6 = New System.Windows.Forms.Button
        Me.chkSelect6 = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblPing7 = New System.Windows.Forms.Label
        Me.lblJob7 = New System.Windows.Forms.Label
        Me.lblSuccess7 = New System.Windows.Forms.Label
        Me.btnReset7 = New System.Windows.Forms.Button
        Me.chkSelect7 = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.lblPing8 = New System.Windows.Forms.Label
        Me.lblJob8 = New System.Windows.Forms.Label
        Me.lblSuccess8 = New System.Windows.Forms.Label
        Me.btnReset8 = New System.Windows.Forms.Button
        Me.chkSelect8 = New System.Windows.Forms.CheckBox
        Me.lstLog = New System.Windows.Forms.ListBox
        Me.lblInfo = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListNotify = New System.Windows.Forms.ImageList(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(632, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem, Me.StopToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(51, 20)
        Me.ToolStripMenuItem1.Text = "Server"
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StartToolStripMenuItem.Text = "Start"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.ProtectionToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ProtectionToolStripMenuItem
        '
        Me.ProtectionToolStripMenuItem.Name = "ProtectionToolStripMenuItem"
        Me.ProtectionToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ProtectionToolStripMenuItem.Text = "Protection"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cboClients, Me.ToolStripSeparator2, Me.ToolStripSplitButton1, Me.ToolStripSplitButton2, Me.ToolStripButton1, Me.ToolStripSplitButton3, Me.ToolStripDropDownButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(632, 25)
        Me.ToolStrip1.TabIndex = 1
        '
        'cboClients
        '
        Me.cboClients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClients.Name = "cboClients"
        Me.cboClients.Size = New System.Drawing.Size(75, 25)
        Me.cboClients.ToolTipText = "Client"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSync, Me.btnUpload, Me.btnDelete})
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(43, 22)
        Me.ToolStripSplitButton1.Text = "Files"
        '
        'btnSync
        '
        Me.btnSync.Name = "btnSync"
        Me.btnSync.Size = New System.Drawing.Size(152, 22)
        Me.btnSync.Text = "Sync"
        '
        'btnUpload
        '
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(152, 22)
        Me.btnUpload.Text = "Upload"
        '
        'btnDelete
        '
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(152, 22)
        Me.btnDelete.Text = "Delete"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSettingsDownload, Me.btnSettingsUpload, Me.btnSettingsEdit})
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripSplitButton2.Text = "Settings"
        '
        'btnSettingsDownload
        '
        Me.btnSettingsDownload.Name = "btnSettingsDownload"
        Me.btnSettingsDownload.Size = New System.Drawing.Size(152, 22)
        Me.btnSettingsDownload.Text = "Download"
        '
        'btnSettingsUpload
        '
        Me.btnSettingsUpload.Name = "btnSettingsUpload"
        Me.btnSettingsUpload.Size = New System.Drawing.Size(152, 22)
        Me.btnSettingsUpload.Text = "Upload"
        '
        'btnSettingsEdit
        '
        Me.btnSettingsEdit.Name = "btnSettingsEdit"
        Me.btnSettingsEdit.Size = New System.Drawing.Size(152, 22)
        Me.btnSettingsEdit.Text = "Edit"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ErrorLogToolStripMenuItem, Me.ServerLogToolStripMenuItem})
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(45, 22)
        Me.ToolStripButton1.Text = "Logs"
        '
        'ErrorLogToolStripMenuItem
        '
        Me.ErrorLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnErrorLogDownload, Me.btnErrorLogOpen})
        Me.ErrorLogToolStripMenuItem.Name = "ErrorLogToolStripMenuItem"
        Me.ErrorLogToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ErrorLogToolStripMenuItem.Text = "Error log"
        '
        'btnErrorLogDownload
        '
        Me.btnErrorLogDownload.Name = "btnErrorLogDownload"
        Me.btnErrorLogDownload.Size = New System.Drawing.Size(152, 22)
        Me.btnErrorLogDownload.Text = "Download"
        '
        'btnErrorLogOpen
        '
        Me.btnErrorLogOpen.Name = "btnErrorLogOpen"
        Me.btnErrorLogOpen.Size = New System.Drawing.Size(152, 22)
        Me.btnErrorLogOpen.Text = "Open"
        '
        'ServerLogToolStripMenuItem
        '
        Me.ServerLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnServerLogDownload, Me.btnServerLogOpen})
        Me.ServerLogToolStripMenuItem.Name = "ServerLogToolStripMenuItem"
        Me.ServerLogToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ServerLogToolStripMenuItem.Text = "Server log"
        '
        'btnServerLogDownload
        '
        Me.btnServerLogDownload.Name = "btnServerLogDownload"
        Me.btnServerLogDownload.Size = New System.Drawing.Size(152, 22)
        Me.btnServerLogDownload.Text = "Download"
        '
        'btnServerLogOpen
        '
        Me.btnServerLogOpen.Name = "btnServerLogOpen"
        Me.btnServerLogOpen.Size = New System.Drawing.Size(152, 22)
        Me.btnServerLogOpen.Text = "Open"
        '
        'ToolStripSplitButton3
        '
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnWebFolder})
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripSplitButton3.Text = "Web"
        '
        'btnWebFolder
        '
        Me.btnWebFolder.Name = "btnWebFolder"
        Me.btnWebFolder.Size = New System.Drawing.Size(152, 22)
        Me.btnWebFolder.Text = "Web folder"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRestart, Me.SendSpecialCommandToolStripMenuItem})
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripDropDownButton1.Text = "Commands"
        '
        'btnRestart
        '
        Me.btnRestart.Name = "btnRestart"
        Me.btnRestart.Size = New System.Drawing.Size(152, 22)
        Me.btnRestart.Text = "Restart"
        '
        'SendSpecialCommandToolStripMenuItem
        '
        Me.SendSpecialCommandToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.txtSpecialCommand})
        Me.SendSpecialCommandToolStripMenuItem.Name = "SendSpecialCommandToolStripMenuItem"
        Me.SendSpecialCommandToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.SendSpecialCommandToolStripMenuItem.Text = "Send special command"
        '
        'txtSpecialCommand
        '
        Me.txtSpecialCommand.Name = "txtSpecialCommand"
        Me.txtSpecialCommand.Size = New System.Drawing.Size(100, 23)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPing1)
        Me.GroupBox1.Controls.Add(Me.lblJob1)
        Me.GroupBox1.Controls.Add(Me.lblSuccess1)
        Me.GroupBox1.Controls.Add(Me.btnReset1)
        Me.GroupBox1.Controls.Add(Me.chkSelect1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 112)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client 1"
        '
        'lblPing1
        '
        Me.lblPing1.Location = New System.Drawing.Point(6, 16)
        Me.lblPing1.Name = "lblPing1"
        Me.lblPing1.Size = New System.Drawing.Size(137, 13)
        Me.lblPing1.TabIndex = 0
        Me.lblPing1.Text = "Ping"
        '
        'lblJob1
        '
        Me.lblJob1.Location = New System.Drawing.Point(6, 34)
        Me.lblJob1.Name = "lblJob1"
        Me.lblJob1.Size = New System.Drawing.Size(137, 13)
        Me.lblJob1.TabIndex = 1
        Me.lblJob1.Text = "Job"
        '
        'lblSuccess1
        '
        Me.lblSuccess1.Location = New System.Drawing.Point(6, 52)
        Me.lblSuccess1.Name = "lblSuccess1"
        Me.lblSuccess1.Size = New System.Drawing.Size(137, 13)
        Me.lblSuccess1.TabIndex = 2
        Me.lblSuccess1.Text = "Success"
        '
        'btnReset1
        '
        Me.btnReset1.Location = New System.Drawing.Point(68, 79)
        Me.btnReset1.Name = "btnReset1"
        Me.btnReset1.Size = New System.Drawing.Size(75, 23)
        Me.btnReset1.TabIndex = 4
        Me.btnReset1.Text = "Reset"
        Me.btnReset1.UseVisualStyleBackColor = True
        '
        'chkSelect1
        '
        Me.chkSelect1.AutoSize = True
        Me.chkSelect1.Location = New System.Drawing.Point(6, 83)
        Me.chkSelect1.Name = "chkSelect1"
        Me.chkSelect1.Size = New System.Drawing.Size(56, 17)
        Me.chkSelect1.TabIndex = 3
        Me.chkSelect1.Text = "Select"
        Me.chkSelect1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblPing2)
        Me.GroupBox2.Controls.Add(Me.lblJob2)
        Me.GroupBox2.Controls.Add(Me.lblSuccess2)
        Me.GroupBox2.Controls.Add(Me.btnReset2)
        Me.GroupBox2.Controls.Add(Me.chkSelect2)
        Me.GroupBox2.Location = New System.Drawing.Point(167, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(149, 112)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Client 2"
        '
        'lblPing2
        '
        Me.lblPing2.Location = New System.Drawing.Point(6, 16)
        Me.lblPing2.Name = "lblPing2"
        Me.lblPing2.Size = New System.Drawing.Size(137, 13)
        Me.lblPing2.TabIndex = 0
        Me.lblPing2.Text = "Ping"
        '
        'lblJob2
        '
        Me.lblJob2.Location = New System.Drawing.Point(6, 34)
        Me.lblJob2.Name = "lblJob2"
        Me.lblJob2.Size = New System.Drawing.Size(137, 13)
        Me.lblJob2.TabIndex = 1
        Me.lblJob2.Text = "Job"
        '
        'lblSuccess2
        '
        Me.lblSuccess2.Location = New System.Drawing.Point(6, 52)
        Me.lblSuccess2.Name = "lblSuccess2"
        Me.lblSuccess2.Size = New System.Drawing.Size(137, 13)
        Me.lblSuccess2.TabIndex = 2
        Me.lblSuccess2.Text = "Success"
        '
        'btnReset2
        '
        Me.btnReset2.Location = New System.Drawing.Point(68, 79)
        Me.btnReset2.Name = "btnReset2"
        Me.btnReset2.Size = New System.Drawing.Size(75, 23)
        Me.btnReset2.TabIndex = 4
        Me.btnReset2.Text = "Reset"
        Me.btnReset2.UseVisualStyleBackColor = True
        '
        'chkSelect2
        '
        Me.chkSelect2.AutoSize = True
        Me.chkSelect2.Location = New System.Drawing.Point(6, 83)
        Me.chkSelect2.Name = "chkSelect2"
        Me.chkSelect2.Size = New System.Drawing.Size(56, 17)
        Me.chkSelect2.TabIndex = 3
        Me.chkSelect2.Text = "Select"
        Me.chkSelect2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblPing3)
        Me.GroupBox3.Controls.Add(Me.lblJob3)
        Me.GroupBox3.Controls.Add(Me.lblSuccess3)
        Me.GroupBox3.Controls.Add(Me.btnReset3)
        Me.GroupBox3.Controls.Add(Me.chkSelect3)
        Me.GroupBox3.Location = New System.Drawing.Point(322, 56)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(149, 112)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Client 3"
        '
        'lblPing3
        '
        Me.lblPing3.Location = New System.Drawing.Point(6, 16)
        Me.lblPing3.Name = "lblPing3"
        Me.lblPing3.Size = New System.Drawing.Size(137, 13)
        Me.lblPing3.TabIndex = 0
        Me.lblPing3.Text = "Ping"
        '
        'lblJob3
        '
        Me.lblJob3.Location = New System.Drawing.Point(6, 34)
        Me.lblJob3.Name = "lblJob3"
        Me.lblJob3.Size = New System.Drawing.Size(137, 13)
        Me.lblJob3.TabIndex = 1
        Me.lblJob3.Text = "Job"
        '
        'lblSuccess3
        '
        Me.lblSuccess3.Location = New System.Drawing.Point(6, 52)
        Me.lblSuccess3.Name = "lblSuccess3"
        Me.lblSuccess3.Size = New System.Drawing.Size(137, 13)
        Me.lblSuccess3.TabIndex = 2
        Me.lblSuccess3.Text = "Success"
        '
        'btnReset3
        '
        Me.btnReset3.Location = New System.Drawing.Point(68, 79)
        Me.btnReset3.Name = "btnReset3"
        Me.btnReset3.Size = New System.Drawing.Size(75, 23)
        Me.btnReset3.TabIndex = 4
        Me.btnReset3.Text = "Reset"
        Me.btnReset3.UseVisualStyleBackColor = True
        '
        'chkSelect3
        '
        Me.chkSelect3.AutoSize = True
        Me.chkSelect3.Location = New System.Drawing.Point(6, 83)
        Me.chkSelect3.Name = "chkSelect3"
        Me.chkSelect3.Size = New System.Drawing.Size(56, 17)
        Me.chkSelect3.TabIndex = 3
        Me.chkSelect3.Text = "Select"
        Me.chkSelect3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblPing4)
        Me.GroupBox4.Controls.Add(Me.lblJob4)
        Me.GroupBox4.Controls.Add(Me.lblSuccess4)
        Me.GroupBox4.Controls.Add(Me.btnReset4)
        Me.GroupBox4.Controls.Add(Me.chkSelect4)
        Me.GroupBox4.Location = New System.Drawing.Point(477, 56)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(149, 112)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Client 4"
        '
        'lblPing4
        '
        Me.lblPing4.Location = New System.Drawing.Point(6, 16)
        Me.lblPing4.Name = "lblPing4"
        Me.lblPing4.Size = New System.Drawing.Size(137, 13)
        Me.lblPing4.TabIndex = 0
        Me.lblPing4.Text = "Ping"
        '
        'lblJob4
        '
        Me.lblJob4.Location = New System.Drawing.Point(6, 34)
        Me.lblJob4.Name = "lblJob4"
        Me.lblJob4.Size = New System.Drawing.Size(137, 13)
        Me.lblJob4.TabIndex = 1
        Me.lblJob4.Text = "Job"
        '
        'lblSuccess4
        '
        Me.lblSuccess4.Location = New System.Drawing.Point(6, 52)
        Me.lblSuccess4.Name = "lblSuccess4"
        Me.lblSuccess4.Size = New System.Drawing.Size(137, 13)
        Me.lblSuccess4.TabIndex = 2
        Me.lblSuccess4.Text = "Success"
        '
        'btnReset4
        '
        Me.btnReset4.Location = New System.Drawing.Point(68, 79)
        Me.btnReset4.Name = "btnReset4"
        Me.btnReset4.Size = New System.Drawing.Size(75, 23)
        Me.btnReset4.TabIndex = 4
        Me.btnReset4.Text = "Reset"
        Me.btnReset4.UseVisualStyleBackColor = True
        '
        'chkSelect4
        '
        Me.chkSelect4.AutoSize = True
        Me.chkSelect4.Location = New System.Drawing.Point(6, 83)
        Me.chkSelect4.Name = "chkSelect4"
        Me.chkSelect4.Size = New System.Drawing.Size(56, 17)
        Me.chkSelect4.TabIndex = 3
        Me.chkSelect4.Text = "Select"
        Me.chkSelect4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblPing5)
        Me.GroupBox5.Controls.Add(Me.lblJob5)
        Me.GroupBox5.Controls.Add(Me.lblSuccess5)
        Me.GroupBox5.Controls.Add(Me.btnReset5)
        Me.GroupBox5.Controls.Add(Me.chkSelect5)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 174)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(149, 112)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Client 5"
        '
        'lblPing5
        '
        Me.lblPing5.Location = New System.Drawing.Point(6, 16)
        Me.lblPing5.Name = "lblPing5"
        Me.lblPing5.Size = New System.Drawing.Size(137, 13)
        Me.lblPing5.TabIndex = 0
        Me.lblPing5.Text = "Ping"
        '
        'lblJob5
        '
        Me.lblJob5.Location = New System.Drawing.Point(6, 34)
        Me.lblJob5.Name = "lblJob5"
        Me.lblJob5.Size = New System.Drawing.Size(137, 13)
        Me.lblJob5.TabIndex = 1
        Me.lblJob5.Text = "Job"
        '
        'lblSuccess5
        '
        Me.lblSuccess5.Location = New System.Drawing.Point(6, 52)
        Me.lblSuccess5.Name = "lblSuccess5"
        Me.lblSuccess5.Size = New System.Drawing.Size(137, 13)
        Me.lblSuccess5.TabIndex = 2
        Me.lblSuccess5.Text = "Success"
        '
        'btnReset5
        '
        Me.btnReset5.Location = New System.Drawing.Point(68, 79)
        Me.btnReset5.Name = "btnReset5"
        Me.btnReset5.Size = New System.Drawing.Size(75, 23)
        Me.btnReset5.TabIndex = 4
        Me.btnReset5.Text = "Reset"
        Me.btnReset5.UseVisualStyleBackColor = True
        '
        'chkSelect5
        '
        Me.chkSelect5.AutoSize = True
        Me.chkSelect5.Location = New System.Drawing.Point(6, 83)
        Me.chkSelect5.Name = "chkSelect5"
        Me.chkSelect5.Size = New System.Drawing.Size(56, 17)
        Me.chkSelect5.TabIndex = 3
        Me.chkSelect5.Text = "Select"
        Me.chkSelect5.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblPing6)
        Me.GroupBox6.Controls.Add(Me.lblJob6)
        Me.GroupBox6.Controls.Add(Me.lblSuccess6)
        Me.GroupBox6.Controls.Add(Me.btnReset6)
        Me.GroupBox6.Controls.Add(Me.chkSelect6)
        Me.GroupBox6.Location = New System.Drawing.Point(167, 174)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(149, 112)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Client 6"
        '
        'lblPing6
        '
        Me.lblPing6.Location = New System.Drawing.Point(6, 16)
        Me.lblPing6.Name = "lblPing6"
        Me.lblPing6.Size = New System.Drawing.Size(137, 13)
        Me.lblPing6.TabIndex = 0
        Me.lblPing6.Text = "Ping"
        '
        'lblJob6
        '
        Me.lblJob6.Location = New System.Drawing.Point(6, 34)
        Me.lblJob6.Name = "lblJob6"
        Me.lblJob6.Size = New System.Drawing.Size(137, 13)
        Me.lblJob6.TabIndex = 1
        Me.lblJob6.Text = "Job"
        '
        'lblSuccess6
        '
        Me.lblSuccess6.Location = New System.Drawing.Point(6, 52)
        Me.lblSuccess6.Name = "lblSuccess6"
        Me.lblSuccess6.Size = New System.Drawing.Size(137, 13)
        Me.lblSuccess6.TabIndex = 2
        Me.lblSuccess6.Text = "Success"
        '
        'btnReset6
        '
        Me.btnReset6.Location = New System.Drawing.Point(68, 79)
        Me.btnReset6.Name = "btnReset6"
        Me.btnReset6.Size = New System.Drawing.Size(75, 23)
        Me.btnReset6.TabIndex = 4
        Me.btnReset6.Text = "Reset"
        Me.btnReset6.UseVisualStyleBackColor = True
        '
        'chkSelect6
        '
        Me.chkSelect6.AutoSize = True
        Me.chkSelect6.Location = New System.Drawing.Point(6, 83)
        Me.chkSelect6.Name = "chkSelect6"
        Me.chkSelect6.Size = New System.Drawing.Size(56, 17)
        Me.chkSelect6.TabIndex = 3
        Me.chkSelect6.Text = "Select"
        Me.chkSelect6.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblPing7)
        Me.GroupBox7.Controls.Add(Me.lblJob7)
        Me.GroupBox7.Controls.Add(Me.lblSuccess7)
        Me.GroupBox7.Controls.Add(Me.btnReset7)
        Me.GroupBox7.Controls.Add(Me.chkSelect7)
        Me.GroupBox7.Location = New System.Drawing.Point(322, 174)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(149, 112)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Client 7"
        '
        'lblPing7
        '
        Me.lblPing7.Location = New System.Drawing.Point(6, 16)
        Me.lblPing7.Name = "lblPing7"
        Me.lblPing7.Size = New System.Drawing.Size(137, 13)
        Me.lblPing7.TabIndex = 0
        Me.lblPing7.Text = "Ping"
        '
        'lblJob7
        '
        Me.lblJob7.Location = New System.Drawing.Point(6, 34)
        Me.lblJob7.Name = "lblJob7"
        Me.lblJob7.Size = New System.Drawing.Size(137, 13)
        Me.lblJob7.TabIndex = 1
        Me.lblJob7.Text = "Job"
        '
        'lblSuccess7
        '
        Me.lblSuccess7.Location = New System.Drawing.Point(6, 52)
        Me.lblSuccess7.Name = "lblSuccess7"
        Me.lblSuccess7.Size = New System.Drawing.Size(137, 13)
        Me.lblSuccess7.TabIndex = 2
        Me.lblSuccess7.Text = "Success"
        '
        'btnReset7
        '
        Me.btnReset7.Location = New System.Drawing.Point(68, 79)
        Me.btnReset7.Name = "btnReset7"
        Me.btnReset7.Size = New System.Drawing.Size(75, 23)
        Me.btnReset7.TabIndex = 4
        Me.btnReset7.Text = "Reset"
        Me.btnReset7.UseVisualStyleBackColor = True
        '
        'chkSelect7
        '
        Me.chkSelect7.AutoSize = True
        Me.chkSelect7.Location = New System.Drawing.Point(6, 83)
        Me.chkSelect7.Name = "chkSelect7"
        Me.chkSelect7.Size = New System.Drawing.Size(56, 17)
        Me.chkSelect7.TabIndex = 3
        Me.chkSelect7.Text = "Select"
        Me.chkSelect7.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblPing8)
        Me.GroupBox8.Controls.Add(Me.lblJob8)
        Me.GroupBox8.Controls.Add(Me.lblSuccess8)
        Me.GroupBox8.Controls.Add(Me.btnReset8)
        Me.GroupBox8.Controls.Add(Me.chkSelect8)
        Me.GroupBox8.Location = New System.Drawing.Point(477, 174)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(149, 112)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Client 8"
        '
        'lblPing8
        '
        Me.lblPing8.Location = New System.Drawing.Point(6, 16)
        Me.lblPing8.Name = "lblPing8"
        Me.lblPing8.Size = New System.Drawing.Size(137, 13)
        Me.lblPing8.TabIndex = 0
        Me.lblPing8.Text = "Ping"
        '
        'lblJob8
        '
        Me.lblJob8.Location = New System.Drawing.Point(6, 34)
        Me.lblJob8.Name = "lblJob8"
        Me.lblJob8.Size = New System.Drawing.Size(137, 13)
        Me.lblJob8.TabIndex = 1
        Me.lblJob8.Text = "Job"
        '
        'lblSuccess8
        '
        Me.lblSuccess8.Location = New System.Drawing.Point(6, 52)
        Me.lblSuccess8.Name = "lblSuccess8"
        Me.lblSuccess8.Size = New System.Drawing.Size(137, 13)
        Me.lblSuccess8.TabIndex = 2
        Me.lblSuccess8.Text = "Success"
        '
        'btnReset8
        '
        Me.btnReset8.Location = New System.Drawing.Point(68, 79)
        Me.btnReset8.Name = "btnReset8"
        Me.btnReset8.Size = New System.Drawing.Size(75, 23)
        Me.btnReset8.TabIndex = 4
        Me.btnReset8.Text = "Reset"
        Me.btnReset8.UseVisualStyleBackColor = True
        '
        'chkSelect8
        '
        Me.chkSelect8.AutoSize = True
        Me.chkSelect8.Location = New System.Drawing.Point(6, 83)
        Me.chkSelect8.Name = "chkSelect8"
        Me.chkSelect8.Size = New System.Drawing.Size(56, 17)
        Me.chkSelect8.TabIndex = 3
        Me.chkSelect8.Text = "Select"
        Me.chkSelect8.UseVisualStyleBackColor = True
        '
        'lstLog
        '
        Me.lstLog.FormattingEnabled = True
        Me.lstLog.Location = New System.Drawing.Point(12, 292)
        Me.lstLog.Name = "lstLog"
        Me.lstLog.Size = New System.Drawing.Size(608, 134)
        Me.lstLog.TabIndex = 10
        '
        'lblInfo
        '
        Me.lblInfo.Location = New System.Drawing.Point(12, 432)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(608, 13)
        Me.lblInfo.TabIndex = 11
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ImageListNotify
        '
        Me.ImageListNotify.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListNotify.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageListNotify.TransparentColor = System.Drawing.Color.Transparent
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "IxdeLix"
        '
        'frmServer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 452)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.lstLog)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmServer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IxdeLix Server"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
