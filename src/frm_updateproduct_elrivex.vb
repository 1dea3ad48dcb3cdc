Imports System.Data.OleDb

''' <summary>
''' HOLDS ONE PRODUCT ROW AT A TIME IN THE TEXT BOXES. A GRID CLICK COPIES THE CURRENT ROW IN AND
''' STORES ITS ID IN CURRENT_CODE. UPDATE AND DELETE BOTH ACT ON THAT STORED ID, THEN RELOAD THE
''' GRID AND REFILL THE BOXES.
''' </summary>
Public Class frm_updateproduct_elrivex
    'GLOBAL DECLARATION
    Dim current_code As String

    Private Sub frm_updateproduct_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' THE GRID MUST BE FILLED FIRST SO A CURRENT ROW EXISTS TO READ.
        refresh_grid()
        get_current_code()
    End Sub

    ''' <summary>
    ''' GET_CURRENT_CODE READS COLUMNS BY INDEX, SO IT RELIES ON THIS QUERY KEEPING THE TABLE'S
    ''' COLUMN ORDER.
    ''' </summary>
    Private Sub refresh_grid()
        grd_product.DataSource = run_sql_query("SELECT * FROM TBL_PRODUCT_ELRIVEX ORDER BY FLD_PRODUCT_ID")
    End Sub

    ''' <summary>
    ''' ONLY THE BOXES ARE EMPTIED. CURRENT_CODE KEEPS ITS VALUE UNTIL GET_CURRENT_CODE READS
    ''' ANOTHER ROW.
    ''' </summary>
    Private Sub clear_fields()
        txt_id.Text = ""
        txt_name.Text = ""
        txt_price.Text = ""
        txt_company.Text = ""
        txt_type.Text = ""
        txt_stock.Text = ""
        txt_warranty.Text = ""
    End Sub

    Private Sub get_current_code()
        ' WITH NO ROWS, OR WITH THE BLANK NEW ROW CURRENT, NOTHING IS READ AND CURRENT_CODE KEEPS
        ' ITS LAST VALUE.
        If grd_product.CurrentRow Is Nothing OrElse grd_product.CurrentRow.IsNewRow Then Exit Sub
        Dim current_row As Integer
        current_row = grd_product.CurrentRow.Index
        ' COLUMNS 0 TO 6 FOLLOW THE TABLE ORDER FROM SELECT *: ID, NAME, PRICE, COMPANY, TYPE,
        ' STOCK, WARRANTY.
        current_code = grd_product.Item(0, current_row).Value
        txt_id.Text = current_code
        ' CONVERT.TOSTRING TURNS A NULL FIELD (DBNULL) INTO AN EMPTY STRING. A ROW HOLDING ONLY AN
        ' ID THEREFORE FILLS EMPTY BOXES INSTEAD OF FAILING.
        txt_name.Text = Convert.ToString(grd_product.Item(1, current_row).Value)
        txt_price.Text = Convert.ToString(grd_product.Item(2, current_row).Value)
        txt_company.Text = Convert.ToString(grd_product.Item(3, current_row).Value)
        txt_type.Text = Convert.ToString(grd_product.Item(4, current_row).Value)
        txt_stock.Text = Convert.ToString(grd_product.Item(5, current_row).Value)
        txt_warranty.Text = Convert.ToString(grd_product.Item(6, current_row).Value)
    End Sub

    ''' <summary>
    ''' ANY CELL CLICK RELOADS THE BOXES FROM WHICHEVER ROW IS NOW CURRENT.
    ''' </summary>
    Private Sub grd_product_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grd_product.CellClick
        get_current_code()
    End Sub

    ''' <summary>
    ''' THE UPDATE IS KEYED BY CURRENT_CODE, THE ROW CLICKED, NOT BY THE ID BOX.
    ''' </summary>
    Private Sub btn_update_Click(sender As Object, e As EventArgs) Handles btn_update.Click
        ' THE ID COLUMN APPEARS ONLY IN THE WHERE CLAUSE, SO THIS SCREEN NEVER CHANGES A PRODUCT'S
        ' ID.
        Dim myCommand As New OleDbCommand("UPDATE TBL_PRODUCT_ELRIVEX SET FLD_PRODUCT_NAME = ?, FLD_PRICE = ?, " &
            "FLD_COMPANY = ?, FLD_TYPE = ?, FLD_STOCK = ?, FLD_WARRANTYLENGTH = ? WHERE FLD_PRODUCT_ID = ?", myconnection2)
        ' OLE DB BINDS ? MARKERS BY POSITION, SO THESE FOLLOW THE ORDER OF THE MARKERS ABOVE.
        myCommand.Parameters.AddWithValue("@name", txt_name.Text)
        ' EVERY VALUE IS PASSED AS TEXT. IF THE DATABASE CANNOT TAKE IT AS A NUMBER, THE STATEMENT
        ' FAILS AND THE CATCH BELOW SHOWS THE MESSAGE, LEAVING THE BOXES AS TYPED.
        myCommand.Parameters.AddWithValue("@price", txt_price.Text)
        myCommand.Parameters.AddWithValue("@company", txt_company.Text)
        myCommand.Parameters.AddWithValue("@type", txt_type.Text)
        myCommand.Parameters.AddWithValue("@stock", txt_stock.Text)
        myCommand.Parameters.AddWithValue("@warranty", txt_warranty.Text)
        myCommand.Parameters.AddWithValue("@id", current_code)

        Try
            myCommand.Connection.Open()
            myCommand.ExecuteNonQuery()
            myCommand.Connection.Close()
            Beep()
            MsgBox("You have successfully updated the product """ & current_code & """.")
            ' THE GRID IS RELOADED FIRST, SO THE REFILL AFTER CLEARING READS THE SAVED VALUES.
            refresh_grid()
            clear_fields()
            get_current_code()

        Catch ex As Exception
            Beep()
            MsgBox("There is a mistake in the data you entered, as shown below" & vbCrLf & vbCrLf & ex.Message)
            ' THE SHARED CONNECTION IS CLOSED HERE TOO. THE NEXT CLICK OPENS IT AGAIN, AND OPENING
            ' AN ALREADY OPEN CONNECTION THROWS.
            myCommand.Connection.Close()
        End Try
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        'OPEN MSGBOX AND ASK TO CONFIRM BEFORE DELETING
        Dim answer As MsgBoxResult
        answer = MsgBox("Are you sure you would like to delete the product """ & current_code & """?", MsgBoxStyle.YesNo)
        ' ANY ANSWER BUT YES LEAVES THE TABLE, THE GRID AND THE BOXES UNCHANGED.
        If answer = MsgBoxResult.Yes Then
            Dim myCommand As New OleDbCommand("DELETE FROM TBL_PRODUCT_ELRIVEX WHERE FLD_PRODUCT_ID = ?", myconnection2)
            myCommand.Parameters.AddWithValue("@id", current_code)
            myCommand.Connection.Open()
            myCommand.ExecuteNonQuery()
            myCommand.Connection.Close()
            Beep()
            MsgBox("The product """ & current_code & """ has been successfully deleted.")
            refresh_grid()
            clear_fields()
            get_current_code()
        End If
    End Sub

    ''' <summary>
    ''' THE FORM IS HIDDEN RATHER THAN CLOSED, SO IT KEEPS ITS BOXES AND CURRENT_CODE.
    ''' </summary>
    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        frm_mainmenu_elrivex.Show()
        Me.Hide()
    End Sub
End Class
