' Stand-in for the outside Utilities.FTP library: an FTP client over the framework's
' System.Net.FtpWebRequest, with only the members this program calls.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

Namespace Global.Utilities.FTP
    Public Class FTPclient
        Public UsePassive As Boolean = True
        Private ReadOnly strHost As String
        Private ReadOnly oCredentials As NetworkCredential

        ''' <summary>
        ''' host is the server's address with its scheme, such as ftp://127.0.0.1:2121. Every path
        ''' passed to the other members is appended to it.
        ''' </summary>
        Public Sub New(ByVal host As String, ByVal user As String, ByVal password As String)
            strHost = host.TrimEnd("/"c)
            oCredentials = New NetworkCredential(user, password)
        End Sub

        Private Function CreateRequest(ByVal path As String, ByVal method As String) As FtpWebRequest
            Dim request As FtpWebRequest = CType(WebRequest.Create(strHost & path), FtpWebRequest)
            request.Method = method
            request.Credentials = oCredentials
            request.UsePassive = UsePassive
            request.KeepAlive = False
            Return request
        End Function

        Private Function GetResponse(ByVal path As String, ByVal method As String) As FtpWebResponse
            Return CType(CreateRequest(path, method).GetResponse(), FtpWebResponse)
        End Function

        ''' <summary>
        ''' Lists the files and folders of dir. A missing folder throws a WebException.
        ''' </summary>
        Public Function ListDirectoryDetail(ByVal dir As String) As FTPdirectory
            Using response As FtpWebResponse = GetResponse(dir, WebRequestMethods.Ftp.ListDirectoryDetails)
                Using reader As New StreamReader(response.GetResponseStream())
                    Return New FTPdirectory(reader.ReadToEnd(), dir)
                End Using
            End Using
        End Function

        Public Function FtpCreateDirectory(ByVal dir As String) As Boolean
            Try
                GetResponse(dir, WebRequestMethods.Ftp.MakeDirectory).Close()
                Return True
            Catch ex As WebException
                Return False
            End Try
        End Function

        Public Sub FtpRename(ByVal source As String, ByVal target As String)
            Dim request As FtpWebRequest = CreateRequest(source, WebRequestMethods.Ftp.Rename)
            request.RenameTo = target
            request.GetResponse().Close()
        End Sub

        Public Sub FtpDelete(ByVal path As String)
            GetResponse(path, WebRequestMethods.Ftp.DeleteFile).Close()
        End Sub

        Public Sub Download(ByVal remote As String, ByVal local As String, ByVal permitOverwrite As Boolean)
            If Not permitOverwrite AndAlso File.Exists(local) Then
                Throw New IOException("File " & local & " already exists.")
            End If
            Using response As FtpWebResponse = GetResponse(remote, WebRequestMethods.Ftp.DownloadFile)
                Using fs As FileStream = File.Create(local)
                    response.GetResponseStream().CopyTo(fs)
                End Using
            End Using
        End Sub

        Public Sub Upload(ByVal local As String, ByVal remote As String)
            Dim request As FtpWebRequest = CreateRequest(remote, WebRequestMethods.Ftp.UploadFile)
            Using fs As FileStream = File.OpenRead(local), rs As Stream = request.GetRequestStream()
                fs.CopyTo(rs)
            End Using
            request.GetResponse().Close()
        End Sub
    End Class

    ''' <summary>
    ''' A folder listing in the Unix "ls -l" form that FTP servers answer LIST with.
    ''' </summary>
    Public Class FTPdirectory
        Private ReadOnly listFiles As New List(Of FTPfileInfo)

        Friend Sub New(ByVal listing As String, ByVal dir As String)
            For Each line As String In listing.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                ' Permissions, links, owner, group, size, month, day, time or year, then the name,
                ' which may hold spaces. Only files, whose permissions start with "-", are kept.
                Dim m As Match = Regex.Match(line, "^-\S*\s+\S+\s+\S+\s+\S+\s+(\d+)\s+\S+\s+\S+\s+\S+\s(.+)$")
                If m.Success Then
                    listFiles.Add(New FTPfileInfo With {.Filename = m.Groups(2).Value, .FullName = dir.TrimEnd("/"c) & "/" & m.Groups(2).Value, .Size = CLng(m.Groups(1).Value)})
                End If
            Next
        End Sub

        Public Function GetFiles() As List(Of FTPfileInfo)
            Return listFiles
        End Function
    End Class

    Public Class FTPfileInfo
        Public Property Filename As String
        Public Property FullName As String
        Public Property Size As Long
    End Class
End Namespace
