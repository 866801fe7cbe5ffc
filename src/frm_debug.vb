''' <summary>
''' Debug form for reading and overriding an install date and a license code kept in three places:
''' the HKCU\TSG registry key, embedded storage and a data file. Each button writes one value to one
''' place, or deletes the registry key. retrieve_values reads all four back into text boxes on load
''' and on demand, so the places can be compared.
''' </summary>
Public Class frm_debug
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' SetValue creates the TSG key if it is absent, then stores the text box contents as a
        ' string.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\TSG", "Installed", txt_set_date_to.Text)
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        ' Sends the same typed date to the embedded store, so both stores can be given one value.
        embedd_installed_date(txt_set_date_to.Text)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' "MM/dd/yyyy" puts the month first with two-digit month and day.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\TSG", "Installed", Format(Now, "MM/dd/yyyy"))

    End Sub

    Private Sub Button9_Click_1(sender As Object, e As EventArgs) Handles Button9.Click
        embedd_installed_date(Format(Now, "MM/dd/yyyy"))
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        write_license_code_to_file("yco2liLbBCM")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        embedd_license_code("yco2liLbBCM")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try

            ' DeleteSubKey throws when TSG is missing or has subkeys; the empty Catch ignores
            ' this, so repeated clicks do nothing.
            My.Computer.Registry.CurrentUser.DeleteSubKey("TSG")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        write_license_code_to_file("yco3liLbBCM")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        embedd_license_code("yco3liLbBCM")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        retrieve_values()
    End Sub

    Private Sub frm_debug_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Defaults the editable date to 29 days before today.
        txt_set_date_to.Text = Format(Now.AddDays(-29), "MM/dd/yyyy")
        retrieve_values()

    End Sub


    Sub retrieve_values()
        ' GetValue returns Nothing when the key or value is missing, which leaves this box empty.
        txt_registry_date.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\TSG", "Installed", Nothing)
        txt_graphics_date.Text = recover_embedded_installed_date()
        txt_graphics_license.Text = recover_embedded_license_code()
        txt_data_file_license.Text = read_license_code_from_data_file()

    End Sub
End Class
