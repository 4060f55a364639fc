''' <summary>Reads values from INI files ([section] headers, key=value lines, ; comments).</summary>
Public Class clsINI

    ''' <summary>
    ''' Returns the value of key in [section] of file, trimmed; def when the file, the section or the
    ''' key is missing. Section and key names are matched without regard to case.
    ''' </summary>
    Public Shared Function INI_LEGGI(file As String, section As String, key As String, def As String) As String
        If Not IO.File.Exists(file) Then Return def
        Dim inSection As Boolean = False
        For Each raw As String In IO.File.ReadAllLines(file)
            Dim line As String = raw.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
            ElseIf inSection AndAlso Not line.StartsWith(";") AndAlso line.Contains("=") Then
                Dim eq As Integer = line.IndexOf("="c)
                If String.Equals(line.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return line.Substring(eq + 1).Trim()
                End If
            End If
        Next
        Return def
    End Function

End Class
