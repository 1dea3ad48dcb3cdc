Imports System.Data.OleDb
Public Class frm_insertcustomer_elrivex
    Private Sub frm_insertcustomer_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        refresh_grid()
    End Sub

    '   READ DATA FROM DATABASE - FOR DISPLAYING ON GRIDVIEW
    Private Sub refresh_grid()
        Dim strSQLString As String
        Dim objDataTable As New DataTable
        Dim objDataAdapter As OleDbDataAdapter

        '   SELECT QUERY TO READ TABLE DATA - ORDER BY CUSTOMER ID
        strSQLString = ("SELECT * FROM TBL_CUSTOMER_ELRIVEX ORDER BY FLD_CUSTOMER_ID")

        objDataAdapter = New OleDbDataAdapter(strSQLString, myconnection)

        ' FILL OPENS AND CLOSES THE CONNECTION ITSELF WHEN IT STARTS CLOSED.
        objDataAdapter.Fill(objDataTable)
        grd_customer.DataSource = objDataTable
    End Sub

    '   CLEAR FIELDS AFTER SUBMITTING DATA
    Private Sub clear_fields()
        txt_id.Text = ""
        txt_name.Text = ""
        txt_gender.Text = ""
        txt_hp.Text = ""
    End Sub

    '   INSERT DATA ON CUSTOMER TABLE BUTTON
    Private Sub btn_insert_Click(sender As Object, e As EventArgs) Handles btn_insert.Click
        Dim strSQLstring As String
        Dim myCommand As OleDbCommand

        '   INSERT QUERY TO REFLECT DATAS ENTERED BY USER ONTO THE TABLE (TBL_CUSTOMER_ELRIVEX)
        strSQLstring = "INSERT INTO TBL_CUSTOMER_ELRIVEX " &
            "VALUES (?, ?, ?, ?)"

        '   INSERT QUERY LINKED TO DATABASE CONNECTION DEFINED IN MODULE
        myCommand = New OleDbCommand(strSQLstring, myconnection2)
        ' OLE DB BINDS ? PLACEHOLDERS BY POSITION, NOT BY NAME, AND THE INSERT HAS NO COLUMN LIST,
        ' SO THESE FOUR MUST STAY IN THE TABLE'S COLUMN ORDER.
        myCommand.Parameters.AddWithValue("@id", txt_id.Text)
        myCommand.Parameters.AddWithValue("@name", txt_name.Text)
        myCommand.Parameters.AddWithValue("@gender", txt_gender.Text)
        myCommand.Parameters.AddWithValue("@hp", txt_hp.Text)

        Try
            myCommand.Connection.Open()
            myCommand.ExecuteNonQuery()
            myCommand.Connection.Close()

            refresh_grid()
            ' FIELDS ARE CLEARED ONLY AFTER A SUCCESSFUL INSERT, SO A REJECTED ENTRY STAYS ON
            ' SCREEN FOR CORRECTION.
            clear_fields()


            '   ERROR MESSAGE WHEN USER INPUT MISMATCH DATA TYPE WITH THE BACKEND
        Catch ex As Exception
            Beep()
            MsgBox("There is a mistake in the data you entered, as shown below" & vbCrLf & vbCrLf & ex.Message)
            myCommand.Connection.Close()
        End Try
    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        '   BUTTON LINKED TO MAINMENU FORM
        frm_mainmenu_elrivex.Show()
        ' HIDE KEEPS THIS INSTANCE, AND LOAD DOES NOT RUN AGAIN WHEN IT IS SHOWN AGAIN.
        Me.Hide()
    End Sub

End Class
