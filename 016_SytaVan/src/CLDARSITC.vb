Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP
Imports System.Data.Common

''' <summary>
''' Builds and reads a per-company working table of article assortment and per-store allocation
''' quantities, with store-specific columns tt_n1… to tt_n100…. AggiungiHHTTRIASSORTXNEG fills it
''' from articles and stock. It then overlays, store by store, the allocation policy, group
''' quantity, stock on hand and weekly sales. Finally it computes each listed store's quantity and a
''' row total. The list of stores comes from the comma-separated string produced by GetGRUPPONEGOZI.
''' GetRowsImpegno reads one store's positive quantities, and SalvaStoricoNegozio snapshots hhartpro
''' into hhartprostorias dated today. AggiungiHHTTRIASSORTXNEG uses the latest of those snapshots to
''' turn cumulative sales into weekly sales.
''' </summary>
Public Class CLDARSITC
    Inherits CLD__BASE
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns True only when the table has at least one row for the company; an empty result or a
    ''' logged error leaves the default False. strNomeTabella is spliced into the SQL as-is, so it
    ''' must be a real table name.
    ''' </summary>
    Public Overridable Function ReportExist(ByVal strDitta As String, ByVal strNomeTabella As String) As Boolean
        Dim sSQL As String = "", dttTMP As DataTable

        Try
            sSQL = "SELECT TOP 1 tt_codart FROM " _
                 & strNomeTabella _
                 & " WHERE codditt = " _
                 & CStrSQL(strDitta)

            dttTMP = MyBase.OpenRecordset(sSQL)

            If dttTMP.Rows.Count > 0 Then
                ReportExist = True
                Exit Function
            End If

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function

    ''' <summary>
    ''' Returns the lowest warehouse code for the company, because TOP 1 is combined with ORDER BY;
    ''' for example, codes 3, 1 and 7 give 1.
    ''' </summary>
    Public Overridable Function InizializzaMagazzino(ByVal strDitta As String) As Integer
        Dim sSQL As String = "", dstTMP As New DataSet

        Try
            sSQL = "SELECT TOP 1 tb_codmaga" _
             & " FROM tabmaga" _
             & " WHERE codditt = " _
             & CStrSQL(strDitta) _
             & " ORDER BY tb_codmaga"

            Call OpenRecordset(sSQL, "TABMAGAZ", dstTMP)

            If dstTMP.Tables("TABMAGAZ").Rows.Count > 0 Then
                InizializzaMagazzino = NTSCInt(dstTMP.Tables("TABMAGAZ").Rows(0)("tb_codmaga"))
                Exit Function
            End If

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

        ' Reached both when the company has no warehouses and after a logged error, so 0 means
        ' "none found" in either case.
        InizializzaMagazzino = 0

    End Function

    ''' <summary>
    ''' Builds a comma list of store codes in strWhereNegozi, for example rows 2, 5 and 9 give
    ''' "2,5,9". nGruppo = 0 selects every store of the company instead of one group. Errors are
    ''' rethrown as NTSException carrying the SQL text.
    ''' </summary>
    Public Overridable Function GetGRUPPONEGOZI(ByVal strDitta As String, ByVal nGruppo As Integer, ByRef strWhereNegozi As String) As Boolean
        Dim dstTMP As DataSet, sSQL As String = ""
        Dim r As DataRow

        Try
            ' Reset first, so the ByRef result holds only codes read by this call.
            strWhereNegozi = ""

            If nGruppo = 0 Then
                sSQL = "SELECT *" _
                     & " FROM tabhhne" _
                     & " WHERE codditt = " & CStrSQL(strDitta)
            Else

                sSQL = "SELECT *" _
                     & " FROM tabhhne" _
                     & " WHERE codditt = " & CStrSQL(strDitta) _
                     & " AND tb_gruppohhne = " & nGruppo
            End If

            dstTMP = OpenRecordset(sSQL, "TABHHNE")

            For Each r In dstTMP.Tables("TABHHNE").Rows
                strWhereNegozi = strWhereNegozi & r("tb_codhhne").ToString
                strWhereNegozi = strWhereNegozi & ","
            Next

            ' Drops the trailing comma; with no matching stores the string stays empty and the
            ' function still returns True.
            If strWhereNegozi.Length > 0 Then _
                strWhereNegozi = Left(strWhereNegozi, strWhereNegozi.Length - 1)

            GetGRUPPONEGOZI = True

        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, sSQL, oApp.InfoError, "", False))
        End Try

    End Function


    ''' <summary>
    ''' Returns True only when every statement has run; any exception is logged and the function
    ''' returns the default False. The statements run one by one, so the table can be left with only
    ''' the earlier steps applied.
    ''' </summary>
    Public Overridable Function AggiungiHHTTRIASSORTXNEG(ByVal strDitta As String, _
                                                         ByVal strNomeTabella As String, _
                                                         ByVal nMagaz As Integer, _
                                                         ByVal nGruppo As Integer, _
                                                         ByVal strWhereNegozi As String, _
                                                         ByVal strWhereFiar As String) As Boolean

        Dim sSQL As String = "", dttVALHHNE As DataTable, dttARTPRO As DataTable, _
            dttScarichiClienti As DataTable

        Dim dblScaricoSettimanaPrecedenteCLI As Decimal, _
            nContNeg As Integer

        Dim drVAL As DataRow, _
            drARTPRO As DataRow

        Try
            ' Inserts one row per distinct article/warehouse pair. The LEFT JOIN keeps articles
            ' whose group has no description. Each "§" in strWhereFiar becomes " AND ", for
            ' example "a=1§b=2" becomes "a=1 AND b=2". The filter is appended after " AND ", so it
            ' must not be empty.
            sSQL = "INSERT INTO " & strNomeTabella _
                  & " (codditt,tt_codart,tt_desart,tt_gruppo,tt_desgruppo,tt_grupponeg,tt_magaz,tt_esist,tt_ordin)" _
                  & " SELECT DISTINCT " & CStrSQL(strDitta) _
                  & ",  ap_codart, ar_descr,ar_gruppo,tb_desgmer, " & nGruppo _
                  & ",ap_magaz,ap_esist,ap_ordin " _
                  & " FROM (artico INNER JOIN ARTPRO ON artico.codditt = ARTPRO.codditt" _
                  & " AND artico.ar_codart = ARTPRO.ap_codart) LEFT JOIN tabgmer ON artico.codditt = tabgmer.codditt" _
                  & " AND ar_gruppo = tb_codgmer WHERE artico.codditt = " & CStrSQL(strDitta) _
                  & " AND " & strWhereFiar.Replace("§", " AND ")

            ' A warehouse of 0 means no warehouse filter, so all warehouses are inserted.
            If nMagaz <> 0 Then
                sSQL = sSQL & " AND ap_magaz = " & nMagaz
            End If

            Call Execute(sSQL)
            'aggiorno quantita esistente con quella durante l'impegno di gruppo
            For nContNeg = 1 To 100
                ' Store codes 1 to 100 are tried regardless of which stores exist; each code must
                ' match an existing tt_nNpolrio/tt_nNquantgruppo column pair in the table.
                sSQL = "SELECT *" _
                    & " FROM valhhne" _
                    & " WHERE codditt = " & CStrSQL(strDitta) _
                    & " AND ne_codhhne = " & nContNeg

                dttVALHHNE = OpenRecordset(sSQL)

                If dttVALHHNE.Rows.Count > 0 Then
                    ' Each valhhne row sets the policy and group quantity on every row of the same
                    ' article group; if two rows share a group, the last one processed wins.
                    For Each drVAL In dttVALHHNE.Rows
                        'grova ma veloce!

                        sSQL = "UPDATE " & strNomeTabella _
                            & " SET tt_n" & nContNeg & "polrio = " & CStrSQL(drVAL.Item("ne_polrio").ToString) _
                            & ", tt_n" & nContNeg & "quantgruppo = " & NTSCInt(drVAL.Item("ne_quant")) _
                            & " WHERE codditt = " & CStrSQL(strDitta) _
                            & " AND tt_gruppo = " & CStrSQL(drVAL.Item("ne_gruppo").ToString)

                        Call Execute(sSQL)

                    Next
                End If
            Next


            'aggiorno quantita esistente e' quella scaricata
            'una volta confrontata da nti con quella di sedna (la piu' piccola)
            For nContNeg = 1 To 100
                ' Second pass: copies each store's stock from hhartpro, matching by article and
                ' warehouse; tt_magaz is compared against the value passed through CStrSQL.
                sSQL = "SELECT *" _
                    & " FROM hhartpro" _
                    & " WHERE codditt = " & CStrSQL(strDitta) _
                    & " AND ap_codnegozio = " & nContNeg

                dttARTPRO = OpenRecordset(sSQL)

                For Each drARTPRO In dttARTPRO.Rows
                    sSQL = "UPDATE " & strNomeTabella _
                        & " SET tt_n" & nContNeg & "esist = " & CDblSQL(drARTPRO.Item("ap_esist").ToString) _
                        & " WHERE codditt = " & CStrSQL(strDitta) _
                        & " AND tt_codart = " & CStrSQL(drARTPRO.Item("ap_codart").ToString) _
                        & " AND tt_magaz = " & CStrSQL(drARTPRO.Item("ap_magaz").ToString)

                    Call Execute(sSQL)
                Next
                ' Empties the rows of the finished store's results before the next store's query.
                dttARTPRO.Clear()
            Next



            'si può fare con una UNIONE più performante ma poichè
            'la UNIONE non accetta più di 255 colonne o formule
            'nell'ambito della query, e quindi dovremmo inserire
            'la tabella una volta per record

            'spezzettiamo in un giro nei negozi e poi, per ogni negozio
            'verifichiamo che il risultato si avvicini allo scarico al cassiere

            'aggiorno quantita venduta nella settimana
            'con la query importata da access si perde la quantità
            'che sta' a diventare esistenza quindi e fare un update di entrambi
            'nella riga non ha funzionato'
            For nContNeg = 1 To 100
                ' Third pass: the week's sales are the current cumulative customer unload
                ' ap_scacli minus the most recent saved snapshot. For example, 120 now and 95 in
                ' the snapshot gives tt_nNvend = 25; with no snapshot the full 120 is used.
                sSQL = "SELECT codditt,ap_codnegozio,ap_codart,ap_magaz,ap_esist,ap_scacli,ap_fase" _
                    & " FROM hhartpro" _
                    & " WHERE codditt = " & CStrSQL(strDitta) _
                    & " AND ap_codnegozio = " & nContNeg

                dttARTPRO = OpenRecordset(sSQL)

                For Each drARTPRO In dttARTPRO.Rows
                    Dim strCodart As String = drARTPRO.Item("ap_codart").ToString
                    Dim nMagazArt As Integer = NTSCInt(drARTPRO.Item("ap_magaz").ToString())
                    Dim dblqta_cassa_tot As Decimal = NTSCDec(drARTPRO.Item("ap_scacli").ToString)

                    'per diminuire nella settimana estraiamo lo scarico della settimana precedente
                    'e lo diminuiamo
                    sSQL = "SELECT codditt,ap_data,ap_codnegozio,ap_codart,ap_magaz,ap_esist,ap_scacli,ap_fase" _
                        & " FROM hhartprostorias" _
                        & " WHERE codditt = " & CStrSQL(strDitta) _
                        & " AND ap_codnegozio = " & nContNeg _
                        & " AND ap_codart = " & CStrSQL(strCodart) _
                        & " AND ap_magaz = " & nMagazArt _
                        & " ORDER BY ap_data DESC"

                    ' ORDER BY ap_data DESC makes Rows(0) the newest snapshot. If
                    ' SalvaStoricoNegozio already copied today's hhartpro row, the difference is 0
                    ' unless ap_scacli changed since.
                    dttScarichiClienti = OpenRecordset(sSQL)

                    If dttScarichiClienti.Rows.Count > 0 Then
                        dblScaricoSettimanaPrecedenteCLI = NTSCDec(dttScarichiClienti.Rows(0)("ap_scacli"))
                    Else
                        dblScaricoSettimanaPrecedenteCLI = 0
                    End If

                    dttScarichiClienti.Clear()

                    sSQL = "UPDATE " & strNomeTabella _
                        & " SET tt_n" & nContNeg & "vend = " & CDblSQL(dblqta_cassa_tot - dblScaricoSettimanaPrecedenteCLI) _
                        & " WHERE codditt = " & CStrSQL(strDitta) _
                        & " AND tt_codart = " & CStrSQL(strCodart) _
                        & " AND tt_magaz = " & CStrSQL(nMagazArt)

                    Call Execute(sSQL)
                Next
                dttARTPRO.Clear()
            Next



            'impegno quantita per negozio host
            Dim aryWhereNegozio() As String = strWhereNegozi.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)

            Dim e As String

            ' Policy 'V' allocates exactly the week's sales; rows with any other policy than 'V'
            ' or 'S' keep whatever tt_nNquant already held.
            For Each e In aryWhereNegozio

                'aggiornamento quantita
                sSQL = "UPDATE " & strNomeTabella _
                     & " SET tt_n" & e & "quant = tt_n" & e & "vend" _
                     & " WHERE codditt = " & CStrSQL(strDitta) _
                     & " AND tt_n" & e & "polrio = 'V'"

                Call Execute(sSQL)

                ' Policy 'S' allocates up to the group quantity. For example, quantgruppo 10 with
                ' stock 4 gives 6, and stock 12 gives -2.
                sSQL = "UPDATE " & strNomeTabella _
                     & " SET tt_n" & e & "quant = tt_n" & e & "quantgruppo - tt_n" & e & "esist" _
                     & " WHERE codditt = " & CStrSQL(strDitta) _
                     & " AND tt_n" & e & "polrio = 'S'"

                Call Execute(sSQL)

            Next e

            ' The loop appends " + " after every store column except the 100th, so tt_totale
            ' becomes the sum of all one hundred per-store quantities, including stores not in the
            ' list.
            sSQL = "UPDATE " & strNomeTabella _
                 & " SET tt_totale = "

            For nContNeg = 1 To 100

                If nContNeg < 100 Then
                    sSQL = sSQL _
                         & " tt_n" & nContNeg & "quant + "
                Else
                    sSQL = sSQL _
                         & " tt_n" & nContNeg & "quant "
                End If

            Next



            sSQL = sSQL _
                 & " WHERE codditt = " & CStrSQL(strDitta)

            Call Execute(sSQL)

            AggiungiHHTTRIASSORTXNEG = True

        Catch ex As Exception
            Dim strerr = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

    ''' <summary>
    ''' Replaces ds with the DataSet returned by OpenRecordset; it holds at most one row with only
    ''' tt_codart, in a table named after strNomeTabella.
    ''' </summary>
    Public Overridable Function GetHHTTRIASSORTXNEG(ByVal strDitta As String, _
                                                    ByVal strNomeTabella As String, _
                                                    ByRef ds As DataSet) As Boolean

        Dim sSQL As String = ""

        Try
            sSQL = "SELECT TOP 1 tt_codart FROM " _
                 & strNomeTabella _
                 & " WHERE codditt = " _
                 & CStrSQL(strDitta)

            ds = OpenRecordset(sSQL, strNomeTabella)

            GetHHTTRIASSORTXNEG = True

        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, sSQL, oApp.InfoError, "", False))
        End Try

    End Function

    ''' <summary>
    ''' Removes only the company's rows, leaving other companies' rows in the same table untouched.
    ''' </summary>
    Public Overridable Function DelHHTTRIASSORTXNEG(ByVal strDitta As String, _
                                                    ByVal strNomeTabella As String) As Boolean

        Dim sSQL As String = ""

        Try
            sSQL = "DELETE FROM " _
                 & strNomeTabella _
                 & " WHERE codditt = " _
                 & CStrSQL(strDitta)

            Execute(sSQL)

            DelHHTTRIASSORTXNEG = True

        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, sSQL, oApp.InfoError, "", False))
        End Try

    End Function

    ''' <summary>
    ''' Reports the single warehouse used by all rows, or 0 when they differ. The value -1 stays
    ''' when there are no rows. The first row sets the warehouse, and any mismatch sets 0, which
    ''' Case 0 then keeps: warehouses 2, 2, 5 give 0, and 2, 2 give 2. nGruppoTMP ends with the last
    ''' row's group and is untouched when no rows exist.
    ''' </summary>
    Public Overridable Function GetMAGAZGRUPPO(ByVal strDitta As String, _
                                               ByVal strNomeTabella As String, _
                                               ByRef nMagazTMP As Integer, _
                                               ByRef nGruppoTMP As Integer) As Boolean
        Dim sSQL As String

        Dim dttGruppo As DataTable, dr As DataRow

        Try
            nMagazTMP = -1

            sSQL = "SELECT *  FROM " & strNomeTabella & " WHERE codditt = " & CStrSQL(strDitta)

            dttGruppo = OpenRecordset(sSQL)

            For Each dr In dttGruppo.Rows
                nGruppoTMP = NTSCInt(dr.Item("tt_grupponeg"))

                Select Case nMagazTMP
                    Case Is = 0
                    Case Is = -1
                        nMagazTMP = NTSCInt(dr.Item("tt_magaz"))
                    Case Else
                        If nMagazTMP <> NTSCInt(dr.Item("tt_magaz")) Then
                            nMagazTMP = 0
                        End If
                End Select
            Next

            GetMAGAZGRUPPO = True

        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, sSQL, oApp.InfoError, "", False))
        End Try

    End Function

    ''' <summary>
    ''' Fills the caller's ds, which must already exist, into a table named strNomeTabella. It
    ''' returns True only when rows were loaded; empty results or logged errors return False.
    ''' </summary>
    Public Overridable Function ApriGriglia(ByVal strDitta As String, _
                                            ByVal strNomeTabella As String, _
                                            ByRef ds As DataSet) As Boolean

        Dim sSQL As String = ""

        Try
            sSQL = "SELECT " _
                & strNomeTabella _
                & ".* FROM " _
                & strNomeTabella _
                & " WHERE " _
                & strNomeTabella _
                & ".codditt =  " _
                & CStrSQL(strDitta)

            OpenRecordset(sSQL, strNomeTabella, ds)

            If ds.Tables(strNomeTabella).Rows.Count > 0 Then
                ApriGriglia = True
                Exit Function
            End If

        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function


    ''' <summary>
    ''' Returns one store's rows with a positive quantity, with the store code as constant CODNEG
    ''' and the quantity as QUANT. These are the columns SalvaStoricoNegozio reads. The table name
    ''' is fixed here, not taken from a parameter, and exceptions propagate to the caller.
    ''' </summary>
    Public Overridable Sub GetRowsImpegno(ByVal strDitta As String, _
                                          ByVal i As Integer, _
                                          ByRef dttrows As DataTable)
        Dim sSQL As String
        sSQL = "SELECT HHTTRIASSORTXNEG.codditt,tt_codart,tt_desart,tt_magaz, " _
            & i & " As CODNEG, tt_n" & i & "quant AS QUANT, artico.* FROM HHTTRIASSORTXNEG " _
            & "LEFT JOIN artico ON HHTTRIASSORTXNEG.codditt = artico.codditt AND tt_codart = ar_codart " _
            & "WHERE HHTTRIASSORTXNEG.codditt = " & CStrSQL(strDitta) _
            & " AND tt_n" & i & "quant > 0"

        dttrows = OpenRecordset(sSQL)
    End Sub

    ''' <summary>
    ''' True only when an order with this type, year, series and number exists for the company;
    ''' errors are rethrown as NTSException.
    ''' </summary>
    Public Overridable Function EsisteOrdine(ByVal strDitta As String, _
                                             ByVal strTipoDoc As String, _
                                             ByVal nAnno As Integer, _
                                             ByVal strSerie As String, _
                                             ByVal lNumdoc As Integer) As Boolean

        Dim dst As DataSet, sSQL As String = ""
        EsisteOrdine = False

        Try
            sSQL = "SELECT top 1 testord.td_numord FROM testord WHERE codditt = " _
            & CStrSQL(strDitta) _
            & " AND td_tipork = " & CStrSQL(strTipoDoc) _
            & " AND td_anno = " & nAnno _
            & " AND td_serie = " & CStrSQL(strSerie) _
            & " AND td_numord = " & lNumdoc.ToString()

            dst = OpenRecordset(sSQL, "TEST")

            If dst.Tables("TEST").Rows.Count > 0 Then
                EsisteOrdine = True
            End If

            dst.Dispose()

            Exit Function
        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
        End Try

    End Function

    ''' <summary>
    ''' Zeroes only the store's positive quantities on the fixed table; zero and negative values are
    ''' left as they are. There is no error handling, so failures reach the caller.
    ''' </summary>
    Public Overridable Sub AzzeraNegozio(ByVal strDitta As String, _
                                         ByVal i As Integer)
        Dim sSQL As String
        sSQL = "UPDATE HHTTRIASSORTXNEG SET tt_n" & i & "quant = 0 " _
            & "WHERE codditt = " & CStrSQL(strDitta) _
            & " AND tt_n" & i & "quant > 0"

        Execute(sSQL)
    End Sub

    ''' <summary>
    ''' For each row, replaces today's snapshot for that store, article and warehouse with the
    ''' current hhartpro row. Running it again the same day, or with duplicate rows, still leaves
    ''' one snapshot per key for today.
    ''' </summary>
    Public Overridable Sub SalvaStoricoNegozio(ByVal strDitta As String, _
                                               ByVal dttRows As DataTable)
        Dim dr As DataRow, sSQL As String = ""

        For Each dr In dttRows.Rows
            'se di un negozio che sta venendo scaricato abbiamo più settimane a seguire
            'vorrà dire che lo/gli stiamo riscaricando numerose volte
            'cancelliamo quindi la riga esistente e riscarichiamo il nuovo prelievo
            sSQL = "DELETE FROM hhartprostorias" _
                 & " WHERE codditt = " & CStrSQL(strDitta) _
                 & " AND ap_data = " & CDataSQL(Today) _
                 & " AND ap_codnegozio = " & NTSCInt(dr.Item("CODNEG")) _
                 & " AND ap_codart = " & CStrSQL(dr.Item("tt_codart")) _
                 & " AND ap_magaz = " & CStrSQL(dr.Item("tt_magaz"))

            Execute(sSQL)

            ' The INSERT has no column list, so hhartprostorias columns must be in the same order
            ' as this select: company, date, store, article, warehouse, stock, unload, phase.
            sSQL = "INSERT INTO hhartprostorias" _
                 & " SELECT codditt," _
                 & CDataSQL(Today) & ",ap_codnegozio,ap_codart,ap_magaz,ap_esist,ap_scacli,ap_fase" _
                 & " FROM hhartpro" _
                 & " WHERE  hhartpro.codditt = " & CStrSQL(strDitta) _
                 & " AND  hhartpro.ap_codnegozio = " & NTSCInt(dr.Item("CODNEG")) _
                 & " AND  hhartpro.ap_codart = " & CStrSQL(dr.Item("tt_codart")) _
                 & " AND  hhartpro.ap_magaz = " & CStrSQL(dr.Item("tt_magaz"))

            Call Execute(sSQL)

        Next
    End Sub


End Class
