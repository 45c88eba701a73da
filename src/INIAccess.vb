Module INIAccess

    ' Writes Key=Value into [Section] of an .ini file, as Windows' WritePrivateProfileString does:
    ' the file and the section are made when missing, a key already in the section gets the new
    ' value, and every other line stays.  Section and key names match whatever their case.
    Public Sub INIWrite(ByVal FileName As String, ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Dim lines As New List(Of String)
        If IO.File.Exists(FileName) Then lines.AddRange(IO.File.ReadAllLines(FileName))

        Dim at As Integer = lines.FindIndex(Function(l) String.Equals(l.Trim(), "[" & Section & "]", StringComparison.OrdinalIgnoreCase))
        If at < 0 Then
            lines.Add("[" & Section & "]")
            at = lines.Count - 1
        End If

        Dim last As Integer = at
        Dim found As Integer = -1
        For i As Integer = at + 1 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") Then Exit For
            If line.Contains("=") AndAlso String.Equals(line.Split("="c)(0).Trim(), Key, StringComparison.OrdinalIgnoreCase) Then
                found = i
                Exit For
            End If
            If line <> "" Then last = i
        Next
        Dim entry As String = Key & "=" & Value
        If found >= 0 Then lines(found) = entry Else lines.Insert(last + 1, entry)
        IO.File.WriteAllLines(FileName, lines)
    End Sub
End Module
