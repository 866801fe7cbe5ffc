''' <summary>
''' Reads and writes a plain "[section]" / "key=value" settings file, such as program.tsg, the deck
''' file tarot_cards.tsd and the .skin files. Section and key names match without regard to case.
''' Every call reads the file afresh, so a value written by one instance is seen by the next.
''' </summary>
Public Class IniFile

    Private ini_path As String

    Public Sub New(ByVal path As String)
        ini_path = path
    End Sub

    ''' <summary>
    ''' A missing file, section or key gives sg_default.
    ''' </summary>
    Public Function GetString(ByVal sg_section As String, ByVal sg_key As String, ByVal sg_default As String) As String
        Dim lines() As String = read_lines()
        Dim line_num As Integer = find_key(lines, sg_section, sg_key)
        If line_num < 0 Then Return sg_default
        Return lines(line_num).Substring(lines(line_num).IndexOf("=") + 1).Trim()
    End Function

    ''' <summary>
    ''' A value that is not a whole number gives sg_default, as a missing one does.
    ''' </summary>
    Public Function GetInteger(ByVal sg_section As String, ByVal sg_key As String, ByVal sg_default As Integer) As Integer
        Dim sg_value As Integer
        If Integer.TryParse(GetString(sg_section, sg_key, ""), sg_value) Then Return sg_value
        Return sg_default
    End Function

    ''' <summary>
    ''' Replaces the key's line, or adds the key at the end of its section (and the section at the
    ''' end of the file when it is missing). Every other line is kept as it was.
    ''' </summary>
    Public Sub WriteString(ByVal sg_section As String, ByVal sg_key As String, ByVal sg_value As String)
        Dim lines As New List(Of String)(read_lines())
        Dim line_num As Integer = find_key(lines.ToArray(), sg_section, sg_key)
        If line_num >= 0 Then
            lines(line_num) = sg_key & "=" & sg_value
        Else
            Dim section_line As Integer = lines.FindIndex(Function(line) is_section(line, sg_section))
            If section_line < 0 Then
                lines.Add("[" & sg_section & "]")
                lines.Add(sg_key & "=" & sg_value)
            Else
                ' after the section's last entry, ahead of any blank lines before the next section
                Dim insert_at As Integer = section_line + 1
                For i As Integer = section_line + 1 To lines.Count - 1
                    If lines(i).Trim().StartsWith("[") Then Exit For
                    If lines(i).Trim().Length > 0 Then insert_at = i + 1
                Next
                lines.Insert(insert_at, sg_key & "=" & sg_value)
            End If
        End If
        System.IO.File.WriteAllLines(ini_path, lines)
    End Sub

    Public Sub WriteInteger(ByVal sg_section As String, ByVal sg_key As String, ByVal sg_value As Integer)
        WriteString(sg_section, sg_key, CStr(sg_value))
    End Sub

    Private Function read_lines() As String()
        If Not System.IO.File.Exists(ini_path) Then Return New String() {}
        Return System.IO.File.ReadAllLines(ini_path)
    End Function

    ''' <summary>
    ''' The index of the key's line inside its section, or -1.
    ''' </summary>
    Private Function find_key(ByVal lines() As String, ByVal sg_section As String, ByVal sg_key As String) As Integer
        Dim in_section As Boolean = False
        For i As Integer = 0 To lines.Length - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") Then
                in_section = is_section(line, sg_section)
            ElseIf in_section AndAlso line.Contains("=") Then
                If String.Equals(line.Substring(0, line.IndexOf("=")).Trim(), sg_key, StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function

    Private Function is_section(ByVal line As String, ByVal sg_section As String) As Boolean
        Return String.Equals(line.Trim(), "[" & sg_section & "]", StringComparison.OrdinalIgnoreCase)
    End Function

End Class
