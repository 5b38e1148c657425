''' <summary>A new document made by a program, row by row, from the articles it is given (imports of received documents).</summary>
Partial Public Class CLEMGDOCU

  ''' <summary>The document is made without a user: held as the callers set it, since nothing here asks.</summary>
  Public bInNuovoDocSilent As Boolean
  ''' <summary>CalcolaTotali works out the head's total of packages from the rows (False: the caller's stays).</summary>
  Public bCalcolaColli As Boolean = True
  ''' <summary>The gross and net weights of the head: held as the callers set them, since the articles here carry no weights.</summary>
  Public bCalcolaPesoLordo As Boolean = True
  Public bCalcolaPesoNetto As Boolean = True
  ''' <summary>The rows are being brought in from another document: held as the callers set it.</summary>
  Public bInImportRigheOrd As Boolean
  ''' <summary>The article that GetMemDttArti read last (its ARTICO row), from which AggiungiRigaCorpo fills a row.</summary>
  Public dttArti As DataTable

  ''' <summary>
  ''' Makes a new empty document of type strTipork, year nAnno, series strSerie with number lNumdoc, dated today: its head
  ''' in dttET, no rows. It is saved under the number given.
  ''' </summary>
  Public Overridable Function NuovoDocumento(ByVal strDitta As String, ByVal strTipork As String, ByVal nAnno As Integer, ByVal strSerie As String,
                                             ByVal lNumdoc As Integer) As Boolean
    Dim ds As DataSet = Nothing
    If Not ApriDoc(strDitta, True, strTipork, nAnno, strSerie, lNumdoc, ds) Then Return False
    Dim dtr As DataRow = dttET.NewRow()
    dtr!codditt = strDitta
    dtr!et_tipork = strTipork
    dtr!et_anno = nAnno
    dtr!et_serie = strSerie
    dtr!et_numdoc = lNumdoc
    dtr!et_datdoc = Today
    dttET.Rows.Add(dtr)
    bNew = True
    bHasChangesET = True
    bProgrCambiato = True
    Return True
  End Function

  ''' <summary>Reads article strCodart of the company into dttArti; False when there is no such article.</summary>
  Public Overridable Function GetMemDttArti(ByVal strCodart As String) As Boolean
    Return ocldBase.ValCodiceDb(strCodart, strDittaCorrente, "ARTICO", "S", "", dttArti)
  End Function

  ''' <summary>
  ''' Adds a row for article strCodart (phase nFase) as row lRiga of the document, with causal nCausale and warehouse nMagaz,
  ''' its description, unit, VAT code and counterpart from the article that GetMemDttArti read (where there is one).
  ''' bAvvisa is taken as the callers give it: nothing is told while a row is added.
  ''' </summary>
  Public Overridable Function AggiungiRigaCorpo(ByVal bAvvisa As Boolean, ByVal strCodart As String, ByVal nFase As Integer, ByVal lRiga As Integer,
                                                ByVal nCausale As Integer, ByVal nMagaz As Integer) As Boolean
    Dim dtr As DataRow = dttEC.NewRow()
    dtr!ec_codart = strCodart
    dtr!ec_fase = nFase
    dtr!ec_riga = lRiga
    dtr!ec_causale = nCausale
    dtr!ec_magaz = nMagaz
    If dttArti IsNot Nothing AndAlso dttArti.Rows.Count > 0 Then
      With dttArti.Rows(0)
        dtr!ec_descr = !ar_descr
        dtr!ec_desint = !ar_desint
        dtr!ec_unmis = !ar_unmis
        dtr!ec_codiva = !ar_codiva
        dtr!ec_controp = !ar_controp
      End With
    End If
    SettaValoriRiga(dtr)
    dttEC.Rows.Add(dtr)
    Return True
  End Function

  ''' <summary>
  ''' Works out each row's value (quantity by price, the price with VAT where the head says so, et_scorpo "S", less the
  ''' row's discounts ec_scont1 and ec_scont2 one after the other) and the document's total; with bCalcolaColli also its
  ''' total of packages. SalvaDocumento runs it.
  ''' </summary>
  Public Overridable Function CalcolaTotali() As Boolean
    Dim dtrET As DataRow = dttET.Rows(0)
    Dim dTotale As Decimal = 0
    Dim dColli As Decimal = 0
    For Each dtr As DataRow In dttEC.Rows
      If dtr.RowState = DataRowState.Deleted Then Continue For
      dtr!ec_valore = ArrDbl(NTSCDec(dtr!ec_quant) * NTSCDec(If(NTSCStr(dtrET!et_scorpo) = "S", dtr!ec_preziva, dtr!ec_prezzo)) *
                             (100 - NTSCDec(dtr!ec_scont1)) / 100 * (100 - NTSCDec(dtr!ec_scont2)) / 100, 2)
      dTotale += NTSCDec(dtr!ec_valore)
      dColli += NTSCDec(dtr!ec_colli)
    Next
    dtrET!et_totdoc = dTotale
    If bCalcolaColli Then dtrET!et_totcolli = dColli
    Return True
  End Function

End Class
