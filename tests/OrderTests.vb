Imports EmpireDiningShop_ELRIVEX

''' <summary>
''' DRIVES THE ORDER SCREEN FROM THE MAIN MENU, THEN CHECKS THE PROPOSED ORDER IDS, THE CART TOTALS,
''' THE SAVED HEADER AND LINE ROWS, AND THE INVOICE SCREEN.
''' </summary>
Public Class OrderTests
    ''' <summary>
    ''' OPENS THE ORDER SCREEN THE WAY A USER WOULD, THROUGH THE MENU'S ORDER BUTTON.
    ''' </summary>
    Private Shared Function OpenOrder() As frm_makeorder1_elrivex
        Ui.Menu().btn_order.PerformClick()
        Return Ui.Shown(Of frm_makeorder1_elrivex)()
    End Function

    ''' <summary>
    ''' PRODUCT IS A LIST INDEX IN ID ORDER: 0 IS P101 AT 1250, 1 IS P102 AT 320.5, 2 IS P103 AT
    ''' 2100.
    ''' </summary>
    Private Shared Sub AddToCart(screen As frm_makeorder1_elrivex, product As Integer, quantity As Integer)
        Ui.ClickItem(screen.lst_product, product)
        screen.numeric_quantity.Value = quantity
        screen.btn_addcart.PerformClick()
    End Sub

    <Fact>
    Sub OrderSavesTheHeaderAndEveryLineThenMovesToTheNextId()
        Ui.Run(Sub()
                   Ui.Photo("pictures/P102.jpg", 12)
                   Dim screen = OpenOrder()
                   ' WITH NO ORDERS STORED, THE FIRST PROPOSED ID IS H001.
                   Assert.Equal("H001", screen.txt_orderid.Text)
                   Assert.Equal("Teak Dining Table", screen.txt_product.Text)
                   Assert.Equal({"ID", "NAME", "GENDER", "PHONE NO"}, screen.grd_customer.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
                   ' THE SECOND CUSTOMER ROW IS C002, SO ITS NAME FILLS THE NAME BOX.
                   Ui.ClickCell(screen.grd_customer, 0, 1, onContent:=True)
                   Assert.Equal("Daniel Lim", screen.txt_name.Text)
                   screen.cmb_staff.SelectedIndex = 1
                   screen.btn_neworder.PerformClick()
                   ' THE HEADER ROW HOLDS THE ORDER ID, THE CLICKED CUSTOMER, THE STAFF AT COMBO
                   ' INDEX 1 (S002) AND THE DATE SHOWN ON SCREEN.
                   Assert.Equal({"H001", "C002", "S002", screen.txt_orderdate.Text}, Ui.Query("SELECT * FROM TBL_ORDER_ELRIVEX").Rows(0).ItemArray)

                   ' A PRODUCT WITH A PHOTO SHOWS IT; ONE WITHOUT SHOWS THE PLACEHOLDER.
                   Ui.ClickItem(screen.lst_product, 1)
                   Assert.Equal({"P102", "320.5", "Royal Seats"}, {screen.txt_id.Text, screen.txt_price.Text, screen.txt_company.Text})
                   ' WIDTH 12 MATCHES THE PICTURE GIVEN FOR P102 AT THE START. P101 HAS NONE AND
                   ' SHOWS A 64-WIDE IMAGE FURTHER DOWN.
                   Assert.Equal(12, screen.pic_product.BackgroundImage.Width)
                   screen.numeric_quantity.Value = 3
                   ' 320.5 TIMES 3 IS 961.5.
                   Assert.Equal("961.5", screen.tb_total.Text)
                   screen.btn_addcart.PerformClick()
                   Assert.Equal("RM 961.5", screen.lbl_total.Text)
                   AddToCart(screen, 0, 1)
                   Assert.Equal(64, screen.pic_product.BackgroundImage.Width)
                   ' 961.5 PLUS P101'S 1250 GIVES 2211.5.
                   Assert.Equal("RM 2211.5", screen.lbl_total.Text)
                   AddToCart(screen, 2, 1)
                   ' 2211.5 PLUS P103'S 2100 GIVES 4311.5.
                   Assert.Equal("RM 4311.5", screen.lbl_total.Text)
                   ' COLUMN 0, ROW 1 IS THE SECOND CART LINE, THE P101 LINE.
                   screen.grd_orderlist.CurrentCell = screen.grd_orderlist(0, 1)
                   Ui.Reply("Yes")
                   screen.btn_remove.PerformClick()
                   ' 4311.5 MINUS 1250 LEAVES 3061.5.
                   Assert.Equal("RM 3061.5", screen.lbl_total.Text)

                   screen.btn_confirm.PerformClick()
                   Assert.Equal("Transaction successful!", Ui.Said.Last())
                   Dim lines = Ui.Query("SELECT * FROM TBL_ORDERDETAILS_ELRIVEX ORDER BY FLD_PRODUCT_ID")
                   ' ONLY THE TWO LINES STILL IN THE CART ARE SAVED; THE REMOVED P101 LINE IS NOT.
                   Assert.Equal({"H001", "P102", "3", "961.5"}, lines.Rows(0).ItemArray.Select(Function(v) CStr(v)))
                   Assert.Equal({"H001", "P103", "1", "2100"}, lines.Rows(1).ItemArray.Select(Function(v) CStr(v)))
                   Assert.Equal(2, lines.Rows.Count)
                   ' AFTER CONFIRMING, THE SCREEN MOVES ON TO THE NEXT ID.
                   Assert.Equal("H002", screen.txt_orderid.Text)
               End Sub)
    End Sub

    <Fact>
    Sub NewOrderTakesTheNextFreeIdAndOpensTheCartOnlyOnceSaved()
        Ui.Run(Sub()
                   run_sql_command("INSERT INTO TBL_ORDER_ELRIVEX VALUES ('H001', 'C001', 'S001', '1/12/2026')")
                   run_sql_command("INSERT INTO TBL_ORDER_ELRIVEX VALUES ('H002', 'C001', 'S001', '1/12/2026')")
                   ' AN ORDER REMOVED FROM THE DATABASE DOES NOT BRING BACK AN ID STILL IN USE.
                   run_sql_command("DELETE FROM TBL_ORDER_ELRIVEX WHERE FLD_ORDER_ID = 'H001'")
                   Dim screen = OpenOrder()
                   ' THE NEXT ID FOLLOWS THE HIGHEST STORED ONE, H002. A COUNT OF ROWS WOULD GIVE
                   ' 1 AND PROPOSE H002, WHICH IS STILL IN USE.
                   Assert.Equal("H003", screen.txt_orderid.Text)
                   ' ANOTHER COUNTER SAVES THAT ID FIRST: THE HEADER IS REFUSED AND THE CART STAYS SHUT.
                   run_sql_command("INSERT INTO TBL_ORDER_ELRIVEX VALUES ('H003', 'C002', 'S002', '1/12/2026')")
                   screen.btn_neworder.PerformClick()
                   Assert.StartsWith("Problem with transaction:", Ui.Said.Last())
                   ' AFTER THE REFUSED HEADER, ONLY NEW ORDER STAYS ENABLED, AND THE PROPOSED ID
                   ' MOVES PAST THE TAKEN H003 TO H004.
                   Assert.Equal({False, False, False, True}, {screen.btn_addcart.Enabled, screen.btn_confirm.Enabled, screen.btn_remove.Enabled, screen.btn_neworder.Enabled})
                   Assert.Equal("H004", screen.txt_orderid.Text)
                   screen.btn_neworder.PerformClick()
                   Assert.Equal("You can make new order now!", Ui.Said.Last())
                   ' NO CUSTOMER WAS CLICKED, SO THE HEADER TAKES THE FIRST CUSTOMER, C001.
                   Assert.Equal("C001", Ui.Query("SELECT FLD_CUSTOMER_ID FROM TBL_ORDER_ELRIVEX WHERE FLD_ORDER_ID = 'H004'").Rows(0)(0))
                   ' REMOVE ON THE EMPTY CART'S BLANK ROW DROPS NOTHING.
                   Ui.Reply("Yes")
                   screen.btn_remove.PerformClick()
                   ' THE ONE ROW LEFT IS THE GRID'S BLANK NEW ROW.
                   Assert.Equal(1, screen.grd_orderlist.RowCount)
               End Sub)
    End Sub

    <Fact>
    Sub OrderOpensWithNoProductsAndACustomerWithNoName()
        Ui.Run(Sub()
                   run_sql_command("DELETE FROM TBL_PRODUCT_ELRIVEX")
                   run_sql_command("UPDATE TBL_CUSTOMER_ELRIVEX SET FLD_CUSTOMER_NAME = NULL WHERE FLD_CUSTOMER_ID = 'C001'")
                   Dim screen = OpenOrder()
                   ' THE JOINED TEXT EQUALS "C001" ONLY IF THE NULL NAME BECAME AN EMPTY BOX.
                   Assert.Equal("C001", screen.txt_idcust.Text & screen.txt_name.Text)
                   screen.btn_neworder.PerformClick()
                   ' THE SUCCESS MESSAGE IS THE ONLY MESSAGE, SO OPENING WITH NO PRODUCTS SHOWED
                   ' NO ERROR.
                   Assert.Equal({"You can make new order now!"}, Ui.Said)
               End Sub)
    End Sub

    <Fact>
    Sub InvoiceOpensWithNoOrders()
        Ui.Run(Sub()
                   OpenOrder().btn_invoice.PerformClick()
                   ' WITH NO ORDERS, THE TOTAL IS ZERO.
                   Assert.Equal("RM 0", Ui.Shown(Of frm_invoiceorder_elrivex)().lbl_total.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AFailingLineRollsBackEveryLineOfTheConfirm()
        Ui.Run(Sub()
                   Dim screen = OpenOrder()
                   screen.btn_neworder.PerformClick()
                   AddToCart(screen, 0, 1)
                   AddToCart(screen, 1, 3)
                   ' THE CART GRID CAN BE EDITED, AND THE DATABASE REFUSES A QUANTITY THAT IS NOT A NUMBER.
                   screen.grd_orderlist(2, 1).Value = "three"
                   screen.btn_confirm.PerformClick()
                   Assert.StartsWith("Problem with transaction:", Ui.Said.Last())
                   ' THE FIRST LINE WAS VALID, YET NO LINE IS STORED, SO ALL LINES OF ONE CONFIRM
                   ' ARE SAVED OR NONE ARE.
                   Assert.Equal(0, Ui.Query("SELECT * FROM TBL_ORDERDETAILS_ELRIVEX").Rows.Count)
                   Assert.True(screen.btn_neworder.Enabled)
                   ' EVEN AFTER THE FAILURE, NEW ORDER IS ENABLED AGAIN AND THE NEXT ID IS
                   ' PROPOSED.
                   Assert.Equal("H002", screen.txt_orderid.Text)
               End Sub)
    End Sub

    <Fact>
    Sub InvoiceShowsThePickedOrder()
        Ui.Run(Sub()
                   run_sql_command("INSERT INTO TBL_ORDER_ELRIVEX VALUES ('H001', 'C001', 'S001', '1/12/2026')")
                   run_sql_command("INSERT INTO TBL_ORDER_ELRIVEX VALUES ('H002', 'C003', 'S002', '2/12/2026')")
                   run_sql_command("INSERT INTO TBL_ORDERDETAILS_ELRIVEX VALUES ('H001', 'P101', 1, 1250)")
                   run_sql_command("INSERT INTO TBL_ORDERDETAILS_ELRIVEX VALUES ('H002', 'P102', 2, 641)")
                   run_sql_command("INSERT INTO TBL_ORDERDETAILS_ELRIVEX VALUES ('H002', 'P103', 1, 2100)")
                   run_sql_command("INSERT INTO TBL_ORDER_ELRIVEX VALUES ('H100', 'C002', 'S001', '3/12/2026')")
                   run_sql_command("INSERT INTO TBL_ORDER_ELRIVEX VALUES ('H1000', 'C001', 'S002', '4/12/2026')")
                   run_sql_command("INSERT INTO TBL_ORDERDETAILS_ELRIVEX VALUES ('H100', 'P101', 2, 2500)")
                   run_sql_command("INSERT INTO TBL_ORDERDETAILS_ELRIVEX VALUES ('H1000', 'P103', 1, 2100)")
                   run_sql_command("INSERT INTO TBL_ORDER_ELRIVEX VALUES ('H003', 'C002', 'S002', '5/12/2026')")
                   run_sql_command("INSERT INTO TBL_ORDERDETAILS_ELRIVEX VALUES ('H003', 'P102', 2, 620)")
                   run_sql_command("INSERT INTO TBL_ORDERDETAILS_ELRIVEX VALUES ('H003', 'P101', 3, 449.7)")
                   OpenOrder().btn_invoice.PerformClick()
                   Dim invoice = Ui.Shown(Of frm_invoiceorder_elrivex)()
                   Assert.Equal("H001", invoice.lbl_id.Text)
                   Assert.Equal("C001", invoice.txt_custid.Text)
                   ' H001 HAS ONE LINE, 1250.
                   Assert.Equal("RM 1250", invoice.lbl_total.Text)

                   Ui.ClickItem(invoice.cmb_id, 1)
                   Assert.Equal("H002", invoice.lbl_id.Text)
                   Assert.Equal({"C003", "S002"}, {invoice.txt_custid.Text, invoice.txt_staff.Text})
                   Assert.Equal({"P102", "P103"}, Ui.Column(invoice.grd_order, 1))
                   ' 641 PLUS 2100 IS 2741.
                   Assert.Equal("RM 2741", invoice.lbl_total.Text)

                   ' PICKED WITH THE ARROW KEYS, NO CLICK; H1000'S LINES ARE NOT H100'S.
                   invoice.cmb_id.SelectedIndex = 2
                   Assert.Equal({"H100", "C002", "S001"}, {invoice.lbl_id.Text, invoice.txt_custid.Text, invoice.txt_staff.Text})
                   ' ONLY P101 SHOWS, SO H1000'S P103 LINE IS NOT MATCHED AS IF IT WERE H100'S.
                   Assert.Equal({"P101"}, Ui.Column(invoice.grd_order, 1))
                   Assert.Equal("RM 2500", invoice.lbl_total.Text)

                   ' A PRICE WITH CENTS ADDS UP AS THE DOUBLE IT IS STORED AS.
                   Ui.ClickItem(invoice.cmb_id, 4)
                   ' H003'S LINES ADD 620 AND 449.7 TO GIVE 1069.7.
                   Assert.Equal("RM 1069.7", invoice.lbl_total.Text)
               End Sub)
    End Sub
End Class
