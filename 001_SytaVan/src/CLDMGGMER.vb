' Reads and prunes gmerlin rows for one company code through SQL run by the base class; failures
' are rethrown as NTSException carrying the SQL text.
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP

Public Class CLDMGGMER
  Inherits CLD__BASE

  Public Overridable Function GetGmerlin(ByVal strDitta As String, ByVal strCodgmer As Integer, ByRef dsOut As DataSet) As Boolean
    Dim sSQL As String = ""
    Try
      ' The inner join drops rows with no tabling match, and tb_desling comes back as xx_codling.
      sSQL = "SELECT gmerlin.*, tb_desling as xx_codling " & _
            " FROM gmerlin INNER JOIN tabling ON gmerlin.tl_codling = tabling.tb_codling " & _
            " WHERE codditt = " & CStrSQL(strDitta) & _
            " AND tl_codgmer = " & strCodgmer.ToString
      dsOut = Me.OpenRecordset(sSQL, , "GMERLIN")
      Return True
    Catch ex As Exception
      ' Errors throw here, so the function never returns False.
      Throw New NTSException(GestError(ex, Me, sSQL, oApp.InfoError))
    End Try
  End Function

  Public Overridable Function CancellaGmerlin(ByVal strDitta As String) As Boolean
    Dim sSQL As String = ""
    Try
      ' Deletes only rows whose tl_codgmer is absent from that company's tabgmer.
      sSQL = "DELETE FROM gmerlin WHERE codditt = " & CStrSQL(strDitta) & _
      " AND tl_codgmer NOT IN (SELECT tb_codgmer FROM tabgmer WHERE codditt = " & CStrSQL(strDitta) & ")"
      Execute(sSQL)
      Return True
    Catch ex As Exception
      Throw New NTSException(GestError(ex, Me, sSQL, oApp.InfoError))
    End Try
  End Function


End Class
