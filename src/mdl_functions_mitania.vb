Imports MySqlConnector

Module mdl_functions_mitania
    ' The database and its user are made by db_zentenix_mitania.sql on this machine.
    Dim connection_string As String = "Server=localhost;Database=db_zentenix_mitania;User ID=usr_zentenix_mitania;Password=pwd_zentenix_mitania"
    Public Function run_sql_query(sql As String) As DataTable
        Dim result As New DataTable
        Using connection As New MySqlConnection(connection_string)
            Dim adapter As New MySqlDataAdapter(sql, connection)
            adapter.Fill(result)
        End Using
        Return result
    End Function
    Public Sub run_sql_command(sql As String)
        Using connection As New MySqlConnection(connection_string)
            connection.Open()
            Dim command As New MySqlCommand(sql, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub
    Public Sub get_image(picture As PictureBox, path As String)
        ' Read through System.IO, which throws when the file is missing and keeps no lock on it.
        picture.BackgroundImage = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(path)))
    End Sub
End Module
