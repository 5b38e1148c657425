''' <summary>A query read as a plain table.</summary>
Partial Public Class CLD__BASE

  ''' <summary>Runs a query and hands back its rows as a DataTable (named TABLE).</summary>
  Public Overridable Function OpenRecordset(ByVal strSQL As String) As DataTable
    Return OpenRecordset(strSQL, CLE__APP.DBTIPO.DBAZI, "TABLE").Tables("TABLE")
  End Function

End Class
