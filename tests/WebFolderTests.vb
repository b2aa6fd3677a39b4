Imports System.IO

''' <summary>
''' One FtpServer is shared by all tests of the class, while a new test object, and so the
''' constructor, runs for each test: client 1's remote and local folders are emptied and rebuilt
''' with all five folders, and Clients.ini is rewritten with client 1 holding the right password and
''' client 2 the wrong one.
''' </summary>
Public Class WebFolderTests
    Implements IClassFixture(Of FtpServer)
    Private ReadOnly server As FtpServer

    Public Sub New(ByVal ftp As FtpServer)
        server = ftp
        server.Reset(Folders)
        WriteClientsIni(server.Host, Password, WrongPassword)
    End Sub

    ''' <summary>
    ''' Client 1's remote dir is /client1 on the server, so its files lie under the server's
    ''' Root\client1; the local copy lies under Client1 beside the program.
    ''' </summary>
    Private Function RemoteFile(ByVal folderName As String, ByVal fileName As String) As String
        Return Path.Combine(server.Root, "client1", folderName, fileName)
    End Function

    Private Function LocalFile(ByVal folderName As String, ByVal fileName As String) As String
        Return Path.Combine(ProgramFolder, "Client1", folderName, fileName)
    End Function

    ''' <summary>
    ''' Names are sorted so the assertions don't depend on the order the file system returns them
    ''' in.
    ''' </summary>
    Private Function Names(ByVal dir As String) As String()
        Return Directory.GetFiles(dir).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n).ToArray
    End Function

    ''' <summary>
    ''' The list as "name.ext size", sorted.
    ''' </summary>
    Private Function Listed(ByVal form As frmWebFolder) As String()
        ' The list shows the name without extension, the extension and the size in separate
        ' columns; joining them and trimming the trailing dot turns a file without extension back
        ' into its name, e.g. "report", "" and "5" give "report 5", while "photo", "jpg" and "3"
        ' give "photo.jpg 3".
        Return form.lvwWebFileList.Items.Cast(Of ListViewItem).Select(Function(i) (i.Text & "." & i.SubItems(1).Text).TrimEnd("."c) & " " & i.SubItems(2).Text).OrderBy(Function(n) n).ToArray
    End Function

    Private Sub CheckFiles(ByVal form As frmWebFolder, ByVal ParamArray fileNames As String())
        For Each item As ListViewItem In form.lvwWebFileList.Items
            ' Sets every item's check box, so files not named are unchecked, using the same name
            ' join as Listed.
            item.Checked = fileNames.Contains((item.Text & "." & item.SubItems(1).Text).TrimEnd("."c))
        Next
    End Sub

    Private Function OpenWebFolder(ByVal clientID As String) As frmWebFolder
        Dim form As New frmWebFolder(clientID)
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Function Connect() As frmWebFolder
        Dim form As frmWebFolder = OpenWebFolder("1")
        form.btnConnect.PerformClick()
        Return form
    End Function

    Private Sub GoOffline(ByVal form As frmWebFolder)
        ' A check box has no PerformClick, so the click goes through OnClick; each call toggles
        ' offline mode, and a second call returns online.
        ClickOn(form.chkOffline)
    End Sub

    Private Sub AnswerInputBox(ByVal click As Action, ByVal text As String)
        ' Fills the first text box in the input box and presses its OK button, which ends the
        ' modal prompt that Answer waits on.
        Answer(click, Sub(f)
                          FindControl(Of TextBox)(f, Function(t) True).Text = text
                          FindControl(Of Button)(f, Function(b) b.Text = "OK").PerformClick()
                      End Sub)
    End Sub

    <Fact>
    Public Sub ConnectListsTheOutbox()
        ' The three contents are 5, 3 and 1 bytes long, which are the sizes expected in the list.
        File.WriteAllText(RemoteFile("Outbox", "report.txt"), "hello")
        File.WriteAllText(RemoteFile("Outbox", "photo.jpg"), "jpg")
        File.WriteAllText(RemoteFile("Outbox", "data.xyz"), "x")
        Using form As frmWebFolder = Connect()
            Assert.Equal("Web folder reading ok. Files are listed.", form.ToolStripStatusLabel1.Text)
            Assert.Equal({"data.xyz 1", "photo.jpg 3", "report.txt 5"}, Listed(form))
            ' Sorted by name, the icon keys follow the extension, and an extension without its own
            ' icon, here xyz, gets unk.ico.
            Assert.Equal({"unk.ico", "jpg.ico", "txt.ico"}, form.lvwWebFileList.Items.Cast(Of ListViewItem).OrderBy(Function(i) i.Text).Select(Function(i) i.ImageKey))
            Assert.True(form.GroupBox3.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub BuildMakesTheMissingFoldersOfAWrongStructure()
        ' Only Outbox exists remotely, so four folders are missing; after building, the remote dir
        ' must hold exactly the five folders of Folders.
        server.Reset("Outbox")
        Using form As frmWebFolder = Connect()
            Assert.Equal("Not connected. Your web folder structure is wrong.", form.ToolStripStatusLabel1.Text)
            Assert.True(form.btnBuildStructure.Visible)
            form.btnBuildStructure.PerformClick()
            Assert.Equal("Connected.", form.ToolStripStatusLabel1.Text)
            Assert.False(form.btnBuildStructure.Visible)
        End Using
        Assert.Equal(Folders.OrderBy(Function(n) n), Directory.GetDirectories(Path.Combine(server.Root, "client1")).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(n) n))
    End Sub

    <Fact>
    Public Sub EachFolderButtonListsItsFolder()
        For Each folderName As String In Folders
            File.WriteAllText(RemoteFile(folderName, "in" & folderName & ".txt"), "")
        Next
        Using form As frmWebFolder = Connect()
            ' Each radio button's Text is also its folder's name; Outbox comes last so switching
            ' back to the starting folder is covered too.
            For Each button As RadioButton In {form.rbOrdering, form.rbImages, form.rbSettings, form.rbBackup, form.rbOutbox}
                button.PerformClick()
                Assert.Equal({"in" & button.Text & ".txt 0"}, Listed(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RenameChangesTheCheckedFileOnlineAndOffline()
        ' The extensionless remote file keeps its 5-byte size under the new name, while offline
        ' the typed name "moved" comes out as moved.txt, with the old extension kept.
        File.WriteAllText(RemoteFile("Outbox", "report"), "hello")
        File.WriteAllText(LocalFile("Outbox", "local.txt"), "local")
        Using form As frmWebFolder = Connect()
            CheckFiles(form, "report")
            AnswerInputBox(AddressOf form.btnFileRename.PerformClick, "renamed")
            Assert.Equal({"renamed 5"}, Listed(form))
            GoOffline(form)
            CheckFiles(form, "local.txt")
            AnswerInputBox(AddressOf form.btnFileRename.PerformClick, "moved")
            Assert.Equal({"moved.txt 5"}, Listed(form))
        End Using
        Assert.Equal({"renamed"}, Names(Path.Combine(server.Root, "client1", "Outbox")))
        Assert.Equal({"moved.txt"}, Names(Path.Combine(ProgramFolder, "Client1", "Outbox")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheCheckedFilesOnlineAndOffline()
        ' Both sides hold the same three files; online removes a.txt and b from the server only,
        ' offline removes a.txt and keep.txt locally, so each side ends with the file the other
        ' mode left alone.
        For Each fileName As String In {"a.txt", "b", "keep.txt"}
            File.WriteAllText(RemoteFile("Outbox", fileName), "")
            File.WriteAllText(LocalFile("Outbox", fileName), "")
        Next
        Using form As frmWebFolder = Connect()
            CheckFiles(form, "a.txt", "b")
            form.btnFileDelete.PerformClick()
            Assert.Equal({"keep.txt 0"}, Listed(form))
            GoOffline(form)
            CheckFiles(form, "a.txt", "keep.txt")
            form.btnFileDelete.PerformClick()
            Assert.Equal({"b 0"}, Listed(form))
        End Using
        Assert.Equal({"keep.txt"}, Names(Path.Combine(server.Root, "client1", "Outbox")))
        Assert.Equal({"b"}, Names(Path.Combine(ProgramFolder, "Client1", "Outbox")))
    End Sub

    <Fact>
    Public Sub DownloadCopiesTheCheckedFilesIntoTheLocalCopy()
        For Each fileName As String In {"a.txt", "b.txt", "c"}
            ' Each file holds its own name, so reading back "c" proves the right content was
            ' saved, not only the name.
            File.WriteAllText(RemoteFile("Images", fileName), fileName)
        Next
        Using form As frmWebFolder = Connect()
            form.rbImages.PerformClick()
            CheckFiles(form, "a.txt", "c")
            form.btnDownload.PerformClick()
        End Using
        Assert.Equal({"a.txt", "c"}, Names(Path.Combine(ProgramFolder, "Client1", "Images")))
        Assert.Equal("c", File.ReadAllText(LocalFile("Images", "c")))
    End Sub

    <Fact>
    Public Sub UploadSendsTheChosenFilesOnlineAndOffline()
        Dim chosen As String = Path.Combine(server.Root, "chosen")
        Directory.CreateDirectory(chosen)
        File.WriteAllText(Path.Combine(chosen, "a.txt"), "a")
        File.WriteAllText(Path.Combine(chosen, "b.txt"), "b")
        ' The current directory is process-wide, so it is restored in Finally to keep it from
        ' leaking into later tests.
        Dim before As String = Directory.GetCurrentDirectory
        ' The file dialog opens in the current directory.
        Directory.SetCurrentDirectory(chosen)
        Try
            Using form As frmWebFolder = Connect()
                For Each mode As String In {"online", "offline"}
                    If mode = "offline" Then GoOffline(form)
                    Answer(AddressOf form.btnUpload.PerformClick,
                           Sub(f)
                               ' The editable combo box is the file name field; two quoted names
                               ' select both files at once, and Open ends the dialog.
                               FindControl(Of ComboBox)(f, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = """a.txt"" ""b.txt"""
                               FindControl(Of Button)(f, Function(b) b.Text = "Open").PerformClick()
                           End Sub)
                    ' The same two one-byte files are expected in the list after each mode, and
                    ' afterwards in both the remote and the local Outbox.
                    Assert.Equal({"a.txt 1", "b.txt 1"}, Listed(form))
                Next
            End Using
        Finally
            Directory.SetCurrentDirectory(before)
        End Try
        Assert.Equal({"a.txt", "b.txt"}, Names(Path.Combine(server.Root, "client1", "Outbox")))
        Assert.Equal({"a.txt", "b.txt"}, Names(Path.Combine(ProgramFolder, "Client1", "Outbox")))
    End Sub

    <Fact>
    Public Sub OfflineListsTheLocalCopy()
        File.WriteAllText(RemoteFile("Outbox", "remote.txt"), "")
        File.WriteAllText(LocalFile("Outbox", "local.txt"), "")
        Using form As frmWebFolder = Connect()
            GoOffline(form)
            Assert.True(form.GroupBoxOffline.Enabled)
            Assert.Equal({"local.txt 0"}, Listed(form))
            ' Toggling back online lists the server's Outbox again instead of the local one.
            GoOffline(form)
            Assert.Equal({"remote.txt 0"}, Listed(form))
        End Using
    End Sub

    ''' <summary>
    ''' Local names that are part of a server name (ata.txt in data.txt), or that stand on the
    ''' server in another folder, must still go.
    ''' </summary>
    <Fact>
    Public Sub OfflineLoadBringsTheLocalCopyInLineWithTheServer()
        ' Expected after loading: data.txt arrives with the 6-byte server text, while the local
        ' same.txt keeps its 5-byte "local" content; ata.txt and Ordering's data.txt go, Settings
        ' gains setup.ini, and Backup's old.txt stays though the server lacks it.
        File.WriteAllText(RemoteFile("Outbox", "data.txt"), "server")
        File.WriteAllText(RemoteFile("Outbox", "same.txt"), "server")
        File.WriteAllText(RemoteFile("Settings", "setup.ini"), "server")
        File.WriteAllText(LocalFile("Outbox", "ata.txt"), "")
        File.WriteAllText(LocalFile("Outbox", "same.txt"), "local")
        File.WriteAllText(LocalFile("Ordering", "data.txt"), "")
        File.WriteAllText(LocalFile("Backup", "old.txt"), "")
        Using form As frmWebFolder = Connect()
            GoOffline(form)
            form.btnOffLoad.PerformClick()
            Assert.Equal({"data.txt 6", "same.txt 5"}, Listed(form))
        End Using
        Assert.Equal({"data.txt", "same.txt"}, Names(Path.Combine(ProgramFolder, "Client1", "Outbox")))
        Assert.Empty(Names(Path.Combine(ProgramFolder, "Client1", "Ordering")))
        Assert.Equal({"setup.ini"}, Names(Path.Combine(ProgramFolder, "Client1", "Settings")))
        Assert.Equal({"old.txt"}, Names(Path.Combine(ProgramFolder, "Client1", "Backup")))
    End Sub

    ''' <summary>
    ''' A local name that is part of a server name, or that stands on the server in an earlier
    ''' folder, must still be uploaded.
    ''' </summary>
    <Fact>
    Public Sub OfflineSavePushesTheLocalCopyToTheServer()
        ' Expected after saving: Outbox gains ata.txt, Ordering gains data.txt despite the same
        ' name in Outbox, Images loses gone.jpg because no local copy exists, and Backup keeps
        ' old.txt on the server.
        File.WriteAllText(RemoteFile("Outbox", "data.txt"), "")
        File.WriteAllText(RemoteFile("Images", "gone.jpg"), "")
        File.WriteAllText(RemoteFile("Backup", "old.txt"), "")
        File.WriteAllText(LocalFile("Outbox", "data.txt"), "")
        File.WriteAllText(LocalFile("Outbox", "ata.txt"), "")
        File.WriteAllText(LocalFile("Ordering", "data.txt"), "")
        Using form As frmWebFolder = Connect()
            GoOffline(form)
            form.btnOffSave.PerformClick()
            Assert.Equal("Uploading files complete!", form.ToolStripStatusLabel1.Text)
        End Using
        Assert.Equal({"ata.txt", "data.txt"}, Names(Path.Combine(server.Root, "client1", "Outbox")))
        Assert.Equal({"data.txt"}, Names(Path.Combine(server.Root, "client1", "Ordering")))
        Assert.Empty(Names(Path.Combine(server.Root, "client1", "Images")))
        Assert.Equal({"old.txt"}, Names(Path.Combine(server.Root, "client1", "Backup")))
    End Sub

    <Fact>
    Public Sub OfflineSaveReportsAFolderThatFailed()
        Using form As frmWebFolder = Connect()
            GoOffline(form)
            ' The remote Images folder is removed after connecting, so the save reaches that
            ' folder only then and is expected to report failure; the next test's constructor
            ' rebuilds it.
            Directory.Delete(Path.Combine(server.Root, "client1", "Images"))
            form.btnOffSave.PerformClick()
            Assert.Equal("Uploading files failed. Please try again.", form.ToolStripStatusLabel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesTheWebFolder()
        ' No Using block: the Close button must dispose the form itself.
        Dim form As frmWebFolder = Connect()
        form.btnClose.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub RenameDeleteAndDownloadWithNothingCheckedAsk()
        File.WriteAllText(RemoteFile("Outbox", "report.txt"), "hello")
        Using form As frmWebFolder = Connect()
            For Each button As Button In {form.btnFileRename, form.btnFileDelete, form.btnDownload}
                ' With nothing checked, each button is expected to show a box titled "No file
                ' selected"; the remote file surviving shows Delete did nothing.
                Assert.Equal("No file selected", Answer(AddressOf button.PerformClick, Sub(f) f.Close()).Text)
            Next
        End Using
        Assert.True(File.Exists(RemoteFile("Outbox", "report.txt")))
    End Sub

    <Fact>
    Public Sub WrongPasswordEndsInTheWrongStructureStatus()
        ' Client 2's password is the wrong one, and the failed login is expected to end in the
        ' same status as a wrong folder structure.
        Using form As frmWebFolder = OpenWebFolder("2")
            form.btnConnect.PerformClick()
            Assert.Equal("Not connected. Your web folder structure is wrong.", form.ToolStripStatusLabel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MissingClientsIniIsReported()
        ' The constructor rewrites Clients.ini before the next test, so deleting it here affects
        ' only this test.
        File.Delete(Path.Combine(ProgramFolder, "Clients.ini"))
        Using form As frmWebFolder = OpenWebFolder("1")
            Assert.Equal("Clients.ini file is missing or corrupted!", form.ToolStripStatusLabel1.Text)
        End Using
    End Sub
End Class
