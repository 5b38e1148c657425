''' <summary>
''' The data layer of the re-supply of the stores (CLEARSITB): the work table HHTTRIAPPROXNEG holds the company's
''' open session, one row for each article and warehouse with its stock and ordered quantity there, the quantity
''' for each store of the group (tt_n1esist … tt_n100esist) and their total; and the orders it generates (testord).
''' </summary>
Public Class CLDARSITB
  Inherits CLD__BASE

  Private Function Parametri(ByVal strDitta As String) As Dictionary(Of String, Object)
    Return New Dictionary(Of String, Object) From {{"@ditta", strDitta}}
  End Function

  ''' <summary>The first warehouse of the company (TABMAGA), or 0 when it has none.</summary>
  Public Overridable Function InizializzaMagazzino(ByVal strDitta As String) As Integer
    Dim dtt As DataTable = OpenRecordset("SELECT tb_codmaga FROM tabmaga WHERE codditt = @ditta ORDER BY tb_codmaga LIMIT 1", CLE__APP.DBTIPO.DBAZI, "TABMAGA", Nothing,
                                         Parametri(strDitta)).Tables("TABMAGA")
    If dtt.Rows.Count = 0 Then Return 0
    Return NTSCInt(dtt.Rows(0)!tb_codmaga)
  End Function

  ''' <summary>The codes of the stores of group nGruppo (0: every store), joined by commas ("3,7"), into strWhereNegozi.</summary>
  Public Overridable Function GetGRUPPONEGOZI(ByVal strDitta As String, ByVal nGruppo As Integer, ByRef strWhereNegozi As String) As Boolean
    Dim oParam As Dictionary(Of String, Object) = Parametri(strDitta)
    oParam.Add("@gruppo", nGruppo)
    Dim dtt As DataTable = OpenRecordset("SELECT tb_codhhne FROM tabhhne WHERE codditt = @ditta AND (@gruppo = 0 OR tb_gruppohhne = @gruppo) ORDER BY tb_codhhne",
                                         CLE__APP.DBTIPO.DBAZI, "TABHHNE", Nothing, oParam).Tables("TABHHNE")
    strWhereNegozi = String.Join(",", dtt.Rows.Cast(Of DataRow).Select(Function(r) NTSCStr(r!tb_codhhne)))
    Return True
  End Function

  ''' <summary>
  ''' Fills the session: each article that the filter strWhereFiar selects (its conditions joined by "§") with its
  ''' stock and ordered quantity in warehouse nMagaz (0: every warehouse), and for each store of strWhereNegozi
  ''' the store's stock there (hhartpro) as its quantity; tt_totale is their sum.
  ''' </summary>
  Public Overridable Function AggiungiHHTTRIAPPROXNEG(ByVal strDitta As String, ByVal strNomeTabella As String, ByVal nMagaz As Integer, ByVal nGruppo As Integer,
                                                      ByVal strWhereNegozi As String, ByVal strWhereFiar As String) As Boolean
    Dim strTabella As String = strNomeTabella.ToLowerInvariant()
    Dim oParam As Dictionary(Of String, Object) = Parametri(strDitta)
    oParam.Add("@magaz", nMagaz)
    oParam.Add("@gruppo", nGruppo)
    Execute("INSERT INTO " & strTabella & " (codditt, tt_grupponeg, tt_codart, tt_desart, tt_magaz, tt_esist, tt_ordin)" &
            " SELECT artico.codditt, @gruppo, ar_codart, MAX(ar_descr), ap_magaz, SUM(ap_esist), SUM(ap_ordin)" &
            " FROM artico INNER JOIN artpro ON artico.codditt = artpro.codditt AND artico.ar_codart = artpro.ap_codart" &
            " WHERE artico.codditt = @ditta AND (@magaz = 0 OR ap_magaz = @magaz) AND " & strWhereFiar.Replace("§", " AND ") &
            " GROUP BY artico.codditt, ar_codart, ap_magaz", CLE__APP.DBTIPO.DBAZI, oParam)
    Dim strTotale As String = ""
    For Each strNegozio As String In Split(strWhereNegozi, ",").Where(Function(s) s.Trim() <> "")
      Dim nNegozio As Integer = NTSCInt(strNegozio)
      Execute("UPDATE " & strTabella & " INNER JOIN hhartpro ON " & strTabella & ".codditt = hhartpro.codditt" &
              " AND tt_codart = hhartpro.ap_codart AND tt_magaz = hhartpro.ap_magaz" &
              " SET tt_n" & nNegozio & "esist = ap_esist WHERE " & strTabella & ".codditt = @ditta AND ap_codnegozio = @negozio",
              CLE__APP.DBTIPO.DBAZI, New Dictionary(Of String, Object)(oParam) From {{"@negozio", nNegozio}})
      strTotale &= If(strTotale = "", "", " + ") & "tt_n" & nNegozio & "esist"
    Next
    If strTotale <> "" Then Execute("UPDATE " & strTabella & " SET tt_totale = " & strTotale & " WHERE codditt = @ditta", CLE__APP.DBTIPO.DBAZI, oParam)
    Return True
  End Function

  ''' <summary>The session's first row, if there is one, into table strNomeTabella of ds.</summary>
  Public Overridable Function GetHHTTRIAPPROXNEG(ByVal strDitta As String, ByVal strNomeTabella As String, ByRef ds As DataSet) As Boolean
    ds = OpenRecordset("SELECT tt_codart FROM " & strNomeTabella.ToLowerInvariant() & " WHERE codditt = @ditta LIMIT 1", CLE__APP.DBTIPO.DBAZI, strNomeTabella, Nothing,
                       Parametri(strDitta))
    Return True
  End Function

  ''' <summary>Clears the company's session.</summary>
  Public Overridable Function DelHHTTRIAPPROXNEG(ByVal strDitta As String, ByVal strNomeTabella As String) As Boolean
    Execute("DELETE FROM " & strNomeTabella.ToLowerInvariant() & " WHERE codditt = @ditta", CLE__APP.DBTIPO.DBAZI, Parametri(strDitta))
    Return True
  End Function

  ''' <summary>The session's group of stores and its warehouse: 0 when its rows are of several warehouses, -1 when it has none.</summary>
  Public Overridable Function GetMAGAZGRUPPO(ByVal strDitta As String, ByVal strNomeTabella As String, ByRef nMagazTMP As Integer, ByRef nGruppoTMP As Integer) As Boolean
    Dim dtt As DataTable = OpenRecordset("SELECT DISTINCT tt_magaz, tt_grupponeg FROM " & strNomeTabella.ToLowerInvariant() & " WHERE codditt = @ditta",
                                         CLE__APP.DBTIPO.DBAZI, strNomeTabella, Nothing, Parametri(strDitta)).Tables(strNomeTabella)
    nMagazTMP = -1
    For Each dtr As DataRow In dtt.Rows
      nGruppoTMP = NTSCInt(dtr!tt_grupponeg)
      nMagazTMP = If(nMagazTMP = -1 OrElse nMagazTMP = NTSCInt(dtr!tt_magaz), NTSCInt(dtr!tt_magaz), 0)
    Next
    Return True
  End Function

  ''' <summary>Whether the company has a session.</summary>
  Public Overridable Function ReportExist(ByVal strDitta As String, ByVal strNomeTabella As String) As Boolean
    Dim ds As DataSet = Nothing
    GetHHTTRIAPPROXNEG(strDitta, strNomeTabella, ds)
    Return ds.Tables(strNomeTabella).Rows.Count > 0
  End Function

  ''' <summary>The session's rows, by article and warehouse, into table strNomeTabella of ds; True when there are any.</summary>
  Public Overridable Function ApriGriglia(ByVal strDitta As String, ByVal strNomeTabella As String, ByRef ds As DataSet) As Boolean
    OpenRecordset("SELECT * FROM " & strNomeTabella.ToLowerInvariant() & " WHERE codditt = @ditta ORDER BY tt_codart, tt_magaz",
                  CLE__APP.DBTIPO.DBAZI, strNomeTabella, ds, Parametri(strDitta))
    Return ds.Tables(strNomeTabella).Rows.Count > 0
  End Function

  ''' <summary>The rows of store i with a quantity (QUANT, the store CODNEG), each with its article's data.</summary>
  Public Overridable Sub GetRowsImpegno(ByVal strDitta As String, ByVal i As Integer, ByRef dttrows As DataTable)
    dttrows = OpenRecordset("SELECT hhttriapproxneg.codditt, tt_codart, tt_desart, tt_magaz, " & i & " AS CODNEG, tt_n" & i & "esist AS QUANT, artico.*" &
                            " FROM hhttriapproxneg LEFT JOIN artico ON hhttriapproxneg.codditt = artico.codditt AND tt_codart = ar_codart" &
                            " WHERE hhttriapproxneg.codditt = @ditta AND tt_n" & i & "esist > 0 ORDER BY tt_codart, tt_magaz",
                            CLE__APP.DBTIPO.DBAZI, "RIGHE", Nothing, Parametri(strDitta)).Tables("RIGHE")
  End Sub

  ''' <summary>Whether order strTipoDoc nAnno/strSerie number lNumdoc is already in testord.</summary>
  Public Overridable Function EsisteOrdine(ByVal strDitta As String, ByVal strTipoDoc As String, ByVal nAnno As Integer, ByVal strSerie As String, ByVal lNumdoc As Integer) As Boolean
    Dim oParam As Dictionary(Of String, Object) = Parametri(strDitta)
    oParam.Add("@tipo", strTipoDoc)
    oParam.Add("@anno", nAnno)
    oParam.Add("@serie", strSerie)
    oParam.Add("@numero", lNumdoc)
    Return OpenRecordset("SELECT td_numord FROM testord WHERE codditt = @ditta AND td_tipork = @tipo AND td_anno = @anno AND td_serie = @serie AND td_numord = @numero",
                         CLE__APP.DBTIPO.DBAZI, "TEST", Nothing, oParam).Tables("TEST").Rows.Count > 0
  End Function

  ''' <summary>Clears the quantities of store i, which its order now holds, and takes them off the rows' totals.</summary>
  Public Overridable Sub AzzeraNegozio(ByVal strDitta As String, ByVal i As Integer)
    Execute("UPDATE hhttriapproxneg SET tt_totale = tt_totale - tt_n" & i & "esist, tt_n" & i & "esist = 0 WHERE codditt = @ditta AND tt_n" & i & "esist > 0",
            CLE__APP.DBTIPO.DBAZI, Parametri(strDitta))
  End Sub

End Class
