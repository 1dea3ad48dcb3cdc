' Adds a product row to TBL_PRODUCT_ELRIVEX with a parameterized OLE DB insert, copies the chosen
' JPG into the pictures folder under the new ID's name, and keeps a grid of every product. On load
' and after each successful insert, the grid is reloaded and generate_id proposes the next ID. The
' picture path field starts at a default image and changes only when the user picks a file.
Imports System.Data.OleDb

Public Class frm_insertproduct_elrivex

    ''' <summary>
    ''' Shown on load and restored after each insert, both in the path field and the picture box.
    ''' </summary>
    Dim defaultpicture As String = Application.StartupPath + "/pictures/nophoto.jpg"

    Private Sub frm_insertproduct_elrivex_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        grd_product.DataSource = run_sql_query("SELECT * FROM TBL_PRODUCT_ELRIVEX  ORDER BY FLD_PRODUCT_ID")
        txt_id.Text = generate_id()
        txt_picture.Text = defaultpicture
        pic_product.BackgroundImage = Image.FromFile(defaultpicture)
    End Sub

    Private Function generate_id() As String
        Dim lastid, newid As String

        Dim maxid As Object = run_sql_query("SELECT MAX(FLD_PRODUCT_ID) AS LASTID FROM TBL_PRODUCT_ELRIVEX").Rows(0).Item("LASTID")
        ' An empty table has no highest ID, so the first one proposed is P101.
        lastid = If(IsDBNull(maxid), "P100", maxid)
        ' Mid from position 2 drops the leading letter and the text plus one is added as a number,
        ' so "P107" becomes 107 + 1 and the result is "P108".
        newid = "P" & Mid(lastid, 2) + 1

        Return newid

    End Function

    ''' <summary>
    ''' Fill opens and closes myconnection on its own when it is closed, and each call binds a fresh
    ''' DataTable to the grid.
    ''' </summary>
    Private Sub refresh_grid()
        Dim strsql As String
        Dim datatable1 As DataTable = New DataTable
        Dim oledbdataadapter1 As OleDbDataAdapter

        strsql = "SELECT * FROM TBL_PRODUCT_ELRIVEX ORDER BY FLD_PRODUCT_ID"
        oledbdataadapter1 = New OleDbDataAdapter(strsql, myconnection)
        oledbdataadapter1.Fill(datatable1)

        grd_product.DataSource = datatable1
    End Sub


    Private Sub btn_insert_Click(sender As Object, e As EventArgs) Handles btn_insert.Click

        Dim strsql As String
        Dim myCommand As OleDbCommand

        ' OLE DB binds ? placeholders by position, not name, so the parameters below must be added
        ' in the table's column order.
        strsql = "INSERT INTO TBL_PRODUCT_ELRIVEX VALUES (?, ?, ?, ?, ?, ?, ?)"

        myCommand = New OleDbCommand(strsql, myconnection2)
        myCommand.Parameters.AddWithValue("@id", txt_id.Text)
        myCommand.Parameters.AddWithValue("@name", txt_name.Text)
        myCommand.Parameters.AddWithValue("@price", txt_price.Text)
        myCommand.Parameters.AddWithValue("@company", txt_company.Text)
        myCommand.Parameters.AddWithValue("@type", txt_type.Text)
        myCommand.Parameters.AddWithValue("@stock", txt_stock.Text)
        myCommand.Parameters.AddWithValue("@warranty", txt_warranty.Text)

        Try
            myCommand.Connection.Open()
            myCommand.ExecuteNonQuery()
            myCommand.Connection.Close()

            ' Runs only once the row is stored, and its relative target is resolved from the
            ' current directory.
            My.Computer.FileSystem.CopyFile(txt_picture.Text, "pictures\" + txt_id.Text + ".jpg")

            grd_product.DataSource = run_sql_query("SELECT * FROM TBL_PRODUCT_ELRIVEX ORDER BY FLD_PRODUCT_ID")

            ' Generated after the insert, so the row just stored becomes the new highest ID.
            txt_id.Text = generate_id()
            txt_name.Text = ""
            txt_price.Text = ""
            txt_company.Text = ""
            txt_type.Text = ""
            txt_stock.Text = ""
            txt_warranty.Text = ""
            txt_picture.Text = defaultpicture
            ' Image.FromFile keeps its file open until the image is disposed, so the old image is
            ' released first.
            pic_product.BackgroundImage?.Dispose()
            pic_product.BackgroundImage = Image.FromFile(defaultpicture)

            refresh_grid()

        Catch ex As Exception
            Beep()
            MsgBox("There is a mistake in the data you entered, as shown below" & vbNewLine & vbNewLine & ex.Message)
            ' Closing here lets the next click open the connection again, since Open fails on a
            ' connection that is already open.
            myCommand.Connection.Close()

        End Try
    End Sub

    Private Sub btn_picture_Click(sender As Object, e As EventArgs) Handles btn_picture.Click
        Dim currentdirectory As String = My.Computer.FileSystem.SpecialDirectories.Desktop

        OpenFileDialog1.InitialDirectory = currentdirectory
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "JPG files (*.jpg)|*.jpg"
        ' The picture copy and the database are found from the current directory, so the dialog
        ' must not move it.
        OpenFileDialog1.RestoreDirectory = True

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            pic_product.BackgroundImage?.Dispose()
            pic_product.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
            txt_picture.Text = OpenFileDialog1.FileName
        End If

    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps this form and its entries for when it is shown again.
    ''' </summary>
    Private Sub btn_mainmenu_Click(sender As Object, e As EventArgs) Handles btn_mainmenu.Click
        frm_mainmenu_elrivex.Show()
        Me.Hide()

    End Sub
End Class
