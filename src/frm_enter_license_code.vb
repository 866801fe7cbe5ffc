''' <summary>
''' Lets the user type a license code and acts on it. Short entries are rejected, and two fixed
''' entries open the spread designer or debug form. Any other entry goes to is_valid_license_code
''' and, if accepted, is stored and shown as licensed on the main and options forms. Button2 closes
''' the main form and ends the program.
''' </summary>
Public Class frm_enter_license_code

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Closes the main form before End stops the whole application.
        Call frm_Main.Close()
        End


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles btn_submit_license_code.Click
        'check for valid license code
        If Len(txt_license_code.Text) < 11 Then
            txt_license_code.Text = "** invalid code **"
            MsgBox("INVALID CODE", MsgBoxStyle.Critical, "Code Failed")
        ElseIf (IsDBNull(txt_license_code.Text)) Then
            Exit Sub
        Else
            Dim str_code As String
            str_code = txt_license_code.Text
            ' Matching is exact and case-sensitive, and the fixed entries are tested before the
            ' general license check.
            Select Case str_code
                Case "sg_enable_spread_designer_sg"
                    Call frm_spread_designer.Show()
                    Call frm_reading.Show()
                    ' set_controls gets 7 here, while the other branches pass 0.
                    Call set_controls(7)
                    Call Me.Close()
                Case "sg_debug_sg"
                    Call frm_debug.Show()
                    Call set_controls(0)
                    Call Me.Close()
                Case Else
                    If is_valid_license_code(txt_license_code.Text) Then

                        license_code = txt_license_code.Text
                        ' The code is written to file and embedded before license_status becomes 3
                        ' and the title is rebuilt with deck_title.
                        Call write_license_code_to_file(license_code)
                        Call embedd_license_code(license_code)
                        license_status = 3
                        app_title = "TarotSG-2014 Licensed Version "
                        frm_Main.Text = app_title & " - " & deck_title

                        Call MsgBox("CODE VALIDATED", MsgBoxStyle.Information, "Licensed version")
                        With frm_options
                            .txt_show_version.Text = "LICENSED VERSION"
                            .txt_show_version.BackColor = Color.LightGreen
                            .txt_trial_days_remain.Text = ""
                        End With
                        Call set_controls(0)

                        Call Me.Close()
                    Else
                        ' The marker text shows the failure in the box itself as well as in the
                        ' message.
                        txt_license_code.Text = "** invalid code **"
                        MsgBox("INVALID CODE", MsgBoxStyle.Critical, "Code Failed")


                    End If

            End Select

        End If
    End Sub

    Private Sub frm_enter_license_code_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Puts the cursor in the code box so typing can start at once.
        txt_license_code.Focus()
    End Sub
End Class
