' Lets the user pick a customer from a grid loaded from the Access database, edit that customer's
' name, gender and phone in text boxes, and then save those values or delete the record. Loading
' the grid and then reading its current row fills the boxes and current_code, and clicking a cell
' repeats that read. Update and delete both use current_code as the key. Afterwards they reload
' the grid, clear the boxes and read the current row again, so the boxes match the fresh grid.
Imports System.Data.OleDb

Public Class frm_updatecustomer_elrivex
    'GLOBAL DECLARATION
    Dim current_code As String

    Private Sub frm_updatecustomer_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid must be filled first, or CurrentRow is Nothing and the boxes stay empty.
        refresh_grid()
        get_current_code()

    End Sub

    Private Sub refresh_grid()
        'connection string
        Dim conn_string, cmd_string As String
        conn_string = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=DB_EMPIREDININGSHOP_ELRIVEX.accdb;Persist Security Info=False;"
        cmd_string = "SELECT * FROM TBL_CUSTOMER_ELRIVEX ORDER BY FLD_CUSTOMER_ID"
        Dim dtp_table As New DataTable
        ' Fill opens and closes the connection itself, so each call loads a fresh copy of the
        ' table.
        Dim dta_adapter As New OleDbDataAdapter(cmd_string, conn_string) 'dta_adapter is used to fill the grid
        dta_adapter.Fill(dtp_table)
        grd_customer.DataSource = dtp_table
    End Sub

    Private Sub clear_fields()
        txt_id.Text = ""
        txt_name.Text = ""
        txt_gender.Text = ""
        txt_hp.Text = ""
    End Sub

    ''' <summary>
    ''' For example, O'Brien becomes O''Brien, which the database stores as O'Brien.
    ''' </summary>
    Private Function sql_text(value As String) As String
        'DOUBLE SINGLE QUOTES SO THE VALUE STAYS INSIDE THE SQL STRING
        Return Replace(value, "'", "''")
    End Function

    Private Sub get_current_code()
        ' An empty grid or the blank new-entry row has no values, so the boxes and current_code
        ' are left unchanged.
        If grd_customer.CurrentRow Is Nothing OrElse grd_customer.CurrentRow.IsNewRow Then Exit Sub
        Dim current_row As Integer
        current_row = grd_customer.CurrentRow.Index
        ' Columns 0 to 3 are read as ID, name, gender and phone, in the table's column order.
        current_code = grd_customer.Item(0, current_row).Value
        txt_id.Text = current_code
        txt_name.Text = Convert.ToString(grd_customer.Item(1, current_row).Value)

        txt_gender.Text = Convert.ToString(grd_customer.Item(2, current_row).Value)
        txt_hp.Text = Convert.ToString(grd_customer.Item(3, current_row).Value)
    End Sub

    Private Sub grd_customer_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd_customer.CellClick
        get_current_code()
    End Sub

    ''' <summary>
    ''' Each field is saved by a separate statement keyed on current_code, so edits to txt_id are
    ''' not saved.
    ''' </summary>
    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click
        'UPDATE CUSTOMER NAME
        run_sql_command("UPDATE TBL_CUSTOMER_ELRIVEX SET FLD_CUSTOMER_NAME ='" & sql_text(txt_name.Text) & "' WHERE FLD_CUSTOMER_ID = '" & sql_text(current_code) & "'")
        'UPDATE CUSTOMER GENDER
        run_sql_command("UPDATE TBL_CUSTOMER_ELRIVEX SET FLD_GENDER ='" & sql_text(txt_gender.Text) & "' WHERE FLD_CUSTOMER_ID = '" & sql_text(current_code) & "'")
        'UPDATE CUSTOMER PHONE NUMBER
        run_sql_command("UPDATE TBL_CUSTOMER_ELRIVEX SET FLD_PHONE_NUMBER ='" & sql_text(txt_hp.Text) & "' WHERE FLD_CUSTOMER_ID = '" & sql_text(current_code) & "'")

        Beep()

        MsgBox("You have successfully updated the course""" & current_code & """.")
        ' The boxes are cleared and then refilled from whichever row the reloaded grid selects.
        refresh_grid()
        clear_fields()
        get_current_code()
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        'OPEN MSGBOX AND ASK TO CONFIRM BEFORE DELETING
        Dim answer As MsgBoxResult
        answer = MsgBox("Are you sure you would like to delete the customer""" & current_code & """?", MsgBoxStyle.YesNo)
        ' Only a Yes answer deletes; No leaves both the data and the form unchanged.
        If answer = MsgBoxResult.Yes Then
            run_sql_command("DELETE FROM TBL_CUSTOMER_ELRIVEX WHERE FLD_CUSTOMER_ID='" & sql_text(current_code) & "'")
            Beep()
            MsgBox("The customer """ & current_code & """ has been successfully deleted.")
            refresh_grid()
            clear_fields()
            get_current_code()
        End If

    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        frm_mainmenu_elrivex.Show()
        ' The form is hidden rather than closed, so this instance and its state stay in memory.
        Me.Hide()
    End Sub
End Class
