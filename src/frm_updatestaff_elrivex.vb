Imports System.Data.OleDb

Public Class frm_updatestaff_elrivex


    'declare variables
    Dim current_code As String

    Private Sub get_current_code()

        ' With no current row, such as an empty grid, the fields and current_code keep their
        ' earlier values.
        If grd_staff.CurrentRow Is Nothing Then
            Exit Sub
        End If

        'code to declare the current code based on teh current_row
        Dim current_row As Integer
        current_row = grd_staff.CurrentRow.Index
        ' SELECT * fixes the column order, so column 0 must stay the staff ID, 1 the name and 2
        ' the phone number.
        current_code = grd_staff.Item(0, current_row).Value

        'shows code
        txt_id.Text = current_code
        txt_name.Text = Convert.ToString(grd_staff.Item(1, current_row).Value)
        txt_hp.Text = Convert.ToString(grd_staff.Item(2, current_row).Value)
    End Sub

    Private Sub frm_updatestaff_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'code to load the update form
        refresh_grid()
        get_current_code()
    End Sub

    Private Sub refresh_grid()

        Dim connection_string As String
        Dim sql As String
        Dim data_table As DataTable
        Dim data_adapter As OleDbDataAdapter

        ' The database file is found relative to the working directory.
        connection_string = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=DB_EMPIREDININGSHOP_ELRIVEX.accdb;Persist Security Info=False;"

        sql = "SELECT * FROM TBL_STAFF_ELRIVEX ORDER BY FLD_STAFF_ID"

        ' Inint tool to be filled
        data_table = New DataTable

        ' Init data adapter to run the query
        data_adapter = New OleDbDataAdapter(sql, connection_string)

        ' Run the statement
        data_adapter.Fill(data_table)

        ' Display results
        grd_staff.DataSource = data_table
    End Sub

    Private Sub clear_fields()

        txt_id.Text = ""
        txt_name.Text = ""
        txt_hp.Text = ""

    End Sub

    Private Sub grd_staff_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd_staff.CellClick

        get_current_code()
    End Sub

    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click

        'code when the user clicks update it will update the respective record in the database
        mod_globals_elrivex.run_sql_command("UPDATE TBL_STAFF_ELRIVEX SET FLD_STAFF_NAME ='" & Replace(txt_name.Text, "'", "''") & "' WHERE FLD_STAFF_ID = '" & Replace(current_code, "'", "''") & "'")
        mod_globals_elrivex.run_sql_command("UPDATE TBL_STAFF_ELRIVEX SET FLD_PHONE_NUMBER ='" & Replace(txt_hp.Text, "'", "''") & "' WHERE FLD_STAFF_ID = '" & Replace(current_code, "'", "''") & "'")
        Beep()
        MsgBox("You have successfully updated the course""" & current_code & """.")
        ' Rebinding the grid moves the current row, so the fields are cleared and then filled
        ' again from the new selection.
        refresh_grid()
        clear_fields()
        get_current_code()

    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click

        'code when the user clicks delete it will delete the respective record in the database
        Dim user_reply As MsgBoxResult
        user_reply = MsgBox("Are you sure you would like to delete the staff" & current_code & """?", vbYesNo)
        If user_reply = vbYes Then
            mod_globals_elrivex.run_sql_command("DELETE FROM TBL_STAFF_ELRIVEX WHERE FLD_STAFF_ID='" & Replace(current_code, "'", "''") & "'")
            Beep()

            MsgBox("The staff """ & current_code & """ has been successfully deleted.")
            refresh_grid()
            clear_fields()
            get_current_code()
        End If
    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        'code to go back to the main menu
        frm_mainmenu_elrivex.Show()
        ' Hiding keeps this form instance alive for a later Show.
        Me.Hide()
    End Sub
End Class
