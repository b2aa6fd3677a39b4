' Stand-in for the outside Winsock.Net library. frmServer only declares Winsock1..8 and calls no
' member, so the class is empty.
Namespace Global.Winsock.Net
    Public Class Winsock
    End Class
End Namespace
