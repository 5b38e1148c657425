' Creates a sales or purchase document from the rows of item list 0 and links it to an origin
' document. InsertListsar fills list 0. GeneraDocumenti checks the origin document and then calls
' CreaDocLista, which gets a document entity through InitExtVeboll. CreaDocLista numbers the
' document, fills its header from the public fields, and adds, prices and saves one body line per
' list row. Callers set those fields (type, series, account, causal, warehouses, price list)
' before generating. Init must run before any other method, because it binds oCldDOCL.
Imports SytaVan.CLN__STD
Imports SytaVan.CLN__STR
Imports System.Data.Common

Public Class CLEARDOCL

	Inherits CLE__BASN

#Region " Proprieta' "

	''' <summary>
	''' Typed view of ocldBase, assigned in Init, so it is Nothing until Init has run.
	''' </summary>
	Public oCldDOCL As CLDARDOCL						'CLD
	''' <summary>
	''' Entity prepared by InitExt; CreaDocLista works on its own local entity from InitExtVeboll
	''' instead.
	''' </summary>
	Public oCleBoll As CLEVEBOLL

	Public dsShared As DataSet
	Public bHasChanges As Boolean

	'MODIFICHE FTP 2.0
	Public bModExtTCO As Boolean
	Public bRigaFiglio As Boolean
	Public lRigaPadre As Integer
	Public strFTPServer As String
	Public strUser As String
	Public strPassword As String

	Public lContoNegozio As Integer

	''' <summary>
	''' Document type, series, year and number used by CreaDocLista for the generated document;
	''' nAnno and lNumDoc are overwritten there on each run.
	''' </summary>
	Public strTipork As String = "M"
	Public nAnno As Integer = 0
	Public strSerie As String = " "
	Public lNumDoc As Integer = 0
	''' <summary>
	''' Header inputs copied by CreaDocLista into the new document: nTipobf to et_tipobf, lContoForn
	''' to both et_conto and et_conto2, nCausale to header and lines, nMagaz1 as header and line
	''' warehouse, nMagaz2 as the line's second warehouse, nListino for header and price search.
	''' </summary>
	Public nTipobf As Integer
	Public lContoForn As Integer
	Public nCausale As Integer
	''' <summary>
	''' Reset to 0 and then looked up from the causal table on each CreaDocLista run, so a value set
	''' by a caller is not kept.
	''' </summary>
	Public nCausaleSec As Integer = 0
	Public nMagaz1 As Integer
	Public nMagaz2 As Integer = 0
	Public dDatadoc As Date
	Public nListino As Integer

	''' <summary>
	''' Read-only wrappers over the private fields below; only the first of them starts non-zero.
	''' </summary>
	Public ReadOnly Property Moduli() As Integer
		Get
			Return Moduli_P
		End Get
	End Property
	Public ReadOnly Property ModuliExt() As Integer
		Get
			Return ModuliExt_P
		End Get
	End Property
	Public ReadOnly Property ModuliSup() As Integer
		Get
			Return ModuliSup_P
		End Get
	End Property
	Public ReadOnly Property ModuliSupExt() As Integer
		Get
			Return ModuliSupExt_P
		End Get
	End Property
	Public ReadOnly Property ModuliPtn() As Integer
		Get
			Return ModuliPtn_P
		End Get
	End Property
	Public ReadOnly Property ModuliPtnExt() As Integer
		Get
			Return ModuliPtnExt_P
		End Get
	End Property

#End Region

#Region " Variabili membro "

	Private Moduli_P As Integer = 36
	Private ModuliExt_P As Integer = 0
	Private ModuliSup_P As Integer = 0
	Private ModuliSupExt_P As Integer = 0
	Private ModuliPtn_P As Integer = 0
	Private ModuliPtnExt_P As Integer = 0

#End Region

#Region " Metodi "

	'AGGREGATO
	Public Overrides Function Init(ByRef App As CLE__APP,
								   ByRef oScriptEngine As INT__SCRIPT,
								   ByRef oCleLbmenu As Object,
								   ByVal strTabella As String,
								   ByVal bRemoting As Boolean,
								   ByVal strRemoteServer As String,
								   ByVal strRemotePort As String) As Boolean

		' The name is swapped before MyBase.Init so the base class builds the BDARDOCL data layer
		' instead of the generic one.
		If strNomeDal = "BD__BASE" Then
			strNomeDal = "BDARDOCL"
		End If

		MyBase.Init(App, oScriptEngine, oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort)

		' Must follow MyBase.Init, which is where ocldBase is created.
		oCldDOCL = ocldBase

		oCldDOCL.Init(oApp)

		Return True
	End Function

	''' <summary>
	''' Returns False when either configuration table lacks code 1 or the entity fails to
	''' initialise; errors are logged and reported through an event rather than thrown. If the
	''' exception is only raised as an event, the function falls through and returns False.
	''' </summary>
	Public Overridable Function InitExt() As Boolean

		Dim oTmp As Object = Nothing
		Dim strErrore As String
		Dim dsParam As New DataSet

		Try

			' Code "1" must exist in both the sales and purchase settings tables before any
			' document entity is created.
			If oCldDOCL.ValCodiceDb( _
						"1", strDittaCorrente, "TABPEVE", "N", _
						 "", Nothing, "", "", "") = False Then
				ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 127791222101093750, "Tabella 'Personalizzazione Vendite' non compilata. Impostarla prima di proseguire")))
				Return False
			End If

			If oCldDOCL.ValCodiceDb( _
						"1", strDittaCorrente, "TABPEAC", "N", _
						 "", Nothing, "", "", "") = False Then
				ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 127791222101250000, "Tabella 'Personalizzazione Acquisti' non compilata. Impostarla prima di proseguire")))
				Return False
			End If

			strErrore = ""
			If NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BEARDOCL", "BEVEBOLL", oTmp, strErrore, False, "", "") = False Then
				Throw New NTSException(oApp.Tr(Me, 128607611686875000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strErrore & "|"))
			End If
			oCleBoll = CType(oTmp, CLEVEBOLL)

			' The handler is attached before Init so that events raised during initialisation are
			' already routed.
			AddHandler oCleBoll.RemoteEvent, AddressOf GestisciEventiEntityBoll
			If oCleBoll.Init(oApp, oScript, oCleComm, "", False, "", "") = False Then
				Return False
			End If

			If oCleBoll.InitExt() = False Then
				Return False
			End If

			'disabilitazione moduli 
			'-----------------------------------------------
			oCleBoll.ApriDoc(strDittaCorrente, True, "B", 0, " ", 0, dsParam)
			' Opening a document of type "B" loads its settings, and ResetVar then clears
			' per-document state so the entity starts empty.
			oCleBoll.ResetVar()

			oCleBoll.bModuloCRM = False
			oCleBoll.bIsCRMUser = False

			Return True
		Catch err As Exception
			If GestErrorCallThrow() Then
				Throw New NTSException(GestError(err, Me, "", oApp.InfoError, "", False))
			Else
				ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, "", oApp.InfoError, "", False)))
			End If
		End Try

	End Function

	''' <summary>
	''' Events with an empty type are logged as errors and MSG_INFO as info, each only when a
	''' message is present; every other type is forwarded unchanged to this entity's listeners.
	''' </summary>
	Public Overridable Sub GestisciEventiEntityBoll(ByVal sender As Object, ByRef e As NTSEventArgs)
		Try
			If e.TipoEvento = "" Then
				If e.Message <> "" Then
					LogWrite(oApp.Tr(Me, 128843572533598000, "ERROR: ") & e.Message, True)
				End If
			ElseIf e.TipoEvento = "MSG_INFO" Then
				If e.Message <> "" Then
					LogWrite(oApp.Tr(Me, 128843573247444000, "INFO: ") & e.Message, True)
				End If
			Else
				ThrowRemoteEvent(e)
			End If
		Catch err As Exception
			If GestErrorCallThrow() Then
				Throw New NTSException(GestError(err, Me, "", oApp.InfoError, "", False))
			Else
				ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, "", oApp.InfoError, "", False)))
			End If
		End Try
	End Sub

	''' <summary>
	''' Rows are always added to list code 0, the only list that CreaDocLista and GeneraDocumenti
	''' read and clear. dQuant is stored in lsa_esist, which later becomes both packages and
	''' quantity of the document line.
	''' </summary>
	Public Overridable Sub InsertListsar(ByVal nRiga As Integer, ByVal strCodart As String, ByVal dQuant As Decimal)
		Dim strSQL As String = ""
		Dim dtst1 As DataSet

		Try
			' The list header row for code 0 is created on first use, so later calls only add
			' detail rows.
			strSQL = "SELECT * FROM tablsar WHERE codditt = " & CStrSQL(strDittaCorrente) & " AND tb_codlsar = 0"
			dtst1 = ocldBase.OpenRecordset(strSQL, CLE__APP.DBTIPO.DBAZI, "TABLSAR", Nothing, Nothing)
			If dtst1.Tables("TABLSAR").Rows.Count = 0 Then
				strSQL = "INSERT INTO tablsar (codditt, tb_codlsar) VALUES (" & CStrSQL(strDittaCorrente) & ",0)"
				ocldBase.Execute(strSQL, CLE__APP.DBTIPO.DBAZI, Nothing)
			End If

			strSQL = "INSERT INTO listsar (codditt,lsa_codlsar,lsa_riga,lsa_codart,lsa_esist) VALUES (" & CStrSQL(strDittaCorrente) & ",0," & nRiga & "," & CStrSQL(strCodart) & "," & CDblSQL(dQuant) & ")"
			ocldBase.Execute(strSQL, CLE__APP.DBTIPO.DBAZI, Nothing)

		Catch err As Exception
			Throw New NTSException(GestError(err, Me, strSQL, oApp.InfoError, "", False))
		End Try
	End Sub
	''' <summary>
	''' Wraps the data layer's numbering read with its last flag False, while CreaDocLista passes
	''' True. When an error is only raised as an event, the function returns 0.
	''' </summary>
	Public Overridable Function LegNuma(ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer) As Integer
		Try
			Return oCldDOCL.LegNuma(strDittaCorrente, _
								   strTipo, _
								   strSerie, _
								   nAnno, _
								   False)
		Catch err As Exception
			If GestErrorCallThrow() Then
				Throw New NTSException(GestError(err, Me, "", oApp.InfoError, "", False))
			Else
				ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, "", oApp.InfoError, "", False)))
			End If
		End Try
	End Function

	'AGGREGATO
	Public Overridable Function GeneraDocumenti(ByVal nNumdocOrig As Integer, ByVal strSerieOrig As String, ByVal dtDatadocOrig As Date) As Boolean

		' A new document is created only if none is already linked to the origin number, series
		' and date. When one exists, list 0 is just emptied.
		If oCldDOCL.EsisteDocPar(strDittaCorrente, nNumdocOrig, strSerieOrig, dtDatadocOrig) = False Then

			' On failure the method returns before DelList, so the list rows stay in place for
			' another attempt.
			If CreaDocLista(nNumdocOrig, strSerieOrig, dtDatadocOrig) = False Then
				Return False
			End If

			'ELIMINO GLI INFO DEL DOC PARCHEGGIATO 
			oCldDOCL.DelList(strDittaCorrente, 0)

		Else
			oCldDOCL.DelList(strDittaCorrente, 0)

		End If
		Return True

	End Function

	'AGGREGATO
	Public Overridable Function CreaDocLista(ByVal nNumdocOrig As Integer, ByVal strSerieOrig As String, ByVal dtDatadocOrig As Date) As Boolean

		Dim dttAggData As New DataTable
		Dim dtRow As DataRow
		Dim dtRowRighe As DataRow
		Dim oCleVeboll As CLEVEBOLL = Nothing
		Dim nCounter As Integer = 1
		Dim dPrezzo As Decimal = 0
		Dim dPrezzoList As Decimal = 0
		Dim strFlPrzNet As String = "N"

		Try
			' The document always takes today's date, and its year is the one used for numbering;
			' for example a run on any day of one year is numbered within that year.
			dDatadoc = NTSCDate(Today)
			nAnno = Year(dDatadoc)
			nCausaleSec = 0

			' The secondary causal comes from tb_causec of the causal's table row; if the causal
			' is not found it stays 0.
			If ocldBase.ValCodiceDb(NTSCStr(nCausale), strDittaCorrente, "TABCAUM", "N", _
										   "", dttAggData, "", "", "") = True Then
				nCausaleSec = NTSCInt(dttAggData.Rows(0).Item("tb_causec").ToString)
			End If

			If InitExtVeboll(strDittaCorrente, strTipork, oCleVeboll) = False Then
				Return False
			End If

			Dim ds As New DataSet
			' When the read fails and list 0 is empty, a message is shown and True is returned
			' without creating a document. In every other case the flow goes on, even with zero
			' rows.
			If oCldDOCL.GetDataListsar(strDittaCorrente, 0, ds) = False Then
				If ds.Tables("LISTSAR").Rows.Count = 0 Then
					oApp.MsgBoxErr(oApp.Tr(Me, 128713886673735846, "Non ci sono righe per la lista: " & 0))
					Return True
				End If
			End If

			'VERIFICO QUAL E' IL PRIMO NUMERO DISPONIBILE E LO ASSOCIO AL LOTTO
			lNumDoc = ocldBase.LegNuma(strDittaCorrente, _
												   strTipork, _
												   strSerie, _
												   NTSCInt(nAnno), _
												   True)

			' The number read just above is passed back to AggNuma, and its return value becomes
			' the final document number.
			lNumDoc = ocldBase.AggNuma(strDittaCorrente, _
													   strTipork, _
													   strSerie, _
													   NTSCInt(nAnno), _
													   lNumDoc, _
													   True, _
													   False, _
													   "", _
													   Nothing)

			oCleVeboll.NuovoDocumento(strDittaCorrente, strTipork, NTSCInt(nAnno), strSerie, lNumDoc)

			' Silent mode and the three disabled recalculations keep the entity from recomputing
			' packages and weights, which are then left as the lines set them.
			oCleVeboll.bInNuovoDocSilent = True
			oCleVeboll.bCalcolaColli = False               ' Non ricalcolo il totale colli
			oCleVeboll.bCalcolaPesoLordo = False           ' Non ricalcolo il peso lordo
			oCleVeboll.bCalcolaPesoNetto = False           ' Non ricalcolo il peso netto

			'salvo la data del doc che volevo caricare
			oCleVeboll.dttET.Rows(0).Item("et_datdoc") = dDatadoc.Date
			' The same account fills both et_conto and et_conto2, and et_scorpo "S" decides below
			' which price column each line uses.
			oCleVeboll.dttET.Rows(0).Item("et_conto") = lContoForn
			oCleVeboll.dttET.Rows(0).Item("et_tipobf") = nTipobf
			oCleVeboll.dttET.Rows(0).Item("et_magaz") = nMagaz1
			oCleVeboll.dttET.Rows(0).Item("et_magaz2") = 0
			oCleVeboll.dttET.Rows(0).Item("et_conto2") = lContoForn
			oCleVeboll.dttET.Rows(0).Item("et_codese") = 0
			oCleVeboll.dttET.Rows(0).Item("et_riferim") = ""
			oCleVeboll.dttET.Rows(0).Item("et_datapag") = dDatadoc
			oCleVeboll.dttET.Rows(0).Item("et_codagen") = 0
			oCleVeboll.dttET.Rows(0).Item("et_listino") = nListino
			oCleVeboll.dttET.Rows(0).Item("et_scont1") = 0
			oCleVeboll.dttET.Rows(0).Item("et_scont2") = 0
			oCleVeboll.dttET.Rows(0).Item("et_scopag") = 0
			oCleVeboll.dttET.Rows(0).Item("et_bolli") = 0
			oCleVeboll.dttET.Rows(0).Item("et_speinc") = 0
			oCleVeboll.dttET.Rows(0).Item("et_speacc") = 0
			oCleVeboll.dttET.Rows(0).Item("et_speaccv") = 0
			oCleVeboll.dttET.Rows(0).Item("et_valuta") = 0
			oCleVeboll.dttET.Rows(0).Item("et_cambio") = 0
			oCleVeboll.dttET.Rows(0).Item("et_scorpo") = "S"
			oCleVeboll.dttET.Rows(0).Item("et_causale") = nCausale
			oCleVeboll.dttET.Rows(0).Item("et_controp") = 0

			oCleVeboll.dttET.Rows(0).Item("et_opnome") = oApp.User.Nome
			oCleVeboll.dttET.Rows(0).Item("et_ultagg") = Now
			oCleVeboll.dttET.Rows(0).Item("et_dtiniz") = dDatadoc
			oCleVeboll.dttET.Rows(0).Item("et_oriniz") = 0

			' Aggiungo anno & numero e data del documento di origine
			oCleVeboll.dttET.Rows(0).Item("et_annpar") = Year(NTSCDate(dtDatadocOrig))
			oCleVeboll.dttET.Rows(0).Item("et_alfpar") = strSerieOrig
			oCleVeboll.dttET.Rows(0).Item("et_numpar") = nNumdocOrig
			oCleVeboll.dttET.Rows(0).Item("et_datpar") = NTSCDate(dtDatadocOrig)

			'RIPORTO SU CORPO LE RIGHE DELL'ORDINE
			nCounter = 1
			' Flag stays set for the whole row import and is reset in Finally, so it is cleared
			' even when the loop exits early or throws.
			oCleVeboll.bInImportRigheOrd = True
			For Each dtRowRighe In ds.Tables("LISTSAR").Rows
				oCleVeboll.GetMemDttArti(dtRowRighe.Item("lsa_codart").ToString)

				oCleVeboll.AggiungiRigaCorpo(False, NTSCStr(dtRowRighe.Item("lsa_codart")), NTSCInt(dtRowRighe.Item("lsa_fase")), nCounter, NTSCInt(nCausale), NTSCInt(nMagaz1))

				' RIPORTO 1 A 1
				dtRow = oCleVeboll.dttEC.Rows(oCleVeboll.dttEC.Rows.Count - 1)

				' Price search by item, account, price list, unit of measure, phase, lot, date and
				' quantity. dPrezzo, dPrezzoList and strFlPrzNet are the variables later written
				' to the line, and they are not reset between rows.
				CType(oCleComm, CLELBMENU).CercaPrezzo(strDittaCorrente,
										   NTSCStr(dtRowRighe.Item("lsa_codart")),
											0,
											lContoForn,
											nListino,
										   NTSCStr(dtRow.Item("ec_unmis").ToString),
										   NTSCInt(dtRowRighe.Item("lsa_fase").ToString), "P", False, 0, NTSCInt(dtRowRighe.Item("lsa_lotto").ToString),
										   NTSCDate(dDatadoc),
											0,
											NTSCDec(dtRowRighe.Item("lsa_esist").ToString),
										   dPrezzo,
										   dPrezzoList,
										   0,
										   strFlPrzNet,
										   1,
										   0D,
										   9999999999D,
										   1D,
										   "",
										   "",
										   " ",
										   Nothing,
										   DateTime.MinValue)

				' Cambio il magazzino di scarico
				dtRow.Item("ec_magaz2") = nMagaz2
				' Each line gets the second warehouse and the secondary causal found above.
				dtRow.Item("ec_causale2") = nCausaleSec

				'AGGIORNO LA QUANTITA ECT 
				dtRow.Item("ec_colli") = NTSCDec(dtRowRighe.Item("lsa_esist").ToString)
				' Packages and quantity both take the list quantity, so an lsa_esist of 12 gives
				' 12 packages and 12 units.
				dtRow.Item("ec_quant") = NTSCDec(dtRowRighe.Item("lsa_esist").ToString)

				' With et_scorpo set to "S" above, the price goes to ec_preziva unless the calls
				' in between change the header.
				If oCleVeboll.dttET.Rows(0).Item("et_scorpo").ToString = "S" Then
					dtRow.Item("ec_preziva") = dPrezzo
				Else
					dtRow.Item("ec_prezzo") = dPrezzo
				End If
				dtRow.Item("ec_prelist") = dPrezzoList
				dtRow.Item("ec_flprznet") = strFlPrzNet
				dtRow.Item("ec_lotto") = NTSCDec(dtRowRighe.Item("lsa_lotto").ToString)


				' Provo a salvarel la riga
				If oCleVeboll.RecordSalva(oCleVeboll.dttEC.Rows.Count - 1, False, Nothing) = False Then
					LogWrite(oApp.Tr(Me, 128843594045134000, "Errore nella riga " & dtRowRighe.Item("lsa_riga").ToString & " della lista articoli " & dtRowRighe.Item("lsa_codlsar").ToString), True)
					Return False
				End If

				dtRow = Nothing
				nCounter += 1
			Next

			'CHIUDO IL DOCUMENTO
			oCleVeboll.CalcolaTotali()
			If oCleVeboll.SalvaDocumento("N") = False Then
				LogWrite(oApp.Tr(Me, 128843594045134000, "Documento non salvato." & vbCr), True)
				Return False
			Else
				LogWrite(oApp.Tr(Me, 128843594045134000, "Creato doc '" & strTipork & "' '" & strSerie & " " & nAnno & " " & lNumDoc & vbCr), True)
			End If

			Return True

		Catch err As Exception
			' The method returns False only in the event branch; otherwise the error is rethrown.
			If GestErrorCallThrow() Then
				Throw New NTSException(GestError(err, Me, "", oApp.InfoError, "", False))
			Else
				ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, "", oApp.InfoError, "", False)))
				Return False
			End If
		Finally
			If oCleVeboll IsNot Nothing Then
				oCleVeboll.bInImportRigheOrd = False
			End If
		End Try

	End Function

	''' <summary>
	''' Builds, through ByRef oCleBoll, an entity opened on document type strTipork; the settings
	''' checks use strDitta, while the document opening uses strDittaCorrente. Unlike InitExt,
	''' errors here are always rethrown.
	''' </summary>
	Public Overridable Function InitExtVeboll(ByVal strDitta As String, ByVal strTipork As String, ByRef oCleBoll As CLEVEBOLL) As Boolean

		Dim oTmp As Object = Nothing
		Dim strErrore As String
		Dim dsParam As New DataSet

		Try

			If ocldBase.ValCodiceDb( _
								   "1", strDitta, "TABPEVE", "N", _
								   "", Nothing, "", "", "") = False Then
				ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 127791222101093750, "Tabella 'Personalizzazione Vendite' non compilata. Impostarla prima di proseguire")))
				Return False
			End If

			If ocldBase.ValCodiceDb( _
						"1", strDitta, "TABPEAC", "N", _
						 "", Nothing, "", "", "") = False Then
				ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 127791222101250000, "Tabella 'Personalizzazione Acquisti' non compilata. Impostarla prima di proseguire")))
				Return False
			End If

			strErrore = ""
			If NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BELBMENU", "BEVEBOLL", oTmp, strErrore, False, "", "") = False Then
				Throw New NTSException(oApp.Tr(Me, 128607611686875000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strErrore & "|"))
			End If
			oCleBoll = CType(oTmp, CLEVEBOLL)

			AddHandler oCleBoll.RemoteEvent, AddressOf GestisciEventiEntityBoll
			If oCleBoll.Init(oApp, oScript, oCleComm, "", False, "", "") = False Then
				Return False
			End If

			If oCleBoll.InitExt() = False Then
				Return False
			End If

			'disabilitazione moduli 
			'-----------------------------------------------
			oCleBoll.ApriDoc(strDittaCorrente, True, strTipork, 0, " ", 0, dsParam)
			oCleBoll.ResetVar()

			oCleBoll.bModuloCRM = False
			oCleBoll.bIsCRMUser = False

			Return True
		Catch err As Exception
			Throw New NTSException(GestError(err, Me, "", oApp.InfoError, "", False))
		End Try

	End Function

#End Region

End Class
