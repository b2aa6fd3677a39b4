' Lets a user manage one client's files either on an FTP server or in a local mirror folder,
' switching between the two with an offline check box. Load reads the client settings file.
' Connect builds the FTP client from the client's section and checks for five fixed subfolders,
' and the file controls are enabled only after that check or a later build succeeds. ReadFiles
' fills the list view and records the current folder in strRemoteSubDir, which rename, delete,
' download and upload then use as their target. The offline load and save handlers mirror four of
' the folders, all but Backup, in each direction, copying missing files and deleting extra ones.
Imports System.IO
Imports Utilities.FTP
Imports INIFile

Public Class frmWebFolder
    ''' <summary>
    ''' Picks where ReadFiles and the file actions work: Online goes through the FTP client under
    ''' strRemoteDir, and Offline goes to StartupPath\Client&lt;id&gt;\&lt;folder&gt; on the local
    ''' disk.
    ''' </summary>
    Enum WorkingMode
        Offline
        Online
    End Enum

    ''' <summary>
    ''' Created in Connect and Nothing until then; the file and offline controls stay disabled until
    ''' ControlsEnable(True) runs after a successful check or build.
    ''' </summary>
    Dim ftpC As FTPclient
    ''' <summary>
    ''' Loaded from StartupPath\Clients.ini in Load; Connect then reads the client's section from it
    ''' by position.
    ''' </summary>
    Dim oINI As New INIFile.INIFile
    ''' <summary>
    ''' One-based client number from the constructor; it picks section iClientID - 1 of the settings
    ''' file and names the local folder Client&lt;iClientID&gt;.
    ''' </summary>
    Dim iClientID As Int16
    ''' <summary>
    ''' Remote root taken from key 8 of the client's section; each remote folder path is this root,
    ''' a slash, a folder name and a slash.
    ''' </summary>
    Dim strRemoteDir As String
    ''' <summary>
    ''' Name of the folder last listed, such as Outbox. Connect sets it to Outbox and ReadFiles
    ''' updates it, and rename, delete, download, upload and the mode switch all use it as their
    ''' target.
    ''' </summary>
    Dim strRemoteSubDir As String
    ''' <summary>
    ''' Set to Online in Load and changed only by chkOffline_Click.
    ''' </summary>
    Dim eWorkingMode As WorkingMode

    ''' <summary>
    ''' initialValue must be a numeric string, because CInt throws on anything else; for example,
    ''' "2" selects client 2.
    ''' </summary>
    Public Sub New(ByVal initialValue As String)
        InitializeComponent()
        iClientID = CInt(initialValue)
    End Sub

    ''' <summary>
    ''' Builds the FTP client from the client's settings, then verifies the remote folders. On
    ''' success it enables the controls and lists Outbox; otherwise it shows the build button.
    ''' </summary>
    Private Sub Connect()
        Cursor.Current = Cursors.WaitCursor
        ToolStripStatusLabel1.Text = "...connecting"
        Me.Update()
        Try
            ' The section index is the client number minus one, so client 1 reads section 0. Keys
            ' 7, 9 and 10 go to the constructor, with key 10 passed through PrivateKey.Decrypt
            ' first.
            ftpC = New FTPclient(oINI.Sections.Item(iClientID - 1).Keys.Item(7).Value,
                                 oINI.Sections.Item(iClientID - 1).Keys.Item(9).Value,
                                 PrivateKey.Decrypt(oINI.Sections.Item(iClientID - 1).Keys.Item(10).Value))
            ' CBool accepts values such as True, False or numbers; a value it cannot convert
            ' throws and lands in the Catch below.
            ftpC.UsePassive = CBool(oINI.Sections.Item(iClientID - 1).Keys.Item(11).Value)
            strRemoteDir = oINI.Sections.Item(iClientID - 1).Keys.Item(8).Value
            strRemoteSubDir = "Outbox"
        Catch ex As Exception
            ' Any settings error, including a missing section or key, stops here before any
            ' listing is tried, so the controls stay disabled.
            ToolStripStatusLabel1.Text = "Not connected. Client settings error: " & ex.Message
            ExLogger("frmWebFolder_Connect", Err, ex)
            Cursor.Current = Cursors.Default
            Exit Sub
        End Try
        ' The check only lists folders and creates nothing, so a partial structure still takes the
        ' Else branch.
        If WebFolderStructure() Then
            ControlsEnable(True)
            ToolStripStatusLabel1.Text = "Connected."
            ' Lists Outbox, which matches the strRemoteSubDir value set above.
            ReadFiles("Outbox")
        Else
            btnBuildStructure.Visible = True
            ToolStripStatusLabel1.Text = "Not connected. Your web folder structure is wrong."
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns True only when all five folders list without error. The first listing that throws
    ''' returns False, and the listing results themselves are never used.
    ''' </summary>
    Private Function WebFolderStructure() As Boolean
        Try
            'check web folder structure
            Dim ftpDir As FTPdirectory
            '- Outbox
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Outbox/")
            '- Backup
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Backup/")
            '- Ordering
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Ordering/")
            '- Images
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Images/")
            '- Settings
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Settings/")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Outbox is only checked, never created, so a missing Outbox returns False at once. Each other
    ''' folder is created when its listing throws, and a final pass lists all five again, so True
    ''' means every folder now lists.
    ''' </summary>
    Private Function BuildWebFolderStructure() As Boolean
        'check web folder structure and build it
        Dim ftpDir As FTPdirectory
        '- Outbox
        Try
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Outbox/")
        Catch ex As Exception
            Return False
        End Try
        '- Backup
        Try
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Backup/")
        Catch ex As Exception
            ' A listing failure is taken to mean the folder is absent. If creating it also fails
            ' the build stops there, and any folders already made are left in place.
            If ftpC.FtpCreateDirectory(strRemoteDir & "/Backup") = False Then
                Return False
            End If
        End Try
        '- Ordering
        Try
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Ordering/")
        Catch ex As Exception
            If ftpC.FtpCreateDirectory(strRemoteDir & "/Ordering") = False Then
                Return False
            End If
        End Try
        '- Images
        Try
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Images/")
        Catch ex As Exception
            If ftpC.FtpCreateDirectory(strRemoteDir & "/Images") = False Then
                Return False
            End If
        End Try
        '- Settings
        Try
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Settings/")
        Catch ex As Exception
            If ftpC.FtpCreateDirectory(strRemoteDir & "/Settings") = False Then
                Return False
            End If
        End Try
        'check if folders exists
        Try
            '- Outbox
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Outbox/")
            '- Backup
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Backup/")
            '- Ordering
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Ordering/")
            '- Images
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Images/")
            '- Settings
            ftpDir = ftpC.ListDirectoryDetail(strRemoteDir & "/Settings/")
            ' Reached only when all five folders list after the creation steps.
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Resolves a server file name inside a local folder and returns Nothing when the result would
    ''' fall outside that folder or be the folder itself. For example, folder C:\App\Client1\Outbox
    ''' with name a.txt gives C:\App\Client1\Outbox\a.txt, while ..\a.txt resolves to
    ''' C:\App\Client1\a.txt and returns Nothing.
    ''' </summary>
    Private Function LocalFilePath(ByVal folder As String, ByVal fileName As String) As String
        ' The trailing separator stops a sibling folder such as Outbox2 from passing the prefix
        ' test against Outbox.
        Dim baseDir As String = Path.GetFullPath(folder).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim target As String = Path.GetFullPath(Path.Combine(baseDir, fileName))
        ' An empty name resolves to baseDir itself, which the length test rejects. The prefix
        ' match ignores case, as Windows paths do.
        If Not target.StartsWith(baseDir, StringComparison.OrdinalIgnoreCase) OrElse target.Length = baseDir.Length Then
            Return Nothing
        End If
        Return target
    End Function

    ''' <summary>
    ''' Enables or disables the two file-action groups and the offline check box together.
    ''' </summary>
    Private Sub ControlsEnable(ByVal enable As Boolean)
        GroupBox1.Enabled = enable
        GroupBox3.Enabled = enable
        chkOffline.Enabled = enable
    End Sub

    Private Sub frmWebFolder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Errors raised while dropping the references below do not stop the form from closing.
        On Error Resume Next
        ftpC = Nothing
        oINI = Nothing
    End Sub

    ''' <summary>
    ''' Starts with the controls disabled and in Online mode. A missing or broken Clients.ini is
    ''' logged and shown, and Connect will then fail at the section lookup.
    ''' </summary>
    Private Sub frmWebFolder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ControlsEnable(False)
        Try
            'read in clients.ini file
            oINI.LoadFile(Application.StartupPath & "\Clients.ini")
            ToolStripStatusLabel1.Text = "Ready..."
        Catch ex As Exception
            ToolStripStatusLabel1.Text = "Clients.ini file is missing or corrupted!"
            ExLogger("frmWebFolder_Load", Err, ex)
        End Try
        eWorkingMode = WorkingMode.Online
        ' The offline group follows the check box state set in the designer.
        GroupBoxOffline.Enabled = chkOffline.Checked
    End Sub

    ''' <summary>
    ''' On success it enables the controls but does not list any files. On failure it re-enables
    ''' Connect so the user can retry. In both cases the build button is hidden again.
    ''' </summary>
    Private Sub btnBuildStructure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuildStructure.Click
        Me.Cursor = Cursors.WaitCursor
        ToolStripStatusLabel1.Text = "Building web folder structure. Please wait..."
        If BuildWebFolderStructure() Then
            ControlsEnable(True)
            ToolStripStatusLabel1.Text = "Connected."
        Else
            btnConnect.Enabled = True
            ToolStripStatusLabel1.Text = "Unabled to build web folder structure. Check your ftp settings, and try again."
        End If
        btnBuildStructure.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        Connect()
        ' Disabled after every attempt, even a failed one; btnBuildStructure_Click enables it
        ' again when a build fails.
        btnConnect.Enabled = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each radio button lists its own folder and makes it current for the file actions that
    ''' follow.
    ''' </summary>
    Private Sub rbOutbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOutbox.Click
        ReadFiles("Outbox")
    End Sub

    Private Sub rbOrdering_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOrdering.Click
        ReadFiles("Ordering")
    End Sub

    Private Sub rbImages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbImages.Click
        ReadFiles("Images")
    End Sub

    Private Sub rbSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSettings.Click
        ReadFiles("Settings")
    End Sub

    Private Sub rbBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBackup.Click
        ReadFiles("Backup")
    End Sub

    ''' <summary>
    ''' Clears the list, then fills it from the server or the local mirror depending on
    ''' eWorkingMode. Online, strRemoteSubDir changes only after a successful listing, so a failed
    ''' read keeps the previous folder current; offline, it changes before the local read.
    ''' </summary>
    Private Sub ReadFiles(ByVal folderName As String)
        Cursor.Current = Cursors.WaitCursor
        ToolStripStatusLabel1.Text = "...reading files from folder"
        lvwWebFileList.Items.Clear()
        Me.Update()
        If eWorkingMode = WorkingMode.Online Then
            ' For example, root /site and folder Images give /site/Images/.
            Dim strWebDir As String = strRemoteDir & "/" & folderName & "/"
            Try
                Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strWebDir)
                lvwWebFileList.BeginUpdate()
                Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
                For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                    ' Name and extension are split into columns 0 and 1, without the dot. Rename,
                    ' delete and download rebuild the file name as column 0, then a dot and column 1
                    ' when there is an extension.
                    Dim strExt As String = Path.GetExtension(ftpFile.FullName).Replace(".", "")
                    With lvwWebFileList.Items.Add(Path.GetFileNameWithoutExtension(ftpFile.FullName))
                        ' An extension of pdf uses the icon keyed pdf.ico when the image list has
                        ' one, and unk.ico otherwise.
                        If ImageList1.Images.ContainsKey(strExt & ".ico") Then
                            .ImageKey = strExt & ".ico"
                        Else
                            .ImageKey = "unk.ico"
                        End If
                        .SubItems.Add(strExt)
                        ' The size column comes from the server listing here and from the local
                        ' file length in the offline branch.
                        .SubItems.Add(ftpFile.Size)
                    End With
                Next
                lvwWebFileList.EndUpdate()
                strRemoteSubDir = folderName
                ToolStripStatusLabel1.Text = "Web folder reading ok. Files are listed."
            Catch ex As Exception
                ToolStripStatusLabel1.Text = "Error in web folder reading. Please try again."
                ExLogger("frmWebFolder_ReadFiles", Err, ex)
            End Try
        ElseIf eWorkingMode = WorkingMode.Offline Then
            lvwWebFileList.BeginUpdate()
            Try
                strRemoteSubDir = folderName
                ' Local mirror path; for example, client 3 and Images give
                ' StartupPath\Client3\Images. A missing folder throws and is reported in the
                ' status bar.
                For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\" & folderName)
                    Dim strExt As String = Path.GetExtension(CurrentFile).Replace(".", "")
                    With lvwWebFileList.Items.Add(Path.GetFileNameWithoutExtension(CurrentFile))
                        If ImageList1.Images.ContainsKey(strExt & ".ico") Then
                            .ImageKey = strExt & ".ico"
                        Else
                            .ImageKey = "unk.ico"
                        End If
                        .SubItems.Add(strExt)
                        .SubItems.Add(My.Computer.FileSystem.GetFileInfo(CurrentFile).Length)
                    End With
                Next
                ToolStripStatusLabel1.Text = "Folder reading ok. Files are listed."
            Catch ex As Exception
                ToolStripStatusLabel1.Text = "Error in folder reading. Please try again."
                ExLogger("frmWebFolder_ReadFiles2", Err, ex)
            End Try
            ' Placed outside the Try, so it pairs with BeginUpdate even when the read fails.
            lvwWebFileList.EndUpdate()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Renames only the first checked item, in the folder last listed. The old extension is kept,
    ''' so typing report for a.pdf gives report.pdf.
    ''' </summary>
    Private Sub btnFileRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileRename.Click
        If lvwWebFileList.CheckedItems.Count = 0 Then
            MsgBox("Select file to rename!", MsgBoxStyle.Information, "No file selected")
            Exit Sub
        End If
        Dim fileNewName As String = InputBox("Choose new file name:", "File rename", "")
        Cursor.Current = Cursors.WaitCursor
        ' InputBox returns an empty string on Cancel, so nothing is renamed, but the list is still
        ' reloaded below.
        If fileNewName.Length > 0 Then
            Try
                ToolStripStatusLabel1.Text = "...renaming file"
                Me.Update()
                If eWorkingMode = WorkingMode.Online Then
                    ' ("." & ext).TrimEnd(".") gives .txt for txt and an empty string when there
                    ' is no extension, so a file named readme stays readme.
                    ftpC.FtpRename(strRemoteDir & "/" & strRemoteSubDir & "/" & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c) _
                        , strRemoteDir & "/" & strRemoteSubDir & "/" & fileNewName & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c))
                ElseIf eWorkingMode = WorkingMode.Offline Then
                    ' RenameFile takes only the new name and keeps the file in its folder.
                    My.Computer.FileSystem.RenameFile(Application.StartupPath & "\Client" & iClientID & "\" & strRemoteSubDir & "\" & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c) _
                        , fileNewName & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c))
                End If
                ToolStripStatusLabel1.Text = "File name successfuly changed!"
            Catch ex As Exception
                ToolStripStatusLabel1.Text = "File name not changed. Error: " & ex.Message
                ExLogger("frmWebFolder_btnFileRename_Click", Err, ex)
            End Try
        End If
        Cursor.Current = Cursors.Default
        ' The list is reloaded even after a failure, so the view shows the folder as it now is.
        ReadFiles(strRemoteSubDir)
    End Sub

    ''' <summary>
    ''' Deletes every checked item in the current folder, then reloads the list.
    ''' </summary>
    Private Sub btnFileDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileDelete.Click
        If lvwWebFileList.CheckedItems.Count = 0 Then
            MsgBox("Select file(s) to delete!", MsgBoxStyle.Information, "No file selected")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' The count is fixed when the loop starts. Each pass works on CheckedItems(0) and unchecks
        ' it at the end, so the next checked item moves up to index 0; with A, B and C checked,
        ' the passes take A, B and C in turn.
        For li As Integer = 0 To lvwWebFileList.CheckedItems.Count - 1
            Try
                ToolStripStatusLabel1.Text = "...deleting file: " & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c)
                Me.Update()
                If eWorkingMode = WorkingMode.Online Then
                    ftpC.FtpDelete(strRemoteDir & "/" & strRemoteSubDir & "/" & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c))
                ElseIf eWorkingMode = WorkingMode.Offline Then
                    ' AllDialogs shows the system confirmation and progress dialogs. Cancelling
                    ' one raises an exception, which is logged like any other failure.
                    My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\Client" & iClientID & "\" & strRemoteSubDir & "\" & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c), FileIO.UIOption.AllDialogs, FileIO.RecycleOption.DeletePermanently)
                End If
                ToolStripStatusLabel1.Text = "File:" & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c) & " successfuly deleted!"
            Catch ex As Exception
                ToolStripStatusLabel1.Text = "File not deleted. Error: " & ex.Message
                ExLogger("frmWebFolder_btnFileDelete_Click", Err, ex)
            End Try
            ' The item is unchecked whether or not the delete succeeded, so a failure moves on to
            ' the next item instead of retrying the same one.
            lvwWebFileList.CheckedItems(0).Checked = False
            lvwWebFileList.Refresh()
            Me.Update()
        Next
        Cursor.Current = Cursors.Default
        ' Reloads the list after all deletions so the removed files drop out of view.
        ReadFiles(strRemoteSubDir)
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        ' Downloading only applies online, since it copies files from the server into the local
        ' mirror.
        If eWorkingMode = WorkingMode.Offline Then Exit Sub
        If lvwWebFileList.CheckedItems.Count = 0 Then
            MsgBox("Select file(s) to download!", MsgBoxStyle.Information, "No file selected")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ' Uses the same index-0 pattern as delete: each pass takes the first checked item and
        ' unchecks it afterwards.
        For li As Integer = 0 To lvwWebFileList.CheckedItems.Count - 1
            Try
                ToolStripStatusLabel1.Text = "...downloading file: " & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c)
                Me.Update()
                ' The local target is the matching mirror folder, StartupPath\Client<id>\<current
                ' folder>\<name>.
                ftpC.Download(strRemoteDir & "/" & strRemoteSubDir & "/" & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c), Application.StartupPath & "\Client" & iClientID & "\" & strRemoteSubDir & "\" & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c), False)
                ToolStripStatusLabel1.Text = "File:" & lvwWebFileList.CheckedItems(0).SubItems(0).Text & ("." & lvwWebFileList.CheckedItems(0).SubItems(1).Text).TrimEnd("."c) & " successfuly downloaded!"
            Catch ex As Exception
                ToolStripStatusLabel1.Text = "File not downloaded. Error: " & ex.Message
                ExLogger("frmWebFolder_btnFileDownload_Click", Err, ex)
            End Try
            lvwWebFileList.CheckedItems(0).Checked = False
            lvwWebFileList.Refresh()
            Me.Update()
        Next
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Lets the user pick several files and sends each one to the current folder, by FTP when
    ''' online or by a local copy when offline, then reloads the list.
    ''' </summary>
    Private Sub btnUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpload.Click
        Dim ofd As New OpenFileDialog
        With ofd
            .AddExtension = True
            .CheckFileExists = True
            .Filter = "All files (*.*)|*.*"
            .InitialDirectory = System.IO.Directory.GetCurrentDirectory
            .Multiselect = True
            .Title = "Select file(s)"
        End With
        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Cursor.Current = Cursors.WaitCursor
            For Each selectedFile As String In ofd.FileNames
                ' Each file has its own Try, so one failure is logged and the remaining files are
                ' still sent.
                Try
                    ToolStripStatusLabel1.Text = "...uploading file: " & System.IO.Path.GetFileName(selectedFile)
                    Me.Update()
                    If eWorkingMode = WorkingMode.Online Then
                        ftpC.Upload(selectedFile, strRemoteDir & "/" & strRemoteSubDir & "/" & System.IO.Path.GetFileName(selectedFile))
                    ElseIf eWorkingMode = WorkingMode.Offline Then
                        ' File.Copy without an overwrite flag throws when the name already exists;
                        ' the exception is caught and its message shown.
                        File.Copy(selectedFile, Application.StartupPath & "\Client" & iClientID & "\" & strRemoteSubDir & "/" & System.IO.Path.GetFileName(selectedFile))
                    End If
                    ToolStripStatusLabel1.Text = "File: " & System.IO.Path.GetFileName(selectedFile) & " successfuly uploaded!"
                Catch ex As Exception
                    ToolStripStatusLabel1.Text = "File not uploaded. Error: " & ex.Message
                    ExLogger("frmWebFolder_btnUpload_Click", Err, ex)
                End Try
                Me.Update()
            Next
            Cursor.Current = Cursors.Default
            ' Reloads the list only when the dialog was confirmed.
            ReadFiles(strRemoteSubDir)
        End If
    End Sub

    ''' <summary>
    ''' Switches the mode and relists the same folder from the other source, so the list shows
    ''' either the server copy or the local copy of that folder.
    ''' </summary>
    Private Sub chkOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOffline.Click
        GroupBoxOffline.Enabled = chkOffline.Checked
        If chkOffline.Checked Then
            eWorkingMode = WorkingMode.Offline
        Else
            eWorkingMode = WorkingMode.Online
        End If
        ReadFiles(strRemoteSubDir)
    End Sub

    ''' <summary>
    ''' For Outbox, Ordering, Images and Settings, downloads server files that are missing locally,
    ''' then deletes local files the server does not list; Backup is left alone. Each folder has its
    ''' own Try, so a failure in one folder does not stop the others.
    ''' </summary>
    Private Sub btnOffLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffLoad.Click
        Cursor.Current = Cursors.WaitCursor
        ToolStripStatusLabel1.Text = "...downloading files from web"
        Me.Update()
        Dim filesOnWeb As String = ""
        '--- check Outbox
        Try
            Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strRemoteDir & "/Outbox/")
            Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
            ' For example, server files a.txt and b.txt give /a.txt/b.txt/; a local a.txt matches
            ' /a.txt/, while a server file ba.txt would not match a local a.txt.
            filesOnWeb = "/"
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                ' filesOnWeb holds this folder's server names, each closed by a slash, which no
                ' file name holds, so the checks below match whole names only.
                filesOnWeb &= ftpFile.Filename & "/"
                Dim localFile As String = LocalFilePath(Application.StartupPath & "\Client" & iClientID & "\Outbox", ftpFile.Filename)
                ' A local file that already has the same name is left as it is, whatever its
                ' content. Names that LocalFilePath rejects are skipped.
                If localFile IsNot Nothing AndAlso Not File.Exists(localFile) Then
                    ftpC.Download(ftpFile.FullName, localFile, True)
                End If
            Next
            ' Local deletion runs only after the server listing has succeeded, because a listing
            ' error jumps to the Catch first. The Contains test is case-sensitive.
            For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\Outbox")
                If Not filesOnWeb.Contains("/" & Path.GetFileName(CurrentFile) & "/") Then
                    File.Delete(CurrentFile)
                End If
            Next
        Catch ex As Exception
            ExLogger("frmWebFolder_btnOffLoad_Click", Err, ex)
        End Try
        '--- check Ordering
        Try
            Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strRemoteDir & "/Ordering/")
            Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
            ' The list is reset for each folder, so names found in Outbox cannot keep an Ordering
            ' file from being deleted.
            filesOnWeb = "/"
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                filesOnWeb &= ftpFile.Filename & "/"
                Dim localFile As String = LocalFilePath(Application.StartupPath & "\Client" & iClientID & "\Ordering", ftpFile.Filename)
                If localFile IsNot Nothing AndAlso Not File.Exists(localFile) Then
                    ftpC.Download(ftpFile.FullName, localFile, True)
                End If
            Next
            For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\Ordering")
                If Not filesOnWeb.Contains("/" & Path.GetFileName(CurrentFile) & "/") Then
                    File.Delete(CurrentFile)
                End If
            Next
        Catch ex As Exception
            ExLogger("frmWebFolder_btnOffLoad_Click2", Err, ex)
        End Try
        '--- check Images
        Try
            Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strRemoteDir & "/Images/")
            Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
            filesOnWeb = "/"
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                filesOnWeb &= ftpFile.Filename & "/"
                Dim localFile As String = LocalFilePath(Application.StartupPath & "\Client" & iClientID & "\Images", ftpFile.Filename)
                If localFile IsNot Nothing AndAlso Not File.Exists(localFile) Then
                    ftpC.Download(ftpFile.FullName, localFile, True)
                End If
            Next
            For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\Images")
                If Not filesOnWeb.Contains("/" & Path.GetFileName(CurrentFile) & "/") Then
                    File.Delete(CurrentFile)
                End If
            Next
        Catch ex As Exception
            ExLogger("frmWebFolder_btnOffLoad_Click3", Err, ex)
        End Try
        '--- check Settings
        Try
            Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strRemoteDir & "/Settings/")
            Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
            filesOnWeb = "/"
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                filesOnWeb &= ftpFile.Filename & "/"
                Dim localFile As String = LocalFilePath(Application.StartupPath & "\Client" & iClientID & "\Settings", ftpFile.Filename)
                If localFile IsNot Nothing AndAlso Not File.Exists(localFile) Then
                    ftpC.Download(ftpFile.FullName, localFile, True)
                End If
            Next
            For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\Settings")
                If Not filesOnWeb.Contains("/" & Path.GetFileName(CurrentFile) & "/") Then
                    File.Delete(CurrentFile)
                End If
            Next
        Catch ex As Exception
            ExLogger("frmWebFolder_btnOffLoad_Click4", Err, ex)
        End Try
        Cursor.Current = Cursors.Default
        ' Relists the current folder in whichever mode is active, so in offline mode the refreshed
        ' mirror is shown.
        ReadFiles(strRemoteSubDir)
    End Sub

    ''' <summary>
    ''' Mirrors in the other direction for the same four folders: uploads local files missing on the
    ''' server, then deletes server files that have no local copy. boolFailed records whether any
    ''' folder threw, so the final status reports failure even when other folders succeeded.
    ''' </summary>
    Private Sub btnOffSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffSave.Click
        Cursor.Current = Cursors.WaitCursor
        ToolStripStatusLabel1.Text = "...uploading files to web"
        Me.Update()
        Dim filesOnWeb As String = ""
        Dim boolFailed As Boolean = False
        '--- check Outbox
        Try
            Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strRemoteDir & "/Outbox/")
            Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
            filesOnWeb = "/"
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                filesOnWeb &= ftpFile.Filename & "/"
            Next
            For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\Outbox")
                If Not filesOnWeb.Contains("/" & Path.GetFileName(CurrentFile) & "/") Then
                    ' Each missing file goes to root/Outbox/<name>.
                    ftpC.Upload(CurrentFile, strRemoteDir & "/Outbox/" & Path.GetFileName(CurrentFile))
                End If
            Next
            ' listDir is the listing taken before the uploads, so files just uploaded are never
            ' candidates for deletion here.
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                ' The local check uses the server name as given, under
                ' StartupPath\Client<id>\Outbox.
                If Not File.Exists(Application.StartupPath & "\Client" & iClientID & "\Outbox\" & ftpFile.Filename) Then
                    ftpC.FtpDelete(ftpFile.FullName)
                End If
            Next
        Catch ex As Exception
            ExLogger("frmWebFolder_btnOffSave_Click", Err, ex)
            boolFailed = True
        End Try
        '--- check Ordering
        Try
            Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strRemoteDir & "/Ordering/")
            Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
            filesOnWeb = "/"
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                filesOnWeb &= ftpFile.Filename & "/"
            Next
            For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\Ordering")
                If Not filesOnWeb.Contains("/" & Path.GetFileName(CurrentFile) & "/") Then
                    ftpC.Upload(CurrentFile, strRemoteDir & "/Ordering/" & Path.GetFileName(CurrentFile))
                End If
            Next
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                If Not File.Exists(Application.StartupPath & "\Client" & iClientID & "\Ordering\" & ftpFile.Filename) Then
                    ftpC.FtpDelete(ftpFile.FullName)
                End If
            Next
        Catch ex As Exception
            ExLogger("frmWebFolder_btnOffSave_Click2", Err, ex)
            boolFailed = True
        End Try
        '--- check Images
        Try
            Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strRemoteDir & "/Images/")
            Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
            filesOnWeb = "/"
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                filesOnWeb &= ftpFile.Filename & "/"
            Next
            For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\Images")
                If Not filesOnWeb.Contains("/" & Path.GetFileName(CurrentFile) & "/") Then
                    ftpC.Upload(CurrentFile, strRemoteDir & "/Images/" & Path.GetFileName(CurrentFile))
                End If
            Next
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                If Not File.Exists(Application.StartupPath & "\Client" & iClientID & "\Images\" & ftpFile.Filename) Then
                    ftpC.FtpDelete(ftpFile.FullName)
                End If
            Next
        Catch ex As Exception
            ExLogger("frmWebFolder_btnOffSave_Click3", Err, ex)
            boolFailed = True
        End Try
        '--- check Settings
        Try
            Dim ftpDir As FTPdirectory = ftpC.ListDirectoryDetail(strRemoteDir & "/Settings/")
            Dim listDir As System.Collections.Generic.List(Of FTPfileInfo) = ftpDir.GetFiles
            filesOnWeb = "/"
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                filesOnWeb &= ftpFile.Filename & "/"
            Next
            For Each CurrentFile As String In System.IO.Directory.GetFiles(Application.StartupPath & "\Client" & iClientID & "\Settings")
                If Not filesOnWeb.Contains("/" & Path.GetFileName(CurrentFile) & "/") Then
                    ftpC.Upload(CurrentFile, strRemoteDir & "/Settings/" & Path.GetFileName(CurrentFile))
                End If
            Next
            For Each ftpFile As Utilities.FTP.FTPfileInfo In listDir
                If Not File.Exists(Application.StartupPath & "\Client" & iClientID & "\Settings\" & ftpFile.Filename) Then
                    ftpC.FtpDelete(ftpFile.FullName)
                End If
            Next
        Catch ex As Exception
            ExLogger("frmWebFolder_btnOffSave_Click4", Err, ex)
            boolFailed = True
        End Try
        ToolStripStatusLabel1.Text = "Uploading files complete!"
        ' Replaces the success message set just above whenever any folder threw.
        If boolFailed Then ToolStripStatusLabel1.Text = "Uploading files failed. Please try again."
        Me.Update()
        Cursor.Current = Cursors.Default
    End Sub

End Class
