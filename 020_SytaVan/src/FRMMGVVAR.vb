' Edits the VALHHNE detail rows (group code, reorder type, quantity) of one record held by a
' CLEARHHNE entity. Init stores the menu, app and parameters and builds the controls, and
' InitEntity must then supply the entity before the form loads, because Load reads oCleTvar. On
' Load, InitControls configures the toolbar and columns, VvarApri fills dsVvar, and the grid binds
' to its VALHHNE table through dcVvar. Toolbar and grid events send deletes, restores and saves to
' the entity's Vvar methods. Salva is the shared save path for the save button, for leaving an
' edited row and for closing the form.
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports SytaVan.CLE__CLDP

Public Class FRMMGVVAR

    ''' <summary>
    ''' Call parameters received by Init.
    ''' </summary>
    Public oCallParams As CLE__CLDP
    ''' <summary>
    ''' Entity that opens, saves and restores the rows; set by InitEntity and needed by Load, Salva
    ''' and every toolbar action.
    ''' </summary>
    Public oCleTvar As CLEARHHNE
    ''' <summary>
    ''' Filled by oCleTvar.VvarApri during Load; its VALHHNE table is the grid's data.
    ''' </summary>
    Public dsVvar As DataSet
    ''' <summary>
    ''' Binding source between VALHHNE and the grid; its Position and Filter tell VvarRipristina
    ''' which rows to restore.
    ''' </summary>
    Public dcVvar As New BindingSource

#Region " Init "
    ''' <summary>
    ''' Must run before the form is shown: it sets oApp, which InitControls and every error handler
    ''' use, and it creates the controls.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, _
                         ByRef Param As CLE__CLDP, _
                         Optional ByVal Ditta As String = "", _
                         Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param
        ' An empty Ditta falls back to the application's current company.
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If

        '== setto le variabili che non sono settate e non sono gestite dall'entity ==  
        GctlTipoDoc = ""
        '== inizializzo controlli 
        InitializeComponent()


        '== setto la size minimale pari al documento ridimensionato (max risoluzione)
        Me.MinimumSize = Me.Size

        ' Init returns True whenever it completes; an exception reaches the caller instead.
        Init = True

    End Function

    ''' <summary>
    ''' Stores the entity and subscribes GestisciEventiEntity to its RemoteEvent; calling this twice
    ''' adds a second handler.
    ''' </summary>
    Public Overridable Sub InitEntity(ByRef cleTvar As CLEARHHNE)
        oCleTvar = cleTvar
        AddHandler oCleTvar.RemoteEvent, AddressOf Me.GestisciEventiEntity
    End Sub

    Public Overridable Sub InitControls()

        Dim dt As DataTable
        Me.InitControlsBeginEndInit(Me, False)
        Try
            '=== Carico le immagini per la toolbar 
            Try
                ' A missing or unreadable image file is ignored, and the button just keeps no
                ' glyph.
                tlbNuovo.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\new.gif")
                tlbSalva.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\save.gif")
                tlbCancella.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\delete.gif")
                tlbRipristina.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\restore.gif")
                tlbGuida.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\help.gif")
                tlbEsci.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\exit.gif")
            Catch ex As Exception
            End Try
            '=== inizializzo tooltip 
            tlbMain.NTSSetToolTip()

            '== inizializzo i componenti di una griglia 
            grvVvar.NTSSetParam(oMenu, "DETTAGLIO NEGOZIO")

            '== inizializzo colonne griglia righe
            ne_gruppo.NTSSetParamNUMTabe( _
                oMenu, _
                oApp.Tr(Me, _
                    128399366052182000, _
                    "Codice gruppo"), _
                173)

            ' Lookup table for the reorder combo: the row stores cod ("S" or "V") and the user
            ' sees val ("Sottoscorta" or "Venduto").
            dt = New DataTable
            dt.Columns.Add("cod", GetType(String))
            dt.Columns.Add("val", GetType(String))
            dt.Rows.Add(New Object() {"S", "Sottoscorta"})
            dt.Rows.Add(New Object() {"V", "Venduto"})

            ne_polrio.NTSSetParamCMB( _
                oMenu, _
                oApp.Tr(Me, _
                    129055179500095705, _
                    "Tipo Riordino"), dt, "val", "cod")

            ne_quant.NTSSetParamNUM( _
                oMenu, _
                oApp.Tr(Me,
                    128230023470389312,
                    "Quantità"),
                "0", 9)

            ' Runs any form script registered for InitControls after the standard column setup.
            Me.NTSScriptExec("InitControls", Me, Nothing)

        Catch ex As Exception
            ' Errors are logged and shown through GestError, and execution still reaches the
            ' closing bracket below.
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

        Me.InitControlsBeginEndInit(Me, True)

    End Sub
#End Region

#Region " Gestione eventi griglie e relazioni fra di esse "
    ''' <summary>
    ''' Order matters here: controls are configured, data is opened, and only then is the grid
    ''' bound.
    ''' </summary>
    Public Overridable Sub FRMMGVVAR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            '=== inizializzo controlli 
            InitControls()

            ' Appends the entity's code and description to the window title.
            Me.Text = Me.Text & " - " & oCleTvar.strCodVari & " " & oCleTvar.strDesVari

            ' When VvarApri reports failure the form is asked to close.
            If Not oCleTvar.VvarApri(dsVvar) Then Me.Close()

            'Imposto il datasource della griglia
            dcVvar.DataSource = dsVvar.Tables("VALHHNE")
            ' Marks every loaded row Unchanged, so later change checks only see the user's edits.
            dsVvar.AcceptChanges()
            grVvar.DataSource = dcVvar

            GctlSetRoules()

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Sub

    ''' <summary>
    ''' Closing is cancelled whenever Salva returns False, for instance when the user answers Cancel
    ''' or validation or saving fails.
    ''' </summary>
    Public Overridable Sub FRMMGVVAR_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Me.Salva() Then e.Cancel = True
    End Sub

    Public Overridable Sub FRMMGVVAR_FormClosed(ByVal sender As System.Object, _
                                            ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try

            ' Releases the binding source and the dataset once the form has closed; errors during
            ' disposal are ignored.
            dcVvar.Dispose()

            If Not dsVvar Is Nothing Then
                dsVvar.Dispose()
            End If

        Catch ex As Exception
        End Try

    End Sub
#End Region

#Region " Gestione Eventi Navigator "
    Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick
        Try
            ' Adds a new empty row through the grid's standard new-row handling.
            grvVvar.NTSNuovo("")
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            Me.Salva()
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
        Dim dtrRigaCancellata As DataRow = Nothing
        Try

            '== gestione standard per cancellazione 
            If grvVvar.NTSGetCurrentDataRow Is Nothing Then Exit Sub
            ' The focused row is found by its ne_gruppo value. Only after it has been marked
            ' deleted is the detached copy passed to VvarSalva with True, which removes it from
            ' the database.
            If Not MyDeleteRigaCorrente(NTSCStr(grvVvar.NTSGetCurrentDataRow("ne_gruppo")), dtrRigaCancellata) Then Exit Sub

            '== Invoco la funzione di cancellazione sulla base dati  
            oCleTvar.VvarSalva(True, dtrRigaCancellata)

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Marks the first VALHHNE row whose ne_gruppo matches as deleted and returns a copy of it
    ''' through dtrRigaCancellata. With no match, dtrElem(0) throws, the error is shown, and the
    ''' result is False.
    ''' </summary>
    Public Overridable Function MyDeleteRigaCorrente(ByVal strValvar As String, _
                                                     ByRef dtrRigaCancellata As DataRow) As Boolean
        Dim dtrElem() As DataRow
        Dim dt As New DataTable
        Try

            If Not grvVvar.NTSAllowDelete Then
                oApp.MsgBoxErr(oApp.Tr(Me, 127791222121875347, "L'utente non è abilitato a cancellare righe nella griglia"))
                Return False
            End If

            'Recupero le righe da cancellare
            dtrElem = Me.dsVvar.Tables("VALHHNE").Select("ne_gruppo = " & CStrSQL(strValvar))

            'Copio la riga in una tabella clonata in modo da avere una riga con stato "DataRowState.Unchanged" 
            dt = dtrElem(0).Table.Clone()
            ' A row's current values can't be read after Delete, so the values are copied into a
            ' new row in a cloned table. AcceptChanges then gives that row the Unchanged state.
            dt.Rows.Add(dt.NewRow)
            dt.Rows(0).ItemArray = dtrElem(0).ItemArray
            dtrRigaCancellata = dt.Rows(0)
            dtrRigaCancellata.AcceptChanges()

            'Cancello la riga
            dtrElem(0).Delete()

            'Infine, Notifico l'avvenuta cancellazione 
            Return True

        Catch ex As Exception
            oApp.MsgBoxErr(oApp.Tr(Me, 127791222122031250, "Errore in NTSDeleteRigaCorrente: |" & ex.Message & "|"))
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The grid's pre-check can stop the restore. Otherwise the entity reloads the rows for the
    ''' current position and filter, and the grid runs its standard after-restore handling.
    ''' </summary>
    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Try

            If Not grvVvar.NTSRipristinaRigaCorrenteBefore(dcVvar, True) Then Exit Sub

            'Invoco la funzione di ripristino sulla base di dati
            oCleTvar.VvarRipristina(dcVvar.Position, dcVvar.Filter)

            'gestione standard 
            grvVvar.NTSRipristinaRigaCorrenteAfter()

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub


    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        SendKeys.Send("{F1}")
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Me.Close()
    End Sub
#End Region

#Region " Gestione degli eventi della Griglia "

    ''' <summary>
    ''' With no row or a newly added row, GctlSetVisEnab is called on ne_gruppo with False; on a
    ''' stored row the group code is disabled so its key stays fixed.
    ''' </summary>
    Public Overridable Sub grvVvar_NTSFocusedRowChanged(ByVal sender As Object, _
                                          ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) _
                                          Handles grvVvar.NTSFocusedRowChanged
        Try
            If grvVvar.NTSGetCurrentDataRow Is Nothing Then
                GctlSetVisEnab(ne_gruppo, False)
            ElseIf grvVvar.NTSGetCurrentDataRow.RowState = DataRowState.Added Then
                GctlSetVisEnab(ne_gruppo, False)
            Else
                ne_gruppo.Enabled = False
            End If

        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving an edited row triggers Salva; a False result keeps the row from being committed.
    ''' </summary>
    Public Overridable Sub grvVvar_NTSBeforeRowUpdate(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles grvVvar.NTSBeforeRowUpdate
        Try
            If Not Me.Salva() Then
                e.Allow = False
            End If
        Catch ex As Exception
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

#Region " Funzioni per interrogazione e salvataggio dei dati "
    '== attende un salvataggio da parte dell'operatore ==
    Public Overridable Function Salva() As Boolean

        Try

            'Chiudo l'ultimo controllo attivo
            ValidaLastControl()

            ' The grid asks the user how to handle the current row, using the entity's
            ' VvarRecordIsChanged flag, and returns a DialogResult.
            Select Case grvVvar.NTSSalvaRigaCorrente(dcVvar, oCleTvar.VvarRecordIsChanged, False)

                ' Yes: the grid is first checked by GctlControllaOutNotEqual, then all pending
                ' changes are saved; either failing returns False.
                Case DialogResult.Yes

                    'Controllo il contenuto della griglia
                    If Not GctlControllaOutNotEqual() Then Return False

                    'Salva la tabella
                    If Not oCleTvar.VvarSalva(False, Nothing) Then Return False

                ' No: the user's edits are dropped by reloading the rows through VvarRipristina.
                Case DialogResult.No

                    'Eseguo il ripristino
                    oCleTvar.VvarRipristina(dcVvar.Position, dcVvar.Filter)

                Case DialogResult.Cancel

                    Return False

                ' Abort does nothing and falls through to return True.
                Case DialogResult.Abort

            End Select

            Return True

        Catch ex As Exception
            ' After an exception no Return runs, so the function yields the Boolean default,
            ' False, which blocks the row update or the close.
            Dim strErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

#End Region

End Class
