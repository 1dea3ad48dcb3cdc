Imports EmpireDiningShop_ELRIVEX

''' <summary>
''' DRIVES THE STAFF LIST, INSERT AND UPDATE SCREENS FROM THE MAIN MENU AND CHECKS THE GRIDS AGAINST
''' THE STORED ROWS.
''' </summary>
Public Class StaffTests
    <Fact>
    Sub ListShowsEveryStaffById()
        Ui.Run(Sub()
                   Ui.Menu().btn_staff.PerformClick()
                   Dim screen = Ui.Shown(Of frm_staff_elrivex)()
                   ' BOTH STAFF ROWS ARE EXPECTED IN ID ORDER, AND THEIR NAMES IN THE SAME ORDER.
                   Assert.Equal({"S001", "S002"}, Ui.Column(screen.grd_staff, 0))
                   Assert.Equal({"Hafiz Omar", "Mei Ling Tan"}, Ui.Column(screen.grd_staff, 1))
                   screen.btn_mainmenu.PerformClick()
                   Assert.False(screen.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub InsertSavesClearsAndRefusesAnIdAlreadyUsed()
        Ui.Run(Sub()
                   Ui.Menu().btn_insertstaff.PerformClick()
                   Dim screen = Ui.Shown(Of frm_insertstaff_elrivex)()
                   screen.txt_id.Text = "S003"
                   screen.txt_name.Text = "Nur Izzah"
                   screen.txt_hp.Text = "018-7778889"
                   screen.btn_insert.PerformClick()
                   ' THE GRID RELOADS WITH THE NEW STAFF LAST, AND THE BOXES ARE CLEARED.
                   Assert.Equal({"S001", "S002", "S003"}, Ui.Column(screen.grd_staff, 0))
                   Assert.Equal("", screen.txt_id.Text & screen.txt_name.Text & screen.txt_hp.Text)
                   ' THE VALUES ARE COMPARED WITHOUT CSTR, SO EACH STAFF COLUMN MUST COME BACK AS
                   ' TEXT.
                   Assert.Equal({"S003", "Nur Izzah", "018-7778889"}, Ui.Query("SELECT * FROM TBL_STAFF_ELRIVEX WHERE FLD_STAFF_ID = 'S003'").Rows(0).ItemArray)

                   ' S001 IS ALREADY STORED, SO THIS INSERT FAILS AND THE BOXES KEEP WHAT WAS
                   ' TYPED.
                   screen.txt_id.Text = "S001"
                   screen.txt_name.Text = "Someone Else"
                   screen.btn_insert.PerformClick()
                   Assert.StartsWith("There is a mistake in the data you entered", Ui.Said.Single())
                   Assert.Equal("S001", screen.txt_id.Text)
                   Assert.Equal("Someone Else", screen.txt_name.Text)
               End Sub)
    End Sub

    <Fact>
    Sub UpdateSavesTheClickedRowAndDeleteAsksFirst()
        Ui.Run(Sub()
                   ' THIS ROW HOLDS ONLY AN ID, SO ITS NAME AND PHONE ARE NULL.
                   run_sql_command("INSERT INTO TBL_STAFF_ELRIVEX (FLD_STAFF_ID) VALUES ('S003')")
                   Ui.Menu().btn_updatestaff.PerformClick()
                   Dim screen = Ui.Shown(Of frm_updatestaff_elrivex)()
                   ' A ROW WITH EMPTY FIELDS FILLS EMPTY BOXES.
                   Ui.ClickCell(screen.grd_staff, 1, 2)
                   ' THE JOINED TEXT EQUALS "S003" ONLY WHEN THE NAME AND PHONE BOXES ARE EMPTY.
                   Assert.Equal("S003", screen.txt_id.Text & screen.txt_name.Text & screen.txt_hp.Text)
                   Ui.ClickCell(screen.grd_staff, 2, 1)
                   ' ROW 1 IS S002, SO ITS ID AND NAME FILL THE BOXES.
                   Assert.Equal("S002", screen.txt_id.Text)
                   Assert.Equal("Mei Ling Tan", screen.txt_name.Text)
                   screen.txt_name.Text = "Mei Ling Wong"
                   screen.txt_hp.Text = "016-0000000"
                   screen.btn_update.PerformClick()
                   Assert.Equal({"S002", "Mei Ling Wong", "016-0000000"}, Ui.Query("SELECT * FROM TBL_STAFF_ELRIVEX WHERE FLD_STAFF_ID = 'S002'").Rows(0).ItemArray)
                   ' ONLY THE CLICKED ROW CHANGES; S001 KEEPS ITS NAME.
                   Assert.Equal("Hafiz Omar", Ui.Query("SELECT FLD_STAFF_NAME FROM TBL_STAFF_ELRIVEX WHERE FLD_STAFF_ID = 'S001'").Rows(0)(0))

                   ' THIS PICKS THE FIRST ROW, S001, WHICH THE YES BELOW DELETES.
                   Ui.ClickCell(screen.grd_staff, 0, 0)
                   Ui.Reply("No")
                   screen.btn_delete.PerformClick()
                   ' ANSWERING NO LEAVES ALL THREE ROWS.
                   Assert.Equal(3, Ui.Query("SELECT * FROM TBL_STAFF_ELRIVEX").Rows.Count)
                   Ui.Reply("Yes")
                   screen.btn_delete.PerformClick()
                   ' AFTER YES, S001 IS GONE AND THE GRID SHOWS THE TWO ROWS LEFT.
                   Assert.Equal({"S002", "S003"}, Ui.Column(screen.grd_staff, 0))
               End Sub)
    End Sub
End Class
