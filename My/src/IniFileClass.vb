Imports System.IO

''' <summary>
''' An ini file (config.ini) read and written as plain text: [Section] lines, then key=value lines.
''' Sections and keys match whatever their case; a missing file or key gives the default.
''' </summary>
Public Class IniFileClass
    Private ReadOnly _path As String

    Public Sub New(ByVal path As String)
        _path = path
    End Sub

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal [default] As String) As String
        Dim lines = ReadLines()
        Dim i = Find(lines, section, key)
        If i < 0 Then Return [default]
        Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
    End Function

    Public Sub WriteString(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines = ReadLines()
        Dim i = Find(lines, section, key)
        If i >= 0 Then
            lines(i) = key & "=" & value
        Else
            ' A new key goes at the end of its section; a new section at the end of the file.
            i = lines.FindIndex(Function(l) SectionOf(l) = section.ToLower())
            If i < 0 Then
                lines.Add("[" & section & "]")
                i = lines.Count - 1
            End If
            i += 1
            Do While i < lines.Count AndAlso SectionOf(lines(i)) Is Nothing
                i += 1
            Loop
            lines.Insert(i, key & "=" & value)
        End If
        File.WriteAllLines(_path, lines)
    End Sub

    Private Function ReadLines() As List(Of String)
        If Not File.Exists(_path) Then Return New List(Of String)
        Return File.ReadAllLines(_path).ToList()
    End Function

    ''' <summary>The section a [Section] line opens, in lower case; Nothing for other lines.</summary>
    Private Shared Function SectionOf(ByVal line As String) As String
        line = line.Trim()
        If line.StartsWith("[") AndAlso line.EndsWith("]") Then Return line.Substring(1, line.Length - 2).Trim().ToLower()
        Return Nothing
    End Function

    Private Shared Function Find(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
        Dim current As String = Nothing
        For i = 0 To lines.Count - 1
            Dim s = SectionOf(lines(i))
            If s IsNot Nothing Then
                current = s
            ElseIf current = section.ToLower() AndAlso lines(i).Contains("=") AndAlso
                   lines(i).Substring(0, lines(i).IndexOf("="c)).Trim().ToLower() = key.ToLower() Then
                Return i
            End If
        Next
        Return -1
    End Function
End Class
