<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebFolder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebFolder))
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnConnect = New System.Windows.Forms.Button
        Me.lvwWebFileList = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnFileRename = New System.Windows.Forms.Button
        Me.btnFileDelete = New System.Windows.Forms.Button
        Me.btnDownload = New System.Windows.Forms.Button
        Me.btnUpload = New System.Windows.Forms.Button
        Me.rbOutbox = New System.Windows.Forms.RadioButton
        Me.rbOrdering = New System.Windows.Forms.RadioButton
        Me.rbImages = New System.Windows.Forms.RadioButton
        Me.rbSettings = New System.Windows.Forms.RadioButton
        Me.rbBackup = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnBuildStructure = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBoxOffline = New System.Windows.Forms.GroupBox
        Me.btnOffLoad = New System.Windows.Forms.Button
        Me.btnOffSave = New System.Windows.Forms.Button
        Me.chkOffline = New System.Windows.Forms.CheckBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBoxOffline.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(496, 246)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnConnect
        '
        Me.btnConnect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConnect.Image = CType(resources.GetObject("btnConnect.Image"), System.Drawing.Image)
        Me.btnConnect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConnect.Location = New System.Drawing.Point(22, 12)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(75, 23)
        Me.btnConnect.TabIndex = 2
        Me.btnConnect.Text = "Connect"
        Me.btnConnect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'lvwWebFileList
        '
        Me.lvwWebFileList.CheckBoxes = True
        Me.lvwWebFileList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader4})
        Me.lvwWebFileList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lvwWebFileList.FullRowSelect = True
        Me.lvwWebFileList.GridLines = True
        Me.lvwWebFileList.Location = New System.Drawing.Point(114, 12)
        Me.lvwWebFileList.MultiSelect = False
        Me.lvwWebFileList.Name = "lvwWebFileList"
        Me.lvwWebFileList.Size = New System.Drawing.Size(370, 257)
        Me.lvwWebFileList.SmallImageList = Me.ImageList1
        Me.lvwWebFileList.TabIndex = 3
        Me.lvwWebFileList.UseCompatibleStateImageBehavior = False
        Me.lvwWebFileList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "File Name"
        Me.ColumnHeader1.Width = 220
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Ext"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Size (B)"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 70
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnFileRename)
        Me.GroupBox3.Controls.Add(Me.btnFileDelete)
        Me.GroupBox3.Controls.Add(Me.btnDownload)
        Me.GroupBox3.Controls.Add(Me.btnUpload)
        Me.GroupBox3.Location = New System.Drawing.Point(490, 96)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 144)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "File"
        '
        'btnFileRename
        '
        Me.btnFileRename.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFileRename.Image = CType(resources.GetObject("btnFileRename.Image"), System.Drawing.Image)
        Me.btnFileRename.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFileRename.Location = New System.Drawing.Point(6, 19)
        Me.btnFileRename.Name = "btnFileRename"
        Me.btnFileRename.Size = New System.Drawing.Size(75, 23)
        Me.btnFileRename.TabIndex = 11
        Me.btnFileRename.Text = "Rename"
        Me.btnFileRename.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFileRename.UseVisualStyleBackColor = True
        '
        'btnFileDelete
        '
        Me.btnFileDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFileDelete.Image = CType(resources.GetObject("btnFileDelete.Image"), System.Drawing.Image)
        Me.btnFileDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFileDelete.Location = New System.Drawing.Point(6, 48)
        Me.btnFileDelete.Name = "btnFileDelete"
        Me.btnFileDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnFileDelete.TabIndex = 10
        Me.btnFileDelete.Text = "Delete"
        Me.btnFileDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFileDelete.UseVisualStyleBackColor = True
        '
        'btnDownload
        '
        Me.btnDownload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDownload.Image = CType(resources.GetObject("btnDownload.Image"), System.Drawing.Image)
        Me.btnDownload.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDownload.Location = New System.Drawing.Point(6, 86)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(75, 23)
        Me.btnDownload.TabIndex = 6
        Me.btnDownload.Text = "Download"
        Me.btnDownload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'btnUpload
        '
        Me.btnUpload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpload.Image = CType(resources.GetObject("btnUpload.Image"), System.Drawing.Image)
        Me.btnUpload.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpload.Location = New System.Drawing.Point(6, 115)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnUpload.TabIndex = 7
        Me.btnUpload.Text = "Upload"
        Me.btnUpload.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'rbOutbox
        '
        Me.rbOutbox.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOutbox.Checked = True
        Me.rbOutbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbOutbox.Location = New System.Drawing.Point(6, 24)
        Me.rbOutbox.Name = "rbOutbox"
        Me.rbOutbox.Size = New System.Drawing.Size(84, 24)
        Me.rbOutbox.TabIndex = 16
        Me.rbOutbox.TabStop = True
        Me.rbOutbox.Text = "Outbox"
        Me.rbOutbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOutbox.UseVisualStyleBackColor = True
        '
        'rbOrdering
        '
        Me.rbOrdering.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbOrdering.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbOrdering.Location = New System.Drawing.Point(6, 54)
        Me.rbOrdering.Name = "rbOrdering"
        Me.rbOrdering.Size = New System.Drawing.Size(84, 24)
        Me.rbOrdering.TabIndex = 18
        Me.rbOrdering.Text = "Ordering"
        Me.rbOrdering.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbOrdering.UseVisualStyleBackColor = True
        '
        'rbImages
        '
        Me.rbImages.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbImages.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbImages.Location = New System.Drawing.Point(6, 84)
        Me.rbImages.Name = "rbImages"
        Me.rbImages.Size = New System.Drawing.Size(84, 24)
        Me.rbImages.TabIndex = 19
        Me.rbImages.Text = "Images"
        Me.rbImages.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbImages.UseVisualStyleBackColor = True
        '
        'rbSettings
        '
        Me.rbSettings.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbSettings.Location = New System.Drawing.Point(6, 114)
        Me.rbSettings.Name = "rbSettings"
        Me.rbSettings.Size = New System.Drawing.Size(84, 24)
        Me.rbSettings.TabIndex = 20
        Me.rbSettings.Text = "Settings"
        Me.rbSettings.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSettings.UseVisualStyleBackColor = True
        '
        'rbBackup
        '
        Me.rbBackup.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbBackup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbBackup.Location = New System.Drawing.Point(6, 144)
        Me.rbBackup.Name = "rbBackup"
        Me.rbBackup.Size = New System.Drawing.Size(84, 24)
        Me.rbBackup.TabIndex = 21
        Me.rbBackup.Text = "Backup"
        Me.rbBackup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbBackup.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbOutbox)
        Me.GroupBox1.Controls.Add(Me.rbBackup)
        Me.GroupBox1.Controls.Add(Me.rbOrdering)
        Me.GroupBox1.Controls.Add(Me.rbSettings)
        Me.GroupBox1.Controls.Add(Me.rbImages)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(96, 176)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select folder:"
        '
        'btnBuildStructure
        '
        Me.btnBuildStructure.BackColor = System.Drawing.Color.White
        Me.btnBuildStructure.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBuildStructure.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnBuildStructure.ForeColor = System.Drawing.Color.Red
        Me.btnBuildStructure.Location = New System.Drawing.Point(22, 228)
        Me.btnBuildStructure.Name = "btnBuildStructure"
        Me.btnBuildStructure.Size = New System.Drawing.Size(75, 41)
        Me.btnBuildStructure.TabIndex = 23
        Me.btnBuildStructure.Text = "Build " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Structure!"
        Me.btnBuildStructure.UseVisualStyleBackColor = False
        Me.btnBuildStructure.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 273)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(590, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 24
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(575, 17)
        Me.ToolStripStatusLabel1.Spring = True
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBoxOffline
        '
        Me.GroupBoxOffline.Controls.Add(Me.btnOffLoad)
        Me.GroupBoxOffline.Controls.Add(Me.btnOffSave)
        Me.GroupBoxOffline.Location = New System.Drawing.Point(490, 12)
        Me.GroupBoxOffline.Name = "GroupBoxOffline"
        Me.GroupBoxOffline.Size = New System.Drawing.Size(88, 82)
        Me.GroupBoxOffline.TabIndex = 25
        Me.GroupBoxOffline.TabStop = False
        '
        'btnOffLoad
        '
        Me.btnOffLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffLoad.Image = CType(resources.GetObject("btnOffLoad.Image"), System.Drawing.Image)
        Me.btnOffLoad.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOffLoad.Location = New System.Drawing.Point(6, 22)
        Me.btnOffLoad.Name = "btnOffLoad"
        Me.btnOffLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnOffLoad.TabIndex = 13
        Me.btnOffLoad.Text = "LOAD"
        Me.btnOffLoad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOffLoad.UseVisualStyleBackColor = True
        '
        'btnOffSave
        '
        Me.btnOffSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffSave.Image = CType(resources.GetObject("btnOffSave.Image"), System.Drawing.Image)
        Me.btnOffSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOffSave.Location = New System.Drawing.Point(6, 51)
        Me.btnOffSave.Name = "btnOffSave"
        Me.btnOffSave.Size = New System.Drawing.Size(75, 23)
        Me.btnOffSave.TabIndex = 12
        Me.btnOffSave.Text = "SAVE"
        Me.btnOffSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOffSave.UseVisualStyleBackColor = True
        '
        'chkOffline
        '
        Me.chkOffline.AutoSize = True
        Me.chkOffline.Location = New System.Drawing.Point(501, 11)
        Me.chkOffline.Name = "chkOffline"
        Me.chkOffline.Size = New System.Drawing.Size(65, 17)
        Me.chkOffline.TabIndex = 26
        Me.chkOffline.Text = "Off - line"
        Me.chkOffline.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "3gp.ico")
        Me.ImageList1.Images.SetKeyName(1, "3gpp.ico")
        Me.ImageList1.Images.SetKeyName(2, "avi.ico")
        Me.ImageList1.Images.SetKeyName(3, "bmp.ico")
        Me.ImageList1.Images.SetKeyName(4, "cab.ico")
        Me.ImageList1.Images.SetKeyName(5, "doc.ico")
        Me.ImageList1.Images.SetKeyName(6, "docx.ico")
        Me.ImageList1.Images.SetKeyName(7, "exe.bmp")
        Me.ImageList1.Images.SetKeyName(8, "exe.gif")
        Me.ImageList1.Images.SetKeyName(9, "flv.ico")
        Me.ImageList1.Images.SetKeyName(10, "gif.ico")
        Me.ImageList1.Images.SetKeyName(11, "htm.ico")
        Me.ImageList1.Images.SetKeyName(12, "html.ico")
        Me.ImageList1.Images.SetKeyName(13, "jpg.ico")
        Me.ImageList1.Images.SetKeyName(14, "mid.ico")
        Me.ImageList1.Images.SetKeyName(15, "midi.ico")
        Me.ImageList1.Images.SetKeyName(16, "mov.ico")
        Me.ImageList1.Images.SetKeyName(17, "mp3.ico")
        Me.ImageList1.Images.SetKeyName(18, "mpeg.ico")
        Me.ImageList1.Images.SetKeyName(19, "mpg.ico")
        Me.ImageList1.Images.SetKeyName(20, "pdf.ico")
        Me.ImageList1.Images.SetKeyName(21, "ppt.ico")
        Me.ImageList1.Images.SetKeyName(22, "psd.ico")
        Me.ImageList1.Images.SetKeyName(23, "pwi.ico")
        Me.ImageList1.Images.SetKeyName(24, "rar.ico")
        Me.ImageList1.Images.SetKeyName(25, "reg.ico")
        Me.ImageList1.Images.SetKeyName(26, "rtf.ico")
        Me.ImageList1.Images.SetKeyName(27, "swf.ico")
        Me.ImageList1.Images.SetKeyName(28, "sys.ico")
        Me.ImageList1.Images.SetKeyName(29, "tif.ico")
        Me.ImageList1.Images.SetKeyName(30, "tiff.ico")
        Me.ImageList1.Images.SetKeyName(31, "txt.ico")
        Me.ImageList1.Images.SetKeyName(32, "unk.ico")
        Me.ImageList1.Images.SetKeyName(33, "vcf.ico")
        Me.ImageList1.Images.SetKeyName(34, "vcs.ico")
        Me.ImageList1.Images.SetKeyName(35, "vnt.ico")
        Me.ImageList1.Images.SetKeyName(36, "wav.ico")
        Me.ImageList1.Images.SetKeyName(37, "wmv.ico")
        Me.ImageList1.Images.SetKeyName(38, "xls.ico")
        Me.ImageList1.Images.SetKeyName(39, "xlsx.ico")
        Me.ImageList1.Images.SetKeyName(40, "xml.ico")
        Me.ImageList1.Images.SetKeyName(41, "zip.ico")
        '
        'frmWebFolder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(590, 295)
        Me.Controls.Add(Me.chkOffline)
        Me.Controls.Add(Me.GroupBoxOffline)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnBuildStructure)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lvwWebFileList)
        Me.Controls.Add(Me.btnConnect)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmWebFolder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Web Folder"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBoxOffline.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents lvwWebFileList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnFileRename As System.Windows.Forms.Button
    Friend WithEvents btnFileDelete As System.Windows.Forms.Button
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents btnUpload As System.Windows.Forms.Button
    Friend WithEvents rbOutbox As System.Windows.Forms.RadioButton
    Friend WithEvents rbOrdering As System.Windows.Forms.RadioButton
    Friend WithEvents rbImages As System.Windows.Forms.RadioButton
    Friend WithEvents rbSettings As System.Windows.Forms.RadioButton
    Friend WithEvents rbBackup As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBuildStructure As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBoxOffline As System.Windows.Forms.GroupBox
    Friend WithEvents btnOffLoad As System.Windows.Forms.Button
    Friend WithEvents btnOffSave As System.Windows.Forms.Button
    Friend WithEvents chkOffline As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
