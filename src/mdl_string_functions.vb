Module mdl_string_functions

    ' ================================================================
    ' Convert integer to two-digit string for minutes or hours
    ' format e.g. 1:1 to 01:01
    ' used in visual function with the following format:-
    ' Convert Seconds to Minutes :=>
    ' strResult = convert_integer_to_two_digit_string(Math.Floor(180 / 60)) & ":" & convert_integer_to_two_digit_string(180 Mod 60)
    ' strResult (Minutes) = 03:00
    ' can also be used for hours Mod 24 and Math.Floor for hours...
    ' ================================================================
    Public Function convert_integer_to_two_digit_string(ByVal intNum As Long) As String
        ' Only single digits are padded: 7 gives "07", while 12 and 123 are returned unchanged.
        If (intNum < 10) Then
            Return "0" & CStr(intNum)
        Else
            Return CStr(intNum)
        End If
    End Function

    ' ================================================================
    ' generate a default filename based on date and time
    ' date-time.html
    ' ================================================================
    Public Function generate_default_filename() As String
        Dim strFilename As String

        ' Hyphens and an underscore stand in for colons, which Windows file names cannot hold. HH
        ' uses the 24-hour clock so morning and evening names differ. Two calls in the same second
        ' give the same name.
        strFilename = Format(Now, "ddd-dd-MMM-yyyy_HH-mm-ss")

        Return strFilename & ".html"

    End Function

    ' ================================================================
    ' make a string a valid filename
    '
    ' remove any invalid characters from the filename
    ' ================================================================
    Public Function make_valid_filename(ByVal str1 As String) As String
        Dim dest As String

        dest = ""
        ' Characters are removed, not replaced, so "a/b" becomes "ab".
        dest = str1.Replace("\", vbNullString)
        str1 = dest.Replace("/", vbNullString)

        ' Each step reads one variable and writes the other, and dest is returned, so the last
        ' Replace must always write into dest. Removal order does not matter because every call
        ' drops one character.
        dest = str1.Replace(Chr(33), vbNullString) ' !
        str1 = dest.Replace(Chr(64), vbNullString) ' @
        dest = str1.Replace(Chr(63), vbNullString) ' ?
        str1 = dest.Replace(Chr(35), vbNullString) ' #
        dest = str1.Replace(Chr(36), vbNullString) ' $
        str1 = dest.Replace(Chr(37), vbNullString) ' %
        dest = str1.Replace(Chr(94), vbNullString) ' ^
        str1 = dest.Replace(Chr(38), vbNullString) ' &
        dest = str1.Replace(Chr(42), vbNullString) ' *
        str1 = dest.Replace(Chr(40), vbNullString) ' (
        dest = str1.Replace(Chr(41), vbNullString) ' )
        str1 = dest.Replace(Chr(123), vbNullString) ' {
        dest = str1.Replace(Chr(125), vbNullString) ' }
        str1 = dest.Replace(Chr(91), vbNullString) ' [
        dest = str1.Replace(Chr(93), vbNullString) ' ]
        str1 = dest.Replace(Chr(124), vbNullString) ' |
        dest = str1.Replace(Chr(61), vbNullString) ' =
        str1 = dest.Replace(Chr(43), vbNullString) ' +
        dest = str1.Replace(Chr(58), vbNullString) ' :
        str1 = dest.Replace(Chr(59), vbNullString) ' ;
        dest = str1.Replace(Chr(34), vbNullString) ' "
        str1 = dest.Replace(Chr(44), vbNullString) ' ,
        dest = str1.Replace(Chr(60), vbNullString) ' <
        str1 = dest.Replace(Chr(62), vbNullString) ' >
        dest = str1.Replace(Chr(44), vbNullString) ' ,

        Return dest


    End Function

    ' ================================================================
    ' Write SG ini file entry
    '
    ' Re-write the ini file with one new setting
    ' ================================================================
    Public Sub write_sg_inistring(ByVal strSaveFullPath As String, ByVal strItem As String, _
                               ByVal strNewValue As String)
        Dim strTempString As String
        Dim intLocation As Integer
        Dim intValueLocation As Integer
        Dim intLength As Integer

        ' load the ini file 
        Load_sg_inifile(strSaveFullPath)

        intValueLocation = 0
        intLocation = 0
        intLength = 0
        strTempString = ""

        intLength = Len(str_ini_data)
        ' CompareMethod.Text makes the match case-insensitive, and only the first occurrence is
        ' used, including one inside a longer name.
        intLocation = InStr(str_ini_data, strItem, CompareMethod.Text)


        ' A missing item shows a message and returns before anything is saved.
        If intLocation = 0 Then
            MsgBox("Unable to find " & strItem, MsgBoxStyle.Exclamation, "Failed to find data")
            Exit Sub
        End If

        ' The value starts straight after the item name and runs up to the next "{". With data
        ' "{name}Bob{age}30" and item "{name}", the value starts at 7 and the scan stops at 10, so
        ' "Bob" is replaced and "{age}30" is kept. An empty value stops the scan at once.
        intLocation = intLocation + Len(strItem)

        ' the value ends where the next entry starts
        intValueLocation = intLocation

        Do Until intValueLocation > intLength
            If (Mid(str_ini_data, intValueLocation, 1) = "{") Then
                Exit Do
            End If
            intValueLocation = intValueLocation + 1
        Loop

        If intValueLocation = 0 Then
            intValueLocation = intLength
        End If

        strTempString = str_ini_data
        str_ini_data = ""
        str_ini_data = strTempString.Substring(0, intLocation - 1)
        str_ini_data = str_ini_data & strNewValue
        ' If no "{" follows the value, the scan stops past the end and no tail is appended, so the
        ' new value runs to the end of the data.
        If intValueLocation <= intLength Then
            str_ini_data = str_ini_data & strTempString.Substring(intValueLocation - 1, intLength - (intValueLocation - 1))
        End If
        ' re-save the ini file
        save_sg_inifile(strSaveFullPath)

        Return
    End Sub

    ' ================================================================
    ' Read SG ini file entry
    ' ================================================================
    Public Function read_sg_inistring(ByVal StrItem As String) As String
        Dim intX As Integer
        Dim intLoc As Integer
        Dim strValue As String

        strValue = ""

        ' This reads str_ini_data as already loaded and does not load the file itself.
        intLoc = InStr(str_ini_data, StrItem, CompareMethod.Text)

        If intLoc = 0 Then
            MsgBox("Unable to find " & StrItem, MsgBoxStyle.Exclamation, "Failed to find data")
            ' A missing item returns this message text rather than an empty string, so callers
            ' cannot tell it apart from a stored value.
            Return "unable to find entry " & StrItem
        End If

        intLoc = intLoc + Len(StrItem)


        intX = intLoc
        Do Until intX > Len(str_ini_data)
            If (Mid(str_ini_data, intX, 1) = "{") Then
                Exit Do
            End If
            intX = intX + 1
        Loop

        If intX = 0 Then
            intX = Len(str_ini_data)
        End If

        ' With "{name}Bob{age}30" and item "{name}", this takes 3 characters from 7, giving "Bob".
        strValue = Mid(str_ini_data, intLoc, intX - intLoc)
        Return clean_string(strValue)

    End Function

  
    ' ================================================================
    ' Function clean_string
    '
    ' receives a string (srcStr) and returns a cleaned up version of the input string
    ' by removing any white space and invalid characters from the input string
    '
    ' v1.00
    ' ================================================================
    Public Function clean_string(ByVal srcStr As String) As String
        Try
            If Len(srcStr) = 0 Then clean_string = "" : Exit Function
            If IsDBNull(srcStr) Then clean_string = "" : Exit Function

            clean_string = ""

            Dim intPointer As Integer
            Dim intLocation As Integer
            Dim intLen As Integer

            intPointer = 0
            intLen = 1
            intLocation = 0
            Dim strTempString As String
            strTempString = ""
            Dim strInputString As String
            strInputString = ""
            Dim intTempX As Integer
            Dim intTempU As Integer

            intTempX = 0
            intTempU = 0

            ' Trim removes spaces only. Line breaks are stripped by the loops further down.
            strTempString = Trim(srcStr)
            ' locate first character in first block
            intPointer = Len(strTempString)

            For intLen = 1 To intPointer
                intLocation = Asc(Mid(strTempString, intLen, 1))
                ' This keeps LF, CR, space, "!" and codes 35 to 255, and turns a double quote into
                ' a single quote. Tabs and other control codes are dropped.
                Select Case intLocation
                    Case 10 : strInputString = strInputString & Chr(intLocation)
                    Case 13 : strInputString = strInputString & Chr(intLocation)
                    Case 32 To 33 : strInputString = strInputString & Chr(intLocation)
                    Case 34 : strInputString = strInputString & "'"
                    Case 34 To 255 : strInputString = strInputString & Chr(intLocation)
                End Select
            Next intLen

            intPointer = Len(strInputString)

            intTempX = 1
            intLocation = 0

            ' This skips leading characters below code 31, which after the filter are only CR and
            ' LF.
            While intLocation < 31
                intLocation = Asc(Mid(strInputString, intTempX, 1))
                intTempX = intTempX + 1
            End While

            intTempX = intTempX - 1
            intPointer = Len(strInputString)
            intTempU = intPointer
            intLocation = 0

            While intLocation < 31
                intLocation = Asc(Mid(strInputString, intTempU, 1))
                intTempU = intTempU - 1
            End While

            intTempU = intTempU + 1
            ' Input made only of line breaks or filtered characters makes Asc fail on an empty
            ' string, so "" is returned. For example, ' a"b' followed by CR LF gives "a'b".
            clean_string = strInputString.Substring(intTempX - 1, intTempU - (intTempX - 1))

        Catch ex As Exception
            clean_string = ""
        End Try
    End Function

    '	text converted to htmlized/g text:
    '   <br>       linebreak, was CHR(10) in ASCII
    Public Function make_string_html(ByVal srcstring As String) As String
        Dim intCharCode As Integer
        Dim strBuffer As String
        Dim intDO As Integer
        Dim intLength As Integer

        intDO = 1
        intCharCode = 0
        intLength = Len(srcstring)

        strBuffer = ""

        ' A CR LF pair yields a single "<br>", because CR is dropped and LF is converted.
        While intDO <= intLength
            intCharCode = Asc(Mid(srcstring, intDO))
            Select Case intCharCode
                Case 10 : strBuffer = strBuffer & "<br>"
                    ' ignore carriage return characters
                Case 13
                Case Else
                    strBuffer = strBuffer & Chr(intCharCode)
            End Select
            intDO = intDO + 1
        End While

        make_string_html = strBuffer

    End Function
End Module
