''' <summary>
''' The common entity of the menu (CLE__MENU.oCleComm), which the entities are handed in their Init: the search of an
''' article's price in the price lists (LISTINI).
''' </summary>
Public Class CLELBMENU
  Inherits CLE__BASE

  ''' <summary>
  ''' The price of article strCodart in price list nListino on date dData, for account lConto and unit strUnmis: the
  ''' account's own price before the list's general one (account 0), the unit's own before one for any unit (blank), the
  ''' latest in force before an older one. Found, it goes into dPrezzo and dPrezzoList and True is returned; otherwise
  ''' both are 0. The other arguments are taken as the callers give them: the price lists here have no more to choose by.
  ''' </summary>
  Public Overridable Function CercaPrezzo(ByVal strDitta As String, ByVal strCodart As String, ByVal nValuta As Integer, ByVal lConto As Integer,
                                          ByVal nListino As Integer, ByVal strUnmis As String, ByVal nFase As Integer, ByVal strTipo As String,
                                          ByVal bUvm As Boolean, ByVal lCommessa As Integer, ByVal lLotto As Integer, ByVal dData As Date,
                                          ByVal nMagaz As Integer, ByVal dQuant As Decimal, ByRef dPrezzo As Decimal, ByRef dPrezzoList As Decimal,
                                          ByVal nDecimali As Integer, ByRef strFlPrzNet As String, ParamArray oAltri() As Object) As Boolean
    Dim ds As DataSet = Nothing
    ocldBase.OpenRecordset("SELECT lc_prezzo FROM listini WHERE codditt = @ditta AND lc_codart = @codart AND lc_listino = @listino" &
                           " AND lc_conto IN (0, @conto) AND lc_unmis IN (' ', @unmis) AND lc_datagg <= @data AND lc_datscad >= @data" &
                           " ORDER BY lc_conto DESC, lc_unmis DESC, lc_datagg DESC LIMIT 1", CLE__APP.DBTIPO.DBAZI, "LISTINI", ds,
                           New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@codart", strCodart}, {"@listino", nListino},
                                                                   {"@conto", lConto}, {"@unmis", strUnmis}, {"@data", dData.Date}})
    Dim dtt As DataTable = ds.Tables("LISTINI")
    dPrezzo = If(dtt.Rows.Count = 0, 0D, NTSCDec(dtt.Rows(0)!lc_prezzo))
    dPrezzoList = dPrezzo
    Return dtt.Rows.Count > 0
  End Function

End Class
