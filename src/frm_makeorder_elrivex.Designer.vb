<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_makeorder_elrivex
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.txt_price = New System.Windows.Forms.TextBox()
        Me.txt_type = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_company = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_warranty = New System.Windows.Forms.TextBox()
        Me.txt_productid = New System.Windows.Forms.TextBox()
        Me.num_stock = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txt_total = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_addcart = New System.Windows.Forms.Button()
        Me.pic_product = New System.Windows.Forms.PictureBox()
        Me.lst_product = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btn_invoice = New System.Windows.Forms.Button()
        Me.cmb_custid = New System.Windows.Forms.ComboBox()
        Me.txt_orderid = New System.Windows.Forms.TextBox()
        Me.txt_orderdate = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.cmb_staffid = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txt_grandtotal = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.grd_order = New System.Windows.Forms.DataGridView()
        Me.FLD_ORDER_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLD_PRODUCT_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLD_QUANTITY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLD_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_neworder = New System.Windows.Forms.Button()
        Me.btn_confirm = New System.Windows.Forms.Button()
        Me.btn_remove = New System.Windows.Forms.Button()
        Me.btn_mainmenu = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.num_stock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_product, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grd_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(776, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ProductID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Name"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Price"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Quantity"
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(118, 61)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(112, 20)
        Me.txt_name.TabIndex = 6
        '
        'txt_price
        '
        Me.txt_price.Location = New System.Drawing.Point(118, 89)
        Me.txt_price.Name = "txt_price"
        Me.txt_price.Size = New System.Drawing.Size(52, 20)
        Me.txt_price.TabIndex = 7
        '
        'txt_type
        '
        Me.txt_type.Location = New System.Drawing.Point(118, 119)
        Me.txt_type.Name = "txt_type"
        Me.txt_type.Size = New System.Drawing.Size(112, 20)
        Me.txt_type.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Warranty"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Company"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 122)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Type"
        '
        'txt_company
        '
        Me.txt_company.Location = New System.Drawing.Point(118, 213)
        Me.txt_company.Name = "txt_company"
        Me.txt_company.Size = New System.Drawing.Size(112, 20)
        Me.txt_company.TabIndex = 14
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_warranty)
        Me.GroupBox1.Controls.Add(Me.txt_productid)
        Me.GroupBox1.Controls.Add(Me.num_stock)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txt_total)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.btn_addcart)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txt_company)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txt_name)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txt_price)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txt_type)
        Me.GroupBox1.Location = New System.Drawing.Point(661, 54)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(236, 322)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "empire dining shop"
        '
        'txt_warranty
        '
        Me.txt_warranty.Location = New System.Drawing.Point(116, 179)
        Me.txt_warranty.Name = "txt_warranty"
        Me.txt_warranty.Size = New System.Drawing.Size(54, 20)
        Me.txt_warranty.TabIndex = 38
        '
        'txt_productid
        '
        Me.txt_productid.Location = New System.Drawing.Point(116, 28)
        Me.txt_productid.Name = "txt_productid"
        Me.txt_productid.Size = New System.Drawing.Size(54, 20)
        Me.txt_productid.TabIndex = 37
        '
        'num_stock
        '
        Me.num_stock.Location = New System.Drawing.Point(116, 151)
        Me.num_stock.Name = "num_stock"
        Me.num_stock.Size = New System.Drawing.Size(54, 20)
        Me.num_stock.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(176, 247)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 13)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "MYR"
        '
        'txt_total
        '
        Me.txt_total.Location = New System.Drawing.Point(118, 244)
        Me.txt_total.Name = "txt_total"
        Me.txt_total.Size = New System.Drawing.Size(52, 20)
        Me.txt_total.TabIndex = 19
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 247)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Total"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(176, 182)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Month(s)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(176, 153)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Unit(s)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(176, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "MYR"
        '
        'btn_addcart
        '
        Me.btn_addcart.Location = New System.Drawing.Point(56, 279)
        Me.btn_addcart.Name = "btn_addcart"
        Me.btn_addcart.Size = New System.Drawing.Size(151, 37)
        Me.btn_addcart.TabIndex = 17
        Me.btn_addcart.Text = "ADD CART"
        Me.btn_addcart.UseVisualStyleBackColor = True
        '
        'pic_product
        '
        Me.pic_product.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pic_product.Location = New System.Drawing.Point(449, 194)
        Me.pic_product.Name = "pic_product"
        Me.pic_product.Size = New System.Drawing.Size(206, 182)
        Me.pic_product.TabIndex = 18
        Me.pic_product.TabStop = False
        '
        'lst_product
        '
        Me.lst_product.FormattingEnabled = True
        Me.lst_product.Location = New System.Drawing.Point(449, 382)
        Me.lst_product.Name = "lst_product"
        Me.lst_product.Size = New System.Drawing.Size(106, 43)
        Me.lst_product.TabIndex = 19
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_invoice)
        Me.GroupBox2.Controls.Add(Me.cmb_custid)
        Me.GroupBox2.Controls.Add(Me.txt_orderid)
        Me.GroupBox2.Controls.Add(Me.txt_orderdate)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.label15)
        Me.GroupBox2.Controls.Add(Me.cmb_staffid)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txt_grandtotal)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 194)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(425, 174)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Order Info"
        '
        'btn_invoice
        '
        Me.btn_invoice.Location = New System.Drawing.Point(269, 110)
        Me.btn_invoice.Name = "btn_invoice"
        Me.btn_invoice.Size = New System.Drawing.Size(83, 37)
        Me.btn_invoice.TabIndex = 3
        Me.btn_invoice.Text = "INVOICE"
        Me.btn_invoice.UseVisualStyleBackColor = True
        '
        'cmb_custid
        '
        Me.cmb_custid.FormattingEnabled = True
        Me.cmb_custid.Location = New System.Drawing.Point(309, 70)
        Me.cmb_custid.Name = "cmb_custid"
        Me.cmb_custid.Size = New System.Drawing.Size(58, 21)
        Me.cmb_custid.TabIndex = 10
        '
        'txt_orderid
        '
        Me.txt_orderid.Location = New System.Drawing.Point(87, 32)
        Me.txt_orderid.Name = "txt_orderid"
        Me.txt_orderid.Size = New System.Drawing.Size(74, 20)
        Me.txt_orderid.TabIndex = 9
        '
        'txt_orderdate
        '
        Me.txt_orderdate.Location = New System.Drawing.Point(87, 66)
        Me.txt_orderdate.Name = "txt_orderdate"
        Me.txt_orderdate.Size = New System.Drawing.Size(123, 20)
        Me.txt_orderdate.TabIndex = 6
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 66)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Order Date"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(245, 73)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(42, 13)
        Me.label15.TabIndex = 1
        Me.label15.Text = "Cust ID"
        '
        'cmb_staffid
        '
        Me.cmb_staffid.FormattingEnabled = True
        Me.cmb_staffid.Location = New System.Drawing.Point(309, 29)
        Me.cmb_staffid.Name = "cmb_staffid"
        Me.cmb_staffid.Size = New System.Drawing.Size(58, 21)
        Me.cmb_staffid.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Order ID"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(65, 122)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Grand Total RM"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(245, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Staff ID"
        '
        'txt_grandtotal
        '
        Me.txt_grandtotal.Location = New System.Drawing.Point(163, 119)
        Me.txt_grandtotal.Name = "txt_grandtotal"
        Me.txt_grandtotal.Size = New System.Drawing.Size(78, 20)
        Me.txt_grandtotal.TabIndex = 5
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.grd_order)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(560, 175)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        '
        'grd_order
        '
        Me.grd_order.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_order.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FLD_ORDER_ID, Me.FLD_PRODUCT_ID, Me.FLD_QUANTITY, Me.FLD_PRICE})
        Me.grd_order.Location = New System.Drawing.Point(6, 27)
        Me.grd_order.Name = "grd_order"
        Me.grd_order.Size = New System.Drawing.Size(544, 129)
        Me.grd_order.TabIndex = 0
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
        'btn_neworder
        '
        Me.btn_neworder.Location = New System.Drawing.Point(578, 30)
        Me.btn_neworder.Name = "btn_neworder"
        Me.btn_neworder.Size = New System.Drawing.Size(77, 37)
        Me.btn_neworder.TabIndex = 7
        Me.btn_neworder.Text = "NEW ORDER"
        Me.btn_neworder.UseVisualStyleBackColor = True
        '
        'btn_confirm
        '
        Me.btn_confirm.Location = New System.Drawing.Point(578, 114)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(77, 34)
        Me.btn_confirm.TabIndex = 1
        Me.btn_confirm.Text = "CONFIRM"
        Me.btn_confirm.UseVisualStyleBackColor = True
        '
        'btn_remove
        '
        Me.btn_remove.Location = New System.Drawing.Point(578, 73)
        Me.btn_remove.Name = "btn_remove"
        Me.btn_remove.Size = New System.Drawing.Size(77, 35)
        Me.btn_remove.TabIndex = 2
        Me.btn_remove.Text = "REMOVE"
        Me.btn_remove.UseVisualStyleBackColor = True
        '
        'btn_mainmenu
        '
        Me.btn_mainmenu.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_mainmenu.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn_mainmenu.Location = New System.Drawing.Point(751, 395)
        Me.btn_mainmenu.Name = "btn_mainmenu"
        Me.btn_mainmenu.Size = New System.Drawing.Size(94, 32)
        Me.btn_mainmenu.TabIndex = 34
        Me.btn_mainmenu.Text = "MAIN MENU"
        Me.btn_mainmenu.UseVisualStyleBackColor = False
        '
        'frm_makeorder_elrivex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 431)
        Me.Controls.Add(Me.btn_neworder)
        Me.Controls.Add(Me.btn_mainmenu)
        Me.Controls.Add(Me.btn_confirm)
        Me.Controls.Add(Me.btn_remove)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lst_product)
        Me.Controls.Add(Me.pic_product)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frm_makeorder_elrivex"
        Me.Text = "frm_makeorder_elrivex"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.num_stock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_product, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.grd_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txt_name As TextBox
    Friend WithEvents txt_price As TextBox
    Friend WithEvents txt_type As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txt_company As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txt_total As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents btn_addcart As Button
    Friend WithEvents pic_product As PictureBox
    Friend WithEvents lst_product As ListBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txt_orderdate As TextBox
    Friend WithEvents txt_grandtotal As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents label15 As Label
    Friend WithEvents btn_neworder As Button
    Friend WithEvents btn_invoice As Button
    Friend WithEvents btn_remove As Button
    Friend WithEvents btn_confirm As Button
    Friend WithEvents grd_order As DataGridView
    Friend WithEvents btn_mainmenu As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents num_stock As NumericUpDown
    Friend WithEvents cmb_staffid As ComboBox
    Friend WithEvents txt_productid As TextBox
    Friend WithEvents cmb_custid As ComboBox
    Friend WithEvents txt_orderid As TextBox
    Friend WithEvents txt_warranty As TextBox
    Friend WithEvents FLD_ORDER_ID As DataGridViewTextBoxColumn
    Friend WithEvents FLD_PRODUCT_ID As DataGridViewTextBoxColumn
    Friend WithEvents FLD_QUANTITY As DataGridViewTextBoxColumn
    Friend WithEvents FLD_PRICE As DataGridViewTextBoxColumn
End Class
