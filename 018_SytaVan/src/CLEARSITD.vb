' Builds immediate invoices for a group of point-of-sale shops from their stored movements, using
' the CLDARSITD data layer for queries and a separate document entity for building and saving each
' invoice. GetGRUPPO and GetGRUPPONEGOZI pass the group, its date range and strWhereNegozi to the
' data layer, Elabora stores the chosen range and group and rebuilds the HHTTFATTURAZIONE table,
' and ApriGriglia loads that table for display. GeneraFatture then walks the comma-separated shop
' list in strWhereNegozi and calls GeneraDoc for every shop with rows; GeneraDoc fills one header
' through GeneraDoc_Testa and one body line per movement through GeneraDoc_Corpo. The date range,
' group, shop list, the NewDoc settings and the running document number are instance state shared
' by these calls, so Elabora and InitEntity must run before GeneraFatture.
Option Strict Off
Option Explicit On

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP
Imports SytaVan.sMenu.CLE__LBMENU
Imports System.Runtime.InteropServices
Public Class CLEARSITD
    Inherits CLE__BASE

    ''' <summary>
    ''' Typed view of the base class's data-layer object, set in Init; every data call in this class
    ''' goes through it.
    ''' </summary>
    Public oCldSitd As CLDARSITD
    Public nGruppo As Integer
    ''' <summary>
    ''' The range defaults to today and is overwritten by Elabora; GeneraFatture reads whatever
    ''' Elabora stored last.
    ''' </summary>
    Public dtDaData As Date = Today
    Public dtAData As Date = Today
    ''' <summary>
    ''' Comma-separated list of shop codes, passed to the data layer with the group and split by
    ''' GeneraFatture, so it must be filled before invoices are generated.
    ''' </summary>
    Public strWhereNegozi As String

    ''' <summary>
    ''' These values are private and nothing in this class writes them after construction, so the
    ''' read-only properties below always return 2 for Moduli and 0 for the rest.
    ''' </summary>
    Private Moduli_P As Integer = 2
    Private ModuliExt_P As Integer = 0
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0
    ''' <summary>
    ''' Document entity created by InitEntity; GeneraDoc drives its tables and save calls, so it is
    ''' Nothing until InitEntity succeeds.
    ''' </summary>
    Public oCleBoll As CLEVEBOLL

    ''' <summary>
    ''' Settings for every generated document (type, year, series, fallback price list, document
    ''' kind and date); they are public and not set here, so the caller must fill them before
    ''' GeneraFatture.
    ''' </summary>
    Public strTiporkNewDoc As String
    Public nAnnoNewDoc As Integer
    Public strSerieNewDoc As String
    Public nListinoNewDoc As Integer
    Public nTipobfNewDoc As Integer
    Public strDataNewDoc As String
    
#Region "Proprieta"
	''' <summary>
	''' Running document number shared by successive GeneraDoc calls: it starts at 0, becomes 1 on
	''' first use, moves past existing numbers and goes up by one after each saved invoice, so later
	''' shops get higher numbers.
	''' </summary>
	Private lNumNewDoc As Integer
#End Region
    Public ReadOnly Property Moduli() As Integer
        Get
            Moduli = Moduli_P
        End Get
    End Property
    Public ReadOnly Property ModuliExt() As Integer
        Get
            ModuliExt = ModuliExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliSup() As Integer
        Get
            ModuliSup = ModuliSup_P
        End Get
    End Property
    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            ModuliSupExt = ModuliSupExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtn() As Integer
        Get
            ModuliPtn = ModuliPtn_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            ModuliPtnExt = ModuliPtnExt_P
        End Get
    End Property

    ''' <summary>
    ''' The data-layer name is switched only when it still holds the base default, so a derived
    ''' class that has already picked its own data layer keeps it; the base Init must run first
    ''' because it creates ocldBase.
    ''' </summary>
    Overloads Overrides Function Init(ByRef App As CLE__APP, ByRef oScriptEngine As INT__SCRIPT, ByRef oCleLbmenu As Object, ByVal strTabella As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        If strNomeDal = "BD__BASE" Then strNomeDal = "BDARSITD"
        MyBase.Init(App, oScriptEngine, oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort)

        oCldSitd = ocldBase
        oCldSitd.Init(oApp)

        Return True
    End Function

    ''' <summary>
    ''' Loads the document entity dynamically and wires its events before initialising it, so
    ''' messages raised during Init and InitExt already reach GestisciEventiEntityBoll.
    ''' </summary>
    Public Overridable Function InitEntity() As Boolean
        Try
            Dim strError As String = ""
            Dim tmp As Object = Nothing
            If NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BEORSITD", "BEVEBOLL", tmp, strError, False, "", "") = False Then
                ' When the entity cannot be created the error text is thrown and handled by the
                ' catch below, which either rethrows it or raises it as an event and returns
                ' False.
                Throw New NTSException(oApp.Tr(Me, 128607611686875000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strError & "|"))
            End If
            oCleBoll = tmp
            AddHandler oCleBoll.RemoteEvent, New NTSEventHandler(AddressOf GestisciEventiEntityBoll)
            If oCleBoll.Init(oApp, oScript, oCleComm, "", False, "", "") = False Then Return False
            If oCleBoll.InitExt() = False Then Return False
            ' CRM handling is switched off on the entity, so the invoices are built without the
            ' CRM part of the document logic.
            oCleBoll.bModuloCRM = False
            oCleBoll.bIsCRMUser = False
            Return True
        Catch ex As Exception
            ' Same handling in every method: rethrow when the framework asks for it, otherwise
            ' raise the error as an event and fall out of the Function, which then returns False,
            ' the default Boolean value.
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function


    Public Overridable Function GetGRUPPO(ByRef nGruppoTMP As Integer, ByRef dtDaDataTMP As Date, ByRef dtADataTMP As Date) As Boolean
        Try
            ' Group and dates are ByRef, so the data layer can hand them back to the caller in
            ' place.
            Return oCldSitd.GetGRUPPO(strDittaCorrente, "HHTTFATTURAZIONE", nGruppoTMP, dtDaDataTMP, dtADataTMP)
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function

    Public Overridable Function GetGRUPPONEGOZI(ByVal nGruppo As Integer) As Boolean
        Try
            ' The shop list goes to the data layer with the group, and this class reads it from
            ' strWhereNegozi afterwards.
            Return oCldSitd.GetGRUPPONEGOZI(strDittaCorrente, nGruppo, strWhereNegozi)
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function

    ''' <summary>
    ''' Parameters share names with the fields, so the Me. prefix is what stores them for
    ''' GeneraFatture; the old table rows are deleted before new ones are added, and a failed delete
    ''' stops the run before anything is added.
    ''' </summary>
    Public Overridable Function Elabora(ByVal dtDaData As Date, ByVal dtAData As Date, ByVal nGruppo As Integer) As Boolean
        Try
            Me.dtDaData = dtDaData
            Me.dtAData = dtAData
            Me.nGruppo = nGruppo

            If DelHHTTFATTURAZIONE() = False Then Return False
            If oCldSitd.AggiungiHHTTFATTURAZIONE(strDittaCorrente, "HHTTFATTURAZIONE", nGruppo, dtDaData, dtAData, strWhereNegozi) = False Then Return False

            Return True
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function

    ''' <summary>
    ''' Clears the HHTTFATTURAZIONE data for the current company; Elabora calls it before each
    ''' rebuild.
    ''' </summary>
    Public Overridable Function DelHHTTFATTURAZIONE() As Boolean
        Try
            Return oCldSitd.DelHHTTFATTURAZIONE(strDittaCorrente, "HHTTFATTURAZIONE")
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function

    Public Overridable Function GetHHTTFATTURAZIONE(ByRef ds As DataSet) As Boolean
        Try
            Return oCldSitd.GetHHTTFATTURAZIONE(strDittaCorrente, "HHTTFATTURAZIONE", ds)
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function

    Public Overridable Function ReportExist() As Boolean
        Try
            Return oCldSitd.ReportExist(strDittaCorrente, "HHTTFATTURAZIONE")
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function

    ''' <summary>
    ''' Any earlier HHTTFATTURAZIONE table is removed from the shared set before loading, so a
    ''' reopened grid cannot hold two tables under the same name; after a successful load the
    ''' caller's set becomes the shared set.
    ''' </summary>
    Public Overridable Function ApriGriglia(ByRef ds As DataSet) As Boolean
        Try
            If Not Me.dsShared Is Nothing Then
                If Me.dsShared.Tables("HHTTFATTURAZIONE") IsNot Nothing Then
                    Me.dsShared.Tables.Remove(Me.dsShared.Tables("HHTTFATTURAZIONE"))
                    Me.dsShared.AcceptChanges()
                End If
            End If
            If oCldSitd.ApriGriglia(strDittaCorrente, "HHTTFATTURAZIONE", ds) = False Then Return False


            dsShared = ds
            Return True
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function

    ''' <summary>
    ''' Messages from the document entity with no event type are logged as errors, MSG_INFO as
    ''' information, and any other type is raised again to this object's own listeners.
    ''' </summary>
    Overridable Sub GestisciEventiEntityBoll(ByVal sender As Object, ByRef e As NTSEventArgs)
        Try
            If e.TipoEvento = "" Then
                If e.Message <> "" Then LogWrite(oApp.Tr(Me, 128843572533598000, "ERROR: ") & e.Message, True)
            ElseIf e.TipoEvento = "MSG_INFO" Then
                If e.Message <> "" Then LogWrite(oApp.Tr(Me, 128843573247444000, "INFO: ") & e.Message, True)
            Else
                'rilancio evento e controllo se engegna maschera procedurale
                ThrowRemoteEvent(e)
            End If
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Sub
    ''' <summary>
    ''' Returns True once the loop ends even when some shops failed; those failures show only as
    ''' lines in strDesogglog, which ends with the text returned by the activity-log write.
    ''' </summary>
    Public Overridable Function GeneraFatture(ByRef strDesogglog As String) As Boolean
        Dim dttConto As New DataTable
        Dim dttRows As New DataTable
        Dim nConto, nMagaz As Integer
        Dim strTesto As String = ""
        Dim strError As String = ""
        Try
            strDesogglog = "Generazione Fatture Punti Vendita" & vbCrLf & vbCrLf
            ' Example: "3,7" gives two passes, with shop codes "3" and "7".
            Dim aNegozi() As String = Split(strWhereNegozi, ",")
            For Each strNegozio As String In aNegozi
                dttConto.Clear()
                ' The shop's TABHHNE row supplies the customer account and warehouse for its
                ' invoice; a shop with no row is skipped without a message.
                If ocldBase.ValCodiceDb(NTSCStr(strNegozio), strDittaCorrente, "TABHHNE", "N", "", dttConto, "", "", "") Then
                    If dttConto.Rows.Count > 0 Then
                        nConto = NTSCInt(dttConto.Rows(0).Item("tb_contohhne"))
                        nMagaz = NTSCInt(dttConto.Rows(0).Item("tb_magazhhne"))
                        ' Rows are read for this shop within the range that Elabora stored, and a
                        ' shop with no rows gets no invoice.
                        oCldSitd.GetRowsDoc(strDittaCorrente, NTSCInt(strNegozio), dttRows, dtDaData, dtAData)
                        If dttRows.Rows.Count > 0 Then
                            If GeneraDoc(strDesogglog, nConto, nMagaz, dttRows) Then
                                strTesto += "Generata fattura immediata n. " & lNumNewDoc
                                ' After a save the entity still holds the new header, so its type,
                                ' year, series, number and date are copied into the shop's invoice
                                ' history before the shop's data is reset.
                                With oCleBoll.dttET.Rows(0)
                                    oCldSitd.SalvaStoricoFatNegozio(strDittaCorrente, NTSCInt(strNegozio), dtDaData, dtAData, .Item("et_tipork").ToString, NTSCInt(.Item("et_anno").ToString), .Item("et_serie").ToString, NTSCInt(.Item("et_numdoc").ToString), NTSCDate(.Item("et_datdoc").ToString))
                                End With
                                oCldSitd.AzzeraNegozio(strDittaCorrente, NTSCInt(strNegozio))
                            Else
                                strError += "Errore Generazione fattura immediata x " & nConto & vbCrLf
                            End If
                            ' The rows table is reused for the next shop, so it is emptied here.
                            dttRows.Clear()
                        End If
                    End If
                End If
            Next
            strDesogglog &= strError
            strDesogglog &= vbCrLf & oCldSitd.ScriviActLog(strDittaCorrente, "BSORSITD", "BSORSITD", "", "", "M", "E", strDesogglog, False)
            Return True
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function

    ''' <summary>
    ''' The document number lives in lNumNewDoc and carries over to the next call: on success it
    ''' goes up by one, and on the failure branches that step it back it goes down by one.
    ''' </summary>
    Public Overridable Function GeneraDoc(ByRef strDesogglog As String, ByVal nConto As Integer, ByVal nMagaz As Integer, ByRef dttRows As DataTable) As Boolean
        Dim dttConti, dttArticoli As New DataTable
        Dim dtsDoc As New DataSet
        Dim nNumpro, nCodpagaStd As Integer

        nNumpro = 0
        Try
            Dim dtrEC As DataRow

            'imposto codice Pagamento
            oCldSitd.ValCodiceDb("1", strDittaCorrente, "TABPAGA", "N", "", dttConti, "", "", "")
            If dttConti.Rows.Count > 0 Then nCodpagaStd = 1
            dttConti.Clear()

            'cerco il primo numero documento libero
            If lNumNewDoc = 0 Then lNumNewDoc = 1
            ' Example: with lNumNewDoc at 1 and documents 1 and 2 already stored, the loop stops
            ' at 3.
            While oCldSitd.EsisteDoc(strDittaCorrente, strTiporkNewDoc, nAnnoNewDoc, strSerieNewDoc, lNumNewDoc)
                lNumNewDoc += 1
            End While
            ' The document is opened under the chosen number to check it; rows in TESTA mean the
            ' number is taken, so the call fails and the counter steps back.
            If oCleBoll.ApriDoc(strDittaCorrente, False, strTiporkNewDoc, nAnnoNewDoc, strSerieNewDoc, lNumNewDoc, dtsDoc) = False Then Return False
            oCleBoll.bInApriDocSilent = True
            If oCleBoll.dsShared.Tables("TESTA").Rows.Count > 0 Then
                lNumNewDoc -= 1
                Return False
            End If
            ' The entity is reset and flagged as a new, changed document before the tables are
            ' filled, which puts the later save on its new-document path.
            oCleBoll.ResetVar()
            oCleBoll.bNew = True
            oCleBoll.bHasChangesET = True
            oCleBoll.bInCreaDocDaGnor = False
            oCleBoll.bInDuplicadoc = True
            oCleBoll.bSaltaAfterInsert = True

            oCleBoll.bProgrCambiato = False
            ' The numbering progressive is read without updating it; when it differs from the
            ' number used here the entity is told that the progressive changed.
            nNumpro = oCldSitd.LegNuma(strDittaCorrente, strTiporkNewDoc.ToString, strSerieNewDoc, nAnnoNewDoc, False)
            If nNumpro <> lNumNewDoc Then oCleBoll.bProgrCambiato = True

            oCleBoll.dttET.Rows.Clear()
            oCleBoll.dttEC.Rows.Clear()
            oCleBoll.dttECIMP.Rows.Clear()
            ' The TC tables are cleared only when the entity has them, so a missing table does not
            ' raise an error here.
            If oCleBoll.dttECTC IsNot Nothing Then
                oCleBoll.dttECTC.Rows.Clear()
                oCleBoll.dttECIMPTC.Rows.Clear()
            End If

            'Inizio Testata
            oCleBoll.dttET.Rows.Add(oCleBoll.dttET.NewRow)
            ' The header must be filled and accepted by OkTestata before any body line is added,
            ' because GeneraDoc_Corpo copies warehouse, counterpart and exemption values from this
            ' header row.
            If GeneraDoc_Testa(oCleBoll.dttET.Rows(0), nConto, nMagaz, nCodpagaStd) = False Then
                lNumNewDoc -= 1
                Return False
            End If

            If Not oCleBoll.OkTestata() Then Return False
            'Fine testata

            For Each drp As DataRow In dttRows.Rows
                '-----------------------------------------------------
                'controllo se articolo attivo, altrimenti lo scarto
                ocldBase.ValCodiceDb(NTSCStr(drp("mm_codart")), strDittaCorrente, "ARTICO", "S", "", dttArticoli, "", "", "")
                ' Movements for blocked articles are logged and left out, so the invoice can have
                ' fewer lines than the shop has rows.
                If NTSCStr(dttArticoli.Rows(0).Item("ar_blocco")) = "S" Then
                    LogWrite(oApp.Tr(Me, 129527095357530696, "L'articolo '|" & NTSCStr(drp("mm_codart")) & "|' risulta bloccato e sarà ignorato"), True)
                    dttArticoli.Clear()
                    Continue For
                End If
                '------------------------------------------------------

                'Inizio Corpo
                oCleBoll.dttEC.Rows.Add(oCleBoll.dttEC.NewRow)
                ' Each movement gets a new last row; that row is filled, completed by
                ' SettaValoriRiga and saved by RecordSalva before the next movement is read.
                dtrEC = oCleBoll.dttEC.Rows(oCleBoll.dttEC.Rows.Count - 1)
                If GeneraDoc_Corpo(oCleBoll.dttEC.Rows(oCleBoll.dttEC.Rows.Count - 1), drp) = False Then
                    lNumNewDoc -= 1
                    Return False
                End If
                dtrEC = Nothing
                dttArticoli.Clear()
                oCleBoll.SettaValoriRiga(oCleBoll.dttEC.Rows(oCleBoll.dttEC.Rows.Count - 1))
                If oCleBoll.RecordSalva(oCleBoll.dttEC.Rows.Count - 1, False, Nothing) = False Then Return False
                'fine corpo
            Next

            'salvataggio e aggiornamento
            If oCleBoll.SalvaDocumento("N") = False Then
                lNumNewDoc -= 1
                Return False
            End If
            ' The log line shows the series only when it is not blank, e.g. number 12, series "A",
            ' year 2024 gives " n° 12/A del 2024".
            strDesogglog &= " - " & "'" & "Fattura immediata" & "'" & " n° " & lNumNewDoc.ToString & IIf(Trim(strSerieNewDoc) <> "", "/" & strSerieNewDoc, "").ToString & " del " & nAnnoNewDoc.ToString & vbCrLf
            lNumNewDoc += 1

            Return True
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        Finally
            dttConti.Clear()
        End Try
    End Function

    ''' <summary>
    ''' Customer values from ANAGRA win over the fallbacks: a non-zero price list or payment code is
    ''' used as is, otherwise nListinoNewDoc or nCodpagaStd is used. If the account is not found,
    ''' both stay 0 and the delivery flag stays blank.
    ''' </summary>
    Public Overridable Function GeneraDoc_Testa(ByRef dtrT As DataRow, ByVal nconto As Integer, ByVal nMagaz As Integer, ByVal nCodpagaStd As Integer) As Boolean
        Dim nCodpaga, nListino As Integer
        Dim strAcuradi As String = " "
        Dim dttAnagra As New DataTable
        Try
            Dim nVett As Integer
            If ocldBase.ValCodiceDb(nconto.ToString, strDittaCorrente, "ANAGRA", "N", "", dttAnagra, "", "", "") Then
                If NTSCInt(dttAnagra.Rows(0).Item("an_listino")) <> 0 Then
                    nListino = NTSCInt(dttAnagra.Rows(0).Item("an_listino"))
                Else
                    nListino = nListinoNewDoc
                End If
                If NTSCInt(dttAnagra.Rows(0).Item("an_codpag")) <> 0 Then
                    nCodpaga = NTSCInt(dttAnagra.Rows(0).Item("an_codpag"))
                Else
                    nCodpaga = nCodpagaStd
                End If
                nVett = NTSCInt(dttAnagra.Rows(0).Item("an_vett"))
                ' A non-zero carrier on the customer sets the delivery flag to "V"; otherwise it
                ' stays blank.
                If nVett = 0 Then
                    strAcuradi = " "
                Else
                    strAcuradi = "V"
                End If
            End If


            With dtrT
                .Item("codditt") = "." 'Don't care, viene forzato in fase di salva 
                .Item("codditt") = strDittaCorrente
                .Item("et_tipork") = strTiporkNewDoc
                .Item("et_anno") = nAnnoNewDoc
                .Item("et_serie") = strSerieNewDoc
                .Item("et_numdoc") = lNumNewDoc
                .Item("et_datdoc") = strDataNewDoc
                .Item("et_conto") = nconto
                .Item("et_tipobf") = nTipobfNewDoc
                .Item("et_acuradi") = strAcuradi
                .Item("et_magaz") = nMagaz
                .Item("et_magaz2") = 0
                .Item("et_magimp") = 0
                .Item("et_valuta") = 0
                ' Payment code and price list are written only when the row does not already hold
                ' a non-zero value. Example: an_listino 0 and nListinoNewDoc 2 give et_listino 2.
                If NTSCInt(.Item("et_codpaga")) = 0 Then .Item("et_codpaga") = nCodpaga
                If NTSCInt(.Item("et_listino")) = 0 Then .Item("et_listino") = nListino
            End With

            Return True
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        Finally
            dttAnagra.Clear()
            dttAnagra.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Builds one invoice line from a movement row and its article record, and reads the header
    ''' already stored in the entity, so GeneraDoc_Testa must run first.
    ''' </summary>
    Public Overridable Function GeneraDoc_Corpo(ByRef dtrEC As DataRow, ByVal dtrMo As DataRow) As Boolean
        Dim dttArticoli As New DataTable
        Try
            LogWrite(oApp.Tr(Me, 129151182011767578, "Aggiunta dell'articolo |" & dtrMo("mm_codart").ToString), False)
            With dtrEC
                ocldBase.ValCodiceDb(dtrMo("mm_codart").ToString, strDittaCorrente, "ARTICO", "S", "", dttArticoli, "", "", "")
                .Item("codditt") = "." 'Don't care, viene forzato in fase di salva 
                .Item("codditt") = strDittaCorrente
                .Item("ec_codart") = dtrMo("mm_codart").ToString
                .Item("ec_fase") = 0
                .Item("ec_descr") = dttArticoli.Rows(0).Item("ar_descr").ToString
                .Item("ec_desint") = dttArticoli.Rows(0).Item("ar_desint").ToString
                .Item("ec_magaz") = oCleBoll.dttET.Rows(0).Item("et_magaz")
                .Item("ec_magaz2") = oCleBoll.dttET.Rows(0).Item("et_magaz2")
                .Item("ec_flkit") = " "
                ' The counterpart comes from the article only when the header has none, and the
                ' VAT code comes from the movement only when the header has no exemption code.
                If NTSCInt(oCleBoll.dttET.Rows(0).Item("et_controp")) = 0 Then .Item("ec_controp") = NTSCInt(dttArticoli.Rows(0).Item("ar_controp"))
                If NTSCInt(oCleBoll.dttET.Rows(0).Item("et_codese")) = 0 Then .Item("ec_codiva") = dtrMo("mm_codiva")

                .Item("ec_stasino") = "S"
                .Item("ec_codcfam") = CLN__STD.NTSCStr(dttArticoli.Rows(0).Item("ar_famprod"))
                .Item("ec_commeca") = 0
                .Item("ec_subcommeca") = ""
                .Item("ec_codcena") = 0
                .Item("ec_lotto") = 0
                .Item("ec_datini") = "01/01/1900"
                .Item("ec_datfin") = "31/12/2099"
                .Item("ec_misura1") = NTSCDec(dttArticoli.Rows(0).Item("ar_misura1"))
                .Item("ec_misura2") = NTSCDec(dttArticoli.Rows(0).Item("ar_misura2"))
                .Item("ec_misura3") = NTSCDec(dttArticoli.Rows(0).Item("ar_misura3"))
                .Item("ec_unmis") = dttArticoli.Rows(0).Item("ar_unmis")
                .Item("ec_ump") = dttArticoli.Rows(0).Item("ar_unmis")
                ' The movement's QUANT is written to both packages and quantity, and the two
                ' stored discounts become the line's first and second discount.
                .Item("ec_colli") = dtrMo("QUANT")
                .Item("ec_quant") = dtrMo("QUANT")
                .Item("ec_prezzo") = NTSCDec(dtrMo("mm_prezzo"))
                .Item("ec_scont1") = NTSCDec(dtrMo("mm_hhscoeff"))
                .Item("ec_scont2") = NTSCDec(dtrMo("mm_hhscopv"))

                ' The price is marked as not net, so the two discounts above apply to it.
                .Item("ec_flprznet") = "N"
            End With

            Return True
        Catch ex As Exception
            If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
        End Try
    End Function
End Class
