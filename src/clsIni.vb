''' <summary>
''' Reads and writes keys of a plain INI text file ([Section] / Key=Value lines).
''' Section and key names match without regard to case.
''' </summary>
Public Class clsIni

    ''' <summary>
    ''' Gives the value of the key, or "" when the file, the section or the key is missing.
    ''' </summary>
    Public Function INIRead(ByVal file As String, ByVal section As String, ByVal key As String) As String

        Dim strSection As String = ""

        If Not System.IO.File.Exists(file) Then
            Return ""
        End If

        For Each strLine As String In System.IO.File.ReadAllLines(file)
            Dim strTrim As String = strLine.Trim()
            If strTrim.StartsWith("[") AndAlso strTrim.EndsWith("]") Then
                strSection = strTrim.Substring(1, strTrim.Length - 2).Trim()
            ElseIf String.Equals(strSection, section, StringComparison.OrdinalIgnoreCase) AndAlso strTrim.Contains("=") Then
                If String.Equals(strTrim.Substring(0, strTrim.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return strTrim.Substring(strTrim.IndexOf("=") + 1).Trim()
                End If
            End If
        Next

        Return ""

    End Function

    ''' <summary>
    ''' Sets the key to value (Nothing is written as ""). The file and the section are created when
    ''' missing; all other lines are kept.
    ''' </summary>
    Public Sub INIWrite(ByVal file As String, ByVal section As String, ByVal key As String, ByVal value As String)

        Dim lstLines As New List(Of String)
        Dim strSection As String = ""
        Dim intSectionEnd As Integer = -1

        If System.IO.File.Exists(file) Then
            lstLines.AddRange(System.IO.File.ReadAllLines(file))
        End If

        For i As Integer = 0 To lstLines.Count - 1
            Dim strTrim As String = lstLines(i).Trim()
            If strTrim.StartsWith("[") AndAlso strTrim.EndsWith("]") Then
                strSection = strTrim.Substring(1, strTrim.Length - 2).Trim()
            ElseIf String.Equals(strSection, section, StringComparison.OrdinalIgnoreCase) AndAlso strTrim.Contains("=") Then
                If String.Equals(strTrim.Substring(0, strTrim.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    lstLines(i) = key & "=" & value
                    System.IO.File.WriteAllLines(file, lstLines)
                    Return
                End If
            End If
            ' The new key goes after the last non-empty line of its section.
            If String.Equals(strSection, section, StringComparison.OrdinalIgnoreCase) AndAlso strTrim <> "" Then
                intSectionEnd = i
            End If
        Next

        If intSectionEnd = -1 Then
            lstLines.Add("[" & section & "]")
            intSectionEnd = lstLines.Count - 1
        End If
        lstLines.Insert(intSectionEnd + 1, key & "=" & value)
        System.IO.File.WriteAllLines(file, lstLines)

    End Sub

End Class
