''' <summary>
''' Keeps settings as key=value lines under [section] headers, reading each file whole and writing
''' it back whole as UTF-8. GetStrFromINI returns def when the file or key is missing. Otherwise it
''' returns the trimmed text after the line's first '=', so a value may itself contain '='.
''' WriteStrINI replaces the key's line in place; failing that, it inserts after the section's last
''' line, blank lines counted; failing that, it appends a new header and line at the end. Headers
''' and keys match exactly, after trimming.
''' </summary>
Module ModuleINI
    ' The program's INI file, in the folder of its .exe; read and written as UTF-8.
    Public inifile As String = IO.Path.Combine(Application.StartupPath, "AttributesAID.ini")

    ' The index of key's line in [section], or -1; last gets the section's last line (-1 when the
    ' section is absent).
    Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef last As Integer) As Integer
        Dim insection As Boolean = False
        last = -1
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") Then
                insection = (line = "[" & section & "]")
                If insection Then last = i
            ElseIf insection Then
                last = i
                If line.Contains("=") AndAlso line.Split("="c)(0).Trim() = key Then Return i
            End If
        Next
        Return -1
    End Function

    Public Function GetStrFromINI(ByVal section As String, ByVal key As String, ByVal def As String, ByVal file As String) As String
        If Not IO.File.Exists(file) Then Return def
        Dim lines As New List(Of String)(IO.File.ReadAllLines(file, Text.Encoding.UTF8))
        Dim k As Integer = FindKey(lines, section, key, 0)
        If k = -1 Then Return def
        Return lines(k).Substring(lines(k).IndexOf("=") + 1).Trim()
    End Function

    Public Sub WriteStrINI(ByVal section As String, ByVal key As String, ByVal value As String, ByVal file As String)
        Dim lines As New List(Of String)
        If IO.File.Exists(file) Then lines.AddRange(IO.File.ReadAllLines(file, Text.Encoding.UTF8))
        Dim last As Integer
        Dim k As Integer = FindKey(lines, section, key, last)
        If k > -1 Then
            lines(k) = key & "=" & value
        ElseIf last > -1 Then
            lines.Insert(last + 1, key & "=" & value)
        Else
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        End If
        IO.File.WriteAllLines(file, lines, Text.Encoding.UTF8)
    End Sub
End Module
