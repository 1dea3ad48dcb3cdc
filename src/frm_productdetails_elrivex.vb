''' <summary>
''' FILLS THE GRID WITH EVERY PRODUCT ROW, IN ID ORDER, WHEN THE FORM LOADS. THE MAIN MENU BUTTON
''' SHOWS THE MENU AND HIDES THIS FORM.
''' </summary>
Public Class frm_productdetails_elrivex

    Private Sub frm_productdetails_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '   DISPLAY ALL PRODUCTS IN DATAGRID, ORDERED BY PRODUCT ID
        grd_product.DataSource = run_sql_query("SELECT * FROM TBL_PRODUCT_ELRIVEX ORDER BY FLD_PRODUCT_ID")
    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        frm_mainmenu_elrivex.Show()
        Me.Hide()
    End Sub
End Class
