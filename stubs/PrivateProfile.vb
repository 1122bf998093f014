' Stand-in for the Windows INI calls of kernel32 (GetPrivateProfileStringA/W, WritePrivateProfileStringA),
' which Mono cannot reach: the same names read and write the INI file in managed code. The buffer is ByRef
' because a managed call cannot fill the caller's string the way a Declare with a ByVal String does.
Imports System.IO
Imports System.Text

Public Module PrivateProfile

    ''' <summary>Copies the value of key in section (or lpDefault, less trailing blanks, when either is missing)
    ''' into the start of lpReturnedString followed by a null character, at most nSize - 1 characters, and
    ''' returns the number of characters copied. The rest of the buffer is left as it was.</summary>
    Public Function GetPrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String,
                                            ByRef lpReturnedString As String, ByVal nSize As Short, ByVal lpFileName As String) As Integer
        If nSize <= 0 Then Return 0
        Dim value As String = Nothing
        If File.Exists(lpFileName) Then
            Dim lines As List(Of String) = ReadLines(lpFileName, Nothing)
            Dim keyLine As Integer = FindKey(lines, FindSection(lines, lpApplicationName), lpKeyName)
            If keyLine >= 0 Then value = Unquote(lines(keyLine).Substring(lines(keyLine).IndexOf("="c) + 1).Trim())
        End If
        If value Is Nothing Then value = If(lpDefault, "").TrimEnd(" "c)
        Dim count As Integer = Math.Min(value.Length, nSize - 1)
        Mid(lpReturnedString, 1, count + 1) = value.Substring(0, count) & vbNullChar
        Return count
    End Function

    ''' <summary>The wide-character call: the same lookup, the file's encoding being told by its byte order mark.</summary>
    Public Function GetPrivateProfileString2(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String,
                                             ByRef lpReturnedString As String, ByVal nSize As Short, ByVal lpFileName As String) As Integer
        Return GetPrivateProfileString(lpApplicationName, lpKeyName, lpDefault, lpReturnedString, nSize, lpFileName)
    End Function

    ''' <summary>Sets key=value in section, adding the section at the end of the file and the key at the end of
    ''' the section when missing and creating the file; a Nothing value deletes the key and a Nothing key the
    ''' whole section. Returns 1, or 0 when the file cannot be written.</summary>
    Public Function WritePrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String,
                                              ByVal lplFileName As String) As Long
        Dim bomEncoding As Encoding = Nothing
        Try
            Dim lines As List(Of String) = If(File.Exists(lplFileName), ReadLines(lplFileName, bomEncoding), New List(Of String))
            Dim section As Integer = FindSection(lines, lpApplicationName)
            If lpKeyName Is Nothing Then
                If section >= 0 Then lines.RemoveRange(section, SectionEnd(lines, section) - section)
            Else
                Dim keyLine As Integer = FindKey(lines, section, lpKeyName)
                If lpString Is Nothing Then
                    If keyLine >= 0 Then lines.RemoveAt(keyLine)
                ElseIf keyLine >= 0 Then
                    ' The key keeps the name it has in the file.
                    lines(keyLine) = lines(keyLine).Substring(0, lines(keyLine).IndexOf("="c)).Trim() & "=" & lpString
                ElseIf section >= 0 Then
                    ' After the last non-blank line of the section.
                    Dim last As Integer = SectionEnd(lines, section) - 1
                    While last > section AndAlso lines(last).Trim() = ""
                        last -= 1
                    End While
                    lines.Insert(last + 1, lpKeyName & "=" & lpString)
                Else
                    lines.Add("[" & lpApplicationName & "]")
                    lines.Add(lpKeyName & "=" & lpString)
                End If
            End If
            Dim text As String = String.Join(vbCrLf, lines) & If(lines.Count > 0, vbCrLf, "")
            File.WriteAllBytes(lplFileName, If(bomEncoding Is Nothing, Encoding.Default.GetBytes(text),
                                               bomEncoding.GetPreamble().Concat(bomEncoding.GetBytes(text)).ToArray()))
            Return 1
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            Return 0
        End Try
    End Function

    ''' <summary>The file's lines. A byte order mark (UTF-8 or UTF-16) tells the encoding and is returned in
    ''' bomEncoding; without one, as kernel32 does, the file is read in the system code page (bomEncoding Nothing).</summary>
    Private Function ReadLines(fileName As String, ByRef bomEncoding As Encoding) As List(Of String)
        Dim bytes As Byte() = File.ReadAllBytes(fileName)
        Dim start As Integer = 0
        bomEncoding = Nothing
        For Each candidate As Encoding In {New UTF8Encoding(True), New UnicodeEncoding(False, True), New UnicodeEncoding(True, True)}
            Dim bom As Byte() = candidate.GetPreamble()
            If bytes.Take(bom.Length).SequenceEqual(bom) Then bomEncoding = candidate : start = bom.Length : Exit For
        Next
        Dim text As String = If(bomEncoding, Encoding.Default).GetString(bytes, start, bytes.Length - start).Replace(vbCrLf, vbLf)
        If text.EndsWith(vbLf) Then text = text.Substring(0, text.Length - 1)
        Return If(text = "", New List(Of String), text.Split(CChar(vbLf)).ToList())
    End Function

    ''' <summary>Index of the [section] line (names compared without case), or -1.</summary>
    Private Function FindSection(lines As List(Of String), section As String) As Integer
        For i As Integer = 0 To lines.Count - 1
            Dim t As String = lines(i).Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") AndAlso String.Equals(t.Substring(1, t.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>Index of the line after the section's last line.</summary>
    Private Function SectionEnd(lines As List(Of String), section As Integer) As Integer
        For i As Integer = section + 1 To lines.Count - 1
            If lines(i).TrimStart().StartsWith("[") Then Return i
        Next
        Return lines.Count
    End Function

    ''' <summary>Index of the first key=value line of the section with that key (without case), or -1.</summary>
    Private Function FindKey(lines As List(Of String), section As Integer, key As String) As Integer
        If section < 0 Then Return -1
        For i As Integer = section + 1 To SectionEnd(lines, section) - 1
            Dim eq As Integer = lines(i).IndexOf("="c)
            If eq >= 0 AndAlso Not lines(i).TrimStart().StartsWith(";") AndAlso
               String.Equals(lines(i).Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>A value in matching single or double quotes loses them, as kernel32 does.</summary>
    Private Function Unquote(value As String) As String
        If value.Length >= 2 AndAlso (value(0) = """"c OrElse value(0) = "'"c) AndAlso value(value.Length - 1) = value(0) Then Return value.Substring(1, value.Length - 2)
        Return value
    End Function

End Module
