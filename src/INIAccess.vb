Imports System.IO

''' <summary>
''' Reads and writes keys of a settings file in the INI layout: [section] lines, each followed by
''' its key=value lines. Section and key names are compared without case.
''' </summary>
Public Class INIAccess

    ''' <summary>
    ''' The value of key in [section], or defaultValue when the file, the section or the key is
    ''' missing.
    ''' </summary>
    Public Shared Function INIRead(ByVal file As String, ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
        If Not System.IO.File.Exists(file) Then Return defaultValue
        Dim lines As String() = System.IO.File.ReadAllLines(file)
        Dim index As Integer = FindKey(lines, section, key)
        If index < 0 Then Return defaultValue
        Return lines(index).Substring(lines(index).IndexOf("="c) + 1).Trim()
    End Function

    ''' <summary>
    ''' Sets key in [section] to value, adding the key, or the section, when missing. The rest of
    ''' the file stays as it was.
    ''' </summary>
    Public Shared Sub INIWrite(ByVal file As String, ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As New List(Of String)
        If System.IO.File.Exists(file) Then lines.AddRange(System.IO.File.ReadAllLines(file))
        Dim entry As String = key & "=" & value
        Dim index As Integer = FindKey(lines, section, key)
        If index >= 0 Then
            lines(index) = entry
        Else
            Dim header As Integer = FindSection(lines, section)
            If header < 0 Then
                lines.Add("[" & section & "]")
                lines.Add(entry)
            Else
                lines.Insert(EndOfSection(lines, header), entry)
            End If
        End If
        System.IO.File.WriteAllLines(file, lines)
    End Sub

    Private Shared Function FindSection(ByVal lines As IList(Of String), ByVal section As String) As Integer
        For i As Integer = 0 To lines.Count - 1
            If String.Equals(lines(i).Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Where a new key of the section that starts at header goes: after its last line that is
    ''' not blank.
    ''' </summary>
    Private Shared Function EndOfSection(ByVal lines As List(Of String), ByVal header As Integer) As Integer
        Dim last As Integer = header
        For i As Integer = header + 1 To lines.Count - 1
            If lines(i).Trim().StartsWith("[") Then Exit For
            If lines(i).Trim().Length > 0 Then last = i
        Next
        Return last + 1
    End Function

    ''' <summary>
    ''' The line index of key within [section], or -1.
    ''' </summary>
    Private Shared Function FindKey(ByVal lines As IList(Of String), ByVal section As String, ByVal key As String) As Integer
        Dim header As Integer = FindSection(lines, section)
        If header < 0 Then Return -1
        For i As Integer = header + 1 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") Then Exit For
            Dim equals As Integer = line.IndexOf("="c)
            If equals > 0 AndAlso String.Equals(line.Substring(0, equals).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function
End Class
