Imports System.Data.OleDb
Public Class frm_insertstaff_elrivex
    Private Sub frm_insertstaff_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refresh_grid()
    End Sub

    ''' <summary>
    ''' Rereads the whole staff table sorted by staff ID and replaces the grid's data source, so it
    ''' reflects each successful insert.
    ''' </summary>
    Private Sub refresh_grid()
        'this is the storing constant string
        Const strsql As String = "SELECT * FROM TBL_STAFF_ELRIVEX ORDER BY FLD_STAFF_ID"

        ' minimum set-up
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(strsql, myconnection)
        da.Fill(dt)
        grd_staff.DataSource = dt
    End Sub

    Private Sub clear_fields()
        txt_id.Text = ""
        txt_name.Text = ""
        txt_hp.Text = ""
    End Sub

    Private Sub btn_insert_Click(sender As Object, e As EventArgs) Handles btn_insert.Click
        Dim strsql As String
        strsql = "INSERT INTO TBL_STAFF_ELRIVEX VALUES (?, ?, ?)"

        ' OleDb binds the ? markers by position and ignores the parameter names, so these three
        ' values must stay in the table's column order.
        Dim cmd As New OleDbCommand(strsql, myconnection2)
        cmd.Parameters.AddWithValue("@id", txt_id.Text)
        cmd.Parameters.AddWithValue("@name", txt_name.Text)
        cmd.Parameters.AddWithValue("@hp", txt_hp.Text)

        Try
            ' open connection, do query and close connection
            cmd.Connection.Open()
            ' If the insert fails, control jumps to the Catch before Close, which is why the Catch
            ' closes the connection too.
            cmd.ExecuteNonQuery()
            cmd.Connection.Close()
            refresh_grid()
            ' Fields are cleared only after success, leaving entries in place to correct after an
            ' error.
            clear_fields()

        Catch ex As Exception
            Beep()
            MsgBox("There is a mistake in the data you entered, as shown below" & vbCrLf _
                    & vbCrLf & ex.Message)
            cmd.Connection.Close()
        End Try
    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        frm_mainmenu_elrivex.Show()
        ' Hides rather than closes this form.
        Me.Hide()
    End Sub
End Class
