''' <summary>
''' Error log shared by every screen: ErrorLog.txt in the program's folder.
''' </summary>
Module Logger
    ''' <summary>
    ''' Appends one dated line with the procedure, the VB error number and the exception's message.
    ''' </summary>
    Public Sub ExLogger(ByVal procedureName As String, ByVal errObject As ErrObject, ByVal ex As Exception)
        IO.File.AppendAllText(Application.StartupPath & "\ErrorLog.txt", Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & procedureName & " " & errObject.Number & " " & ex.Message & vbCrLf)
    End Sub
End Module
