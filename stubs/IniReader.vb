' Stand-in for the third-party INI file class Org.Mentalis.Files.IniReader, which can't be had
' here. A plain managed reader and writer of INI files with only the members VoiceTalk calls.
Imports System.IO

Namespace VoiceTalk.Org.Mentalis.Files

    Public Class IniReader
        Private ReadOnly strFileName As String

        Public Sub New(ByVal file As String)
            strFileName = file
        End Sub

        ''' <summary>
        ''' Returns the value of the key in the section; a missing file, section or key reads as "".
        ''' </summary>
        Public Function ReadString(ByVal section As String, ByVal key As String) As String
            If Not File.Exists(strFileName) Then Return ""
            Dim inSection As Boolean = False
            For Each rawLine As String In File.ReadAllLines(strFileName)
                Dim line As String = rawLine.Trim()
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                ElseIf inSection AndAlso line.IndexOf("="c) > 0 Then
                    If String.Equals(line.Substring(0, line.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                        Return line.Substring(line.IndexOf("="c) + 1).Trim()
                    End If
                End If
            Next
            Return ""
        End Function

        ''' <summary>
        ''' Sets the key in the section, keeping every other line; the file, section and key are
        ''' created when missing.
        ''' </summary>
        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim lines As New List(Of String)
            If File.Exists(strFileName) Then lines.AddRange(File.ReadAllLines(strFileName))
            Dim sectionAt As Integer = -1
            Dim insertAt As Integer = -1
            For i As Integer = 0 To lines.Count - 1
                Dim line As String = lines(i).Trim()
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    If sectionAt >= 0 Then Exit For
                    If String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase) Then
                        sectionAt = i
                        insertAt = i + 1
                    End If
                ElseIf sectionAt >= 0 AndAlso line.IndexOf("="c) > 0 Then
                    If String.Equals(line.Substring(0, line.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                        lines(i) = key & "=" & value
                        File.WriteAllLines(strFileName, lines.ToArray())
                        Return
                    End If
                    insertAt = i + 1
                End If
            Next
            If sectionAt < 0 Then
                lines.Add("[" & section & "]")
                insertAt = lines.Count
            End If
            lines.Insert(insertAt, key & "=" & value)
            File.WriteAllLines(strFileName, lines.ToArray())
        End Sub
    End Class

End Namespace
