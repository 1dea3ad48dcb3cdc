<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_mainmenu_elrivex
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
        Me.components = New System.ComponentModel.Container()
        Me.lbl_menutitle = New System.Windows.Forms.Label()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.btn_order = New System.Windows.Forms.Button()
        Me.btn_customer = New System.Windows.Forms.Button()
        Me.btn_product = New System.Windows.Forms.Button()
        Me.lbl_date = New System.Windows.Forms.Label()
        Me.lbl_welcome = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_updatestaff = New System.Windows.Forms.Button()
        Me.btn_staff = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn_insertstaff = New System.Windows.Forms.Button()
        Me.btn_updatecustomer = New System.Windows.Forms.Button()
        Me.btn_insertcustomer = New System.Windows.Forms.Button()
        Me.btn_updateproduct = New System.Windows.Forms.Button()
        Me.btn_insertproduct = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbl_menutitle
        '
        Me.lbl_menutitle.AutoSize = True
        Me.lbl_menutitle.BackColor = System.Drawing.Color.Transparent
        Me.lbl_menutitle.Font = New System.Drawing.Font("Script MT Bold", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_menutitle.ForeColor = System.Drawing.Color.Gold
        Me.lbl_menutitle.Location = New System.Drawing.Point(594, 61)
        Me.lbl_menutitle.Name = "lbl_menutitle"
        Me.lbl_menutitle.Size = New System.Drawing.Size(209, 77)
        Me.lbl_menutitle.TabIndex = 0
        Me.lbl_menutitle.Text = "Empire"
        Me.lbl_menutitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btn_exit
        '
        Me.btn_exit.BackColor = System.Drawing.Color.SlateGray
        Me.btn_exit.BackgroundImage = My.Resources.Resources.exit_free_icon_exit_png_512_512
        Me.btn_exit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_exit.ForeColor = System.Drawing.Color.Black
        Me.btn_exit.Location = New System.Drawing.Point(6, 5)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(34, 31)
        Me.btn_exit.TabIndex = 1
        Me.btn_exit.Text = "EXIT"
        Me.btn_exit.UseVisualStyleBackColor = False
        '
        'btn_order
        '
        Me.btn_order.BackColor = System.Drawing.Color.DimGray
        Me.btn_order.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_order.Location = New System.Drawing.Point(666, 411)
        Me.btn_order.Name = "btn_order"
        Me.btn_order.Size = New System.Drawing.Size(122, 44)
        Me.btn_order.TabIndex = 3
        Me.btn_order.Text = "ORDER"
        Me.btn_order.UseVisualStyleBackColor = False
        '
        'btn_customer
        '
        Me.btn_customer.BackColor = System.Drawing.Color.LightSlateGray
        Me.btn_customer.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_customer.Location = New System.Drawing.Point(372, 411)
        Me.btn_customer.Name = "btn_customer"
        Me.btn_customer.Size = New System.Drawing.Size(113, 44)
        Me.btn_customer.TabIndex = 5
        Me.btn_customer.Text = "CUSTOMER"
        Me.btn_customer.UseVisualStyleBackColor = False
        '
        'btn_product
        '
        Me.btn_product.BackColor = System.Drawing.Color.DarkGray
        Me.btn_product.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_product.Location = New System.Drawing.Point(568, 411)
        Me.btn_product.Name = "btn_product"
        Me.btn_product.Size = New System.Drawing.Size(101, 44)
        Me.btn_product.TabIndex = 6
        Me.btn_product.Text = "PRODUCT"
        Me.btn_product.UseVisualStyleBackColor = False
        '
        'lbl_date
        '
        Me.lbl_date.AutoSize = True
        Me.lbl_date.BackColor = System.Drawing.Color.Transparent
        Me.lbl_date.Font = New System.Drawing.Font("Lucida Calligraphy", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_date.ForeColor = System.Drawing.Color.Goldenrod
        Me.lbl_date.Location = New System.Drawing.Point(46, 20)
        Me.lbl_date.Name = "lbl_date"
        Me.lbl_date.Size = New System.Drawing.Size(28, 13)
        Me.lbl_date.TabIndex = 7
        Me.lbl_date.Text = "date"
        '
        'lbl_welcome
        '
        Me.lbl_welcome.AutoSize = True
        Me.lbl_welcome.BackColor = System.Drawing.Color.Transparent
        Me.lbl_welcome.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_welcome.ForeColor = System.Drawing.Color.Goldenrod
        Me.lbl_welcome.Location = New System.Drawing.Point(46, 5)
        Me.lbl_welcome.Name = "lbl_welcome"
        Me.lbl_welcome.Size = New System.Drawing.Size(56, 15)
        Me.lbl_welcome.TabIndex = 8
        Me.lbl_welcome.Text = "welcome"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'btn_updatestaff
        '
        Me.btn_updatestaff.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_updatestaff.Font = New System.Drawing.Font("Lucida Calligraphy", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_updatestaff.Location = New System.Drawing.Point(84, 432)
        Me.btn_updatestaff.Name = "btn_updatestaff"
        Me.btn_updatestaff.Size = New System.Drawing.Size(96, 23)
        Me.btn_updatestaff.TabIndex = 10
        Me.btn_updatestaff.Text = "UPDATE"
        Me.btn_updatestaff.UseVisualStyleBackColor = False
        '
        'btn_staff
        '
        Me.btn_staff.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_staff.Font = New System.Drawing.Font("Lucida Calligraphy", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_staff.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btn_staff.Location = New System.Drawing.Point(177, 411)
        Me.btn_staff.Name = "btn_staff"
        Me.btn_staff.Size = New System.Drawing.Size(112, 44)
        Me.btn_staff.TabIndex = 11
        Me.btn_staff.Text = "STAFF"
        Me.btn_staff.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Script MT Bold", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(229, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 44)
        Me.Label1.TabIndex = 12
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(378, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 13
        '
        'btn_insertstaff
        '
        Me.btn_insertstaff.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn_insertstaff.Font = New System.Drawing.Font("Lucida Calligraphy", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_insertstaff.Location = New System.Drawing.Point(84, 411)
        Me.btn_insertstaff.Name = "btn_insertstaff"
        Me.btn_insertstaff.Size = New System.Drawing.Size(96, 23)
        Me.btn_insertstaff.TabIndex = 14
        Me.btn_insertstaff.Text = "INSERT"
        Me.btn_insertstaff.UseVisualStyleBackColor = False
        '
        'btn_updatecustomer
        '
        Me.btn_updatecustomer.BackColor = System.Drawing.Color.LightSlateGray
        Me.btn_updatecustomer.Font = New System.Drawing.Font("Lucida Calligraphy", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_updatecustomer.Location = New System.Drawing.Point(285, 432)
        Me.btn_updatecustomer.Name = "btn_updatecustomer"
        Me.btn_updatecustomer.Size = New System.Drawing.Size(90, 23)
        Me.btn_updatecustomer.TabIndex = 15
        Me.btn_updatecustomer.Text = "UPDATE"
        Me.btn_updatecustomer.UseVisualStyleBackColor = False
        '
        'btn_insertcustomer
        '
        Me.btn_insertcustomer.BackColor = System.Drawing.Color.LightSlateGray
        Me.btn_insertcustomer.Font = New System.Drawing.Font("Lucida Calligraphy", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_insertcustomer.Location = New System.Drawing.Point(285, 411)
        Me.btn_insertcustomer.Name = "btn_insertcustomer"
        Me.btn_insertcustomer.Size = New System.Drawing.Size(90, 23)
        Me.btn_insertcustomer.TabIndex = 16
        Me.btn_insertcustomer.Text = "INSERT"
        Me.btn_insertcustomer.UseVisualStyleBackColor = False
        '
        'btn_updateproduct
        '
        Me.btn_updateproduct.BackColor = System.Drawing.Color.DarkGray
        Me.btn_updateproduct.Font = New System.Drawing.Font("Lucida Calligraphy", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_updateproduct.Location = New System.Drawing.Point(482, 432)
        Me.btn_updateproduct.Name = "btn_updateproduct"
        Me.btn_updateproduct.Size = New System.Drawing.Size(90, 23)
        Me.btn_updateproduct.TabIndex = 17
        Me.btn_updateproduct.Text = "UPDATE"
        Me.btn_updateproduct.UseVisualStyleBackColor = False
        '
        'btn_insertproduct
        '
        Me.btn_insertproduct.BackColor = System.Drawing.Color.DarkGray
        Me.btn_insertproduct.Font = New System.Drawing.Font("Lucida Calligraphy", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_insertproduct.Location = New System.Drawing.Point(482, 411)
        Me.btn_insertproduct.Name = "btn_insertproduct"
        Me.btn_insertproduct.Size = New System.Drawing.Size(90, 23)
        Me.btn_insertproduct.TabIndex = 18
        Me.btn_insertproduct.Text = "INSERT"
        Me.btn_insertproduct.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Script MT Bold", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gold
        Me.Label3.Location = New System.Drawing.Point(598, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 77)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Dining"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Script MT Bold", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gold
        Me.Label4.Location = New System.Drawing.Point(610, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(164, 77)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Shop"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frm_mainmenu_elrivex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.empty_vintage_royal_blue_armchair_against_black_background_23_2147937464
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(861, 454)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btn_insertproduct)
        Me.Controls.Add(Me.btn_updateproduct)
        Me.Controls.Add(Me.btn_insertcustomer)
        Me.Controls.Add(Me.btn_updatecustomer)
        Me.Controls.Add(Me.btn_staff)
        Me.Controls.Add(Me.btn_insertstaff)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_updatestaff)
        Me.Controls.Add(Me.lbl_welcome)
        Me.Controls.Add(Me.lbl_date)
        Me.Controls.Add(Me.btn_product)
        Me.Controls.Add(Me.btn_customer)
        Me.Controls.Add(Me.btn_order)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.lbl_menutitle)
        Me.Name = "frm_mainmenu_elrivex"
        Me.Text = "frm_mainmenu_elrivex"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lbl_menutitle As Label
    Friend WithEvents btn_exit As Button
    Friend WithEvents btn_order As Button
    Friend WithEvents btn_customer As Button
    Friend WithEvents btn_product As Button
    Friend WithEvents lbl_date As Label
    Friend WithEvents lbl_welcome As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_updatestaff As Button
    Friend WithEvents btn_staff As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents btn_insertstaff As Button
    Friend WithEvents btn_updatecustomer As Button
    Friend WithEvents btn_insertcustomer As Button
    Friend WithEvents btn_updateproduct As Button
    Friend WithEvents btn_insertproduct As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
End Class
