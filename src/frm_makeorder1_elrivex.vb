Imports System.Data.OleDb

Public Class frm_makeorder1_elrivex
    Dim number As Double
    Dim number1 As Double
    Dim c As String
    Dim duit As Double
    Dim num As Integer
    Dim current_code As String
    Dim current_code1 As String
    Dim current_code2 As String
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        'PROCESS 2
        myconnection2.Open()
        'STARTING A TRANSACTION
        Dim mytransaction As OleDb.OleDbTransaction
        ' All line inserts share this transaction, so one failing row rolls back every row already
        ' inserted for this order.
        mytransaction = myconnection2.BeginTransaction

        Try
            'SAVING MULTIPLE ITEMS INTO ORDERLIST TABLE
            For i = 0 To grd_orderlist.RowCount - 1
                ' The grid's blank placeholder row for new entries holds no values and must not be
                ' inserted.
                If grd_orderlist.Rows(i).IsNewRow Then Continue For
                Dim order_id = CStr(grd_orderlist.Item(0, i).Value)
                Dim product_id = CStr(grd_orderlist.Item(1, i).Value)
                Dim quantity = CStr(grd_orderlist.Item(2, i).Value)
                ' A line total of 12.5 is saved as 12.5; a blank cell throws and rolls the whole
                ' order back.
                Dim price = CDbl(grd_orderlist.Item(3, i).Value)

                Dim mystring As String
                mystring = "INSERT INTO TBL_ORDERDETAILS_ELRIVEX " &
                  "(FLD_ORDER_ID,FLD_PRODUCT_ID,FLD_QUANTITY,FLD_PRICE) " &
                  "values (?, ?, ?, ?)"

                'EXECUTING MY SQL STATEMENT
                Dim mycommand As New OleDb.OleDbCommand(mystring, myconnection2, mytransaction)
                ' OLE DB matches parameters to the ? markers by position only, so these four
                ' AddWithValue calls must stay in the column order of the INSERT; the @names are
                ' ignored.
                mycommand.Parameters.AddWithValue("@orderid", txt_orderid.Text)
                mycommand.Parameters.AddWithValue("@productid", If(product_id, ""))
                mycommand.Parameters.AddWithValue("@quantity", If(quantity, ""))
                mycommand.Parameters.AddWithValue("@price", price)
                mycommand.ExecuteNonQuery()
            Next
            'IF EVERYTHING IS OK THEN COMMIT THE TRANSACTION
            mytransaction.Commit()
            'CLOSE CONNECTION
            myconnection2.Close()
            Beep()
            MsgBox("Transaction successful!")
            refresh_grid()                   ' REFRESH DATAGRIDVIEW
            grd_orderlist.Rows.Clear()       ' CLEAR DATAGRIDVIEW

        Catch myerror As Exception
            Beep()                          ' SOUND BEEPS IF ERROR OCCURED
            MsgBox("Problem with transaction:" & vbCrLf & vbCrLf & myerror.Message)
            mytransaction.Rollback()        ' ROLL BACK TRANSATION IF ERROR
            myconnection2.Close()

            refresh_grid()
        End Try

        ' These resets run after success and failure alike, so the next step is always NEW ORDER.
        btn_addcart.Enabled = False
        btn_confirm.Enabled = False
        btn_remove.Enabled = False
        btn_neworder.Enabled = True
        numeric_quantity.Value() = 0
        lbl_total.Text = "0"
        refresh_count()
    End Sub

    Private Sub btn_addcart_Click(sender As Object, e As EventArgs) Handles btn_addcart.Click

        grd_orderlist.Rows.Add(New String() {txt_orderid.Text, txt_id.Text, numeric_quantity.Value, tb_total.Text})
        tb_total.Text = ""
        ' Setting the spinner to 0 raises ValueChanged only if it was not already 0; that handler
        ' then writes 0 times the price into tb_total.
        numeric_quantity.Value() = 0
        lbl_total.Text = ""
        refresh_price()
    End Sub

    Private Sub refresh_price()
        If grd_orderlist.RowCount > 0 Then
            duit = 0
            For i = 0 To grd_orderlist.RowCount - 1
                duit += Convert.ToDouble(grd_orderlist.Rows(i).Cells(3).Value)
            Next
            ' Rows of 25 and 12.5 show "RM 37.5".
            lbl_total.Text = "RM " & duit
        ElseIf grd_orderlist.RowCount = 1 Then
            lbl_total.Text = "RM 0"
        End If
    End Sub

    Private Sub frm_makeorder1_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        refresh_grid()               ' REFRESH DATAGRIDVIEW
        ' Needs refresh_grid first so the customer grid has rows to read.
        get_current_code()           ' GET CURRENT CODE AND NAME OF CUSTOMER

        'SET THE ORDER DATE
        Dim date_today As String                ' INITIALIZE CONTAINER useful = date of TODAY
        ' CStr uses the machine's regional date format, and this text is what gets saved as
        ' FLD_PURCHASE_DATE.
        date_today = CStr(System.DateTime.Now)  ' GET CURRENTDATE
        txt_orderdate.Text = date_today       ' TODAY DATE BECOME PURHCASE DATE
        'END OF CODE


        'REFRESH ORDERID AND PUT TOTAL TO ZERO
        c = 100
        refresh_count()                   'useful 
        refresh_staff()                   'STORE COMBO BOX WİTH STAFF TABLE
        'END OF CODE

        'RELATED TO BUTTON ADDTOCART AND CONFIRM
        btn_addcart.Enabled = False
        btn_confirm.Enabled = False
        btn_remove.Enabled = False
        'END OF CODE

        'ASİGNING DATASOURCE
        Dim mystring As String
        mystring = "SELECT * FROM TBL_PRODUCT_ELRIVEX ORDER BY FLD_PRODUCT_ID"

        Dim mydatatable As New DataTable
        Dim myDA As New OleDbDataAdapter(mystring, myconnection)

        'FILL THE DATATABLE WITH TABLE
        myDA.Fill(mydatatable)

        'FILL UP LISTBOX lst_product
        lst_product.DisplayMember = "FLD_PRODUCT_ID"
        lst_product.DataSource = mydatatable
        'END OF CODE

        refresh_text(lst_product.Text)   ' REFRESH USER INPUT ON THE COUNTER

    End Sub
    Private Sub refresh_text(ByVal productid As String)
        'GETTING DATA FROM DATABASE TO USER INTERFACE BY LISTBOX
        Dim mystring As String                                           'INITIALIZE CONTAINER 
        mystring = "SELECT * FROM TBL_PRODUCT_ELRIVEX" & " WHERE FLD_PRODUCT_ID=?"

        ' CREATE DATATABLE & DATAADAPTER TO ALLOW MY CODE INTERACT WITH SQL DATABASE
        Dim mydatatable As New DataTable
        Dim mydataadapter As New OleDbDataAdapter(mystring, myconnection)
        mydataadapter.SelectCommand.Parameters.AddWithValue("@productid", If(productid, ""))

        '  FILL DATATABLE WITH DATAADAPTER
        mydataadapter.Fill(mydatatable)
        ' No product matches when the product table is empty; the fields then stay as they are.
        If mydatatable.Rows.Count = 0 Then Exit Sub

        'MODIFY TEXT DISPLAY BASED ON RESULTS OBTAIN FROM SQL DATABASE
        txt_id.Text = mydatatable.Rows(0)("FLD_PRODUCT_ID")
        txt_product.Text = mydatatable.Rows(0)("FLD_PRODUCT_NAME")
        txt_price.Text = mydatatable.Rows(0)("FLD_PRICE")
        txt_company.Text = mydatatable.Rows(0)("FLD_COMPANY")
        txt_type.Text = mydatatable.Rows(0)("FLD_TYPE")
        txt_warranty.Text = mydatatable.Rows(0)("FLD_WARRANTYLENGTH")
        ' num keeps the last spinner quantity, so a newly picked product's line total follows it:
        ' quantity 3 at 12.50 gives 37.5.
        tb_total.Text = num * CDbl(txt_price.Text)

        pic_product.BackgroundImage?.Dispose()
        Try
            ' The relative path resolves against the current working directory; if nophoto.jpg is
            ' also missing, the exception leaves this method.
            pic_product.BackgroundImage = System.Drawing.Image.FromFile("pictures/" & productid & ".jpg")

        Catch ex As Exception
            pic_product.BackgroundImage = System.Drawing.Image.FromFile("pictures/nophoto.jpg")
        End Try

    End Sub

    Private Sub numeric_quantity_ValueChanged(sender As Object, e As EventArgs) Handles numeric_quantity.ValueChanged
        num = Convert.ToInt32(numeric_quantity.Value)
        ' txt_price must hold a number; an empty or edited box throws here.
        number1 = CDbl(txt_price.Text)
        tb_total.Text = num * number1
    End Sub

    Private Sub refresh_grid()
        Dim mystring As String = "SELECT * FROM TBL_CUSTOMER_ELRIVEX" & " ORDER BY FLD_CUSTOMER_ID"          ' INITIALIZE CONTAINER 
        Dim mydatatable As New DataTable                                                                     ' CREATE DATATABLE
        Dim mydataadapter As New OleDbDataAdapter(mystring, myconnection)                                    ' DECALRE DATAADAPTER
        mydataadapter.Fill(mydatatable)                                                                      ' FILL DATATABLE THROUGH DATAADAPTER

        'DISPLAYING RECORDS
        grd_customer.DataSource = mydatatable
        ' The customer table's four columns are id, name, gender and phone, since SELECT * keeps
        ' the table's column order.
        grd_customer.Columns(0).HeaderText = "ID"              ' RENAME HEADER COLUMN
        grd_customer.Columns(1).HeaderText = "NAME"            ' RENAME HEADER COLUMN
        grd_customer.Columns(2).HeaderText = "GENDER"          ' RENAME HEADER COLUMN
        grd_customer.Columns(3).HeaderText = "PHONE NO"        ' RENAME HEADER COLUMN
    End Sub

    Private Sub get_current_code()
        ' With no customers CurrentRow is Nothing and this throws.
        Dim myrow = grd_customer.CurrentRow.Index
        current_code = grd_customer.Item(0, myrow).Value
        txt_idcust.Text = current_code
        txt_name.Text = Convert.ToString(grd_customer.Item(1, myrow).Value)
    End Sub

    Private Sub refresh_staff()
        Dim mystring As String                                               ' DECLARE CONTAINER
        mystring = "SELECT FLD_STAFF_ID FROM TBL_STAFF_ELRIVEX"                 ' RETRIEVE STAFF_ID FROM STAFF TABLE DATABASE 
        Dim mydatatable As New DataTable                                     ' DECLARE DATATABLE that will get the selected data from DB 
        Dim mydataadapter As New OleDbDataAdapter(mystring, myconnection)    ' DECLARE DATAADAPTER to allow communication between my form and DB
        mydataadapter.Fill(mydatatable)                                      ' FILL my datatable with my data adapter
        cmb_staff.DataSource = mydatatable                                   ' COMBOBOX IN FORM BECOME STAFFID FIELD
        cmb_staff.DisplayMember = "FLD_STAFF_ID"
    End Sub

    Private Sub refresh_count()  'useful to reset incremental number
        ' REFRESH COUNTER quantity and orderID
        Dim counter_quantity As Integer = 1                                  ' DECLARE SELECTION COUNTER

        ' AUTO-INCREMENT ORDER ID
        Dim mystring As String
        ' The next order id is one above the highest number among the stored ids, written as "H"
        ' and three digits: "H041" gives "H042", "H999" gives "H1000". A deleted order's id does not
        ' come back while a higher one is stored.
        mystring = "SELECT FLD_ORDER_ID FROM TBL_ORDER_ELRIVEX"
        Dim mydatatable As New DataTable
        Dim myDA As New OleDbDataAdapter(mystring, myconnection)
        myDA.Fill(mydatatable)
        For Each row As DataRow In mydatatable.Rows
            counter_quantity = Math.Max(counter_quantity, Val(Mid(row("FLD_ORDER_ID"), 2)) + 1)
        Next
        txt_orderid.Text = "H" & (counter_quantity.ToString("000"))
    End Sub

    Private Sub btn_neworder_Click(sender As Object, e As EventArgs) Handles btn_neworder.Click
        'PROCESS 1
        myconnection2.Open()
        Dim mytransaction As OleDb.OleDbTransaction
        mytransaction = myconnection2.BeginTransaction
        Try
            Dim mystring As String
            mystring = "INSERT INTO TBL_ORDER_ELRIVEX (FLD_ORDER_ID, FLD_CUSTOMER_ID, FLD_STAFF_ID, FLD_PURCHASE_DATE) values (?, ?, ?, ?)"
            Dim mycommand As New OleDb.OleDbCommand(mystring, myconnection2, mytransaction)
            mycommand.Parameters.AddWithValue("@orderid", txt_orderid.Text)
            mycommand.Parameters.AddWithValue("@customerid", txt_idcust.Text)
            mycommand.Parameters.AddWithValue("@staffid", cmb_staff.Text)
            mycommand.Parameters.AddWithValue("@purchasedate", txt_orderdate.Text)
            mycommand.ExecuteNonQuery()
            mytransaction.Commit()
            myconnection2.Close()
            Beep()
            MsgBox("You can make new order now!")
            refresh_grid()                   ' REFRESH DATAGRIDVIEW
            grd_orderlist.Rows.Clear()       ' CLEAR DATAGRIDVIEW

        Catch myerror As Exception
            Beep()                          ' SOUND BEEPS IF ERROR OCCURED
            MsgBox("Problem with transaction:" & vbCrLf & vbCrLf & myerror.Message)
            mytransaction.Rollback()        ' ROLL BACK TRANSATION IF ERROR
            myconnection2.Close()
            refresh_grid()
            ' The cart stays shut without a saved header; the next try takes the next free ID.
            refresh_count()
            Exit Sub

        End Try
        ' The cart buttons open once the order header is saved.
        btn_addcart.Enabled = True
        btn_confirm.Enabled = True
        btn_remove.Enabled = True
        btn_neworder.Enabled = False

    End Sub

    Private Sub btn_invoice_Click(sender As Object, e As EventArgs) Handles btn_invoice.Click
        frm_invoiceorder_elrivex.Show()
        ' Hide keeps this form and its cart alive for when it is shown again.
        Me.Hide()
    End Sub

    Private Sub grd_orderlist_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)


    End Sub

    Private Sub btn_remove_Click(sender As Object, e As EventArgs) Handles btn_remove.Click
        Dim promptvalue As MsgBoxResult
        promptvalue = MsgBox("Confirm to delete this item from list?", MsgBoxStyle.YesNo)
        ' Only a committed cart line is removed; the blank placeholder row cannot be.
        If promptvalue = MsgBoxResult.Yes AndAlso grd_orderlist.CurrentRow IsNot Nothing AndAlso Not grd_orderlist.CurrentRow.IsNewRow Then
            grd_orderlist.Rows.Remove(grd_orderlist.CurrentRow)
            refresh_price()
        Else
            refresh_price()
        End If
    End Sub

    Private Sub grd_customer_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd_customer.CellContentClick
        get_current_code()

    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        'PLEASE CLOSE ORDER FORM ON FRM_MAKEORDER1 BEFORE RETURNING BACK TO MAIN MENU
        frm_mainmenu_elrivex.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Only mouse clicks reload the fields; choosing a product with the keyboard leaves them
    ''' showing the previous product.
    ''' </summary>
    Private Sub lst_product_MouseClick(sender As Object, e As MouseEventArgs) Handles lst_product.MouseClick
        refresh_text(lst_product.Text)

    End Sub

End Class
