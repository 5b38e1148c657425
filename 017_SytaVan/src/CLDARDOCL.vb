''' <summary>
''' Data-access class, derived from CLD__BASE, that builds SQL text and runs it through the
''' inherited OpenRecordset and Execute. It reads and deletes numbered lists for a company: the rows
''' in listsar together with their rows in tablsar. It also checks whether a document already
''' exists, either by type group, year, series and number in testmag or testprb, or by counterpart
''' series, number and date. Each method turns any exception into an NTSException through
''' CLN__STD.GestError. The methods keep no state of their own between calls, so they can be called
''' in any order.
''' </summary>
Public Class CLDARDOCL
    Inherits CLD__BASE

    '***************************************************************************************
    Public Overridable Function GetDataListsar(ByVal strDitta As String, ByVal nLista As Integer, ByRef ds As DataSet) As Boolean
        '***************************************************************************************
        Dim sSQL As String = ""
        Dim sFiltro As String = ""

        Try
            ' The company code goes through CLN__STD.CStrSQL, while the integer list number is
            ' appended as plain text, so nLista = 5 yields "lsa_codlsar = 5".
            sFiltro = "WHERE codditt = " & CLN__STD.CStrSQL(strDitta) & _
                " AND lsa_codlsar = " & nLista

            sSQL = "SELECT * FROM listsar " & sFiltro & " ORDER BY lsa_riga "

            ' ds is ByRef, so the caller receives the new DataSet, holding a table named LISTSAR
            ' read from the local database. The method never returns False; failures surface as
            ' exceptions instead.
            ds = Me.OpenRecordset(sSQL, CLE__APP.DBTIPO.LOCALE, "LISTSAR")

            Return (True)

        Catch ex As Exception
            ' sSQL is passed so the error report carries the statement that was being built or
            ' run.
            Throw New NTSException(CLN__STD.GestError(ex, Me, sSQL, oApp.InfoError))
        End Try
    End Function

    '***************************************************************************************
    Public Overridable Function DelList(ByVal Codditt As String, ByVal nList As Integer) As Boolean
        '***************************************************************************************
        Dim sSQL As String = ""

        Try
            ' List rows and table rows are removed by two separate Execute calls. If the second
            ' one throws, the first delete has already run, and the error reports the tablsar
            ' statement because sSQL was reassigned.
            sSQL = "DELETE FROM listsar WHERE codditt = " & CLN__STD.CStrSQL(Codditt) & _
                " AND lsa_codlsar = " & nList
            Me.Execute(sSQL)

            sSQL = "DELETE FROM tablsar WHERE codditt = " & CLN__STD.CStrSQL(Codditt) & _
                " AND tb_codlsar = " & nList
            Me.Execute(sSQL)

            Return (True)

        Catch ex As Exception
            Throw New NTSException(CLN__STD.GestError(ex, Me, sSQL, oApp.InfoError))
        End Try
    End Function

    '***************************************************************************************
    Public Overridable Function EsisteDoc(ByVal strDitta As String, ByVal strTipoDoc As String, _
        ByVal nAnno As Integer, ByVal strSerie As String, ByVal lNumdoc As Integer) As Boolean
        '***************************************************************************************
        Dim sSQL As String = ""
        Dim bEsiste As Boolean = False
        Dim sTipork As String = ""
        Dim dt As New DataTable


        Try
            ' Each document type is widened to its family of tm_tipork codes. For example, "D"
            ' matches A, D, E, N or £, so a number already used by any invoice type counts as
            ' existing.
            Select Case strTipoDoc
                Case "A", "D", "E", "N", "£"
                    'fatture
                    sTipork = "(tm_tipork = 'A' OR tm_tipork = 'D' OR tm_tipork = 'E' OR tm_tipork = 'N' OR tm_tipork = '£')"
                Case "B"
                    'bolle acc.
                    sTipork = "tm_tipork = 'B'"
                Case "C"
                    'ordini cliente
                    sTipork = "tm_tipork = 'C'"
                Case "M"
                    'movmag
                    sTipork = "tm_tipork = 'M'"
                Case "Z"
                    'conferimenti zootecnici
                    sTipork = "tm_tipork = 'Z'"
                Case "L", "K", "J", "("
                    'conferimenti
                    sTipork = "(tm_tipork = 'L' OR tm_tipork = 'K' OR tm_tipork = 'J' OR tm_tipork = '(')"
                Case "T"
                    'tratt. prob.
                    sTipork = "tm_tipork = 'T'"
                Case "U"
                    'acc. matr.
                    sTipork = "tm_tipork = 'U'"
                Case "W"
                    'prolavoraz
                    sTipork = "tm_tipork = 'W'"
                Case "F", "I"
                    'fatt conferimenti
                    'conferimenti
                    sTipork = "(tm_tipork = 'I' OR tm_tipork = 'F')"
                Case "S", "P"
                    'buoni di scarico
                    'conferimenti
                    'cessioni
                    sTipork = "(tm_tipork = 'S' OR tm_tipork = 'P')"
            End Select

            ' Only type "W" is looked up in testprb; every other type uses testmag. TOP 1 is
            ' enough because only the presence of a row matters.
            sSQL = "SELECT top 1 tm_tipork FROM " & IIf(strTipoDoc = "W", "testprb", "testmag").ToString & _
                " WHERE codditt = " & CLN__STD.CStrSQL(strDitta) & " AND " & sTipork & _
                " AND tm_anno = " & nAnno & " AND tm_serie = " & CLN__STD.CStrSQL(strSerie) & _
                " AND tm_numdoc = " & lNumdoc.ToString

            dt = Me.OpenRecordset(sSQL)

            If dt.Rows.Count > 0 Then
                bEsiste = True
            End If

            Return (bEsiste)

        Catch ex As Exception
            ' An empty string is passed instead of sSQL, so this error report does not include the
            ' query.
            Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
        Finally
            ' The Finally block clears the table's rows only after the return value has already
            ' been decided.
            dt.Clear()
        End Try
    End Function

    '***************************************************************************************
    Public Overridable Function EsisteDocPar(ByVal strDitta As String, ByVal nNumdocOrig As Integer, _
        ByVal strSerieOrig As String, ByVal dtDatadocOrig As Date) As Boolean
        '***************************************************************************************
        Dim sSQL As String = ""
        Dim bEsiste As Boolean = False
        Dim sFiltro As String = ""
        Dim dt As New DataTable

        Try
            ' The counterpart document is matched by company, series, number and date.
            sFiltro = "(tm_alfpar = " & CLN__STD.CStrSQL(strSerieOrig) & _
            " AND tm_numpar = " & nNumdocOrig & " AND tm_datpar = @datpar)"

            ' The date goes in as the @datpar parameter, while series, number and company are
            ' concatenated into the text.
            sSQL = "SELECT top 1 tm_tipork FROM testmag WHERE codditt = " & CLN__STD.CStrSQL(strDitta) & _
                " AND " & sFiltro

            ' .Date drops the time part, so a document dated any time on the same day matches. The
            ' rows are read from the returned DataSet's table named "TABLE".
            dt = Me.OpenRecordset(sSQL, , , , New Dictionary(Of String, Object) From {{"@datpar", dtDatadocOrig.Date}}).Tables("TABLE")

            If dt.Rows.Count > 0 Then
                bEsiste = True
            End If

            Return (bEsiste)

        Catch ex As Exception
            Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
        Finally
            dt.Clear()
        End Try
    End Function

End Class
