''' <summary>
''' Settings and list files of c:\powerdialer: INI files ([Section], key=value) and the one-entry-a-line
''' lists that fill the combo boxes.
''' </summary>
Module modLoadSave

    ''' <summary>The value of key in [section] of an INI file; "" when the file, section or key is missing.</summary>
    Public Function ReadINI(ByVal section As String, ByVal key As String, ByVal file As String) As String
        Dim inSection As Boolean = False
        For Each line As String In ReadLines(file)
            Dim text As String = Trim(line)
            If text.StartsWith("[") Then
                inSection = String.Compare(text.Trim("["c, "]"c), section, True) = 0
            ElseIf inSection AndAlso text.Contains("=") Then
                If String.Compare(Trim(text.Substring(0, text.IndexOf("="))), key, True) = 0 Then
                    Return Trim(text.Substring(text.IndexOf("=") + 1))
                End If
            End If
        Next
        Return ""
    End Function

    ''' <summary>Sets key=value in [section] of an INI file, adding the key, the section or the file as needed.</summary>
    Public Sub WriteINI(ByVal section As String, ByVal key As String, ByVal value As String, ByVal file As String)
        Dim lines As List(Of String) = ReadLines(file)
        Dim sectionAt As Integer = -1
        Dim insertAt As Integer = lines.Count
        For i As Integer = 0 To lines.Count - 1
            Dim text As String = Trim(lines(i))
            If text.StartsWith("[") Then
                If sectionAt >= 0 Then Exit For
                If String.Compare(text.Trim("["c, "]"c), section, True) = 0 Then sectionAt = i
            ElseIf sectionAt >= 0 AndAlso text.Contains("=") Then
                If String.Compare(Trim(text.Substring(0, text.IndexOf("="))), key, True) = 0 Then
                    lines(i) = key & "=" & value
                    IO.File.WriteAllLines(file, lines)
                    Exit Sub
                End If
            End If
            If sectionAt >= 0 AndAlso text <> "" Then insertAt = i + 1
        Next
        If sectionAt < 0 Then
            lines.Add("[" & section & "]")
            insertAt = lines.Count
        End If
        lines.Insert(insertAt, key & "=" & value)
        IO.File.WriteAllLines(file, lines)
    End Sub

    ''' <summary>Adds each line of c:\powerdialer\bin\name+ext to the combo box.</summary>
    Public Sub LoadComboBox(ByVal combo As ComboBox, ByVal name As String, ByVal ext As String)
        For Each line As String In ReadLines("c:\powerdialer\bin\" & name & ext)
            If Trim(line) <> "" Then combo.Items.Add(Trim(line))
        Next
    End Sub

    ''' <summary>The lines of a file, none when it is missing.</summary>
    Private Function ReadLines(ByVal file As String) As List(Of String)
        Try
            Return New List(Of String)(IO.File.ReadAllLines(file))
        Catch ex As IO.IOException
            Return New List(Of String)
        End Try
    End Function

End Module
