<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_updateproduct_elrivex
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
        Me.grd_product = New System.Windows.Forms.DataGridView()
        Me.txt_id = New System.Windows.Forms.TextBox()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.txt_price = New System.Windows.Forms.TextBox()
        Me.txt_company = New System.Windows.Forms.TextBox()
        Me.txt_type = New System.Windows.Forms.TextBox()
        Me.txt_stock = New System.Windows.Forms.TextBox()
        Me.txt_warranty = New System.Windows.Forms.TextBox()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.lbl_name = New System.Windows.Forms.Label()
        Me.lbl_price = New System.Windows.Forms.Label()
        Me.lbl_company = New System.Windows.Forms.Label()
        Me.lbl_type = New System.Windows.Forms.Label()
        Me.lbl_stock = New System.Windows.Forms.Label()
        Me.lbl_warranty = New System.Windows.Forms.Label()
        Me.btn_update = New System.Windows.Forms.Button()
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.btn_mainmenu = New System.Windows.Forms.Button()
        Me.lbl_product = New System.Windows.Forms.Label()
        CType(Me.grd_product, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd_product
        '
        Me.grd_product.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_product.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.grd_product.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.grd_product.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_product.Location = New System.Drawing.Point(12, 77)
        Me.grd_product.Name = "grd_product"
        Me.grd_product.Size = New System.Drawing.Size(776, 217)
        Me.grd_product.TabIndex = 0
        '
        'txt_id
        '
        Me.txt_id.Location = New System.Drawing.Point(10, 325)
        Me.txt_id.Name = "txt_id"
        Me.txt_id.ReadOnly = True
        Me.txt_id.Size = New System.Drawing.Size(76, 20)
        Me.txt_id.TabIndex = 1
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(106, 325)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(93, 20)
        Me.txt_name.TabIndex = 2
        '
        'txt_price
        '
        Me.txt_price.Location = New System.Drawing.Point(223, 325)
        Me.txt_price.Name = "txt_price"
        Me.txt_price.Size = New System.Drawing.Size(71, 20)
        Me.txt_price.TabIndex = 3
        '
        'txt_company
        '
        Me.txt_company.Location = New System.Drawing.Point(320, 325)
        Me.txt_company.Name = "txt_company"
        Me.txt_company.Size = New System.Drawing.Size(93, 20)
        Me.txt_company.TabIndex = 4
        '
        'txt_type
        '
        Me.txt_type.Location = New System.Drawing.Point(10, 375)
        Me.txt_type.Name = "txt_type"
        Me.txt_type.Size = New System.Drawing.Size(122, 20)
        Me.txt_type.TabIndex = 5
        '
        'txt_stock
        '
        Me.txt_stock.Location = New System.Drawing.Point(150, 375)
        Me.txt_stock.Name = "txt_stock"
        Me.txt_stock.Size = New System.Drawing.Size(76, 20)
        Me.txt_stock.TabIndex = 6
        '
        'txt_warranty
        '
        Me.txt_warranty.Location = New System.Drawing.Point(250, 375)
        Me.txt_warranty.Name = "txt_warranty"
        Me.txt_warranty.Size = New System.Drawing.Size(67, 20)
        Me.txt_warranty.TabIndex = 7
        '
        'btn_update
        '
        Me.btn_update.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_update.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn_update.Location = New System.Drawing.Point(673, 385)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.Size = New System.Drawing.Size(94, 32)
        Me.btn_update.TabIndex = 8
        Me.btn_update.Text = "UPDATE"
        Me.btn_update.UseVisualStyleBackColor = False
        '
        'btn_delete
        '
        Me.btn_delete.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_delete.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn_delete.Location = New System.Drawing.Point(563, 385)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(94, 32)
        Me.btn_delete.TabIndex = 9
        Me.btn_delete.Text = "DELETE"
        Me.btn_delete.UseVisualStyleBackColor = False
        '
        'btn_mainmenu
        '
        Me.btn_mainmenu.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_mainmenu.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn_mainmenu.Location = New System.Drawing.Point(453, 385)
        Me.btn_mainmenu.Name = "btn_mainmenu"
        Me.btn_mainmenu.Size = New System.Drawing.Size(94, 32)
        Me.btn_mainmenu.TabIndex = 10
        Me.btn_mainmenu.Text = "MAIN MENU"
        Me.btn_mainmenu.UseVisualStyleBackColor = False
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.BackColor = System.Drawing.Color.Transparent
        Me.lbl_id.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_id.Location = New System.Drawing.Point(7, 309)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.TabIndex = 11
        Me.lbl_id.Text = "PRODUCT ID"
        '
        'lbl_name
        '
        Me.lbl_name.AutoSize = True
        Me.lbl_name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_name.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_name.Location = New System.Drawing.Point(103, 309)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.TabIndex = 12
        Me.lbl_name.Text = "NAME"
        '
        'lbl_price
        '
        Me.lbl_price.AutoSize = True
        Me.lbl_price.BackColor = System.Drawing.Color.Transparent
        Me.lbl_price.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_price.Location = New System.Drawing.Point(220, 309)
        Me.lbl_price.Name = "lbl_price"
        Me.lbl_price.TabIndex = 13
        Me.lbl_price.Text = "PRICE"
        '
        'lbl_company
        '
        Me.lbl_company.AutoSize = True
        Me.lbl_company.BackColor = System.Drawing.Color.Transparent
        Me.lbl_company.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_company.Location = New System.Drawing.Point(317, 309)
        Me.lbl_company.Name = "lbl_company"
        Me.lbl_company.TabIndex = 14
        Me.lbl_company.Text = "COMPANY"
        '
        'lbl_type
        '
        Me.lbl_type.AutoSize = True
        Me.lbl_type.BackColor = System.Drawing.Color.Transparent
        Me.lbl_type.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_type.Location = New System.Drawing.Point(7, 359)
        Me.lbl_type.Name = "lbl_type"
        Me.lbl_type.TabIndex = 15
        Me.lbl_type.Text = "TYPE"
        '
        'lbl_stock
        '
        Me.lbl_stock.AutoSize = True
        Me.lbl_stock.BackColor = System.Drawing.Color.Transparent
        Me.lbl_stock.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_stock.Location = New System.Drawing.Point(147, 359)
        Me.lbl_stock.Name = "lbl_stock"
        Me.lbl_stock.TabIndex = 16
        Me.lbl_stock.Text = "STOCK"
        '
        'lbl_warranty
        '
        Me.lbl_warranty.AutoSize = True
        Me.lbl_warranty.BackColor = System.Drawing.Color.Transparent
        Me.lbl_warranty.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_warranty.Location = New System.Drawing.Point(247, 359)
        Me.lbl_warranty.Name = "lbl_warranty"
        Me.lbl_warranty.TabIndex = 17
        Me.lbl_warranty.Text = "WARRANTY"
        '
        'lbl_product
        '
        Me.lbl_product.AutoSize = True
        Me.lbl_product.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl_product.Font = New System.Drawing.Font("Lucida Calligraphy", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_product.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbl_product.Location = New System.Drawing.Point(226, 24)
        Me.lbl_product.Name = "lbl_product"
        Me.lbl_product.Size = New System.Drawing.Size(331, 36)
        Me.lbl_product.TabIndex = 18
        Me.lbl_product.Text = "UPDATE PRODUCT"
        '
        'frm_updateproduct_elrivex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.luxury_background_with_golden_abstract_shapes_23_2148258291
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.lbl_product)
        Me.Controls.Add(Me.lbl_warranty)
        Me.Controls.Add(Me.lbl_stock)
        Me.Controls.Add(Me.lbl_type)
        Me.Controls.Add(Me.lbl_company)
        Me.Controls.Add(Me.lbl_price)
        Me.Controls.Add(Me.lbl_name)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.btn_mainmenu)
        Me.Controls.Add(Me.btn_delete)
        Me.Controls.Add(Me.btn_update)
        Me.Controls.Add(Me.txt_warranty)
        Me.Controls.Add(Me.txt_stock)
        Me.Controls.Add(Me.txt_type)
        Me.Controls.Add(Me.txt_company)
        Me.Controls.Add(Me.txt_price)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.txt_id)
        Me.Controls.Add(Me.grd_product)
        Me.Name = "frm_updateproduct_elrivex"
        Me.Text = "frm_updateproduct_elrivex"
        CType(Me.grd_product, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grd_product As DataGridView
    Friend WithEvents txt_id As TextBox
    Friend WithEvents txt_name As TextBox
    Friend WithEvents txt_price As TextBox
    Friend WithEvents txt_company As TextBox
    Friend WithEvents txt_type As TextBox
    Friend WithEvents txt_stock As TextBox
    Friend WithEvents txt_warranty As TextBox
    Friend WithEvents btn_update As Button
    Friend WithEvents btn_delete As Button
    Friend WithEvents btn_mainmenu As Button
    Friend WithEvents lbl_id As Label
    Friend WithEvents lbl_name As Label
    Friend WithEvents lbl_price As Label
    Friend WithEvents lbl_company As Label
    Friend WithEvents lbl_type As Label
    Friend WithEvents lbl_stock As Label
    Friend WithEvents lbl_warranty As Label
    Friend WithEvents lbl_product As Label
End Class
