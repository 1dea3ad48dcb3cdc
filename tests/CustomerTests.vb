Imports EmpireDiningShop_ELRIVEX

''' <summary>
''' DRIVES THE CUSTOMER LIST, INSERT AND UPDATE SCREENS THROUGH THE MAIN MENU BUTTONS, THEN CHECKS
''' BOTH THE GRIDS AND THE STORED ROWS.
''' </summary>
Public Class CustomerTests
    <Fact>
    Sub ListShowsEveryCustomerByIdAndGoesBack()
        Ui.Run(Sub()
                   Ui.Menu().btn_customer.PerformClick()
                   Dim screen = Ui.Shown(Of frm_customer_elrivex)()
                   ' THE GRID IS EXPECTED IN ID ORDER: C001, C002, C003.
                   Assert.Equal({"C001", "C002", "C003"}, Ui.Column(screen.grd_customer, 0))
                   ' ROW INDEX 1 IS C002, SO ITS NAME COLUMN HOLDS DANIEL LIM.
                   Assert.Equal("Daniel Lim", Ui.Column(screen.grd_customer, 1)(1))
                   screen.btn_mainmenu.PerformClick()
                   ' GOING BACK LEAVES THIS SCREEN HIDDEN AND THE MENU SHOWN.
                   Assert.False(screen.Visible)
                   Assert.True(Ui.Menu().Visible)
               End Sub)
    End Sub

    <Fact>
    Sub InsertSavesClearsAndRefusesAnIdAlreadyUsed()
        Ui.Run(Sub()
                   Ui.Menu().btn_insertcustomer.PerformClick()
                   Dim screen = Ui.Shown(Of frm_insertcustomer_elrivex)()
                   screen.txt_id.Text = "C004"
                   screen.txt_name.Text = "Siti Aminah"
                   screen.txt_gender.Text = "F"
                   screen.txt_hp.Text = "019-1112223"
                   screen.btn_insert.PerformClick()
                   ' C004 SORTS AFTER C003, SO IT BECOMES THE LAST GRID ROW ONCE THE GRID RELOADS.
                   Assert.Equal("C004", Ui.Column(screen.grd_customer, 0).Last())
                   ' THE JOINED TEXT EQUALS "" ONLY IF ALL FOUR BOXES WERE CLEARED.
                   Assert.Equal("", screen.txt_id.Text & screen.txt_name.Text & screen.txt_gender.Text & screen.txt_hp.Text)
                   Dim saved = Ui.Query("SELECT * FROM TBL_CUSTOMER_ELRIVEX WHERE FLD_CUSTOMER_ID = 'C004'").Rows(0)
                   ' CSTR ON EACH VALUE KEEPS THE COMPARISON INDEPENDENT OF THE COLUMN TYPES.
                   Assert.Equal({"C004", "Siti Aminah", "F", "019-1112223"}, saved.ItemArray.Select(Function(v) CStr(v)))

                   ' C002 IS ALREADY STORED, SO THIS INSERT MUST FAIL ON THE DUPLICATE ID.
                   screen.txt_id.Text = "C002"
                   screen.txt_name.Text = "Someone Else"
                   screen.btn_insert.PerformClick()
                   Assert.StartsWith("There is a mistake in the data you entered", Ui.Said.Single())
                   ' AFTER THE FAILURE THE BOXES KEEP WHAT WAS TYPED, AND THE STORED C002 ROW IS
                   ' NOT OVERWRITTEN.
                   Assert.Equal("C002", screen.txt_id.Text)
                   Assert.Equal("Someone Else", screen.txt_name.Text)
                   Assert.Equal("Daniel Lim", Ui.Query("SELECT FLD_CUSTOMER_NAME FROM TBL_CUSTOMER_ELRIVEX WHERE FLD_CUSTOMER_ID = 'C002'").Rows(0)(0))
               End Sub)
    End Sub

    <Fact>
    Sub UpdateSavesTheClickedRowAndDeleteAsksFirst()
        Ui.Run(Sub()
                   ' THIS ROW HOLDS ONLY AN ID, SO ITS NAME, GENDER AND PHONE ARE NULL.
                   run_sql_command("INSERT INTO TBL_CUSTOMER_ELRIVEX (FLD_CUSTOMER_ID) VALUES ('C004')")
                   Ui.Menu().btn_updatecustomer.PerformClick()
                   Dim screen = Ui.Shown(Of frm_updatecustomer_elrivex)()
                   ' A ROW WITH EMPTY FIELDS FILLS EMPTY BOXES.
                   Ui.ClickCell(screen.grd_customer, 1, 3)
                   ' THE JOINED TEXT EQUALS "C004" ONLY WHEN EVERY BOX BUT THE ID IS EMPTY.
                   Assert.Equal("C004", screen.txt_id.Text & screen.txt_name.Text & screen.txt_gender.Text & screen.txt_hp.Text)
                   Ui.ClickCell(screen.grd_customer, 1, 1)
                   Assert.Equal("C002", screen.txt_id.Text)
                   Assert.Equal("013-2468101", screen.txt_hp.Text)
                   screen.txt_name.Text = "Daniel Lee"
                   screen.txt_gender.Text = "M"
                   screen.txt_hp.Text = "013-0000000"
                   ' THE ROW CLICKED IS UPDATED, WHATEVER THE ID BOX SAYS.
                   screen.txt_id.Text = "C003"
                   screen.btn_update.PerformClick()
                   Dim rows = Ui.Query("SELECT FLD_CUSTOMER_NAME, FLD_PHONE_NUMBER FROM TBL_CUSTOMER_ELRIVEX ORDER BY FLD_CUSTOMER_ID")
                   ' IN ID ORDER, ROW 1 IS C002 AND TAKES THE NEW VALUES. ROW 2, C003, KEEPS PRIYA
                   ' NAIR EVEN THOUGH THE ID BOX SAID C003.
                   Assert.Equal({"Daniel Lee", "013-0000000"}, rows.Rows(1).ItemArray)
                   Assert.Equal("Priya Nair", rows.Rows(2)(0))

                   ' THIS PICKS THE THIRD ROW, C003, WHICH THE YES BELOW DELETES.
                   Ui.ClickCell(screen.grd_customer, 0, 2)
                   Ui.Reply("No")
                   screen.btn_delete.PerformClick()
                   ' ANSWERING NO LEAVES ALL FOUR ROWS: THREE FROM THE START PLUS C004.
                   Assert.Equal(4, Ui.Query("SELECT * FROM TBL_CUSTOMER_ELRIVEX").Rows.Count)
                   Ui.Reply("Yes")
                   screen.btn_delete.PerformClick()
                   ' AFTER YES, C003 IS GONE FROM BOTH THE RELOADED GRID AND THE TABLE.
                   Assert.Equal({"C001", "C002", "C004"}, Ui.Column(screen.grd_customer, 0))
                   Assert.Equal(3, Ui.Query("SELECT * FROM TBL_CUSTOMER_ELRIVEX").Rows.Count)
               End Sub)
    End Sub
End Class
