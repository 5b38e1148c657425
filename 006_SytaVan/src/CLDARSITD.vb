' Data access for a per-store billing work table whose name most methods receive as a parameter.
' GetGRUPPO reads the saved store group and date range, and GetGRUPPONEGOZI turns that group into
' a comma list of store codes. AggiungiHHTTFATTURAZIONE needs that list to fill the table with
' unbilled quantities per article and store. GetRowsDoc supplies the rows for a store's document,
' and SalvaStoricoFatNegozio then records those movements in hhmovmagfat. A movement counts as
' unbilled when its LEFT JOIN to hhmovmagfat finds no row or a null mm_datfat.
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP

Public Class CLDARSITD
    Inherits CLD__BASE

    ''' <summary>
    ''' Reads every row the table holds for the company, and each row overwrites the three ByRef
    ''' outputs, so the last row returned wins. With no rows the outputs keep the caller's values
    ''' and True is still returned. Errors are rethrown as NTSException.
    ''' </summary>
    Public Overridable Function GetGRUPPO(ByVal strDitta As String, ByVal strNomeTabella As String, ByRef nGruppoTMP As Integer, ByRef dtDaData As Date, ByRef dtAData As Date) As Boolean
        Dim dttGruppo As DataTable
        Dim strSQL As String = ""
        Dim dtrGruppo As DataRow

        Try
            strSQL = "SELECT " & _
                            "*  FROM " & strNomeTabella & _
                            " WHERE codditt = " & CStrSQL(strDitta)
            dttGruppo = OpenRecordset(strSQL)

            For Each dtrGruppo In dttGruppo.Rows
                nGruppoTMP = NTSCInt(dtrGruppo("tt_grupponeg"))
                dtDaData = NTSCDate(dtrGruppo("tt_dadata"))
                dtAData = NTSCDate(dtrGruppo("tt_adata"))
            Next

            Return True

        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, strSQL, oApp.InfoError))
        End Try

    End Function

    ''' <summary>
    ''' Builds the store filter from tabhhne rows of type 'X'; nGruppo 0 takes the stores of every
    ''' group, any other value only that group. Codes 3, 7 and 12 give "3,7,12"; no matching rows
    ''' give an empty string and still return True.
    ''' </summary>
    Public Overridable Function GetGRUPPONEGOZI(ByVal strDitta As String, ByVal nGruppo As Integer, ByRef strWhereNegozi As String) As Boolean
        Dim dttNegozi As DataSet
        Dim strSQL As String = ""
        Dim dtrNegozi As DataRow
        Try

            strWhereNegozi = ""

            If nGruppo = 0 Then
                strSQL = "SELECT * FROM tabhhne " & _
                                          "WHERE codditt = " & CStrSQL(strDitta) & " AND " & _
                                          "tb_tiporkhhne = 'X'"
            Else
                strSQL = "SELECT * FROM tabhhne " & _
                                          "WHERE codditt = " & CStrSQL(strDitta) & " AND " & _
                                          "tb_gruppohhne = " & nGruppo & " AND " & _
                                          "tb_tiporkhhne = 'X'"
            End If

            dttNegozi = OpenRecordset(strSQL, DBTIPO.DBTAB, "TABHHNE")

            For Each dtrNegozi In dttNegozi.Tables("TABHHNE").Rows
                ' Codes are appended unquoted, so the list works in IN (...) only for numeric
                ' codes, and AggiungiHHTTFATTURAZIONE also uses each code inside a column name.
                strWhereNegozi = strWhereNegozi & dtrNegozi("tb_codhhne").ToString
                strWhereNegozi = strWhereNegozi & ","
            Next

            ' Drops the trailing comma, turning "3,7,12," into "3,7,12"; the length test keeps
            ' Left from getting -1 on an empty list.
            If strWhereNegozi.Length > 0 Then
                strWhereNegozi = Left(strWhereNegozi, strWhereNegozi.Length - 1)
            End If

            Return True

        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, strSQL, oApp.InfoError))
        End Try

    End Function

    ''' <summary>
    ''' Loads the company's rows into ds as a DataTable named after the table. It returns True only
    ''' when at least one row came back. With no rows, or after an error that GestError logs without
    ''' rethrowing, it falls through to the Function default False.
    ''' </summary>
    Public Overridable Function ApriGriglia(ByVal strDitta As String, ByVal strNomeTabella As String, ByRef ds As DataSet) As Boolean
        Dim strSQL As String = ""

        Try
            strSQL = "SELECT " & strNomeTabella & ".* " & _
                                     "FROM " & strNomeTabella & _
                                     " WHERE " & strNomeTabella & ".codditt = " & " " & _
                                     CStrSQL(strDitta)
            OpenRecordset(strSQL, , strNomeTabella, ds)
            If ds.Tables(strNomeTabella).Rows.Count > 0 Then
                Return True
            End If
        Catch ex As Exception
            Dim strServerError As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function

    ''' <summary>
    ''' True when the table holds at least one row for the company; no rows or a logged error give
    ''' the default False.
    ''' </summary>
    Public Overridable Function ReportExist(ByVal strDitta As String, ByVal strNomeTabella As String) As Boolean
        Dim strSQL As String = ""

        Try
            strSQL = "SELECT TOP 1 tt_codart FROM " & strNomeTabella & " WHERE codditt = " & CStrSQL(strDitta)
            If OpenRecordset(strSQL).Rows.Count > 0 Then Return True

        Catch ex As Exception
            Dim strServerError As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

    ''' <summary>
    ''' Removes all of the company's rows from the work table, ahead of a refill by
    ''' AggiungiHHTTFATTURAZIONE; errors are rethrown.
    ''' </summary>
    Public Overridable Function DelHHTTFATTURAZIONE(ByVal strDitta As String, ByVal strNomeTabella As String) As Boolean
        Dim strSQL As String = ""

        Try
            strSQL = "DELETE FROM " & strNomeTabella & " WHERE codditt = " & CStrSQL(strDitta)
            Execute(strSQL)

            Return True

        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, strSQL, oApp.InfoError))
        End Try

    End Function

    ''' <summary>
    ''' Replaces ds with a set holding at most one tt_codart of the company. It returns True even
    ''' when that set is empty.
    ''' </summary>
    Public Overridable Function GetHHTTFATTURAZIONE(ByVal strDitta As String, ByVal strNomeTabella As String, ByRef ds As DataSet) As Boolean
        Dim strSQL As String = ""

        Try
            strSQL = "SELECT TOP 1 tt_codart FROM " & strNomeTabella & " WHERE codditt = " & CStrSQL(strDitta)
            ds = OpenRecordset(strSQL, , strNomeTabella)

            Return True


        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, strSQL, oApp.InfoError))
        End Try

    End Function

    ''' <summary>
    ''' Works in two passes. The INSERT adds one row per distinct article with unbilled movements
    ''' dated within the inclusive range in any listed store, stamping instid 0, the group and the
    ''' range. The loop then writes each store's summed quantity into that store's own column.
    ''' strWhereNegozi must hold at least one code. Errors are logged and give False rather than
    ''' being rethrown.
    ''' </summary>
    Public Overridable Function AggiungiHHTTFATTURAZIONE(ByVal strDitta As String, ByVal strNomeTabella As String, _
                                  ByVal nGruppo As Integer, ByVal dtDaData As Date, ByVal dtAData As Date, _
                                  ByVal strWhereNegozi As String) As Boolean
        Dim strSQL As String = ""
        Dim ArrNegozi() As String
        Dim NumeroNegozio As String
        Dim dttRow As DataTable
        Dim dtrRow As DataRow
        Try
            'genero le righe
            strSQL = "INSERT INTO " & strNomeTabella & " " & _
                        "(codditt,instid,tt_codart,tt_desart,tt_grupponeg,tt_dadata,tt_adata)" & _
                        " (SELECT DISTINCT " & CStrSQL(strDitta) & ", 0, ar_codart, ar_descr," & nGruppo & "," & CDataSQL(dtDaData) & "," & CDataSQL(dtAData) & _
                        " FROM (artico INNER JOIN hhmovmag ON " & _
                        "artico.codditt = hhmovmag.codditt AND artico.ar_codart = hhmovmag.mm_codart) " & _
                        "LEFT JOIN hhmovmagfat ON hhmovmagfat.codditt = hhmovmag.codditt AND " & _
                        "hhmovmagfat.mm_tipork = hhmovmag.mm_tipork AND hhmovmagfat.mm_anno = hhmovmag.mm_anno AND " & _
                        "hhmovmagfat.mm_serie = hhmovmag.mm_serie AND hhmovmagfat.mm_numdoc = hhmovmag.mm_numdoc AND " & _
                        "hhmovmagfat.mm_riga = hhmovmag.mm_riga " & _
                        "WHERE artico.codditt = " & CStrSQL(strDitta) & " AND hhmovmag.mm_datdoc >= " & CDataSQL(dtDaData) & " AND hhmovmag.mm_datdoc <= " & CDataSQL(dtAData) & " AND hhmovmag.mm_codnegozio IN (" & strWhereNegozi & ") AND hhmovmagfat.mm_datfat is null)"
            Execute(strSQL)

            'split per recuperare i negozi
            ArrNegozi = Split(strWhereNegozi, ",")
            ' Each code goes unquoted both into the filter and into the column name. Code "7"
            ' reads mm_codnegozio = 7 and writes tt_n7esist, so the table needs a column per
            ' listed store.
            For Each NumeroNegozio In ArrNegozi
                ' Same unbilled filter as the INSERT, limited to one store and grouped by article.
                ' For example, rows of 5 and 2 for article A in store 7 give QUANT 7.
                strSQL = "SELECT hhmovmag.mm_codart, SUM(hhmovmag.mm_quant) " & _
                            "AS QUANT FROM hhmovmag LEFT JOIN hhmovmagfat ON " & _
                            "hhmovmagfat.codditt = hhmovmag.codditt AND " & _
                            "hhmovmagfat.mm_tipork = hhmovmag.mm_tipork AND " & _
                            "hhmovmagfat.mm_anno = hhmovmag.mm_anno AND hhmovmagfat.mm_serie = hhmovmag.mm_serie AND " & _
                            "hhmovmagfat.mm_numdoc = hhmovmag.mm_numdoc AND hhmovmagfat.mm_riga = hhmovmag.mm_riga " & _
                            "WHERE hhmovmag.codditt = " & CStrSQL(strDitta) & " AND " & _
                            "hhmovmag.mm_codnegozio = " & NumeroNegozio & " AND " & _
                            "hhmovmag.mm_datdoc >= " & CDataSQL(dtDaData) & _
                            " AND hhmovmag.mm_datdoc <= " & CDataSQL(dtAData) & _
                            " AND hhmovmagfat.mm_datfat is null " & _
                            "GROUP BY mm_codart"
                dttRow = OpenRecordset(strSQL)

                For Each dtrRow In dttRow.Rows
                    ' Matches by company and article only, so every row of that article in the
                    ' table is updated. Articles this store did not move are left untouched by
                    ' this pass.
                    strSQL = "UPDATE " & strNomeTabella & _
                                " SET tt_n" & NumeroNegozio & "esist = " & CDblSQL(NTSCDec(dtrRow("QUANT"))) & _
                                " WHERE codditt = " & CStrSQL(strDitta) & " AND tt_codart = " & CStrSQL(dtrRow("mm_codart"))

                    Execute(strSQL)

                Next
            Next

            Return True

        Catch ex As Exception
            Dim strServerError As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try


    End Function

    ''' <summary>
    ''' Returns store i's unbilled movements in the range, with quantities summed per article, VAT
    ''' code, price and the two hhsco fields. The same article sold at two prices therefore yields
    ''' two rows. There is no Try, so OpenRecordset errors reach the caller unchanged.
    ''' </summary>
    Public Overridable Sub GetRowsDoc(ByVal strDitta As String, ByVal i As Integer, ByRef dttrows As DataTable, ByVal dtDaData As Date, ByVal dtAData As Date)
        Dim strsql As String


        strsql = "SELECT SUM(hhmovmag.mm_quant) AS QUANT, hhmovmag.codditt, hhmovmag.mm_codart, hhmovmag.mm_codiva, hhmovmag.mm_prezzo, hhmovmag.mm_hhscoeff, hhmovmag.mm_hhscopv" & _
                    " FROM hhmovmag" & _
                    " LEFT JOIN hhmovmagfat ON hhmovmagfat.codditt = hhmovmag.codditt AND" & _
                    " hhmovmagfat.mm_tipork = hhmovmag.mm_tipork AND" & _
                    " hhmovmagfat.mm_anno = hhmovmag.mm_anno AND" & _
                    " hhmovmagfat.mm_serie = hhmovmag.mm_serie AND" & _
                    " hhmovmagfat.mm_numdoc = hhmovmag.mm_numdoc AND" & _
                    " hhmovmagfat.mm_riga = hhmovmag.mm_riga" & _
                    " WHERE hhmovmag.codditt = " & CStrSQL(strDitta) & " AND" & _
                    " hhmovmag.mm_codnegozio = " & i & " AND" & _
                    " hhmovmag.mm_datdoc >= " & CDataSQL(dtDaData) & " AND" & _
                    " hhmovmag.mm_datdoc <= " & CDataSQL(dtAData) & " AND" & _
                    " hhmovmagfat.mm_datfat is null" & _
                    " GROUP BY hhmovmag.codditt,hhmovmag.mm_codart,hhmovmag.mm_codiva,hhmovmag.mm_prezzo,hhmovmag.mm_hhscoeff,hhmovmag.mm_hhscopv"

        dttrows = OpenRecordset(strsql)

    End Sub

    ''' <summary>
    ''' True when testmag has a header with this type, year, series and number for the company. Type
    ''' and series are quoted, while year and number are written as plain numbers.
    ''' </summary>
    Public Overridable Function EsisteDoc(ByVal strDitta As String, ByVal strTipoDoc As String, ByVal nAnno As Integer, ByVal strSerie As String, ByVal lNumdoc As Integer) As Boolean
        Dim strsql As String = ""
        Dim ds As DataSet
        EsisteDoc = False
        Try
            strsql = "SELECT top 1 testmag.tm_numdoc " & _
                     "FROM testmag" & _
                     " WHERE codditt = " & CStrSQL(strDitta) & _
                     " AND tm_tipork = " & CStrSQL(strTipoDoc) & _
                     " AND tm_anno = " & nAnno & _
                     " AND tm_serie = " & CStrSQL(strSerie) & _
                     " AND tm_numdoc = " & lNumdoc.ToString
            ds = OpenRecordset(strsql, DBTIPO.DBTAB, "TEST")
            ' Only the row count matters, so the set is disposed as soon as it has been checked.
            If ds.Tables("TEST").Rows.Count > 0 Then _
              EsisteDoc = True
            ds.Dispose()
            Return EsisteDoc

        Catch ex As Exception
            Throw New NTSException(GestError(ex, Me, "", oApp.InfoError))
        End Try

    End Function

    ''' <summary>
    ''' Resets store i's column to 0 only where it is positive, so zero and negative values stay as
    ''' they are. The table name here is fixed at HHTTFATTURAZIONE rather than passed in.
    ''' </summary>
    Public Overridable Sub AzzeraNegozio(ByVal strDitta As String, ByVal i As Integer)
        Dim strsql As String

        strsql = "UPDATE HHTTFATTURAZIONE SET tt_n" & i & "esist = 0" & _
                " WHERE codditt = " & CStrSQL(strDitta) & " AND" & _
                " tt_n" & i & "esist > 0"
        Execute(strsql)

    End Sub

    ''' <summary>
    ''' Records every movement of the store in the date range that no invoice holds yet in
    ''' hhmovmagfat, against the given invoice. Once a row carries a date there, the
    ''' "mm_datfat is null" filters here and in the other queries exclude that movement.
    ''' </summary>
    Public Overridable Sub SalvaStoricoFatNegozio(ByVal strDitta As String, ByVal nNeg As Integer, ByVal dtDaData As Date, ByVal dtAData As Date, _
                                                  ByVal et_tipork As String, ByVal et_anno As Integer, ByVal et_serie As String, ByVal et_numdoc As Integer, ByVal et_datdoc As Date)

        Dim dttRows As DataTable
        Dim strSQL As String = ""
        Dim dtrRows As DataRow

        ' Selects with the same unbilled filter GetRowsDoc uses, so the movements recorded here
        ' match those summed for the document when both receive the same store and range. All rows
        ' are read before any insert, so the new hhmovmagfat rows cannot change the set being
        ' looped over.
        strSQL = "SELECT hhmovmag.*  FROM hhmovmag" & _
                " LEFT JOIN hhmovmagfat ON hhmovmagfat.codditt = hhmovmag.codditt AND" & _
                " hhmovmagfat.mm_tipork = hhmovmag.mm_tipork AND" & _
                " hhmovmagfat.mm_anno = hhmovmag.mm_anno AND" & _
                " hhmovmagfat.mm_serie = hhmovmag.mm_serie AND" & _
                " hhmovmagfat.mm_numdoc = hhmovmag.mm_numdoc AND" & _
                " hhmovmagfat.mm_riga = hhmovmag.mm_riga" & _
                " WHERE hhmovmag.codditt = " & CStrSQL(strDitta) & " AND" & _
                " hhmovmag.mm_codnegozio = " & nNeg & " AND" & _
                " hhmovmag.mm_datdoc >= " & CDataSQL(dtDaData) & " AND" & _
                " hhmovmag.mm_datdoc <= " & CDataSQL(dtAData) & " AND" & _
                " hhmovmagfat.mm_datfat is null"
        dttRows = OpenRecordset(strSQL)

        For Each dtrRows In dttRows.Rows
            ' The VALUES list has no column names, so its order must match hhmovmagfat's column
            ' order. It gives the company, store and movement key (type, year, series, number,
            ' row), then the invoice date in place of mm_datfat, then the invoice type, year,
            ' series and number.
            strSQL = "INSERT INTO hhmovmagfat VALUES (" & _
                    CStrSQL(strDitta) & ", " & _
                    NTSCInt(dtrRows("mm_codnegozio")) & ", " & _
                    CStrSQL(dtrRows("mm_tipork")) & ", " & _
                    NTSCInt(dtrRows("mm_anno")) & ", " & _
                    CStrSQL(dtrRows("mm_serie")) & ", " & _
                    NTSCInt(dtrRows("mm_numdoc")) & ", " & _
                    NTSCInt(dtrRows("mm_riga")) & ", " & _
                    CDataSQL(et_datdoc) & ", " & _
                    CStrSQL(et_tipork) & ", " & _
                    NTSCInt(et_anno) & ", " & _
                    CStrSQL(et_serie) & ", " & _
                    NTSCInt(et_numdoc) & ")"

            ' Each insert runs on its own and there is no Try. An error partway leaves the earlier
            ' movements recorded, and the later ones stay unbilled.
            Execute(strSQL)
        Next


    End Sub

End Class
