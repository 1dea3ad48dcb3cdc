' Shows one order as an invoice: a combo box lists the order IDs, and picking one loads that
' order's customer and staff IDs, its detail rows into the grid, and a total into a label. Load
' and each change of selection run the same refreshes, grid before price, because refresh_price
' reads only the rows the grid already holds.
Imports System.Data.OleDb

Public Class frm_invoiceorder_elrivex

    Dim t As Double

    Private Sub frm_invoiceorder_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dataconn As String
        dataconn = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=DB_EMPIREDININGSHOP_ELRIVEX.accdb;Persist Security Info=False;"

        Dim sql_id As String = "SELECT * FROM TBL_ORDER_ELRIVEX"
        Dim dt_id As New DataTable
        Dim da_id As New OleDbDataAdapter(sql_id, dataconn)
        da_id.Fill(dt_id)
        cmb_id.DisplayMember = "FLD_ORDER_ID"
        cmb_id.DataSource = dt_id

        refresh_text(cmb_id.Text)
        refresh_grid()
        refresh_price()
    End Sub

    Private Sub refresh_text(ByVal orderId As String)
        Dim sql_ref As String = "SELECT * FROM TBL_ORDER_ELRIVEX WHERE FLD_ORDER_ID=?"
        Dim dt_ref As New DataTable
        Dim da_ref As New OleDbDataAdapter(sql_ref, myconnection)
        ' OLE DB binds ? markers by position, so the order in which parameters are added matters,
        ' and the name given here does not.
        da_ref.SelectCommand.Parameters.AddWithValue("?", orderId)
        da_ref.Fill(dt_ref)
        ' No order matches in an empty table or for a typed ID that is not stored; the fields then
        ' stay as they are.
        If dt_ref.Rows.Count = 0 Then Exit Sub
        txt_custid.Text = dt_ref.Rows(0)("FLD_CUSTOMER_ID")
        txt_staff.Text = dt_ref.Rows(0)("FLD_STAFF_ID")
    End Sub

    Private Sub refresh_grid()
        Dim sql_sgrid As String = "SELECT FLD_ORDER_ID, FLD_PRODUCT_ID, FLD_QUANTITY, FLD_PRICE FROM TBL_ORDERDETAILS_ELRIVEX where FLD_ORDER_ID = ?"
        Dim dt_sgrid As New DataTable
        Dim da_grid As New OleDbDataAdapter(sql_sgrid, myconnection)
        da_grid.SelectCommand.Parameters.AddWithValue("?", cmb_id.Text)
        da_grid.Fill(dt_sgrid)
        grd_order.DataSource = dt_sgrid
        ' These indexes follow the column order of the SELECT above, so the query and these
        ' headers must be changed together.
        grd_order.Columns(0).HeaderText = "Order ID"
        grd_order.Columns(1).HeaderText = "Product ID"
        grd_order.Columns(2).HeaderText = "Quantity"
        grd_order.Columns(3).HeaderText = "Price (RM)"
    End Sub

    ''' <summary>
    ''' A click refreshes the customer and staff fields for the ID in the box; a change of selection,
    ''' by mouse or keyboard, refreshes them below.
    ''' </summary>
    Private Sub cmb_id_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_id.Click
        refresh_text(cmb_id.Text)
    End Sub

    Private Sub cmb_id_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_id.SelectedIndexChanged
        refresh_grid()
        refresh_text(cmb_id.Text)
        lbl_id.Text = cmb_id.Text
        refresh_price()
    End Sub

    Private Sub refresh_price()
        ' The total sums the price column over every grid row, so prices 12.5 and 7 show "RM
        ' 19.5". With one row the label shows "RM 0" rather than that row's price, and with no
        ' rows it keeps its previous text.
        If grd_order.RowCount() > 1 Then
            ' t is a form field that keeps its value between calls, so it must be reset to 0
            ' before each sum.
            t = 0
            For i = 0 To (grd_order.RowCount() - 1)
                t += Convert.ToDouble(grd_order.Rows(i).Cells(3).Value)
            Next
            lbl_total.Text = "RM " & t
        ElseIf grd_order.RowCount() = 1 Then
            lbl_total.Text = "RM 0"
        End If
    End Sub

    Private Sub grd_order_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grd_order.CellContentClick

    End Sub

    Private Sub lbl_total_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lbl_total.Click

    End Sub

    Private Sub Label10_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
End Class
