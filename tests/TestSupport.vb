Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

' Every test works in the one program folder (Clients.ini, Client<id>\...), so none may run beside
' another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module TestSupport
    Friend ReadOnly ProgramFolder As String = Application.StartupPath
    ' "webfolder" and "wrongpass" as PrivateKey stores them (README's openssl command).
    Friend Const Password As String = "J8SdOG2SiazWnlvqdJ9XTw=="
    Friend Const WrongPassword As String = "AG9Uy0FHbwEH08Jx2vdmgw=="
    Friend ReadOnly Folders As String() = {"Outbox", "Ordering", "Images", "Settings", "Backup"}

    ''' <summary>
    ''' Writes Clients.ini beside the program: client n uses passwords(n - 1), and all use
    ''' the remote dir /client1 on host.
    ''' </summary>
    Friend Sub WriteClientsIni(ByVal host As String, ByVal ParamArray passwords As String())
        Dim ini As New Text.StringBuilder
        For i As Integer = 1 To passwords.Length
            ini.AppendLine("[Client" & i & "]")
            ini.AppendLine("ClientName=Client " & i & vbLf & "NetStart=False" & vbLf & "RemoteHost=127.0.0.1" & vbLf & "LocalPort=1502" & vbLf & "RemotePort=1503" & vbLf & "NetSyncStart=False" & vbLf & "NetSyncOption=on software load")
            ini.AppendLine("NetSyncHostName=" & host & vbLf & "NetSyncRemoteDir=/client1" & vbLf & "NetSyncUserName=ixdelix")
            ini.AppendLine("NetSyncPassword=" & passwords(i - 1) & vbLf & "NetPassiveMode=True")
        Next
        File.WriteAllText(Path.Combine(ProgramFolder, "Clients.ini"), ini.ToString)
    End Sub

    ''' <summary>
    ''' Runs click and hands the first modal window it opens to answer, which must close it.
    ''' Returns that window, or Nothing if none opened.
    ''' </summary>
    Friend Function Answer(ByVal click As Action, ByVal answerWith As Action(Of Form)) As Form
        Dim found As Form = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           If f.Modal AndAlso f.Visible Then
                                               timer.Stop()
                                               found = f
                                               answerWith(f)
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            click()
        End Using
        Return found
    End Function

    Friend Function FindControl(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso match(CType(c, T)) Then Return CType(c, T)
            Dim inner As T = FindControl(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' A user's click on a control that has no PerformClick, such as a CheckBox.
    ''' </summary>
    Friend Sub ClickOn(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub
End Module

''' <summary>
''' Debian's pyftpdlib on a free loopback port, serving a temporary folder for the whole test class.
''' </summary>
Public Class FtpServer
    Implements IDisposable
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "ixdelix-ftp-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly Host As String
    Private ReadOnly server As Process

    Public Sub New()
        Directory.CreateDirectory(Root)
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Host = "ftp://127.0.0.1:" & port
        server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p " & port & " -u ixdelix -P webfolder -d " & Root & " -w") With {.UseShellExecute = False, .RedirectStandardError = True})
        ' Its log is read and dropped, so that a full pipe never stops it.
        server.BeginErrorReadLine()
        For tries As Integer = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Empties client 1's remote dir and local copy, then makes the remote folders given.
    ''' </summary>
    Public Sub Reset(ByVal ParamArray remoteFolders As String())
        For Each dir As String In {Path.Combine(Root, "client1"), Path.Combine(ProgramFolder, "Client1")}
            If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Next
        For Each folderName As String In Folders
            Directory.CreateDirectory(Path.Combine(ProgramFolder, "Client1", folderName))
        Next
        For Each folderName As String In remoteFolders
            Directory.CreateDirectory(Path.Combine(Root, "client1", folderName))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        Directory.Delete(Root, True)
    End Sub
End Class
