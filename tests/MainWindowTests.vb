Imports System.IO

''' <summary>
''' Show raises the form's Load event, and DoEvents drains the queued window messages, so the form
''' has finished loading before any assertion reads its controls.
''' </summary>
Public Class MainWindowTests
    Private Function ShowMainWindow() As frmServer
        Dim form As New frmServer
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub MainWindowOpensWithItsClientGroups()
        ' Checks the designer layout: the eighth group box carries its caption, and the third
        ' reset button sits inside the third group rather than on the form.
        Using form As frmServer = ShowMainWindow()
            Assert.True(form.Visible)
            Assert.Equal("Client 8", form.GroupBox8.Text)
            Assert.Same(form.GroupBox3, form.btnReset3.Parent)
        End Using
    End Sub

    <Fact>
    Public Sub LoadListsTheClientsAndMakesTheirLocalFolders()
        WriteClientsIni("ftp://127.0.0.1:1", Password, Password, Password)
        ' The Client3 folder is removed first, so finding its five subfolders afterwards proves
        ' this load made them and not an earlier run.
        If Directory.Exists(Path.Combine(ProgramFolder, "Client3")) Then Directory.Delete(Path.Combine(ProgramFolder, "Client3"), True)
        Using form As frmServer = ShowMainWindow()
            Assert.Equal({"1", "2", "3"}, form.cboClients.Items.Cast(Of String))
            Assert.Equal("1", form.cboClients.SelectedItem)
        End Using
        For Each folderName As String In Folders
            Assert.True(Directory.Exists(Path.Combine(ProgramFolder, "Client3", folderName)), folderName)
        Next
    End Sub

    <Fact>
    Public Sub MissingClientsIniIsLoggedAndWebFolderOpensNothing()
        ' ErrorLog.txt is deleted too, so the Contains check sees only what this load appended
        ' through ExLogger.
        File.Delete(Path.Combine(ProgramFolder, "Clients.ini"))
        File.Delete(Path.Combine(ProgramFolder, "ErrorLog.txt"))
        Using form As frmServer = ShowMainWindow()
            Assert.True(form.Visible)
            Assert.Equal(0, form.cboClients.Items.Count)
            Assert.Contains("frmServer_Load", File.ReadAllText(Path.Combine(ProgramFolder, "ErrorLog.txt")))
            ' Answer returns Nothing when the click opens no modal window; the close handler only
            ' guards against one appearing.
            Assert.Null(Answer(AddressOf form.btnWebFolder.PerformClick, Sub(f) f.Close()))
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub WebFolderOpensForTheChosenClient()
        WriteClientsIni("ftp://127.0.0.1:1", Password, Password)
        Using form As frmServer = ShowMainWindow()
            form.cboClients.SelectedItem = "2"
            Dim clientID As Object = Nothing
            Dim status As String = Nothing
            Dim dialog As Form = Answer(AddressOf form.btnWebFolder.PerformClick,
                                        Sub(f)
                                            ' iClientID is private, so reflection reads it; the
                                            ' values are captured before Close is pressed, because
                                            ' the dialog is disposed afterwards.
                                            clientID = GetType(frmWebFolder).GetField("iClientID", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                            status = CType(f, frmWebFolder).ToolStripStatusLabel1.Text
                                            CType(f, frmWebFolder).btnClose.PerformClick()
                                        End Sub)
            Assert.IsType(Of frmWebFolder)(dialog)
            Assert.Equal(2S, clientID)
            Assert.Equal("Ready...", status)
            Assert.True(dialog.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub SettingsEditOpensClientSettingsThatOkAndBackClose()
        Using form As frmServer = ShowMainWindow()
            ' The same dialog is opened twice, once ended by OK and once by Cancel; Controls(name)
            ' finds the button by its Name among the dialog's direct children.
            For Each buttonName As String In {"btnOK", "btnCancel"}
                Dim dialog As Form = Answer(AddressOf form.btnSettingsEdit.PerformClick,
                                            Sub(f) CType(f.Controls(buttonName), Button).PerformClick())
                Assert.Equal("Client settings", dialog.Text)
                Assert.True(dialog.IsDisposed)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        ' No Using block here: the Exit item must close and dispose the form itself, which
        ' IsDisposed then shows.
        Dim form As frmServer = ShowMainWindow()
        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
