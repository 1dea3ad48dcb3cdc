' Loads all customer rows, ordered by ID, from the Access database into the grid when the form
' opens, and switches back to the main menu form on request.
Imports System.Data.OleDb
Public Class frm_customer_elrivex

    Private Sub frm_customer_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '   CONNECTING DATABASE IN ADVANCE
        Dim strSQLString As String
        Dim objDataTable As New DataTable
        Dim objDataAdapter As OleDbDataAdapter
        Dim strConnectionString As String

        '   USE PROVIDER FOR ACCDB
        strConnectionString = ("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=DB_EMPIREDININGSHOP_ELRIVEX.accdb;Persist Security Info=False;")

        '   SELECT QUERY TO READ TABLE DATA
        strSQLString = ("SELECT * FROM TBL_CUSTOMER_ELRIVEX ORDER BY FLD_CUSTOMER_ID")

        objDataAdapter = New OleDbDataAdapter(strSQLString, strConnectionString)
        ' Fill opens and closes the adapter's own connection built from the string.
        objDataAdapter.Fill(objDataTable)

        '   DISPLAY DATA IN DATAGRID
        grd_customer.DataSource = objDataTable

    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        frm_mainmenu_elrivex.Show()
        ' Hiding keeps this instance, so Load won't rerun when it is shown again.
        Me.Hide()
    End Sub
End Class
