Imports System.IO

''' <summary>
''' An INI file of [section] headers and key=value lines. Names compare without regard to case.
''' </summary>
Public Class IniFiless
    Private ReadOnly path As String

    Public Sub New(ByVal path As String)
        Me.path = path
    End Sub

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
        Dim lines As String() = ReadLines()
        Dim index As Integer = Find(lines, section, key, Nothing)
        If index < 0 Then Return defaultValue
        Return lines(index).Substring(lines(index).IndexOf("="c) + 1).Trim()
    End Function

    ''' <summary>Replaces the key's value, or adds the key, and its section, creating the file when it is missing.</summary>
    Public Sub Yaz(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim existing As String() = ReadLines()
        Dim sectionEnd As Integer
        Dim index As Integer = Find(existing, section, key, sectionEnd)
        Dim lines As New List(Of String)(existing)
        If index >= 0 Then
            lines(index) = key & "=" & value
        ElseIf sectionEnd >= 0 Then
            lines.Insert(sectionEnd, key & "=" & value)
        Else
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        End If
        File.WriteAllLines(path, lines)
    End Sub

    ''' <summary>The file's lines; none when the file or its folder is missing.</summary>
    Private Function ReadLines() As String()
        Try
            Return File.ReadAllLines(path)
        Catch ex As FileNotFoundException
        Catch ex As DirectoryNotFoundException
        End Try
        Return New String() {}
    End Function

    ''' <summary>
    ''' Returns the line of the key in the section, or -1. sectionEnd is the line after the section's
    ''' last entry, or -1 when there is no such section.
    ''' </summary>
    Private Shared Function Find(ByVal lines As String(), ByVal section As String, ByVal key As String, ByRef sectionEnd As Integer) As Integer
        Dim inSection As Boolean = False
        sectionEnd = -1
        For i As Integer = 0 To lines.Length - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                If inSection Then sectionEnd = i + 1
            ElseIf inSection AndAlso line.Length > 0 Then
                sectionEnd = i + 1
                Dim equals As Integer = line.IndexOf("="c)
                If equals > 0 AndAlso String.Equals(line.Substring(0, equals).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function
End Class
