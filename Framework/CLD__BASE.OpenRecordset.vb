Imports MySqlConnector

Partial Public Class CLD__BASE

  ''' <summary>Runs a query and hands back its rows as a DataTable.</summary>
  Public Overridable Function OpenRecordset(ByVal strSQL As String) As DataTable
    Return OpenRecordset(strSQL, CLE__APP.DBTIPO.DBAZI, "TABLE").Tables("TABLE")
  End Function

  ''' <summary>
  ''' Runs a query and hands back a DataSet with its rows in the table strNomeTabella, with the columns' lengths
  ''' read. Given a DataSet, the rows go into its table of that name, where rows read again take the place of the
  ''' same rows by the table's key. The key is then let go, so that Select hands the rows back in the order they stand
  ''' in the table, as the grids show them (a new row last); a duplicate code is left to the database's key on save.
  ''' </summary>
  Public Overridable Function OpenRecordset(ByVal strSQL As String, Optional ByVal dbTipo As CLE__APP.DBTIPO = CLE__APP.DBTIPO.DBAZI,
                                            Optional ByVal strNomeTabella As String = "", Optional ByRef ds As DataSet = Nothing,
                                            Optional ByVal oParams As Object = Nothing) As DataSet
    If strNomeTabella = "" Then strNomeTabella = "TABLE"
    Using cn As MySqlConnection = Connessione()
      Using da As New MySqlDataAdapter(Comando(cn, strSQL, oParams))
        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
        If ds Is Nothing Then ds = New DataSet
        da.Fill(ds, strNomeTabella)
        ds.Tables(strNomeTabella).PrimaryKey = Nothing
      End Using
    End Using
    Return ds
  End Function

  Public Overridable Function OpenRecordset(ByVal strSQL As String, ByVal strNomeTabella As String, Optional ByRef ds As DataSet = Nothing) As DataSet
    Return OpenRecordset(strSQL, CLE__APP.DBTIPO.DBAZI, strNomeTabella, ds)
  End Function

End Class
