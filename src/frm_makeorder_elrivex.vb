' Builds a sales order in two stages: first a header row for the order, then one detail row for
' each product line. On load it lists product IDs, fills the staff and customer combo boxes and
' proposes the next order ID. btn_neworder must commit the header before the cart buttons are
' enabled. Lines are then collected in grd_order, and btn_confirm writes them all in one
' transaction before resetting the form for the next order. The field num carries the chosen
' quantity from num_stock_ValueChanged to refresh_text, so a line total stays correct when the
' product changes.
Imports System.Data.OleDb
Public Class frm_makeorder_elrivex
    Dim number As Double
    Dim number1 As Double
    Dim c As String
    Dim duit As Double
    Dim num As Integer
    Dim current_code As String
    Dim current_code1 As String
    Dim current_code2 As String
    Dim buttonvalue As Boolean
    Dim teststr As String
    Private Sub frm_makeorder_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim connectionstring As String
        Dim sqlstr As String
        Dim dtproduct As DataTable
        Dim productadapter As OleDbDataAdapter
        ' This connection string serves only the product-list query below; the other queries here
        ' go through myconnection or myconnection2.
        connectionstring = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=DB_EMPIREDININGSHOP_ELRIVEX.accdb;" & "Persist Security Info=False;"

        refresh_grid()


        ' to call the current date in order  
        Dim orderdate As String = (DateTime.Now())
        txt_orderdate.Text = orderdate

        c = 100
        refresh_count()
        ' to refresh staff combo box   
        refresh_staff()
        ' to refresh customer combo box 
        refresh_customer()

        ' The cart actions stay off until btn_neworder has saved an order header.
        btn_addcart.Enabled = False
        btn_confirm.Enabled = False
        btn_remove.Enabled = False


        sqlstr = "SELECT FLD_PRODUCT_ID FROM TBL_PRODUCT_ELRIVEX"

        dtproduct = New DataTable
        productadapter = New OleDbDataAdapter(sqlstr, connectionstring)
        productadapter.Fill(dtproduct)

        ' Once bound, lst_product.Text yields the selected product ID, which refresh_text uses to
        ' fill the detail fields.
        lst_product.DataSource = dtproduct
        lst_product.DisplayMember = "FLD_PRODUCT_ID"
        refresh_text(lst_product.Text)
        refresh_grid()
    End Sub
    Private Sub refresh_text(ID As String)
        Dim dtproduct As DataTable
        Dim productadapter As OleDbDataAdapter
        Dim sqlstr As String

        sqlstr = "SELECT * FROM TBL_PRODUCT_ELRIVEX WHERE FLD_PRODUCT_ID=?"
        dtproduct = New DataTable
        productadapter = New OleDbDataAdapter(sqlstr, myconnection)
        productadapter.SelectCommand.Parameters.AddWithValue("@id", ID)
        productadapter.Fill(dtproduct)

        ' No product matches when the product table is empty; the fields then stay as they are.
        If dtproduct.Rows.Count = 0 Then Exit Sub
        txt_productid.Text = dtproduct.Rows(0).Item("FLD_PRODUCT_ID")
        txt_name.Text = dtproduct.Rows(0).Item("FLD_PRODUCT_NAME")
        txt_price.Text = dtproduct.Rows(0).Item("FLD_PRICE")
        txt_company.Text = dtproduct.Rows(0).Item("FLD_COMPANY")
        txt_type.Text = dtproduct.Rows(0).Item("FLD_TYPE")
        txt_warranty.Text = dtproduct.Rows(0).Item("FLD_WARRANTYLENGTH")
        ' A newly picked product's line total follows the quantity already set.
        txt_total.Text = num * txt_price.Text

        ' The previous picture is disposed before it is replaced, because Image.FromFile holds the
        ' file and its resources until the image is disposed.
        pic_product.BackgroundImage?.Dispose()
        Try
            ' The picture is named after the product ID under a relative pictures folder; any load
            ' failure falls back to nophoto.jpg.
            pic_product.BackgroundImage = Image.FromFile("pictures/" & txt_productid.Text & ".jpg")
        Catch ex As Exception
            pic_product.BackgroundImage = Image.FromFile("pictures/nophoto.jpg")
        End Try
    End Sub
    Private Sub refresh_staff()
        Dim sqlstr As String
        Dim dtstaff As DataTable
        Dim staffadapter As OleDbDataAdapter

        sqlstr = "SELECT FLD_STAFF_ID FROM TBL_STAFF_ELRIVEX"
        dtstaff = New DataTable
        staffadapter = New OleDbDataAdapter(sqlstr, myconnection)
        staffadapter.Fill(dtstaff)
        cmb_staffid.DataSource = dtstaff
        cmb_staffid.DisplayMember = "FLD_STAFF_ID"
    End Sub
    Private Sub refresh_customer()
        Dim sqlstr As String
        Dim dtcustomer As DataTable
        Dim customeradapter As OleDbDataAdapter

        sqlstr = "SELECT FLD_CUSTOMER_ID FROM TBL_CUSTOMER_ELRIVEX"

        dtcustomer = New DataTable
        customeradapter = New OleDbDataAdapter(sqlstr, myconnection)
        customeradapter.Fill(dtcustomer)
        cmb_custid.DataSource = dtcustomer
        cmb_custid.DisplayMember = "FLD_CUSTOMER_ID"
    End Sub
    Private Sub refresh_count()
        Dim sqlstr As String
        Dim dtcount As DataTable
        Dim countadapter As OleDbDataAdapter

        Dim count As Integer = 1
        sqlstr = "SELECT FLD_ORDER_ID FROM TBL_ORDER_ELRIVEX"

        dtcount = New DataTable
        countadapter = New OleDbDataAdapter(sqlstr, myconnection)
        countadapter.Fill(dtcount)
        ' The next order ID is one above the highest number among the stored IDs, padded to at
        ' least two digits: "F04" gives "F05", "F99" gives "F100".
        For Each row As DataRow In dtcount.Rows
            ' Mid drops the first character and Val reads the leading digits, so an ID with no
            ' digits after its first character counts as 0 and does not raise the count. With no
            ' stored orders, count stays 1 and the ID is "F01".
            count = Math.Max(count, Val(Mid(row("FLD_ORDER_ID"), 2)) + 1)
        Next
        txt_orderid.Text = "F" & count.ToString("00")

    End Sub
    Private Sub lst_product_MouseClick(sender As Object, e As EventArgs) Handles lst_product.MouseClick
        refresh_text(lst_product.Text)
    End Sub
    Private Sub num_stock_ValueChanged(sender As Object, e As EventArgs) Handles num_stock.ValueChanged

        ' The quantity is kept in num so that refresh_text can recompute the total when another
        ' product is picked, for example 3 × 12.50 gives 37.5.
        num = Convert.ToInt32(num_stock.Value)

        ' The price text is converted to Double implicitly, so an empty or non-numeric price box
        ' throws here.
        number1 = txt_price.Text

        txt_total.Text = num * number1

    End Sub

    ''' <summary>
    ''' Saves the order header inside a transaction. The header must exist before its detail lines
    ''' are confirmed.
    ''' </summary>
    Private Sub btn_neworder_Click(sender As Object, e As EventArgs) Handles btn_neworder.Click
        myconnection2.Open()
        Dim strsql As String
        Dim mycmd As OleDbCommand
        Dim mytrans As OleDbTransaction

        mytrans = myconnection2.BeginTransaction

        Try
            strsql = "INSERT INTO TBL_ORDER_ELRIVEX (FLD_ORDER_ID,FLD_CUSTOMER_ID,FLD_STAFF_ID, FLD_PURCHASE_DATE) values (?, ?, ?, ?)"

            mycmd = New OleDbCommand(strsql, myconnection2, mytrans)
            mycmd.Parameters.AddWithValue("@orderid", txt_orderid.Text)
            mycmd.Parameters.AddWithValue("@custid", cmb_custid.Text)
            mycmd.Parameters.AddWithValue("@staffid", cmb_staffid.Text)
            mycmd.Parameters.AddWithValue("@orderdate", txt_orderdate.Text)
            mycmd.ExecuteNonQuery()

            mytrans.Commit()
            myconnection2.Close()
            Beep()
            MsgBox("You can make New order now!")
            ' The cart is emptied only after the header has committed, so each order starts with
            ' no lines.
            grd_order.Rows.Clear()

        Catch myerror As Exception

            Beep()
            MsgBox("Problem With transaction" & vbNewLine & vbNewLine & myerror.Message)

            mytrans.Rollback()
            myconnection2.Close()
            ' The cart stays shut without a saved header; the next try takes the next free ID.
            refresh_count()
            Exit Sub

        End Try

        ' These run once the header insert has committed.
        btn_addcart.Enabled = True
        btn_confirm.Enabled = True
        btn_remove.Enabled = True
        btn_neworder.Enabled = False
    End Sub

    Private Sub btn_addcart_Click(sender As Object, e As EventArgs) Handles btn_addcart.Click

        ' The column order is order ID, product ID, quantity, line total. btn_confirm reads the
        ' cells back by these indexes 0 to 3.
        grd_order.Rows.Add(New String() {txt_orderid.Text, txt_productid.Text, num_stock.Text, txt_total.Text})

        txt_total.Text = ""
        ' A change of value fires num_stock_ValueChanged, which sets num to 0 and writes a total
        ' of 0 over the blank set just above.
        num_stock.Value = "0"
        txt_grandtotal.Text = " "

    End Sub

    Private Sub btn_remove_Click(sender As Object, e As EventArgs) Handles btn_remove.Click
        Dim removeproduct As MsgBoxResult

        removeproduct = MsgBox("Confirm to delete this item from list?", MsgBoxStyle.YesNo)

        ' Only a committed cart line is removed; the blank placeholder row cannot be.
        If removeproduct = MsgBoxResult.Yes AndAlso grd_order.CurrentRow IsNot Nothing AndAlso Not grd_order.CurrentRow.IsNewRow Then
            grd_order.Rows.Remove(grd_order.CurrentRow)
        End If

    End Sub


    ''' <summary>
    ''' All grid lines are inserted in one transaction, so if one insert fails, none of them are
    ''' kept.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        myconnection2.Open()
        Dim mytrans As OleDbTransaction
        mytrans = myconnection2.BeginTransaction

        Try
            For i As Integer = 0 To grd_order.RowCount - 1
                ' The grid's blank placeholder row holds no line and is not saved.
                If grd_order.Rows(i).IsNewRow Then Continue For
                Dim orderid As String = grd_order(0, i).Value
                Dim productid As String = grd_order(1, i).Value
                Dim quantity As String = grd_order(2, i).Value
                ' The line total converts implicitly from the cell value to Double, and CStr turns
                ' it back into text for the parameter.
                Dim price As Double = grd_order(3, i).Value

                Dim strsql2 As String = "INSERT INTO TBL_ORDERDETAILS_ELRIVEX (FLD_ORDER_ID, FLD_PRODUCT_ID, FLD_QUANTITY, FLD_PRICE) VALUES (?, ?, ?, ?)"

                Dim mycmd2 As New OleDbCommand(strsql2, myconnection2, mytrans)
                ' The order ID comes from txt_orderid, which refresh_count leaves unchanged
                ' between the header save and this step, so each detail row matches the saved
                ' header.
                mycmd2.Parameters.AddWithValue("@orderid", txt_orderid.Text)
                mycmd2.Parameters.AddWithValue("@productid", productid)
                mycmd2.Parameters.AddWithValue("@quantity", quantity)
                mycmd2.Parameters.AddWithValue("@price", CStr(price))
                mycmd2.ExecuteNonQuery()
            Next

            mytrans.Commit()

            myconnection2.Close()

            Beep()
            MsgBox("Transaction successful!")

            grd_order.Rows.Clear()

        Catch myerror As Exception

            Beep()
            MsgBox("Problem with transaction:" & vbNewLine & vbNewLine & myerror.Message)
            mytrans.Rollback()

            myconnection2.Close()

            refresh_grid()

        End Try

        ' These lines run after both a commit and a rollback, and they return the form to its
        ' starting state, where a new header is needed first.
        btn_addcart.Enabled = False
        btn_confirm.Enabled = False
        btn_remove.Enabled = False
        btn_neworder.Enabled = True
        num_stock.Value = "0"
        txt_grandtotal.Text = "0"

        ' The ID is recomputed from the stored orders, so after a committed header the next
        ' proposal is one higher.
        refresh_count()

    End Sub

    Private Sub btn_invoice_Click(sender As Object, e As EventArgs) Handles btn_invoice.Click
        ' The form is hidden rather than closed, so its fields keep their values when it is shown
        ' again.
        frm_invoiceorder_elrivex.Show()
        Me.Hide()
    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        frm_mainmenu_elrivex.Show()
        Me.Hide()
    End Sub
    Private Sub refresh_grid()

    End Sub

    Private Sub txt_grandtotal_TextChanged(sender As Object, e As EventArgs) Handles txt_grandtotal.TextChanged

    End Sub
End Class
