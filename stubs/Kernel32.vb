' Stand-in for GetPrivateProfileStringA and WritePrivateProfileStringA of Windows' KERNEL32.DLL.
' The Common module declared them from that DLL, which does not exist off Windows, so the program
' could not read or write Hoken.INI. These two functions do the same work on an INI file of
' [section] lines and key=value lines, in the ANSI code page of the current culture (932,
' Shift-JIS, under ja-JP), as the "A" functions do on Windows.
Module Kernel32

    Private Function IniEncoding() As System.Text.Encoding
        Return System.Text.Encoding.GetEncoding(System.Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)
    End Function

    Private Function IniLines(ByVal lpFileName As String) As List(Of String)
        If Not System.IO.File.Exists(lpFileName) Then Return New List(Of String)
        Return New List(Of String)(System.IO.File.ReadAllLines(lpFileName, IniEncoding()))
    End Function

    ' The line's section name when it is a [section] line, else Nothing.
    Private Function SectionName(ByVal line As String) As String
        line = line.Trim()
        If line.StartsWith("[") And line.EndsWith("]") Then Return line.Substring(1, line.Length - 2).Trim()
        Return Nothing
    End Function

    ' Where lpKeyName stands in section lpAppName: the key's line, and the line after the section's
    ' last line (-1 when the section is missing).
    Private Sub FindKey(ByVal lines As List(Of String), ByVal lpAppName As String, ByVal lpKeyName As String, ByRef keyLine As Integer, ByRef sectionEnd As Integer)
        Dim inSection As Boolean = False
        keyLine = -1
        sectionEnd = -1
        For i As Integer = 0 To lines.Count - 1
            Dim name As String = SectionName(lines(i))
            If name IsNot Nothing Then
                inSection = String.Equals(name, lpAppName, StringComparison.OrdinalIgnoreCase)
                If inSection Then sectionEnd = i + 1
            ElseIf inSection Then
                If lines(i).Trim() <> "" Then sectionEnd = i + 1
                Dim eq As Integer = lines(i).IndexOf("="c)
                If keyLine < 0 And eq > 0 AndAlso String.Equals(lines(i).Substring(0, eq).Trim(), lpKeyName, StringComparison.OrdinalIgnoreCase) Then keyLine = i
            End If
        Next
    End Sub

    Public Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefValue As String, ByRef lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim lines As List(Of String) = IniLines(lpFileName)
        Dim keyLine, sectionEnd As Integer
        Dim value As String = lpDefValue
        FindKey(lines, lpAppName, lpKeyName, keyLine, sectionEnd)
        If keyLine >= 0 Then value = lines(keyLine).Substring(lines(keyLine).IndexOf("="c) + 1).Trim()
        If value.Length > nSize - 1 Then value = value.Substring(0, nSize - 1)
        lpReturnedString = value & vbNullChar
        Return value.Length
    End Function

    Public Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Dim lines As List(Of String) = IniLines(lpFileName)
        Dim keyLine, sectionEnd As Integer
        FindKey(lines, lpAppName, lpKeyName, keyLine, sectionEnd)
        Dim line As String = lpKeyName & "=" & lpString
        If keyLine >= 0 Then
            lines(keyLine) = line
        ElseIf sectionEnd >= 0 Then
            lines.Insert(sectionEnd, line)
        Else
            lines.Add("[" & lpAppName & "]")
            lines.Add(line)
        End If
        System.IO.File.WriteAllLines(lpFileName, lines, IniEncoding())
        Return 1
    End Function

End Module
