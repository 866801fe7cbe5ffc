' Stores and retrieves a license code and an install date inside four planet JPEG files by
' overwriting single bytes at fixed offsets. encodeBinaryData and decodeBinaryData do the byte
' work, and the four wrappers split or rebuild the strings across mercury, venus, mars and jupiter
' in that order. Codes sit at offset 1000 and dates at offset 1100, so the two never touch the
' same bytes. Every wrapper first calls license_check_planet_images_exist and ends the whole
' program if any image is missing.
Imports System.IO

Module mdl_encode_decode_graphic


    ''' <summary>
    ''' Reads 3+3+3+2 bytes from offset 1000 of the four images, giving an 11-character code, the
    ''' reverse of embedd_license_code.
    ''' </summary>
    Function recover_embedded_license_code() As String
        Try

            ' End stops the application at once, so no caller ever gets a return value when an
            ' image is missing.
            If license_check_planet_images_exist() = False Then
                End
            End If

            Dim rtn_str As String = ""
            rtn_str &= decodeBinaryData(planets_path & "/mercury.jpg", 1000, 3)
            rtn_str &= decodeBinaryData(planets_path & "/venus.jpg", 1000, 3)
            rtn_str &= decodeBinaryData(planets_path & "/mars.jpg", 1000, 3)
            rtn_str &= decodeBinaryData(planets_path & "/jupiter.jpg", 1000, 2)
            Return rtn_str
        Catch ex As Exception
            MsgBox("function recover embedded license code error :" & vbNewLine & ex.ToString)
            ' Callers get this marker on any exception; a failed single read inside
            ' decodeBinaryData gives "error" instead, which is appended like normal text.
            Return "___error___"
        End Try
    End Function

    ''' <summary>
    ''' Puts slashes after the first two pairs and joins the last two, so the pairs
    ''' "ab","cd","ef","gh" come back as "ab/cd/efgh".
    ''' </summary>
    Function recover_embedded_installed_date() As String
        Try

            If license_check_planet_images_exist() = False Then
                End
            End If

            Dim rtn_str As String = ""
            rtn_str &= decodeBinaryData(planets_path & "/mercury.jpg", 1100, 2)
            rtn_str &= "/"
            rtn_str &= decodeBinaryData(planets_path & "/venus.jpg", 1100, 2)
            rtn_str &= "/"
            rtn_str &= decodeBinaryData(planets_path & "/mars.jpg", 1100, 2)
            rtn_str &= decodeBinaryData(planets_path & "/jupiter.jpg", 1100, 2)
            Return rtn_str
        Catch ex As Exception
            MsgBox("function recover embedded installed date error :" & vbNewLine & ex.ToString)
            Return "___error___"
        End Try
    End Function

    ''' <summary>
    ''' Expects at least 11 characters: "ABCDEFGHIJK" is stored as "ABC","DEF","GHI","JK"; a shorter
    ''' string throws in Substring and only shows the message box.
    ''' </summary>
    Sub embedd_license_code(ByVal license_str As String)
        Try

            If license_check_planet_images_exist() = False Then
                End
            End If

            encodeBinaryData(planets_path & "/mercury.jpg", 1000, license_str.Substring(0, 3))
            encodeBinaryData(planets_path & "/venus.jpg", 1000, license_str.Substring(3, 3))
            encodeBinaryData(planets_path & "/mars.jpg", 1000, license_str.Substring(6, 3))
            encodeBinaryData(planets_path & "/jupiter.jpg", 1000, license_str.Substring(9, 2))
        Catch ex As Exception
            MsgBox("function embedd license code error :" & vbNewLine & ex.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Takes characters 0-1, 3-4, 6-7 and 8-9, skipping the separators at 2 and 5, so "ab/cd/efgh"
    ''' stores "ab","cd","ef","gh" for recover_embedded_installed_date to rebuild.
    ''' </summary>
    Sub embedd_installed_date(ByVal insDate As String)
        Try

            If license_check_planet_images_exist() = False Then
                End
            End If

            encodeBinaryData(planets_path & "/mercury.jpg", 1100, insDate.Substring(0, 2))
            encodeBinaryData(planets_path & "/venus.jpg", 1100, insDate.Substring(3, 2))
            encodeBinaryData(planets_path & "/mars.jpg", 1100, insDate.Substring(6, 2))
            encodeBinaryData(planets_path & "/jupiter.jpg", 1100, insDate.Substring(8, 2))
        Catch ex As Exception
            MsgBox("function embedd installed date error :" & vbNewLine & ex.ToString)

        End Try
    End Sub

    ''' <summary>
    ''' Patches the file in place by reading it fully into memory, changing the bytes, and writing
    ''' the whole buffer back; it returns False on any exception, including a start plus length past
    ''' the end of the file.
    ''' </summary>
    Public Function encodeBinaryData(path As String, startByte As Integer, InsertStr As String) As Boolean
        Try
            Dim fI = New IO.FileInfo(path)
            Dim fs As New IO.FileStream(path, IO.FileMode.Open)
            Dim br As New IO.BinaryReader(fs)

            Dim iFileLen As Integer = fI.Length

            Dim byHex() As Byte
            byHex = br.ReadBytes(iFileLen)


            ' The read stream is closed before the same path is reopened for writing, since the
            ' FileStream opened here is not shared.
            fs.Close()
            br.Close()

            For i As Integer = 0 To Len(InsertStr) - 1
                ' Each character becomes one byte from its Asc code, which decodeBinaryData turns
                ' back with Chr.
                byHex(startByte + i) = Asc(InsertStr.Substring(i, 1))

            Next

            ' FileMode.Create truncates and rewrites, so the output has exactly iFileLen bytes,
            ' the same length as the input.
            Using s As IO.FileStream = New IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.Write)
                s.Write(byHex, 0, iFileLen)
            End Using


            Return True
        Catch ex As Exception

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the whole file and returns numBytes characters starting at startByte; any exception,
    ''' such as an offset past the end, returns "error".
    ''' </summary>
    Public Function decodeBinaryData(path As String, startByte As Integer, numBytes As Integer) As String
        Try
            Dim fI2 = New IO.FileInfo(path)

            Dim rtnStr As String = ""


            Dim fs2 As New IO.FileStream(path, IO.FileMode.Open)
            Dim br2 As New IO.BinaryReader(fs2)

            Dim iFileLen2 As Integer = fI2.Length

            Dim byHex2() As Byte
            byHex2 = br2.ReadBytes(iFileLen2)
            fs2.Close()
            br2.Close()
            For i As Integer = 0 To numBytes - 1
                rtnStr &= Chr(byHex2(startByte + i))
            Next

            Return rtnStr
        Catch ex As Exception

            Return "error"
        End Try
    End Function

    ''' <summary>
    ''' Checks the four images in a fixed order and reports only the first missing one before
    ''' returning False.
    ''' </summary>
    Public Function license_check_planet_images_exist() As Boolean
        If Not File.Exists(planets_path & "/mercury.jpg") Then
            MsgBox("Missing image mercury.jpg from location :" & vbNewLine & planets_path & "/mercury.jpg" &
                   vbNewLine & vbNewLine &
                   "the software will exit, please replace the file", MsgBoxStyle.Critical, "Missing file")
            Return False
        End If
        If Not File.Exists(planets_path & "/venus.jpg") Then
            MsgBox("Missing image venus.jpg from location :" & vbNewLine & planets_path & "/venus.jpg" &
                   vbNewLine & vbNewLine &
                   "the software will exit, please replace the file", MsgBoxStyle.Critical, "Missing file")
            Return False
        End If
        If Not File.Exists(planets_path & "/mars.jpg") Then
            MsgBox("Missing image mars.jpg from location :" & vbNewLine & planets_path & "/mars.jpg" &
                   vbNewLine & vbNewLine &
                   "the software will exit, please replace the file", MsgBoxStyle.Critical, "Missing file")
            Return False
        End If
        If Not File.Exists(planets_path & "/jupiter.jpg") Then
            MsgBox("Missing image jupiter.jpg from location :" & vbNewLine & planets_path & "/jupiter.jpg" &
                   vbNewLine & vbNewLine &
                   "the software will exit, please replace the file", MsgBoxStyle.Critical, "Missing file")
            Return False
        End If

        Return True
    End Function


End Module
