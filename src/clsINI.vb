Imports System.Collections.Generic
Imports System.IO

''' <summary>
''' Text INI files: "[section]" lines followed by "key=value" lines. Sections and keys match
''' regardless of case, as in Windows INI files.
''' </summary>
Public Module clsINI

    ''' <summary>
    ''' The value of key in [section], or def when the file, the section or the key is missing.
    ''' </summary>
    Public Function INI_LEGGI(ByVal file As String, ByVal section As String, ByVal key As String, ByVal def As String) As String
        If Not IO.File.Exists(file) Then Return def
        Dim lines() As String = IO.File.ReadAllLines(file)
        Dim i As Integer = FindKey(lines, FindSection(lines, section), key)
        If i < 0 Then Return def
        Return lines(i).Substring(lines(i).IndexOf("=") + 1).Trim()
    End Function

    ''' <summary>
    ''' Writes or replaces key in [section], creating the file, its folder and the section as needed.
    ''' </summary>
    Public Sub INI_SCRIVI(ByVal file As String, ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As New List(Of String)
        If IO.File.Exists(file) Then
            lines.AddRange(IO.File.ReadAllLines(file))
        ElseIf Path.GetDirectoryName(file) <> "" Then
            Directory.CreateDirectory(Path.GetDirectoryName(file))
        End If
        Dim s As Integer = FindSection(lines.ToArray(), section)
        If s < 0 Then
            lines.Add("[" & section & "]")
            s = lines.Count - 1
        End If
        Dim i As Integer = FindKey(lines.ToArray(), s, key)
        If i >= 0 Then
            lines(i) = key & "=" & value
        Else
            ' After the section's last key, before any blank lines that end it.
            i = s + 1
            Do While i < lines.Count AndAlso Not lines(i).TrimStart().StartsWith("[")
                i += 1
            Loop
            Do While i > s + 1 AndAlso lines(i - 1).Trim() = ""
                i -= 1
            Loop
            lines.Insert(i, key & "=" & value)
        End If
        IO.File.WriteAllLines(file, lines.ToArray())
    End Sub

    Private Function FindSection(ByVal lines() As String, ByVal section As String) As Integer
        For i As Integer = 0 To lines.Length - 1
            If String.Equals(lines(i).Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' The line of key within the section that starts at line s, or -1.
    ''' </summary>
    Private Function FindKey(ByVal lines() As String, ByVal s As Integer, ByVal key As String) As Integer
        If s < 0 Then Return -1
        For i As Integer = s + 1 To lines.Length - 1
            Dim t As String = lines(i).Trim()
            If t.StartsWith("[") Then Exit For
            If t.Contains("=") AndAlso String.Equals(t.Substring(0, t.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

End Module
