Module Module1

    'Stands for GetPrivateProfileString: the value of key in [section], or "" where the file, section or key is missing.
    Public Function ReadINI(ByVal section As String, ByVal key As String, ByVal path As String) As String
        If Not CheckIni(path) Then Return ""
        Dim lines As New List(Of String)(IO.File.ReadAllLines(path))
        Dim i As Integer = FindKey(lines, section, key, Nothing)
        If i < 0 Then Return ""
        Return Trim(Mid(lines(i), InStr(lines(i), "=") + 1))
    End Function

    'Stands for WritePrivateProfileString: replaces the value where the key stands, else adds the key or the section.
    Public Sub WriteINI(ByVal section As String, ByVal key As String, ByVal value As String, ByVal path As String)
        Dim lines As New List(Of String)
        If CheckIni(path) Then lines.AddRange(IO.File.ReadAllLines(path))
        Dim last As Integer
        Dim i As Integer = FindKey(lines, section, key, last)
        If i >= 0 Then
            lines(i) = key & "=" & value
        ElseIf last >= 0 Then
            lines.Insert(last + 1, key & "=" & value)
        Else
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        End If
        IO.File.WriteAllLines(path, lines)
    End Sub

    Public Function CheckIni(ByVal path As String) As Boolean
        Return Dir(path) <> ""
    End Function

    'The line of key in [section], or -1; last is the section's last line, or -1 where there is no such section.
    Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef last As Integer) As Integer
        Dim inSection As Boolean = False
        last = -1
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = Trim(lines(i))
            If line.StartsWith("[") Then
                inSection = String.Equals(line.Trim("[]".ToCharArray()), section, StringComparison.OrdinalIgnoreCase)
                If inSection Then last = i
            ElseIf inSection And line <> "" Then
                last = i
                If String.Equals(Trim(Split(line, "=")(0)), key, StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function

    'Adds one item for each line of c:\powerdialer\bin\<name><ext>; nothing where the file is missing.
    Public Sub LoadComboBox(ByVal combo As ComboBox, ByVal name As String, ByVal ext As String)
        Dim path As String = "c:\powerdialer\bin\" & name & ext
        If Not CheckIni(path) Then Exit Sub
        For Each line As String In IO.File.ReadAllLines(path)
            combo.Items.Add(line)
        Next
    End Sub

End Module
