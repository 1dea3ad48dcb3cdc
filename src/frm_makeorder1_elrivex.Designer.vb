<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_makeorder1_elrivex
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_confirm = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_orderid = New System.Windows.Forms.TextBox()
        Me.txt_id = New System.Windows.Forms.TextBox()
        Me.btn_addcart = New System.Windows.Forms.Button()
        Me.btn_remove = New System.Windows.Forms.Button()
        Me.btn_neworder = New System.Windows.Forms.Button()
        Me.numeric_quantity = New System.Windows.Forms.NumericUpDown()
        Me.txt_price = New System.Windows.Forms.TextBox()
        Me.lbl_total = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tb_total = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_orderdate = New System.Windows.Forms.TextBox()
        Me.lst_product = New System.Windows.Forms.ListBox()
        Me.txt_product = New System.Windows.Forms.TextBox()
        Me.txt_warranty = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_company = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_type = New System.Windows.Forms.TextBox()
        Me.pic_product = New System.Windows.Forms.PictureBox()
        Me.grd_customer = New System.Windows.Forms.DataGridView()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_idcust = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmb_staff = New System.Windows.Forms.ComboBox()
        Me.btn_invoice = New System.Windows.Forms.Button()
        Me.btn_mainmenu = New System.Windows.Forms.Button()
        Me.grd_orderlist = New System.Windows.Forms.DataGridView()
        Me.FLD_ORDER_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLD_PRODUCT_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLD_QUANTITY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLD_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.numeric_quantity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_product, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_customer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_orderlist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_confirm
        '
        Me.btn_confirm.Location = New System.Drawing.Point(523, 297)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(102, 32)
        Me.btn_confirm.TabIndex = 0
        Me.btn_confirm.Text = "CONFIRM"
        Me.btn_confirm.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(665, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Order ID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(665, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Product ID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(665, 350)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Quantity"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(665, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Price"
        '
        'txt_orderid
        '
        Me.txt_orderid.Location = New System.Drawing.Point(813, 55)
        Me.txt_orderid.Name = "txt_orderid"
        Me.txt_orderid.Size = New System.Drawing.Size(73, 20)
        Me.txt_orderid.TabIndex = 5
        '
        'txt_id
        '
        Me.txt_id.Location = New System.Drawing.Point(813, 137)
        Me.txt_id.Name = "txt_id"
        Me.txt_id.Size = New System.Drawing.Size(73, 20)
        Me.txt_id.TabIndex = 6
        '
        'btn_addcart
        '
        Me.btn_addcart.Location = New System.Drawing.Point(523, 336)
        Me.btn_addcart.Name = "btn_addcart"
        Me.btn_addcart.Size = New System.Drawing.Size(102, 32)
        Me.btn_addcart.TabIndex = 9
        Me.btn_addcart.Text = "ADD CART"
        Me.btn_addcart.UseVisualStyleBackColor = True
        '
        'btn_remove
        '
        Me.btn_remove.Location = New System.Drawing.Point(523, 374)
        Me.btn_remove.Name = "btn_remove"
        Me.btn_remove.Size = New System.Drawing.Size(102, 32)
        Me.btn_remove.TabIndex = 10
        Me.btn_remove.Text = "REMOVE"
        Me.btn_remove.UseVisualStyleBackColor = True
        '
        'btn_neworder
        '
        Me.btn_neworder.Location = New System.Drawing.Point(523, 412)
        Me.btn_neworder.Name = "btn_neworder"
        Me.btn_neworder.Size = New System.Drawing.Size(102, 32)
        Me.btn_neworder.TabIndex = 11
        Me.btn_neworder.Text = "NEW ORDER"
        Me.btn_neworder.UseVisualStyleBackColor = True
        '
        'numeric_quantity
        '
        Me.numeric_quantity.Location = New System.Drawing.Point(815, 348)
        Me.numeric_quantity.Name = "numeric_quantity"
        Me.numeric_quantity.Size = New System.Drawing.Size(78, 20)
        Me.numeric_quantity.TabIndex = 12
        '
        'txt_price
        '
        Me.txt_price.Location = New System.Drawing.Point(813, 191)
        Me.txt_price.Name = "txt_price"
        Me.txt_price.Size = New System.Drawing.Size(43, 20)
        Me.txt_price.TabIndex = 8
        '
        'lbl_total
        '
        Me.lbl_total.AutoSize = True
        Me.lbl_total.Location = New System.Drawing.Point(366, 438)
        Me.lbl_total.Name = "lbl_total"
        Me.lbl_total.Size = New System.Drawing.Size(42, 13)
        Me.lbl_total.TabIndex = 13
        Me.lbl_total.Text = "TOTAL"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(665, 165)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Product Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(665, 374)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Total"
        '
        'tb_total
        '
        Me.tb_total.Location = New System.Drawing.Point(815, 374)
        Me.tb_total.Name = "tb_total"
        Me.tb_total.Size = New System.Drawing.Size(73, 20)
        Me.tb_total.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(665, 324)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Order Date"
        '
        'txt_orderdate
        '
        Me.txt_orderdate.Location = New System.Drawing.Point(813, 322)
        Me.txt_orderdate.Name = "txt_orderdate"
        Me.txt_orderdate.Size = New System.Drawing.Size(75, 20)
        Me.txt_orderdate.TabIndex = 19
        '
        'lst_product
        '
        Me.lst_product.FormattingEnabled = True
        Me.lst_product.Location = New System.Drawing.Point(473, 200)
        Me.lst_product.Name = "lst_product"
        Me.lst_product.Size = New System.Drawing.Size(169, 43)
        Me.lst_product.TabIndex = 20
        '
        'txt_product
        '
        Me.txt_product.Location = New System.Drawing.Point(813, 165)
        Me.txt_product.Name = "txt_product"
        Me.txt_product.Size = New System.Drawing.Size(73, 20)
        Me.txt_product.TabIndex = 21
        '
        'txt_warranty
        '
        Me.txt_warranty.Location = New System.Drawing.Point(813, 257)
        Me.txt_warranty.Name = "txt_warranty"
        Me.txt_warranty.Size = New System.Drawing.Size(43, 20)
        Me.txt_warranty.TabIndex = 48
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(862, 260)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 47
        Me.Label11.Text = "Month(s)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(862, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "MYR"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(665, 230)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 44
        Me.Label8.Text = "Type"
        '
        'txt_company
        '
        Me.txt_company.Location = New System.Drawing.Point(813, 290)
        Me.txt_company.Name = "txt_company"
        Me.txt_company.Size = New System.Drawing.Size(75, 20)
        Me.txt_company.TabIndex = 45
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(665, 293)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "Company"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(665, 260)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Warranty"
        '
        'txt_type
        '
        Me.txt_type.Location = New System.Drawing.Point(813, 223)
        Me.txt_type.Name = "txt_type"
        Me.txt_type.Size = New System.Drawing.Size(73, 20)
        Me.txt_type.TabIndex = 41
        '
        'pic_product
        '
        Me.pic_product.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pic_product.Location = New System.Drawing.Point(457, 19)
        Me.pic_product.Name = "pic_product"
        Me.pic_product.Size = New System.Drawing.Size(185, 173)
        Me.pic_product.TabIndex = 49
        Me.pic_product.TabStop = False
        '
        'grd_customer
        '
        Me.grd_customer.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.grd_customer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_customer.Location = New System.Drawing.Point(24, 114)
        Me.grd_customer.Name = "grd_customer"
        Me.grd_customer.Size = New System.Drawing.Size(427, 147)
        Me.grd_customer.TabIndex = 50
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(665, 114)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 51
        Me.Label13.Text = "Customer ID"
        '
        'txt_idcust
        '
        Me.txt_idcust.Location = New System.Drawing.Point(813, 111)
        Me.txt_idcust.Name = "txt_idcust"
        Me.txt_idcust.Size = New System.Drawing.Size(73, 20)
        Me.txt_idcust.TabIndex = 52
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(665, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "Customer Name"
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(813, 81)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(73, 20)
        Me.txt_name.TabIndex = 54
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(665, 27)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 55
        Me.Label15.Text = "Staff ID"
        '
        'cmb_staff
        '
        Me.cmb_staff.FormattingEnabled = True
        Me.cmb_staff.Location = New System.Drawing.Point(811, 19)
        Me.cmb_staff.Name = "cmb_staff"
        Me.cmb_staff.Size = New System.Drawing.Size(45, 21)
        Me.cmb_staff.TabIndex = 56
        '
        'btn_invoice
        '
        Me.btn_invoice.Location = New System.Drawing.Point(523, 259)
        Me.btn_invoice.Name = "btn_invoice"
        Me.btn_invoice.Size = New System.Drawing.Size(102, 32)
        Me.btn_invoice.TabIndex = 57
        Me.btn_invoice.Text = "INVOICE"
        Me.btn_invoice.UseVisualStyleBackColor = True
        '
        'btn_mainmenu
        '
        Me.btn_mainmenu.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_mainmenu.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn_mainmenu.Location = New System.Drawing.Point(814, 438)
        Me.btn_mainmenu.Name = "btn_mainmenu"
        Me.btn_mainmenu.Size = New System.Drawing.Size(94, 32)
        Me.btn_mainmenu.TabIndex = 58
        Me.btn_mainmenu.Text = "MAIN MENU"
        Me.btn_mainmenu.UseVisualStyleBackColor = False
        '
        'grd_orderlist
        '
        Me.grd_orderlist.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.grd_orderlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_orderlist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FLD_ORDER_ID, Me.FLD_PRODUCT_ID, Me.FLD_QUANTITY, Me.FLD_PRICE})
        Me.grd_orderlist.Location = New System.Drawing.Point(24, 290)
        Me.grd_orderlist.Name = "grd_orderlist"
        Me.grd_orderlist.Size = New System.Drawing.Size(473, 129)
        Me.grd_orderlist.TabIndex = 59
        '
        'FLD_ORDER_ID
        '
        Me.FLD_ORDER_ID.HeaderText = "OrderID"
        Me.FLD_ORDER_ID.Name = "FLD_ORDER_ID"
        '
        'FLD_PRODUCT_ID
        '
        Me.FLD_PRODUCT_ID.HeaderText = "Product ID"
        Me.FLD_PRODUCT_ID.Name = "FLD_PRODUCT_ID"
        '
        'FLD_QUANTITY
        '
        Me.FLD_QUANTITY.HeaderText = "Quantity"
        Me.FLD_QUANTITY.Name = "FLD_QUANTITY"
        '
        'FLD_PRICE
        '
        Me.FLD_PRICE.HeaderText = "Total Price"
        Me.FLD_PRICE.Name = "FLD_PRICE"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(90, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(273, 42)
        Me.Label16.TabIndex = 60
        Me.Label16.Text = "ORDER FORM"
        '
        'frm_makeorder1_elrivex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.luxury_background_with_golden_abstract_shapes_23_2148258291
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(920, 482)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.grd_orderlist)
        Me.Controls.Add(Me.btn_mainmenu)
        Me.Controls.Add(Me.btn_invoice)
        Me.Controls.Add(Me.cmb_staff)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txt_idcust)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.grd_customer)
        Me.Controls.Add(Me.pic_product)
        Me.Controls.Add(Me.txt_warranty)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_company)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt_type)
        Me.Controls.Add(Me.txt_product)
        Me.Controls.Add(Me.lst_product)
        Me.Controls.Add(Me.txt_orderdate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.tb_total)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_total)
        Me.Controls.Add(Me.numeric_quantity)
        Me.Controls.Add(Me.btn_neworder)
        Me.Controls.Add(Me.btn_remove)
        Me.Controls.Add(Me.btn_addcart)
        Me.Controls.Add(Me.txt_price)
        Me.Controls.Add(Me.txt_id)
        Me.Controls.Add(Me.txt_orderid)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_confirm)
        Me.Name = "frm_makeorder1_elrivex"
        Me.Text = "frm_makeorder1_elrivex"
        CType(Me.numeric_quantity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_product, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_customer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_orderlist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_confirm As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txt_orderid As TextBox
    Friend WithEvents btn_addcart As Button
    Friend WithEvents btn_remove As Button
    Friend WithEvents btn_neworder As Button
    Friend WithEvents numeric_quantity As NumericUpDown
    Friend WithEvents txt_price As TextBox
    Friend WithEvents lbl_total As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txt_id As TextBox
    Friend WithEvents tb_total As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents txt_orderdate As TextBox
    Friend WithEvents lst_product As ListBox
    Friend WithEvents txt_product As TextBox
    Friend WithEvents txt_warranty As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txt_company As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents txt_type As TextBox
    Friend WithEvents pic_product As PictureBox
    Friend WithEvents grd_customer As DataGridView
    Friend WithEvents Label13 As Label
    Friend WithEvents txt_idcust As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txt_name As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents cmb_staff As ComboBox
    Friend WithEvents btn_invoice As Button
    Friend WithEvents btn_mainmenu As Button
    Friend WithEvents grd_orderlist As DataGridView
    Friend WithEvents FLD_ORDER_ID As DataGridViewTextBoxColumn
    Friend WithEvents FLD_PRODUCT_ID As DataGridViewTextBoxColumn
    Friend WithEvents FLD_QUANTITY As DataGridViewTextBoxColumn
    Friend WithEvents FLD_PRICE As DataGridViewTextBoxColumn
    Friend WithEvents Label16 As Label
End Class
