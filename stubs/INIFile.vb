' Stand-in for the outside INIFile library: reads an ini file into sections and keys, both kept in
' file order, with only the members this program calls.
Imports System.Collections.Generic
Imports System.IO

Namespace Global.INIFile
    Public Class INIFile
        Public Sections As New List(Of INISection)

        ''' <summary>
        ''' Throws if the file is missing, or if a line is neither a [section], a key=value inside a
        ''' section, a ; comment nor blank.
        ''' </summary>
        Public Sub LoadFile(ByVal path As String)
            Sections.Clear()
            For Each rawLine As String In File.ReadAllLines(path)
                Dim line As String = rawLine.Trim()
                If line.Length = 0 OrElse line.StartsWith(";") Then Continue For
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    Sections.Add(New INISection)
                    Continue For
                End If
                Dim iEquals As Integer = line.IndexOf("="c)
                If iEquals < 1 OrElse Sections.Count = 0 Then
                    Throw New FormatException("Not an ini line: " & line)
                End If
                Sections(Sections.Count - 1).Keys.Add(New INIKey With {.Value = line.Substring(iEquals + 1).Trim()})
            Next
        End Sub
    End Class

    Public Class INISection
        Public Keys As New List(Of INIKey)
    End Class

    Public Class INIKey
        Public Value As String
    End Class
End Namespace
