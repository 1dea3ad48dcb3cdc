<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_updatecustomer_elrivex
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
        Me.grd_customer = New System.Windows.Forms.DataGridView()
        Me.txt_id = New System.Windows.Forms.TextBox()
        Me.txt_name = New System.Windows.Forms.TextBox()
        Me.txt_gender = New System.Windows.Forms.TextBox()
        Me.txt_hp = New System.Windows.Forms.TextBox()
        Me.btn_update = New System.Windows.Forms.Button()
        Me.btn_delete = New System.Windows.Forms.Button()
        Me.lbl_hp = New System.Windows.Forms.Label()
        Me.lbl_gender = New System.Windows.Forms.Label()
        Me.lbl_name = New System.Windows.Forms.Label()
        Me.lbl_id = New System.Windows.Forms.Label()
        Me.lbl_customer = New System.Windows.Forms.Label()
        Me.btn_mainmenu = New System.Windows.Forms.Button()
        CType(Me.grd_customer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd_customer
        '
        Me.grd_customer.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_customer.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.grd_customer.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.grd_customer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_customer.Location = New System.Drawing.Point(66, 118)
        Me.grd_customer.Name = "grd_customer"
        Me.grd_customer.Size = New System.Drawing.Size(590, 114)
        Me.grd_customer.TabIndex = 0
        '
        'txt_id
        '
        Me.txt_id.Location = New System.Drawing.Point(97, 258)
        Me.txt_id.Name = "txt_id"
        Me.txt_id.Size = New System.Drawing.Size(70, 20)
        Me.txt_id.TabIndex = 1
        '
        'txt_name
        '
        Me.txt_name.Location = New System.Drawing.Point(217, 258)
        Me.txt_name.Name = "txt_name"
        Me.txt_name.Size = New System.Drawing.Size(87, 20)
        Me.txt_name.TabIndex = 2
        '
        'txt_gender
        '
        Me.txt_gender.Location = New System.Drawing.Point(347, 258)
        Me.txt_gender.Name = "txt_gender"
        Me.txt_gender.Size = New System.Drawing.Size(74, 20)
        Me.txt_gender.TabIndex = 3
        '
        'txt_hp
        '
        Me.txt_hp.Location = New System.Drawing.Point(479, 258)
        Me.txt_hp.Name = "txt_hp"
        Me.txt_hp.Size = New System.Drawing.Size(103, 20)
        Me.txt_hp.TabIndex = 4
        '
        'btn_update
        '
        Me.btn_update.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_update.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn_update.Location = New System.Drawing.Point(609, 329)
        Me.btn_update.Name = "btn_update"
        Me.btn_update.Size = New System.Drawing.Size(94, 30)
        Me.btn_update.TabIndex = 5
        Me.btn_update.Text = "UPDATE"
        Me.btn_update.UseVisualStyleBackColor = False
        '
        'btn_delete
        '
        Me.btn_delete.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_delete.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn_delete.Location = New System.Drawing.Point(499, 329)
        Me.btn_delete.Name = "btn_delete"
        Me.btn_delete.Size = New System.Drawing.Size(94, 30)
        Me.btn_delete.TabIndex = 6
        Me.btn_delete.Text = "DELETE"
        Me.btn_delete.UseVisualStyleBackColor = False
        '
        'lbl_hp
        '
        Me.lbl_hp.AutoSize = True
        Me.lbl_hp.BackColor = System.Drawing.Color.Transparent
        Me.lbl_hp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_hp.Location = New System.Drawing.Point(476, 242)
        Me.lbl_hp.Name = "lbl_hp"
        Me.lbl_hp.Size = New System.Drawing.Size(95, 13)
        Me.lbl_hp.TabIndex = 12
        Me.lbl_hp.Text = "PHONE NUMBER"
        '
        'lbl_gender
        '
        Me.lbl_gender.AutoSize = True
        Me.lbl_gender.BackColor = System.Drawing.Color.Transparent
        Me.lbl_gender.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_gender.Location = New System.Drawing.Point(344, 242)
        Me.lbl_gender.Name = "lbl_gender"
        Me.lbl_gender.Size = New System.Drawing.Size(53, 13)
        Me.lbl_gender.TabIndex = 11
        Me.lbl_gender.Text = "GENDER"
        '
        'lbl_name
        '
        Me.lbl_name.AutoSize = True
        Me.lbl_name.BackColor = System.Drawing.Color.Transparent
        Me.lbl_name.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_name.Location = New System.Drawing.Point(214, 242)
        Me.lbl_name.Name = "lbl_name"
        Me.lbl_name.Size = New System.Drawing.Size(38, 13)
        Me.lbl_name.TabIndex = 10
        Me.lbl_name.Text = "NAME"
        '
        'lbl_id
        '
        Me.lbl_id.AutoSize = True
        Me.lbl_id.BackColor = System.Drawing.Color.Transparent
        Me.lbl_id.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lbl_id.Location = New System.Drawing.Point(94, 242)
        Me.lbl_id.Name = "lbl_id"
        Me.lbl_id.Size = New System.Drawing.Size(82, 13)
        Me.lbl_id.TabIndex = 9
        Me.lbl_id.Text = "CUSTOMER ID"
        '
        'lbl_customer
        '
        Me.lbl_customer.AutoSize = True
        Me.lbl_customer.BackColor = System.Drawing.Color.RoyalBlue
        Me.lbl_customer.Font = New System.Drawing.Font("Lucida Calligraphy", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_customer.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lbl_customer.Location = New System.Drawing.Point(197, 52)
        Me.lbl_customer.Name = "lbl_customer"
        Me.lbl_customer.Size = New System.Drawing.Size(352, 36)
        Me.lbl_customer.TabIndex = 13
        Me.lbl_customer.Text = "UPDATE CUSTOMER"
        '
        'btn_mainmenu
        '
        Me.btn_mainmenu.BackColor = System.Drawing.Color.SteelBlue
        Me.btn_mainmenu.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.btn_mainmenu.Location = New System.Drawing.Point(387, 329)
        Me.btn_mainmenu.Name = "btn_mainmenu"
        Me.btn_mainmenu.Size = New System.Drawing.Size(94, 30)
        Me.btn_mainmenu.TabIndex = 14
        Me.btn_mainmenu.Text = "MAIN MENU"
        Me.btn_mainmenu.UseVisualStyleBackColor = False
        '
        'frm_updatecustomer_elrivex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.EmpireDiningShop_ELRIVEX.My.Resources.Resources.luxury_background_with_golden_abstract_shapes_23_2148258291
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(715, 395)
        Me.Controls.Add(Me.btn_mainmenu)
        Me.Controls.Add(Me.lbl_customer)
        Me.Controls.Add(Me.lbl_hp)
        Me.Controls.Add(Me.lbl_gender)
        Me.Controls.Add(Me.lbl_name)
        Me.Controls.Add(Me.lbl_id)
        Me.Controls.Add(Me.btn_delete)
        Me.Controls.Add(Me.btn_update)
        Me.Controls.Add(Me.txt_hp)
        Me.Controls.Add(Me.txt_gender)
        Me.Controls.Add(Me.txt_name)
        Me.Controls.Add(Me.txt_id)
        Me.Controls.Add(Me.grd_customer)
        Me.Name = "frm_updatecustomer_elrivex"
        Me.Text = "frm_updatecustomer_elrivex"
        CType(Me.grd_customer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grd_customer As DataGridView
    Friend WithEvents txt_id As TextBox
    Friend WithEvents txt_name As TextBox
    Friend WithEvents txt_gender As TextBox
    Friend WithEvents txt_hp As TextBox
    Friend WithEvents btn_update As Button
    Friend WithEvents btn_delete As Button
    Friend WithEvents lbl_hp As Label
    Friend WithEvents lbl_gender As Label
    Friend WithEvents lbl_name As Label
    Friend WithEvents lbl_id As Label
    Friend WithEvents lbl_customer As Label
    Friend WithEvents btn_mainmenu As Button
End Class
