' Provides text-file loading, saving of the shared str_ini_data buffer, and a recursive folder
' copy used during installation. Load_sg_inifile and save_sg_inifile move the whole "{key}value"
' text between a file and str_ini_data, and both use the system default encoding. CopyDirectory
' reports progress on frm_splash through the global files_copied counter and stops when
' install_active becomes False.
Imports System.IO

Module mdl_file_utilities

    Function Load_textfile(ByVal str_filename As String) As String
        ' Encoding.Default is the system ANSI code page here, which matches save_sg_inifile so
        ' text keeps its bytes across a round trip.
        Dim mysr As New System.IO.StreamReader(str_filename, System.Text.Encoding.Default)
        Load_textfile = mysr.ReadToEnd()
        mysr.Close()
    End Function

    ''' <summary>
    ''' Loads a whole "{key}value" file into str_ini_data, where read_sg_inistring and
    ''' write_sg_inistring find its entries.
    ''' </summary>
    Sub Load_sg_inifile(ByVal str_filename As String)
        str_ini_data = Load_textfile(str_filename)
    End Sub

    ''' <summary>
    ''' Writes str_ini_data back over the file, in the encoding Load_textfile reads it with.
    ''' </summary>
    Sub save_sg_inifile(ByVal str_filename As String)
        File.WriteAllText(str_filename, str_ini_data, System.Text.Encoding.Default)
    End Sub

    ''' <summary>
    ''' Copies files first, then recurses into each subfolder; every level has its own Try, so an
    ''' error in one subfolder shows a message and the parent carries on with the next.
    ''' </summary>
    Public Sub CopyDirectory(ByVal SourcePath As String, ByVal DestPath As String, Optional ByVal Overwrite As Boolean = False)
        Try
            Dim SourceDir = New DirectoryInfo(SourcePath)
            Dim DestDir = New DirectoryInfo(DestPath)

            'Check that the source directory exists
            If SourceDir.Exists Then
                'Check destination directory
                If Not DestDir.Parent.Exists Then
                    ' Only the immediate parent must exist; the destination folder itself is
                    ' created below, one level per recursion.
                    Throw New DirectoryNotFoundException("Destination directory does not exist: " + DestDir.Parent.FullName)
                End If

                'Create destination directory
                If Not DestDir.Exists Then
                    DestDir.Create()
                End If

                'Copy all files from source directory 
                For Each file As FileInfo In SourceDir.GetFiles
                    If Overwrite = True Then
                        file.CopyTo(Path.Combine(DestDir.FullName, file.Name), True)
                        '###########################################################################
                        '################## DISPLAY FILE NAMES AS THEY ARE COPIED ##################
                        '###########################################################################
                        frm_splash.txt_dir_msg.Text = "Scanning " + file.Name
                        ' files_copied is never reset here, so it keeps counting across every
                        ' folder and every call.
                        files_copied += 1
                        frm_splash.txt_files_copied.Text = files_copied & " files copied"

                        ' Clearing install_active cancels the copy after the current file; each
                        ' parent level then sees the flag and exits too.
                        If Not install_active Then
                            Exit Sub
                        End If
                        ' DoEvents lets the splash form repaint and handle input, such as a
                        ' cancel, in the middle of a long copy.
                        Application.DoEvents()

                    Else
                        ' Without Overwrite, files that already exist are skipped and do not count
                        ' toward files_copied.
                        If Not IO.File.Exists(Path.Combine(DestDir.FullName, file.Name)) Then
                            file.CopyTo(Path.Combine(DestDir.FullName, file.Name), False)
                            '###########################################################################
                            '################## DISPLAY FILE NAMES AS THEY ARE COPIED ##################
                            '###########################################################################
                            frm_splash.txt_dir_msg.Text = "Copying " + file.Name
                            files_copied += 1
                            frm_splash.txt_files_copied.Text = files_copied & " files copied"

                            If Not install_active Then
                                Exit Sub
                            End If
                            Application.DoEvents()

                        End If
                    End If
                Next

                'Copy sub dirs
                For Each subdir As DirectoryInfo In SourceDir.GetDirectories
                    ' The recursion runs before this message is shown, so the subfolder's name
                    ' appears after its contents have been copied.
                    CopyDirectory(subdir.FullName, Path.Combine(DestDir.FullName, subdir.Name), Overwrite)
                    frm_splash.txt_dir_msg.Text = "Scanning subdirectory " + subdir.Name

                    If Not install_active Then
                        Exit Sub
                    End If
                    Application.DoEvents()

                Next
            Else
                Throw New DirectoryNotFoundException("Source directory does not exist: " + SourceDir.FullName)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Module
