Imports System.Data.OleDb

Module mod_globals_elrivex
    ' THE SAME ACCESS DATABASE THE SCREENS OPEN, FOUND FROM THE WORKING DIRECTORY.
    Public Const connection_string As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=DB_EMPIREDININGSHOP_ELRIVEX.accdb;Persist Security Info=False;"

    ' MYCONNECTION SERVES THE DATA ADAPTERS, MYCONNECTION2 THE COMMANDS AND TRANSACTIONS.
    Public myconnection As New OleDbConnection(connection_string)
    Public myconnection2 As New OleDbConnection(connection_string)

    ' NOTHING SIGNS ANYONE IN, SO THE MENU GREETS THE ACCOUNT RUNNING THE PROGRAM.
    Public username As String = Environment.UserName

    '   READ ROWS FROM THE DATABASE INTO A TABLE
    Public Function run_sql_query(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(sql, myconnection)
        da.Fill(dt)
        Return dt
    End Function

    '   RUN ONE STATEMENT ON ITS OWN CONNECTION
    Public Sub run_sql_command(ByVal sql As String)
        Dim conn As New OleDbConnection(connection_string)
        Dim cmd As New OleDbCommand(sql, conn)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
    End Sub
End Module
