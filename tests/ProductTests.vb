Imports EmpireDiningShop_ELRIVEX

''' <summary>
''' DRIVES THE PRODUCT LIST, INSERT AND UPDATE SCREENS FROM THE MAIN MENU. IT CHECKS PROPOSED IDS,
''' STORED ROWS, COPIED PICTURES AND HOW EACH SCREEN BEHAVES ON BAD INPUT.
''' </summary>
Public Class ProductTests
    <Fact>
    Sub ListShowsEveryProductById()
        Ui.Run(Sub()
                   Ui.Menu().btn_product.PerformClick()
                   Dim screen = Ui.Shown(Of frm_productdetails_elrivex)()
                   Assert.Equal({"P101", "P102", "P103"}, Ui.Column(screen.grd_product, 0))
                   ' THE PRICE COLUMN SHOWS THE STORED NUMBERS WITHOUT TRAILING ZEROS.
                   Assert.Equal({"1250", "320.5", "2100"}, Ui.Column(screen.grd_product, 2))
                   screen.btn_mainmenu.PerformClick()
                   Assert.False(screen.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub InsertProposesTheNextIdSavesAndCopiesThePicture()
        Ui.Run(Sub()
                   Dim picked = IO.Path.Combine(IO.Path.GetTempPath(), "stool.jpg")
                   Ui.Photo(picked, 12)
                   Ui.Menu().btn_insertproduct.PerformClick()
                   Dim screen = Ui.Shown(Of frm_insertproduct_elrivex)()
                   ' THE SCREEN PROPOSES THE ID AFTER THE HIGHEST STORED ONE.
                   Assert.Equal("P104", screen.txt_id.Text)
                   Ui.PickFile(screen.OpenFileDialog1, picked)
                   screen.btn_picture.PerformClick()
                   Assert.Equal(picked, screen.txt_picture.Text)
                   ' PICKING A FILE SHOWS ITS PATH AND LOADS IT: WIDTH 12 IS THE PICKED PICTURE.
                   Assert.Equal(12, screen.pic_product.BackgroundImage.Width)
                   screen.txt_name.Text = "Oak Stool"
                   screen.txt_price.Text = "150.5"
                   screen.txt_company.Text = "Empire Furniture"
                   screen.txt_type.Text = "Stool"
                   screen.txt_stock.Text = "12"
                   screen.txt_warranty.Text = "6"
                   screen.btn_insert.PerformClick()
                   Assert.Equal({"P104", "Oak Stool", "150.5", "Empire Furniture", "Stool", "12", "6"},
                                Ui.Query("SELECT * FROM TBL_PRODUCT_ELRIVEX WHERE FLD_PRODUCT_ID = 'P104'").Rows(0).ItemArray.Select(Function(v) CStr(v)))
                   ' THE PICKED FILE IS COPIED BYTE FOR BYTE TO PICTURES, NAMED AFTER THE NEW ID.
                   Assert.Equal(IO.File.ReadAllBytes(picked), IO.File.ReadAllBytes("pictures/P104.jpg"))
                   ' AFTER SAVING, THE SCREEN PROPOSES P105, EMPTIES THE BOXES AND RESETS THE
                   ' PICTURE PATH TO THE NOPHOTO FILE.
                   Assert.Equal("P105", screen.txt_id.Text)
                   Assert.Equal("", screen.txt_name.Text & screen.txt_price.Text & screen.txt_stock.Text)
                   Assert.EndsWith("nophoto.jpg", screen.txt_picture.Text)
                   Assert.Contains("P104", Ui.Column(screen.grd_product, 0))
               End Sub)
    End Sub

    <Fact>
    Sub InsertProposesTheFirstIdWhenNoProductIsStored()
        Ui.Run(Sub()
                   run_sql_command("DELETE FROM TBL_PRODUCT_ELRIVEX")
                   Ui.Menu().btn_insertproduct.PerformClick()
                   ' WITH THE TABLE EMPTY, NUMBERING STARTS AT P101.
                   Assert.Equal("P101", Ui.Shown(Of frm_insertproduct_elrivex)().txt_id.Text)
               End Sub)
    End Sub

    <Fact>
    Sub InsertRefusesAValueThatIsNotANumber()
        Ui.Run(Sub()
                   Ui.Menu().btn_insertproduct.PerformClick()
                   Dim screen = Ui.Shown(Of frm_insertproduct_elrivex)()
                   screen.txt_name.Text = "Oak Stool"
                   screen.txt_price.Text = "cheap"
                   screen.txt_stock.Text = "12"
                   screen.txt_warranty.Text = "6"
                   screen.btn_insert.PerformClick()
                   Assert.StartsWith("There is a mistake in the data you entered", Ui.Said.Last())
                   ' THE REFUSED INSERT KEEPS THE TYPED PRICE AND THE PROPOSED ID.
                   Assert.Equal("cheap", screen.txt_price.Text)
                   Assert.Equal("P104", screen.txt_id.Text)
                   Assert.Equal(0, Ui.Query("SELECT * FROM TBL_PRODUCT_ELRIVEX WHERE FLD_PRODUCT_ID = 'P104'").Rows.Count)
                   ' NO PICTURE FILE IS WRITTEN FOR AN INSERT THAT FAILED.
                   Assert.False(IO.File.Exists("pictures/P104.jpg"))
               End Sub)
    End Sub

    <Fact>
    Sub UpdateSavesTheClickedRowAndDeleteAsksFirst()
        Ui.Run(Sub()
                   run_sql_command("INSERT INTO TBL_PRODUCT_ELRIVEX (FLD_PRODUCT_ID) VALUES ('P104')")
                   Ui.Menu().btn_updateproduct.PerformClick()
                   Dim screen = Ui.Shown(Of frm_updateproduct_elrivex)()
                   ' A ROW WITH EMPTY FIELDS FILLS EMPTY BOXES.
                   Ui.ClickCell(screen.grd_product, 1, 3)
                   ' THIS ROW HOLDS ONLY AN ID, SO THE JOINED TEXT EQUALS "P104" ONLY WHEN EVERY
                   ' OTHER BOX IS EMPTY.
                   Assert.Equal("P104", screen.txt_id.Text & screen.txt_name.Text & screen.txt_price.Text & screen.txt_warranty.Text)
                   Ui.ClickCell(screen.grd_product, 3, 1)
                   ' ROW 1 IS P102, AND EACH OF ITS SEVEN COLUMNS LANDS IN ITS OWN BOX.
                   Assert.Equal({"P102", "Velvet Dining Chair", "320.5", "Royal Seats", "Chair", "40", "12"},
                                {screen.txt_id.Text, screen.txt_name.Text, screen.txt_price.Text, screen.txt_company.Text, screen.txt_type.Text, screen.txt_stock.Text, screen.txt_warranty.Text})
                   screen.txt_price.Text = "a lot"
                   screen.btn_update.PerformClick()
                   ' A PRICE THAT IS NOT A NUMBER IS REFUSED WITH ONE MESSAGE, AND THE BOX KEEPS
                   ' THE TYPED TEXT.
                   Assert.StartsWith("There is a mistake in the data you entered", Ui.Said.Single())
                   Assert.Equal("a lot", screen.txt_price.Text)

                   screen.txt_name.Text = "Velvet Chair"
                   screen.txt_price.Text = "299.9"
                   screen.txt_company.Text = "Royal Seats Sdn"
                   screen.txt_type.Text = "Seat"
                   screen.txt_stock.Text = "35"
                   screen.txt_warranty.Text = "18"
                   screen.btn_update.PerformClick()
                   Assert.Equal({"P102", "Velvet Chair", "299.9", "Royal Seats Sdn", "Seat", "35", "18"},
                                Ui.Query("SELECT * FROM TBL_PRODUCT_ELRIVEX WHERE FLD_PRODUCT_ID = 'P102'").Rows(0).ItemArray.Select(Function(v) CStr(v)))
                   ' ONLY THE CLICKED ROW CHANGES; P101 KEEPS ITS NAME.
                   Assert.Equal("Teak Dining Table", Ui.Query("SELECT FLD_PRODUCT_NAME FROM TBL_PRODUCT_ELRIVEX WHERE FLD_PRODUCT_ID = 'P101'").Rows(0)(0))

                   ' THIS PICKS THE THIRD ROW, P103, WHICH THE YES BELOW DELETES.
                   Ui.ClickCell(screen.grd_product, 0, 2)
                   Ui.Reply("No")
                   screen.btn_delete.PerformClick()
                   ' ANSWERING NO LEAVES ALL FOUR ROWS: THREE FROM THE START PLUS P104.
                   Assert.Equal(4, Ui.Query("SELECT * FROM TBL_PRODUCT_ELRIVEX").Rows.Count)
                   Ui.Reply("Yes")
                   screen.btn_delete.PerformClick()
                   ' AFTER YES, P103 IS GONE FROM THE RELOADED GRID.
                   Assert.Equal({"P101", "P102", "P104"}, Ui.Column(screen.grd_product, 0))
                   screen.btn_mainmenu.PerformClick()
                   Assert.False(screen.Visible)
               End Sub)
    End Sub
End Class
