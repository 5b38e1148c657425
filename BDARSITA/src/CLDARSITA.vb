''' <summary>
''' The data layer of the stock of the stores by article (CLEARSITA): the work table HHTTESISTXNEG holds, for one
''' run of the form (its instance id), one row for each article and warehouse and the article's stock in each store
''' (tt_n1esist … tt_n100esist, from hhartpro).
''' </summary>
Public Class CLDARSITA
  Inherits CLD__BASE

  ''' <summary>The first warehouse of the company (TABMAGA), or 0 when it has none.</summary>
  Public Overridable Function InizializzaMagazzino(ByVal strDitta As String) As Integer
    Dim dtt As DataTable = OpenRecordset("SELECT tb_codmaga FROM tabmaga WHERE codditt = @ditta ORDER BY tb_codmaga LIMIT 1", CLE__APP.DBTIPO.DBAZI, "TABMAGA", Nothing,
                                         New Dictionary(Of String, Object) From {{"@ditta", strDitta}}).Tables("TABMAGA")
    If dtt.Rows.Count = 0 Then Return 0
    Return NTSCInt(dtt.Rows(0)!tb_codmaga)
  End Function

  ''' <summary>
  ''' Fills the rows of instance lInstId: each article that the filter strWhereFiar selects (its conditions joined
  ''' by "§") with its stores' stock in warehouse nMagaz (0: every warehouse), one column for each store.
  ''' </summary>
  Public Overridable Function AggiungiHHTTESISTXNEG(ByVal strDitta As String, ByVal strNomeTabella As String, ByVal lInstId As Integer,
                                                    ByVal nMagaz As Integer, ByVal strWhereFiar As String) As Boolean
    Dim strTabella As String = strNomeTabella.ToLowerInvariant()
    Dim oParam As New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@instid", lInstId}, {"@magaz", nMagaz}}
    Execute("INSERT INTO " & strTabella & " (codditt, instid, tt_codart, tt_desart, tt_magaz)" &
            " SELECT DISTINCT artico.codditt, @instid, ar_codart, ar_descr, ap_magaz" &
            " FROM artico INNER JOIN hhartpro ON artico.codditt = hhartpro.codditt AND artico.ar_codart = hhartpro.ap_codart" &
            " WHERE artico.codditt = @ditta AND (@magaz = 0 OR ap_magaz = @magaz) AND " & strWhereFiar.Replace("§", " AND "),
            CLE__APP.DBTIPO.DBAZI, oParam)
    Dim dttNegozi As DataTable = OpenRecordset("SELECT DISTINCT ap_codnegozio FROM hhartpro WHERE codditt = @ditta AND ap_codnegozio BETWEEN 1 AND 100",
                                               CLE__APP.DBTIPO.DBAZI, "NEGOZI", Nothing, oParam).Tables("NEGOZI")
    For Each dtr As DataRow In dttNegozi.Rows
      Execute("UPDATE " & strTabella & " INNER JOIN hhartpro ON " & strTabella & ".codditt = hhartpro.codditt" &
              " AND tt_codart = hhartpro.ap_codart AND tt_magaz = hhartpro.ap_magaz" &
              " SET tt_n" & NTSCInt(dtr!ap_codnegozio) & "esist = ap_esist" &
              " WHERE " & strTabella & ".codditt = @ditta AND instid = @instid AND ap_codnegozio = @negozio",
              CLE__APP.DBTIPO.DBAZI, New Dictionary(Of String, Object)(oParam) From {{"@negozio", NTSCInt(dtr!ap_codnegozio)}})
    Next
    Return True
  End Function

  ''' <summary>Whether instance lInstId has any row.</summary>
  Public Overridable Function ReportExist(ByVal strDitta As String, ByVal strNomeTabella As String, ByVal lInstId As Integer) As Boolean
    Return OpenRecordset("SELECT tt_codart FROM " & strNomeTabella.ToLowerInvariant() & " WHERE codditt = @ditta AND instid = @instid LIMIT 1",
                         CLE__APP.DBTIPO.DBAZI, strNomeTabella, Nothing,
                         New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@instid", lInstId}}).Tables(strNomeTabella).Rows.Count > 0
  End Function

  ''' <summary>The rows of instance lInstId, by article and warehouse, into table strNomeTabella of ds; True when there are any.</summary>
  Public Overridable Function ApriGriglia(ByVal strDitta As String, ByVal strNomeTabella As String, ByVal lInstId As Integer, ByRef ds As DataSet) As Boolean
    OpenRecordset("SELECT * FROM " & strNomeTabella.ToLowerInvariant() & " WHERE codditt = @ditta AND instid = @instid ORDER BY tt_codart, tt_magaz",
                  CLE__APP.DBTIPO.DBAZI, strNomeTabella, ds, New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@instid", lInstId}})
    Return ds.Tables(strNomeTabella).Rows.Count > 0
  End Function

End Class
