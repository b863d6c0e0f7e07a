Imports MySql.Data.MySqlClient

''' <summary>The test database: the world database that the program's defaults log in to.</summary>
Module Db
    Public Const Connection As String = "server=localhost;port=3306;user id=root;password=;database=world"

    Public Sub Execute(sql As String)
        Using conn As New MySqlConnection(Connection)
            conn.Open()
            Call New MySqlCommand(sql, conn).ExecuteNonQuery()
        End Using
    End Sub

    Public Function Row(sql As String) As DataRow
        Dim table As New DataTable
        Call New MySqlDataAdapter(sql, Connection).Fill(table)
        Return If(table.Rows.Count = 0, Nothing, table.Rows(0))
    End Function
End Module
