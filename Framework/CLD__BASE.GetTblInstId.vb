Imports MySqlConnector

Partial Public Class CLD__BASE

  ''' <summary>
  ''' Hands out a new instance id for the work table strTabella (noted in tblinstid), under which one run of a
  ''' program keeps its own rows of the table apart from those of other runs. bLocale: the table is in the
  ''' local database; here every table is in the company database.
  ''' </summary>
  Public Overridable Function GetTblInstId(ByVal strTabella As String, ByVal bLocale As Boolean) As Integer
    Using cn As MySqlConnection = Connessione()
      Using cmd As New MySqlCommand("INSERT INTO tblinstid (ti_tabella, ti_data, ti_opnome) VALUES (@tabella, @data, @op)", cn)
        cmd.Parameters.AddWithValue("@tabella", strTabella.ToLowerInvariant())
        cmd.Parameters.AddWithValue("@data", Now)
        cmd.Parameters.AddWithValue("@op", oApp.User.Nome)
        cmd.ExecuteNonQuery()
        Return CInt(cmd.LastInsertedId)
      End Using
    End Using
  End Function

End Class
