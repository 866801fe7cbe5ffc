Module mdl_interpretations

    ''' <summary>
    ''' Bounds 0 to 77 give 78 entries, one per card number.
    ''' </summary>
    Public interpretation_array_upright(77) As String
    Public interpretation_array_reversed(77) As String
    Public interpretation_array_usernotes(77) As String

    Public Sub load_card_interpretations()
        Dim inicnt As Integer = 0
        Dim ini_item As String = ""
        ' The file name is the selected combo text plus ".tsi", e.g. "Classic" opens
        ' interpretations_path/Classic.tsi.
        Load_sg_inifile(interpretations_path & "/" & frm_Main.combo_select_interpretation.Text & ".tsi")
        For inicnt = 0 To 77
            ini_item = "{" & CStr(inicnt) & "}"
            interpretation_array_upright(inicnt) = read_sg_inistring(ini_item) : Next
        For inicnt = 0 To 77
            ' Card 5 reversed is read from key "{5R}"; upright uses "{5}".
            ini_item = "{" & CStr(inicnt) & "R}"
            interpretation_array_reversed(inicnt) = read_sg_inistring(ini_item) : Next
        Call load_user_card_interpretations()
    End Sub

    Public Sub load_user_card_interpretations()
        'Incorporate user notes regarding interpretation - read into array during LOAD to display during reading if there is a note
        Dim inicnt As Integer = 0
        Dim ini_item As String = ""
        Load_sg_inifile(user_path & "/user.tsu")
        For inicnt = 0 To 77
            ini_item = "{" & CStr(inicnt) & "}"
            interpretation_array_usernotes(inicnt) = read_sg_inistring(ini_item) : Next
    End Sub

End Module
