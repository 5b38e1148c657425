''' <summary>
''' Hours-entry logic on top of CLECXLAVM. Defaults come from the operator's TABCOPE record. A new
''' row with a beneficiary centre gets a mirror loan row, linked by xx_progorig and costed at the
''' operator's hourly rate.
''' </summary>
Public Class CLECXLAVQ

    Inherits CLECXLAVM

    ''' <summary>
    ''' Value of xx_stato for rows being inserted. Mirror rows and the beneficiary check apply only
    ''' to these.
    ''' </summary>
    Public Const NEW_ROW As String = "I"

    ''' <summary>
    ''' Fallback for the ContoCommessaInterna setting read in Nuovo.
    ''' </summary>
    Public Const CLIE_NTS_INFORMATICA As Integer = 4019999
    ''' <summary>
    ''' Choosing this client in a row forces its commessa to COMM_DELTA_DORTEVEL.
    ''' </summary>
    Public Const CLIE_DELTA_DORTEVEL As Integer = 4012058
    Public Const COMM_DELTA_DORTEVEL As Integer = 201200001
    ''' <summary>
    ''' Fallback for the CausaleCAPrestitoRisorsa setting read in Nuovo.
    ''' </summary>
    Public Const CAUS_PRESTITO_NTS_INFORMATICA As Integer = 1044

    ''' <summary>
    ''' Zero means no commessa, and it is given to every client not handled by a special case.
    ''' </summary>
    Public Const DEFAULT_COMMECA As Integer = 0
    Public Const DEFAULT_CLIENTE As Integer = 0

    ''' <summary>
    ''' Today's date as short text, set in Init. A header still holding it is treated as untouched.
    ''' </summary>
    Protected strDefaultDate As String = ""
    Protected iDefaultCodlavo As Integer = 0

    Protected iCommessaInterna As Integer = 0
    Protected iCodcacaPrestito As Integer = 0


    Public ReadOnly Property ContoCommInterna() As Integer
        Get
            Return iCommessaInterna
        End Get
    End Property

    Public ReadOnly Property Tecnico() As String
        Get
            ' Holds the operator code found by LeggiOrganigramma, so read it only after that has
            ' run.
            Return strLastCodcope
        End Get
    End Property


    Public Overrides Function Init(ByRef App As CLE__APP, ByRef oScriptEngine As INT__SCRIPT, ByRef oCleLbmenu As Object, ByVal strTabella As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        Dim bReturn As Boolean = True

        If MyBase.Init(App, oScriptEngine, oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort) Then
            ' Stored in the current culture's short format, and ConfermaDatiTestata compares the
            ' date cell as text against this string.
            strDefaultDate = System.DateTime.Now.ToShortDateString()

        Else
            'abort
            bReturn = False
        End If

        ' Set whether or not the base Init succeeded.
        bObbligoContoDare = True

        Return bReturn
    End Function

    Public Overridable Function LeggiOrganigramma(ByVal strDitta As String) As Boolean
        Dim iCodcope As Integer = 0
        Dim iCodcoge As Integer = 0
        Dim iCodraiz As Integer = 0
        Dim TbOrgani As DataTable = New DataTable()

        Try
            'Cerco il codice dell'operatore loggato
            iCodcope = oCldLavm.GetCodcope(strDitta, oApp.User.Nome)
            ' Zero means the logged-in user has no entry in the company structure. Returning False
            ' stops GetDataSet before any header is built.
            If iCodcope = 0 Then
                ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 129431271872795570, "L'operatore '|" & oApp.User.Nome & "|' non è presente nella struttura aziendale (ORGANIG.og_coperat). Impossibile procedere")))
                Return False
            End If
            strLastCodcope = iCodcope

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Devo leggere PRIMA il CodLavo di Default, PERCHE' qualsiasi record che non abbia un 
            'Codlavo vuole il firstRow settato a PRESENZA !!!
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If ocldBase.ValCodiceDb(strLastCodcope, strDitta, "TABCOPE", "N", "", TbOrgani) Then
                ' If the TABCOPE lookup fails, iDefaultCodlavo keeps its previous value, which is
                ' 0 on first use.
                iDefaultCodlavo = TbOrgani.Rows(0).Item("tb_ocodlavo")
            End If


        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try
        Return True

    End Function

    Public Overrides Sub GetRecent()
        'per override
        Try
            ' Each new entry starts from today's date and the default codes, not from the last row
            ' entered.
            strLastDatreg = strDefaultDate
            strLastCommeca = DEFAULT_COMMECA
            strLastCodlavo = iDefaultCodlavo  'QUESTO VALORE VIENE SOVRASCRITTO DAL CLDLAVM AL PRIMO CARICAMENTO MENTRE IL DEFAULT E' S
            strLastCodcli = DEFAULT_CLIENTE
        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            Me.ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try

    End Sub

    Public Overrides Function PrepareDsShared(ByRef ds As DataSet) As Boolean
        Dim dtrTmp As DataRow
        Try
            If MyBase.PrepareDsShared(ds) Then
                'aggiungo il campo di comodo per la bandella SX "centro di costo
                'beneficiario;" CHE NON ESISTE SU DB ma la cui SELECT effettua la PROPAGAZIONE DELLA NOTA SPESA
                'per eventuali risorse beneficiarie, sempre per i flussi partita doppia !!!!! 
                ' percui questa procedure si aggiunge SOLO A VIDEO 
                dsShared.Tables("LAVMANO").Columns.Add("xx_codcenaben", GetType(System.Int32))
                ' On mirror loan rows, xx_progorig holds the lcm_progr of the source row; on
                ' ordinary rows it stays null. RigaTestPreSalva, Delete and GetTotaleOre depend on
                ' this.
                dsShared.Tables("LAVMANO").Columns.Add("xx_progorig", GetType(System.Int32))
                'Campo di comodo per la descrizione del centro beneficiario in modo da 
                'Attivare solo la routine del lostfocus
                dsShared.Tables("LAVMANO").Columns.Add("xx_descenaben", GetType(System.String))



                'SETTO IL DEFAULT AL CENTRO IMPUTAZIONE DELLA RISORSA ?????????????????
                dsShared.Tables("LAVMANO").Columns("xx_codcenaben").DefaultValue = 0

                'inizializzo la nuova colonna
                For Each dtrTmp In dsShared.Tables("LAVMANO").Rows()
                    ' Existing rows get their own centre as beneficiary. Rows added later take the
                    ' DefaultValue of 0, meaning no loan.
                    dtrTmp.Item("xx_codcenaben") = CLN__STD.NTSCInt(dtrTmp.Item("lcm_codcena"))
                Next

            Else
                Return False
            End If
            Return True
        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try
    End Function
    Public Function Nuovo(ByRef ds As DataSet) As Boolean

        Dim bReturn As Boolean = True
        Dim dtbcol As New DataTable
        Dim strConto As String

        Try

            MyBase.Nuovo(ds)

            ' This is read again on every Nuovo, and the constant is used when the setting is
            ' absent.
            iCommessaInterna = CLN__STD.NTSCInt(oCldLavm.GetSettingBus("BSCXLAVQ", "OPZIONI", ".", "ContoCommessaInterna", CLN__STD.NTSCStr(CLIE_NTS_INFORMATICA), " ", CLN__STD.NTSCStr(CLIE_NTS_INFORMATICA)))

            ' Same fallback rule, and this is the causale given to every mirror loan row.
            iCodcacaPrestito = CLN__STD.NTSCInt(oCldLavm.GetSettingBus("BSCXLAVQ", "OPZIONI", ".", "CausaleCAPrestitoRisorsa", CLN__STD.NTSCStr(CAUS_PRESTITO_NTS_INFORMATICA), " ", CLN__STD.NTSCStr(CAUS_PRESTITO_NTS_INFORMATICA)))

            '''''''''''''''''''''''''''''''''''
            ' APERTURA DEL DATASET LAVMANO    '
            '''''''''''''''''''''''''''''''''''
            '
            dsShared.Tables("LAVMANO").Rows(0).Item("lcm_datreg") = strLastDatreg
            dsShared.Tables("LAVMANO").Rows(0).Item("lcm_codcope") = strLastCodcope
            dsShared.Tables("LAVMANO").Rows(0).Item("xx_codcenaben") = 0
            ' AcceptChanges together with bHasChanges = False keeps these header defaults from
            ' counting as user edits.
            dsShared.Tables("LAVMANO").AcceptChanges()

            bHasChanges = False

        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
            Return False
        End Try


        Return bReturn
    End Function

    Public Overrides Sub BeforeColUpdate_lcm_datreg(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)
        Try
            ' A date equal to the last one used needs no new check.
            If (CLN__STD.NTSCDate(e.ProposedValue).Equals(CLN__STD.NTSCDate(strLastDatreg))) Then
                'NON HO MODIFICATO NULLA
            Else
                'HO MODIFICATO LA DATA DELLA NOTA E QUINDI C IL CONTROLLO A VIDEO
                'Verifica piano lavoro etc....
                If Not CheckData(CLN__STD.NTSCDate(e.ProposedValue)) Then
                    ' Putting back the row's current value cancels the edit.
                    e.ProposedValue = e.Row(e.Column.ColumnName)
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try
    End Sub

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'CONTROLLO CONGRUITA' DEL CENTRO BENEFICITARIO INIZIALE 
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Overridable Sub BeforeColUpdate_xx_codcenaben(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)
        Dim iCenaben As Integer = 0
        Dim strDescCentro As String = ""

        Try
            iCenaben = CLN__STD.NTSCInt(e.ProposedValue)
            '
            'SE SETTATO VERIFICO LA CORRETTEZZA DEL CENTROBEN
            '
            If iCenaben <> 0 Then
                'controllo formale
                If ocldBase.ValCodiceDb(CLN__STD.NTSCStr(e.ProposedValue), strDittaCorrente, "TABCENA", "N", strDescCentro) Then
                    'NON DEVE ESSERE UGUALE AL BENEFICIARIO
                    If (iCenaben = CLN__STD.NTSCInt(e.Row("lcm_codcena")) AndAlso CLN__STD.NTSCStr(e.Row("xx_stato")) = NEW_ROW) Then
                        ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 130040138535358734, "Codice centro beneficiario (|" & CLN__STD.NTSCStr(e.ProposedValue) & "|) deve essere diverso dal centro della risorsa (|" & CLN__STD.NTSCStr(e.Row("lcm_codcena")) & "|).")))
                        e.ProposedValue = e.Row(e.Column.ColumnName)
                        Exit Sub
                    Else
                        'deve essere settato se e solo se lavmano.xx_stato = 'I'
                        e.Row("xx_descenaben") = strDescCentro
                    End If
                Else
                    e.ProposedValue = e.Row(e.Column.ColumnName)
                    ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 129349807203016441, "Codice centro beneficiario non è corretto.")))
                    Exit Sub
                End If
            Else
                e.Row("xx_descenaben") = ""
            End If

        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try

    End Sub

    Public Overridable Sub AfterColUpdate_lcm_codcli(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)
        Dim iClie As Integer = 0
        Dim dtr As DataRow = Nothing
        Try
            ' Assigning the cell straight to Integer throws on DBNull, and the Catch below reports
            ' it.
            iClie = e.Row("lcm_codcli")
            Select Case iClie
                Case CLIE_DELTA_DORTEVEL
                    '
                    'SETTO IL CONTO NELLA COMMESSA DEL CLIENTE
                    '
                    e.Row("lcm_commeca") = COMM_DELTA_DORTEVEL
                ' This case value is read at run time from the setting loaded in Nuovo. Before
                ' Nuovo it is zero, so client 0 matches here and keeps its commessa. If it equals
                ' CLIE_DELTA_DORTEVEL, the first case wins.
                Case iCommessaInterna
                    '
                    'SE non riassegnato in salva # SETTO IL LAVORO CON IL CLIENTE 
                    '
                    'NOP 
                Case Else
                    '
                    'TUTTI GLI ALTRI CLIENTI NON HANNO UN CONTO DEFINITO IL CONTO E' QUELLO PER CUI SI LAVORA
                    '
                    e.Row("lcm_commeca") = DEFAULT_COMMECA
            End Select

        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try
    End Sub

    ''' <summary>
    ''' Empty override with no call to MyBase, so no base handling runs for dtrN.
    ''' </summary>
    Public Overrides Sub SetRiproposti(ByVal dtrN As DataRow)
        Try
        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try
    End Sub


    Public Overrides Function ConfermaDatiTestata() As Boolean
        Dim dtDatreg As DateTime = New DateTime()

        'Controllo dei campi in testata (Overridable)
        If MyBase.ConfermaDatiTestata() Then
            '
            'se l'utente non inserisce nessuna data in testata # per evitare di 
            'prendersi la data dell'ultima nota spese inserita # setto quella di OGGI
            '
            dtDatreg = CLN__STD.NTSCDate(dsShared.Tables("LAVMANO").Rows(0).Item("lcm_datreg"))

            ' The date is compared as text with today's short date from Init. Only an untouched
            ' default date is checked here, since a changed date was already checked in
            ' BeforeColUpdate_lcm_datreg.
            If (CStr(dsShared.Tables("LAVMANO").Rows(0).Item("lcm_datreg")).Equals(strDefaultDate)) Then
                If CheckData(CDate(dtDatreg)) Then
                    ' Remembered as the starting date of the next entry.
                    strLastDatreg = dtDatreg.ToShortDateString
                Else 'Data non corretta
                    Return False
                End If
            Else
                ' La data inserita è corretta quindi può tenerla buona per il prossimo inserimento
                strLastDatreg = dtDatreg.ToShortDateString
            End If

        Else
            Return False
        End If

        Return True
    End Function
    Public Function GetDataSet(ByVal strDitta As String, ByVal iCodEsercizio As Integer, ByVal iCodCausale As Integer, ByVal dDataRegistrazione As Date, ByRef ds As DataSet) As Boolean
        Try
            If LeggiDatiDitta(strDitta) AndAlso LeggiOrganigramma(strDitta) Then
                ' bNuovo stays True only while the header is built. The Finally resets it on every
                ' exit, including errors.
                bNuovo = True
                'setto la testata
                Nuovo(ds)

                ' These header values are written after Nuovo(ds), which fills lcm_datreg from
                ' strLastDatreg, so the caller's date wins.
                ds.Tables("LAVMANO").Rows(0).Item("lcm_escomp") = iCodEsercizio
                ds.Tables("LAVMANO").Rows(0).Item("lcm_codcaca") = iCodCausale
                ds.Tables("LAVMANO").Rows(0).Item("lcm_datreg") = dDataRegistrazione

                'Valida i campi in testata
                If ConfermaDatiTestata() Then
                    bNuovo = False
                    MyBase.Nuovo()
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
            Return False
        Finally
            bNuovo = False
        End Try

        Return True

    End Function

    Public Function SalvaRiga() As Boolean
        SalvaRiga = True
        Try
            If RigaTestPreSalva(dsShared.Tables("LAVMANO").Rows(0)) Then
                SalvaRiga = Salva(False)
            Else
                Return False
            End If

        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
            Return False
        End Try
    End Function
    Public Overrides Function RigaTestPreSalva(ByVal dtrTmp As DataRow) As Boolean
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'TRATTAMENTO DELLA RISORSA BENEFICIATA CHE HA UNA DUPLICAZIONE DELLA NOTA
        'DA INSERIRE SOLO NELLO SCONTRINO NORMALE E NON NELLO SCONTRINO PER LA CAU
        'DEL PRESTITO.
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim dtrN As DataRow = Nothing
        Dim tbOrganig As DataTable = New DataTable()
        Dim fImporto As Decimal = 0
        Dim dtrRow() As DataRow = Nothing
        Try

            ' Only rows in state NEW_ROW get loan handling; all others go straight to the base
            ' check.
            If dtrTmp("xx_stato").Equals(NEW_ROW) Then

                If MyBase.RigaTestPreSalva(dtrTmp) Then

                    'Verifico che il chiamante(ZK) abbia inserito il CENTRO
                    'se il campo è a zero non faccio nulla e aspetto prox riga
                    If CLN__STD.NTSCInt(dtrTmp("xx_codcenaben")) <> 0 Then


                        'setto il valore del centro di costo
                        dtrTmp("lcm_codcena") = CLN__STD.NTSCInt(dtrTmp("xx_codcenaben"))

                        'Cerco se la riga originale è già inserita
                        dtrRow = dsShared.Tables("LAVMANO").Select("xx_progorig = " & CLN__STD.NTSCInt(dtrTmp("lcm_progr")))

                        If dtrRow.Length = 0 Then
                            'inserire la nuova riga
                            dtrN = dsShared.Tables("LAVMANO").NewRow
                            dsShared.Tables("LAVMANO").Rows.Add(dtrN)
                            'Inserisco il progressivo originale della riga inserita
                            dtrN("xx_progorig") = CLN__STD.NTSCInt(dtrTmp("lcm_progr"))
                        Else
                            dtrN = dtrRow(0)
                        End If

                        dtrN("lcm_quanthhmm") = CLN__STD.NTSCDec(dtrTmp("lcm_quanthhmm"))
                        dtrN("lcm_tipore") = CLN__STD.NTSCStr(dtrTmp("lcm_tipore"))
                        dtrN("lcm_codlavo") = CLN__STD.NTSCStr(dtrTmp("lcm_codlavo"))
                        '''''''''''''''''''''''
                        dtrN("lcm_codcaca") = iCodcacaPrestito
                        dtrN("lcm_note") = "*PRESTITO:" & CLN__STD.NTSCInt(dtrTmp("lcm_progr")) & "*; " & oApp.Tr(Me, 130240485672947347, "CLIENTE: ") & CLN__STD.NTSCStr(dtrTmp("lcm_codcli")) & " - " & CLN__STD.NTSCStr(dtrTmp("xx_codcli")) & "; " & oApp.Tr(Me, 130240487190466771, "NOTE: ") & CLN__STD.NTSCStr(dtrTmp("lcm_note"))


                        'Recupero il costo dell'dtrBase tabella
                        If ocldBase.ValCodiceDb(CLN__STD.NTSCStr(dtrTmp("lcm_codcope")), strDittaCorrente, "TABCOPE", "N", "", tbOrganig) Then
                            fImporto = CLN__STD.NTSCDec(tbOrganig.Rows(0)("tb_ocosoras"))
                            ' The amount is lcm_quantda times the operator's hourly cost
                            ' tb_ocosoras, e.g. 2.5 × 30 = 75. If the TABCOPE lookup fails, the
                            ' mirror keeps whatever amount it already had.
                            dtrN("lcm_importoda") = CLN__STD.NTSCDec(dtrN("lcm_quantda")) * fImporto
                        End If
                        'In ogni caso considero la ricalcolta la nota a SINIISTRA con il centro di COSTO BENEFICIARIO DEL BENEFICIATO

                        dtrN("lcm_codcenad") = CLN__STD.NTSCStr(dtrTmp("lcm_codcena"))

                        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        'COLONNA DI COMODO PER il SALVA 
                        dtrN("bDueCentriBloc") = False
                        ' AcceptChanges leaves the mirror in Unchanged state, so it does not show
                        ' among the pending changes of dsShared.
                        dtrN.AcceptChanges()

                    Else 'se Codcenaben è settato a ZERO
                        ' A beneficiary cleared to zero drops the mirror and gives the source row
                        ' back the centre held on the mirror.
                        dtrRow = dsShared.Tables("LAVMANO").Select("xx_progorig = " & CLN__STD.NTSCInt(dtrTmp("lcm_progr")))
                        If dtrRow.Length <> 0 Then
                            dtrN = dtrRow(0)
                            dtrTmp("lcm_codcena") = dtrN("lcm_codcena")
                            'cancello il record con progr. originale
                            dsShared.Tables("LAVMANO").Rows.Remove(dtrRow(0))
                        End If
                    End If
                Else
                    Return False
                End If

            Else
                Return MyBase.RigaTestPreSalva(dtrTmp)
            End If

            Return True

        Catch ex As NTSException
            ' An NTSException is only reported, and the function then returns False.
            ThrowRemoteEvent(New NTSEventArgs("", ex.Message))
        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try
    End Function
    Public Overrides Function Delete(ByVal dtrTmp As DataRow) As Boolean
        Dim dtrRow() As DataRow = Nothing
        Try

            ' Only new rows with a beneficiary can own a mirror, so only these look for one to
            ' remove before the base delete.
            If dtrTmp("xx_stato").Equals(NEW_ROW) AndAlso CLN__STD.NTSCInt(dtrTmp("xx_codcenaben")) <> 0 Then

                'Cerco se la riga originale è già inserita
                dtrRow = dsShared.Tables("LAVMANO").Select("xx_progorig = " & CLN__STD.NTSCInt(dtrTmp("lcm_progr")))

                If dtrRow.Length <> 0 Then
                    dsShared.Tables("LAVMANO").Rows.Remove(dtrRow(0))
                End If
            End If
            Return MyBase.Delete(dtrTmp)
        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try
    End Function

    Public Overrides Sub GetTotaleOre()
        Dim dtrRiga As DataRow
        Dim dOreLavo As Decimal = 0

        Dim dtrRow() As DataRow


        Try
            ' Mirror loan rows carry xx_progorig and ordinary rows leave it null, so this filter
            ' counts each lent hour once: a 2.30 row with its loan mirror adds 2.30 to the total,
            ' not twice.
            dtrRow = dsShared.Tables("LAVMANO").Select("xx_progorig is NULL")
            For Each dtrRiga In dtrRow
                dOreLavo = SumHHmm(dOreLavo, CLN__STD.NTSCDec(dtrRiga.Item("lcm_quanthhmm")))
            Next
            dttPage.Rows(0).Item("xx_totaleore") = dOreLavo
        Catch ex As Exception
            If CLN__STD.GestErrorCallThrow() Then
                Throw New NTSException(CLN__STD.GestError(ex, Me, "", oApp.InfoError))
            End If
            ThrowRemoteEvent(New NTSEventArgs("", CLN__STD.GestError(ex, Me, "", oApp.InfoError)))
        End Try
    End Sub

End Class
