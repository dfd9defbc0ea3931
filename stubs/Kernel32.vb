' Stand-in for kernel32.dll's profile functions (GetPrivateProfileString, WritePrivateProfileString):
' a managed reader and writer of INI files with the Windows behaviour. Section and key names are
' matched case-insensitively and trimmed, a missing file, section or key gives the default, and the
' value is copied into the caller's buffer, whose length is returned.
Imports System.IO
Imports System.Text

Public Module Kernel32

    Private Function Lines(ByVal lpFileName As String) As List(Of String)
        If File.Exists(lpFileName) Then Return New List(Of String)(File.ReadAllLines(lpFileName, Encoding.Default))
        Return New List(Of String)
    End Function

    Private Function IsSection(ByVal line As String, ByVal name As String) As Boolean
        Dim t As String = line.Trim()
        Return t.StartsWith("[") AndAlso t.EndsWith("]") AndAlso _
            String.Equals(t.Substring(1, t.Length - 2).Trim(), name.Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>Index of the key's line in the section, or -1; sectionEnd is where the section ends (-1 when there is none).</summary>
    Private Function FindKey(ByVal all As List(Of String), ByVal section As String, ByVal key As String, ByRef sectionEnd As Integer) As Integer
        Dim inSection As Boolean = False
        sectionEnd = -1
        For i As Integer = 0 To all.Count - 1
            Dim t As String = all(i).Trim()
            If t.StartsWith("[") Then
                If inSection Then Return -1
                inSection = IsSection(t, section)
                If inSection Then sectionEnd = i + 1
            ElseIf inSection Then
                If t <> "" Then sectionEnd = i + 1
                Dim eq As Integer = t.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(t.Substring(0, eq).Trim(), key.Trim(), StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function

    Public Function GetPrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim all As List(Of String) = Lines(lpFileName)
        Dim sectionEnd As Integer
        Dim value As String = If(lpDefault, "").Trim()
        Dim i As Integer = FindKey(all, lpApplicationName, lpKeyName, sectionEnd)
        If i >= 0 Then
            Dim t As String = all(i)
            value = t.Substring(t.IndexOf("="c) + 1).Trim()
            If value.Length > 1 AndAlso (value(0) = """"c OrElse value(0) = "'"c) AndAlso value(value.Length - 1) = value(0) Then value = value.Substring(1, value.Length - 2)
        End If
        If value.Length > nSize - 1 Then value = value.Substring(0, Math.Max(nSize - 1, 0))
        lpReturnedString.Length = 0
        lpReturnedString.Append(value)
        Return value.Length
    End Function

    Public Function WritePrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Dim all As List(Of String) = Lines(lpFileName)
        Dim sectionEnd As Integer
        Dim entry As String = lpKeyName & "=" & lpString
        Dim i As Integer = FindKey(all, lpApplicationName, lpKeyName, sectionEnd)
        If i >= 0 Then
            all(i) = entry
        ElseIf sectionEnd >= 0 Then
            all.Insert(sectionEnd, entry)
        Else
            all.Add("[" & lpApplicationName & "]")
            all.Add(entry)
        End If
        File.WriteAllLines(lpFileName, all.ToArray(), Encoding.Default)
        Return 1
    End Function

End Module
