Public Class frm_staff_elrivex

    Private Sub frm_staff_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '   DISPLAY ALL STAFF IN DATAGRID, ORDERED BY STAFF ID
        grd_staff.DataSource = run_sql_query("SELECT * FROM TBL_STAFF_ELRIVEX ORDER BY FLD_STAFF_ID")
    End Sub

    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        frm_mainmenu_elrivex.Show()
        Me.Hide()
    End Sub
End Class
