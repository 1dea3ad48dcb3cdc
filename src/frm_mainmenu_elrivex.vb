''' <summary>
''' Serves as the main menu: on load it shows the current date and greets the user, and each button
''' opens another form through its My.Forms default instance. Most buttons then hide this menu
''' rather than close it, so the menu keeps its state and stays alive, but the insert-staff button
''' leaves it visible. The exit button ends the whole program.
''' </summary>
Public Class frm_mainmenu_elrivex
    Private Sub frm_mainmenu_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Date.Now is converted implicitly to text in the current culture's format, and it is set
        ' only once per load.
        lbl_date.Text = Date.Now
        ' Concatenating with & treats a Nothing username as an empty string.
        lbl_welcome.Text = "Hello " & username
    End Sub

    Private Sub btn_order_Click(sender As Object, e As EventArgs) Handles btn_order.Click
        My.Forms.frm_makeorder1_elrivex.Show()
        Me.Hide()
    End Sub

    Private Sub btn_customer_Click(sender As Object, e As EventArgs) Handles btn_customer.Click
        My.Forms.frm_customer_elrivex.Show()
        Me.Hide()
    End Sub

    Private Sub btn_product_Click(sender As Object, e As EventArgs) Handles btn_product.Click
        My.Forms.frm_productdetails_elrivex.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' End stops the process at once, without raising the closing events of open forms.
    ''' </summary>
    Private Sub btn_exit_Click(sender As Object, e As EventArgs) Handles btn_exit.Click
        End
    End Sub

    Private Sub btn_staff_Click(sender As Object, e As EventArgs) Handles btn_staff.Click
        My.Forms.frm_staff_elrivex.Show()
        Me.Hide()
    End Sub

    Private Sub btn_insertstaff_Click(sender As Object, e As EventArgs) Handles btn_insertstaff.Click
        My.Forms.frm_insertstaff_elrivex.Show()
    End Sub

    Private Sub btn_updatestaff_Click(sender As Object, e As EventArgs) Handles btn_updatestaff.Click
        My.Forms.frm_updatestaff_elrivex.Show()
        Me.Hide()
    End Sub

    Private Sub btn_insertcustomer_Click(sender As Object, e As EventArgs) Handles btn_insertcustomer.Click
        My.Forms.frm_insertcustomer_elrivex.Show()
        Me.Hide()
    End Sub

    Private Sub btn_updatecustomer_Click(sender As Object, e As EventArgs) Handles btn_updatecustomer.Click
        My.Forms.frm_updatecustomer_elrivex.Show()
        Me.Hide()
    End Sub

    Private Sub btn_insertproduct_Click(sender As Object, e As EventArgs) Handles btn_insertproduct.Click
        My.Forms.frm_insertproduct_elrivex.Show()
        Me.Hide()
    End Sub

    Private Sub btn_updateproduct_Click(sender As Object, e As EventArgs) Handles btn_updateproduct.Click
        My.Forms.frm_updateproduct_elrivex.Show()
        Me.Hide()
    End Sub
End Class
