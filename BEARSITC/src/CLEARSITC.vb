''' <summary>
''' The re-assortment of the stores: the company's session in HHTTRIASSORTXNEG (one row for each article and
''' warehouse, for each store its order rule, stock, sold and quantity), filled by Elabora, edited in FRMORGRIN,
''' and turned by GeneraImpegni into one order for each store of the group (CLEORGSOR).
''' </summary>
Public Class CLEARSITC
  Inherits CLE__BASN

  Public oCldSitc As CLDARSITC
  Public oCleGsor As CLEORGSOR
  Public nMagaz As Integer
  Public nGruppo As Integer
  ''' <summary>The codes of the group's stores, joined by commas.</summary>
  Public strWhereNegozi As String = ""

  Public strTiporkNewDoc As String
  Public nAnnoNewDoc As Integer
  Public strSerieNewDoc As String
  Public nListinoNewDoc As Integer
  Public nTipobfNewImp As Integer
  Public nTipobfNewTra As Integer
  Public strDataNewDoc As String
  Private lNumNewDoc As Integer
  Public dtDatCons As Date

  Public Overrides Function Init(ByRef App As CLE__APP, ByRef oScriptEngine As INT__SCRIPT, ByRef oCleLbmenu As Object, ByVal strTabella As String,
                                 ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
    If NTSCStr(strNomeDal) = "BD__BASE" Then strNomeDal = "BDARSITC"
    MyBase.Init(App, oScriptEngine, oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort)
    oCldSitc = CType(ocldBase, CLDARSITC)
    Return True
  End Function

  ''' <summary>The first warehouse of the company, and the order entity that GeneraImpegni writes through.</summary>
  Public Overridable Function InitEntity() As Boolean
    Try
      nMagaz = oCldSitc.InizializzaMagazzino(strDittaCorrente)
      If nMagaz <= 0 Or nMagaz > 9999 Then
        ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 128612709948593750, "Non e' stato trovato alcun magazzino. Impossibile continuare.")))
        Return False
      End If
      Dim oObj As Object = Nothing, strErr As String = ""
      If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BEORSITC", "BEORGSOR", oObj, strErr) Then
        Throw New NTSException(oApp.Tr(Me, 128607611686875000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strErr & "|"))
      End If
      oCleGsor = CType(oObj, CLEORGSOR)
      AddHandler oCleGsor.RemoteEvent, AddressOf GestisciEventiEntityGsor
      If Not oCleGsor.Init(oApp, oScript, oCleComm, "", False, "", "") Then Return False
      If Not oCleGsor.InitExt() Then Return False
      oCleGsor.bModuloCRM = False
      oCleGsor.bIsCRMUser = False
      Return True
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
      Return False
    End Try
  End Function

  ''' <summary>Fills the session anew for warehouse nMagaz (0: all) and the articles of strWhereFiar, over the stores of strWhereNegozi.</summary>
  Public Overridable Function Elabora(ByVal nMagaz As Integer, ByVal nGruppo As Integer, ByVal strWhereFiar As String) As Boolean
    Try
      Me.nMagaz = nMagaz
      Me.nGruppo = nGruppo
      If Not oCldSitc.DelHHTTRIASSORTXNEG(strDittaCorrente, "HHTTRIASSORTXNEG") Then Return False
      Return oCldSitc.AggiungiHHTTRIASSORTXNEG(strDittaCorrente, "HHTTRIASSORTXNEG", nMagaz, nGruppo, strWhereNegozi, strWhereFiar)
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
      Return False
    End Try
  End Function

  ''' <summary>The stores of group nGruppo (0: all) into strWhereNegozi.</summary>
  Public Overridable Function GetGRUPPONEGOZI(ByVal nGruppo As Integer) As Boolean
    Try
      Return oCldSitc.GetGRUPPONEGOZI(strDittaCorrente, nGruppo, strWhereNegozi)
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
      Return False
    End Try
  End Function

  ''' <summary>The description of warehouse nCod (0: all the warehouses) into strDescr, or why it is not valid into strErr.</summary>
  Public Overridable Function edMagaz_Validated(ByVal nCod As Integer, ByRef strDescr As String, ByRef strErr As String) As Boolean
    Dim strErrTMP As String = ""
    If nCod = 0 Then
      strDescr = "Tutti i magazzini"
      Return True
    End If
    If Not oCldSitc.ValCodiceDb(NTSCStr(nCod), strDittaCorrente, "TABMAGA", "N", strErrTMP) Then
      strErr = oApp.Tr(Me, 128535226253309856, "Magazzino inesistente.")
      Return False
    End If
    strDescr = strErrTMP
    Return True
  End Function

  ''' <summary>The session's rows into ds (table HHTTRIASSORTXNEG), which becomes dsShared; their changes are watched.</summary>
  Public Overridable Function ApriGriglia(ByRef ds As DataSet) As Boolean
    Try
      If dsShared IsNot Nothing AndAlso dsShared.Tables("HHTTRIASSORTXNEG") IsNot Nothing Then
        dsShared.Tables.Remove("HHTTRIASSORTXNEG")
        dsShared.AcceptChanges()
      End If
      If Not oCldSitc.ApriGriglia(strDittaCorrente, "HHTTRIASSORTXNEG", ds) Then Return False
      dsShared = ds
      AddHandler dsShared.Tables("HHTTRIASSORTXNEG").ColumnChanging, AddressOf BeforeColUpdate
      AddHandler dsShared.Tables("HHTTRIASSORTXNEG").ColumnChanged, AddressOf AfterColUpdate
      bHasChanges = False
      Return True
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
      Return False
    End Try
  End Function

  ''' <summary>A change of the user marks the session changed and ends the row's edit; a store's quantity gives the row its total again.</summary>
  Public Overrides Sub AfterColUpdate(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    If strPrevCelValue.IndexOf(e.Column.ColumnName.ToUpper() & ";") > -1 Then
      strPrevCelValue = strPrevCelValue.Remove(strPrevCelValue.IndexOf(e.Column.ColumnName.ToUpper() & ";"), e.Column.ColumnName.Length + 1)
      Return
    End If
    bHasChanges = True
    ThrowRemoteEvent(New NTSEventArgs("GRIAGG", e.Column.Table.TableName & "§" & e.Column.ColumnName))
    e.Row.EndEdit()
    If e.Column.ColumnName.ToLower() Like "tt_n*quant" Then AfterColUpdate_tt_nxquant(sender, e)
  End Sub

  ''' <summary>The row's total: the sum of the stores' quantities.</summary>
  Public Overridable Sub AfterColUpdate_tt_nxquant(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    Dim dTotale As Decimal = 0
    For i As Integer = 1 To 100
      dTotale += NTSCDec(e.Row("tt_n" & i & "quant"))
    Next
    e.Row("tt_totale") = dTotale
  End Sub

  ''' <summary>The order entity's messages go to the log; its other events on to the form.</summary>
  Public Overridable Sub GestisciEventiEntityGsor(ByVal sender As Object, ByRef e As NTSEventArgs)
    If e.TipoEvento = "" Then
      If e.Message <> "" Then LogWrite(oApp.Tr(Me, 128843572533598000, "ERROR: ") & e.Message, True)
    ElseIf e.TipoEvento = "MSG_INFO" Then
      If e.Message <> "" Then LogWrite(oApp.Tr(Me, 128843573247444000, "INFO: ") & e.Message, True)
    Else
      ThrowRemoteEvent(e)
    End If
  End Sub

  ''' <summary>
  ''' One order for each store of the group that has an account, a warehouse and quantities: the store's
  ''' quantities are then kept as its history (hhartprostorias) and cleared. What was made goes into strDesogglog
  ''' and the activity log.
  ''' </summary>
  Public Overridable Function GeneraImpegni(ByRef strDesogglog As String) As Boolean
    Dim dttMod As New DataTable, dttRows As New DataTable
    Try
      strDesogglog = "Generazione Riassortimenti Negozi" & vbCrLf & vbCrLf
      For Each strNegozio As String In NTSCStr(strWhereNegozi).Split(","c)
        Dim strErrTMP As String = ""
        If Not ocldBase.ValCodiceDb(strNegozio, strDittaCorrente, "TABHHNE", "N", strErrTMP, dttMod) OrElse dttMod.Rows.Count = 0 Then Continue For
        Dim nConto As Integer = NTSCInt(dttMod.Rows(0)!tb_contohhne)
        Dim nMagaz2 As Integer = NTSCInt(dttMod.Rows(0)!tb_magazhhne)
        strTiporkNewDoc = NTSCStr(dttMod.Rows(0)!tb_tiporkhhne)
        If nConto = 0 OrElse nMagaz2 = 0 Then Continue For
        oCldSitc.GetRowsImpegno(strDittaCorrente, NTSCInt(strNegozio), dttRows)
        If dttRows.Rows.Count = 0 Then Continue For
        If GeneraDoc(strDesogglog, nConto, nMagaz2, dttRows) Then
          oCldSitc.SalvaStoricoNegozio(strDittaCorrente, dttRows)
          oCldSitc.AzzeraNegozio(strDittaCorrente, NTSCInt(strNegozio))
        Else
          strDesogglog &= "Errore Generazione Impegno trasferimento x " & nConto & vbCrLf
        End If
      Next
      strDesogglog &= vbCrLf & oCldSitc.ScriviActLog(strDittaCorrente, "BSORSITC", "BSORSITC", "", "", "M", "E", strDesogglog, False)
      bHasChanges = False
      Return True
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
      Return False
    End Try
  End Function

  ''' <summary>
  ''' Writes the order of one store (account nConto, to warehouse nMagaz2) with the rows of dttRows, under the first
  ''' number from lNumNewDoc on that no order holds. False, with the number given back, when it can't be made.
  ''' </summary>
  Public Overridable Function GeneraDoc(ByRef strDesogglog As String, ByVal nConto As Integer, ByVal nMagaz2 As Integer, ByRef dttRows As DataTable) As Boolean
    Dim dttMod As New DataTable
    Dim nCodpagaStd As Integer = 0
    Try
      oCldSitc.ValCodiceDb("1", strDittaCorrente, "TABPAGA", "N", "", dttMod)
      If dttMod.Rows.Count > 0 Then nCodpagaStd = 1
      If lNumNewDoc = 0 Then lNumNewDoc = 1
      While oCldSitc.EsisteOrdine(strDittaCorrente, strTiporkNewDoc, nAnnoNewDoc, strSerieNewDoc, lNumNewDoc)
        lNumNewDoc += 1
      End While

      Dim dsOrdine As New DataSet
      If Not oCleGsor.ApriOrdine(strDittaCorrente, False, strTiporkNewDoc, nAnnoNewDoc, strSerieNewDoc, lNumNewDoc, dsOrdine) Then Return False
      oCleGsor.bInApriDocSilent = True
      If oCleGsor.dsShared.Tables("TESTA").Rows.Count > 0 Then
        lNumNewDoc -= 1
        Return False
      End If
      oCleGsor.ResetVar()
      oCleGsor.bNew = True
      oCleGsor.bHasChangesET = True
      oCleGsor.bInDuplicadoc = True
      oCleGsor.bSaltaAfterInsert = True
      oCleGsor.bProgrCambiato = ocldBase.LegNuma(strDittaCorrente, strTiporkNewDoc, strSerieNewDoc, nAnnoNewDoc, False) <> lNumNewDoc

      dtDatCons = NTSCDate(Today)
      oCleGsor.dttET.Rows.Add(oCleGsor.dttET.NewRow())
      If Not GeneraDoc_Testa(oCleGsor.dttET.Rows(0), nConto, NTSCInt(dttRows.Rows(0)!tt_magaz), nMagaz2, nCodpagaStd) Then
        lNumNewDoc -= 1
        Return False
      End If
      If Not oCleGsor.OkTestata() Then Return False

      For Each dtrMo As DataRow In dttRows.Rows
        oCldSitc.ValCodiceDb(NTSCStr(dtrMo!tt_codart), strDittaCorrente, "ARTICO", "S", "", dttMod)
        If NTSCStr(dttMod.Rows(0)!ar_blocco) = "S" Then
          LogWrite(oApp.Tr(Me, 129527095357530696, "L'articolo '|" & NTSCStr(dtrMo!tt_codart) & "|' risulta bloccato e sarà ignorato"), True)
          Continue For
        End If
        Dim dtrEC As DataRow = oCleGsor.dttEC.NewRow()
        oCleGsor.dttEC.Rows.Add(dtrEC)
        If Not GeneraDoc_Corpo(dtrEC, dtrMo) Then
          lNumNewDoc -= 1
          Return False
        End If
        oCleGsor.SettaValoriRiga(dtrEC)
        If Not oCleGsor.RecordSalva(oCleGsor.dttEC.Rows.Count - 1, False, Nothing) Then Return False
      Next

      If Not oCleGsor.SalvaOrdine("N") Then
        lNumNewDoc -= 1
        Return False
      End If
      strDesogglog &= " - 'Impegno di trasferimento/Cliente' n° " & lNumNewDoc & If(NTSCStr(strSerieNewDoc).Trim() <> "", "/" & strSerieNewDoc, "") & " del " & nAnnoNewDoc & vbCrLf
      lNumNewDoc += 1
      Return True
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
      Return False
    End Try
  End Function

  ''' <summary>The order's head: the store's account with its price list, payment and carriage, from warehouse nMagaz to nMagaz2.</summary>
  Public Overridable Function GeneraDoc_Testa(ByVal dtrTesta As DataRow, ByVal nConto As Integer, ByVal nMagaz As Integer, ByVal nMagaz2 As Integer,
                                              ByVal nCodpagaStd As Integer) As Boolean
    Dim dttMod As New DataTable
    Dim nCodpaga As Integer = 0, nListino As Integer = 0, strAcq As String = " "
    If ocldBase.ValCodiceDb(NTSCStr(nConto), strDittaCorrente, "ANAGRA", "N", "", dttMod) Then
      nListino = If(NTSCInt(dttMod.Rows(0)!an_listino) <> 0, NTSCInt(dttMod.Rows(0)!an_listino), nListinoNewDoc)
      nCodpaga = If(NTSCInt(dttMod.Rows(0)!an_codpag) <> 0, NTSCInt(dttMod.Rows(0)!an_codpag), nCodpagaStd)
      If NTSCInt(dttMod.Rows(0)!an_vett) <> 0 Then strAcq = "V"
    End If
    dtrTesta!codditt = strDittaCorrente
    dtrTesta!et_tipork = strTiporkNewDoc
    dtrTesta!et_anno = nAnnoNewDoc
    dtrTesta!et_serie = strSerieNewDoc
    dtrTesta!et_numdoc = lNumNewDoc
    dtrTesta!et_datdoc = strDataNewDoc
    dtrTesta!et_datcons = If(dtDatCons <> New Date(1900, 1, 1), CObj(dtDatCons), CObj(strDataNewDoc))
    dtrTesta!et_conto = nConto
    ' X: transfer order, from the warehouse to the store's; otherwise an order of the account (R)
    dtrTesta!et_tipobf = If(strTiporkNewDoc = "X", nTipobfNewTra, nTipobfNewImp)
    dtrTesta!et_acuradi = strAcq
    dtrTesta!et_magaz = nMagaz
    dtrTesta!et_magaz2 = If(strTiporkNewDoc = "X", nMagaz2, 0)
    dtrTesta!et_magimp = 0
    dtrTesta!et_valuta = 0
    If NTSCInt(dtrTesta!et_codpaga) = 0 Then dtrTesta!et_codpaga = nCodpaga
    If NTSCInt(dtrTesta!et_listino) = 0 Then dtrTesta!et_listino = nListino
    Return True
  End Function

  ''' <summary>An order's row: article dtrMo's data and the store's quantity (QUANT).</summary>
  Public Overridable Function GeneraDoc_Corpo(ByVal dtrEC As DataRow, ByVal dtrMo As DataRow) As Boolean
    Dim dtrET As DataRow = oCleGsor.dttET.Rows(0)
    LogWrite(oApp.Tr(Me, 129151182011767578, "Aggiunta dell'articolo |" & NTSCStr(dtrMo!tt_codart)), False)
    dtrEC!codditt = strDittaCorrente
    dtrEC!ec_codart = NTSCStr(dtrMo!tt_codart)
    dtrEC!ec_fase = 0
    dtrEC!ec_descr = dtrMo!ar_descr
    dtrEC!ec_desint = dtrMo!ar_desint
    dtrEC!ec_magaz = dtrET!et_magaz
    dtrEC!ec_magaz2 = dtrET!et_magaz2
    dtrEC!ec_flkit = " "
    If NTSCInt(dtrET!et_controp) = 0 Then dtrEC!ec_controp = dtrMo!ar_controp
    If NTSCInt(dtrET!et_codese) = 0 Then dtrEC!ec_codiva = dtrMo!ar_codiva
    dtrEC!ec_datcons = dtrET!et_datcons
    dtrEC!ec_stasino = "S"
    dtrEC!ec_codcfam = NTSCStr(dtrMo!ar_famprod)
    dtrEC!ec_commeca = 0
    dtrEC!ec_subcommeca = ""
    dtrEC!ec_codcena = 0
    dtrEC!ec_lotto = 0
    dtrEC!ec_datini = "01/01/1900"
    dtrEC!ec_datfin = "31/12/2099"
    dtrEC!ec_misura1 = NTSCDec(dtrMo!ar_misura1)
    dtrEC!ec_misura2 = NTSCDec(dtrMo!ar_misura2)
    dtrEC!ec_misura3 = NTSCDec(dtrMo!ar_misura3)
    dtrEC!ec_unmis = dtrMo!ar_unmis
    dtrEC!ec_ump = dtrMo!ar_unmis
    dtrEC!ec_colli = dtrMo!QUANT
    dtrEC!ec_quant = dtrMo!QUANT
    Return True
  End Function

End Class
