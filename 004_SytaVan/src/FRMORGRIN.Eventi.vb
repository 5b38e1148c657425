' Shows the rows of table HHTTRIASSORTXNEG in a grid with a six-column block per store, and lets
' the user save, delete and restore rows and run the oCleGrin.GeneraImpegni step. Load opens the
' data through oCleGrin.ApriGriglia and fills the warehouse labels and new-document defaults. It
' then hides every store block and shows only the stores listed in oCleGrin.strWhereNegozi that
' pass a table lookup. oCleGrin holds the shared state (warehouse, group, store list, new-document
' settings) and does the persistence, while dsGrin is bound to grGrin through dcGrin. Closing the
' form and the toolbar save both go through Salva, and GeneraImpegni saves first and rereads the
' grid afterwards.
#Region " Imports "

Imports System.Math
Imports System.IO
Imports System.data
Imports system.Data.SqlClient
Imports SytaVan.CLA__STD
Imports SytaVan.CLN__STD
Imports SytaVan.CLDB__CHIL
Imports SytaVan.CLDB__GEAR
Imports SytaVan.CLE__BASE
Imports SytaVan.CLE__CHIL
Imports SytaVan.CLE__APP
Imports SytaVan.COMMONMDI
Imports SytaVan.CLME__MENU
Imports SytaVan.GSTH__MENU

#End Region

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region " Dichiarazioni "

#End Region

    ' Metodo Load ---------------------------------------------------------------
    '
    Public Overridable Sub FRMORGRIN_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim strErrore As String
        Dim oEx As Exception
        Dim nNegozio As Integer

        ' Any exception thrown below is logged through GestError instead of being propagated.
        Try

            InitControls()

            ' If the grid data cannot be opened, the form closes before anything is bound.
            If Not oCleGrin.ApriGriglia(dsGrin) Then
                Me.Close()
                Exit Sub
            End If
            ' The binding order is: table into dcGrin, then AcceptChanges so the loaded rows count
            ' as unchanged, then dcGrin into the grid. GeneraImpegni repeats this sequence after
            ' rereading.
            dcGrin.DataSource = dsGrin.Tables("HHTTRIASSORTXNEG")
            dsGrin.AcceptChanges()
            grGrin.DataSource = dcGrin


            lbCodMagaz.Text = NTSCStr(oCleGrin.nMagaz)
            strErrore = ""
            ' edMagaz_Validated fills lbDesMagaz.Text for the warehouse and reports problems
            ' through strErrore. Any non-empty error closes the form.
            oCleGrin.edMagaz_Validated(oCleGrin.nMagaz, lbDesMagaz.Text, strErrore)
            If strErrore <> "" Then
                oApp.MsgBoxErr(strErrore)
                Me.Close()
                Exit Sub
            End If
            ' Warehouse 0 stands for all warehouses, so its label is overwritten here.
            If oCleGrin.nMagaz = 0 Then
                lbDesMagaz.Text = "Tutti i magazzini"
            End If

            lbCodGruppo.Text = NTSCStr(oCleGrin.nGruppo)

            ' These are defaults for documents created later by oCleGrin: type X, the current year
            ' and date, and series, listino and two tipobf values read from the company settings
            ' under BSARSITC/OPZIONI.
            oCleGrin.strTiporkNewDoc = "X"
            oCleGrin.nAnnoNewDoc = Year(Today)
            oCleGrin.strDataNewDoc = NTSCStr(NTSCDate(Today))
            oCleGrin.strSerieNewDoc = NTSCStr(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITC", "OPZIONI", ".", "strSerieNewDoc", " ", " ", " "))
            oCleGrin.nListinoNewDoc = NTSCInt(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITC", "OPZIONI", ".", "nListinoNewDoc", "1", " ", "1"))
            oCleGrin.nTipobfNewImp = NTSCInt(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITC", "OPZIONI", ".", "nTipobfNewDocImp", "1", " ", "1"))
            oCleGrin.nTipobfNewTra = NTSCInt(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITC", "OPZIONI", ".", "nTipobfNewDocTra", "1", " ", "1"))

            GctlSetRoules()

            strErrore = ""
            ' Every store block from 1 to 100 is hidden first, so the grid must define all six
            ' tt_n<number><suffix> columns for each of those numbers. Only validated stores are
            ' shown again below.
            For i = 1 To 100
                grvGrin.Columns("tt_n" & i & "descr").Visible = False
                grvGrin.Columns("tt_n" & i & "polrio").Visible = False
                grvGrin.Columns("tt_n" & i & "quantgruppo").Visible = False
                grvGrin.Columns("tt_n" & i & "esist").Visible = False
                grvGrin.Columns("tt_n" & i & "vend").Visible = False
                grvGrin.Columns("tt_n" & i & "quant").Visible = False
            Next

            'valorizzo manualmente i campi della griglia
            Dim arr() As String
            Dim negozio As String
            Dim cont As Integer

            ' strWhereNegozi is a comma-separated list of store numbers. For example, "3,12"
            ' selects the column blocks tt_n3… and tt_n12….
            arr = Split(oCleGrin.strWhereNegozi, ",")
            i = 0
            cont = 0
            For Each negozio In arr
                nNegozio = NTSCInt(negozio)
                ' ValCodiceDb checks the store code against TABHHNE. On success, the text it
                ' leaves in strErrore becomes the header of that store's description column.
                ' Stores that fail stay hidden.
                If oCleGrin.ocldBase.ValCodiceDb(NTSCStr(nNegozio) _
                    , DittaCorrente _
                    , "TABHHNE" _
                    , "N" _
                    , strErrore _
                    , Nothing _
                    , "" _
                    , "" _
                    , "" _
                    ) Then

                    grvGrin.Columns("tt_n" & nNegozio & "polrio").Visible = True
                    grvGrin.Columns("tt_n" & nNegozio & "quantgruppo").Visible = True
                    grvGrin.Columns("tt_n" & nNegozio & "esist").Visible = True
                    grvGrin.Columns("tt_n" & nNegozio & "vend").Visible = True
                    grvGrin.Columns("tt_n" & nNegozio & "quant").Visible = True
                    'imposto il nome del negozio nell'header della descrizione articolo rispetto al negozio
                    grvGrin.Columns("tt_n" & nNegozio & "descr").Visible = True
                    grvGrin.Columns("tt_n" & nNegozio & "descr").Caption = strErrore
                    ' cont flips on each validated store, so the blocks alternate light yellow and
                    ' white. With stores 3, 7 and 12 all valid, 3 is yellow, 7 white and 12
                    ' yellow. Invalid stores do not flip it.
                    If cont = 0 Then
                        cont = 1

                        grvGrin.Columns("tt_n" & nNegozio & "descr").AppearanceCell.BackColor = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "descr").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "polrio").AppearanceCell.BackColor = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "polrio").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "quantgruppo").AppearanceCell.BackColor = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "quantgruppo").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "esist").AppearanceCell.BackColor = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "esist").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "vend").AppearanceCell.BackColor = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "vend").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "quant").AppearanceCell.BackColor = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & nNegozio & "quant").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 192)

                        ' Positions come from the store number, not from the position in the list.
                        ' Store 12 is given indexes 120 to 125 and store 3 is given 30 to 35.
                        grvGrin.Columns("tt_n" & nNegozio & "descr").VisibleIndex = (nNegozio * 10)
                        grvGrin.Columns("tt_n" & nNegozio & "polrio").VisibleIndex = (nNegozio * 10) + 1
                        grvGrin.Columns("tt_n" & nNegozio & "quantgruppo").VisibleIndex = (nNegozio * 10) + 2
                        grvGrin.Columns("tt_n" & nNegozio & "esist").VisibleIndex = (nNegozio * 10) + 3
                        grvGrin.Columns("tt_n" & nNegozio & "vend").VisibleIndex = (nNegozio * 10) + 4
                        grvGrin.Columns("tt_n" & nNegozio & "quant").VisibleIndex = (nNegozio * 10) + 5

                    Else
                        cont = 0

                        grvGrin.Columns("tt_n" & nNegozio & "descr").AppearanceCell.BackColor = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "descr").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "polrio").AppearanceCell.BackColor = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "polrio").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "quantgruppo").AppearanceCell.BackColor = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "quantgruppo").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "esist").AppearanceCell.BackColor = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "esist").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "vend").AppearanceCell.BackColor = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "vend").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "quant").AppearanceCell.BackColor = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & nNegozio & "quant").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 255)

                        grvGrin.Columns("tt_n" & nNegozio & "descr").VisibleIndex = (nNegozio * 10)
                        grvGrin.Columns("tt_n" & nNegozio & "polrio").VisibleIndex = (nNegozio * 10) + 1
                        grvGrin.Columns("tt_n" & nNegozio & "quantgruppo").VisibleIndex = (nNegozio * 10) + 2
                        grvGrin.Columns("tt_n" & nNegozio & "esist").VisibleIndex = (nNegozio * 10) + 3
                        grvGrin.Columns("tt_n" & nNegozio & "vend").VisibleIndex = (nNegozio * 10) + 4
                        grvGrin.Columns("tt_n" & nNegozio & "quant").VisibleIndex = (nNegozio * 10) + 5

                    End If

                End If

            Next

            'rimetto in posizione accettabile il totale
            grvGrin.Columns("tt_totale").VisibleIndex = 1000

        Catch ex As Exception
            ' The error is reported, but the form is not closed here, so it can stay open with a
            ' partly configured grid.
            oEx = ex
            strErrore = GestError(oEx, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Sub
    ' Metodo validazione ---------------------------------------------------------
    '
    Public Overridable Sub FRMORGRIN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Salva returns False when the user cancels or a check fails, which keeps the form open.
        ' It returns True at once when there is no current row.
        If Not Salva() Then
            e.Cancel = True
        End If

    End Sub
    ' Metodo FormClosed ---------------------------------------------------------
    '
    Public Overridable Sub FRMORGRIN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim ex As Exception
        Dim strErrore As String

        Try
            ' Releases the binding source before the data set it was bound to.
            dcGrin.Dispose()
            If dsGrin IsNot Nothing Then
                dsGrin.Dispose()
            End If
        Catch ex
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    ' Metodo tlbGuida_ItemClick ------------------------------------------------
    '
    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        Try
            ' Sends F1 so the same help handling as the keyboard key runs.
            SendKeys.SendWait("{F1}")
        Catch ex As Exception
            Dim strErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ' Metodo tlbEsci_ItemClick -------------------------------------------------
    '
    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick

        Try
            ' Close raises FormClosing, so the save prompt from Salva appears here too.
            Me.Close()
        Catch ex As Exception
            Dim strErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    ' Metodo tlbSalva_ItemClick ------------------------------------------------
    '
    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick

        Try
            ' The Boolean result is not used here. It only matters to FormClosing.
            Salva()
        Catch ex As Exception
            Dim strErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    ' Metodo tlbCancella_ItemClick ------------------------------------------------
    '
    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick

        Try
            ' An empty table has nothing to delete.
            If dsGrin.Tables("HHTTRIASSORTXNEG").Rows.Count = 0 Then
                Exit Sub
            End If
            ' If the grid does not delete the current row, nothing is saved.
            If Not grvGrin.NTSDeleteRigaCorrente(dcGrin, True, Nothing) Then
                Exit Sub
            End If
            ' Salva(True) runs immediately, so the deletion is persisted without the prompt used
            ' by the form's own Salva.
            oCleGrin.Salva(True)
        Catch ex As Exception
            Dim strErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    ' Metodo tlbRipristina_ItemClick ---------------------------------------------
    '
    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick

        Try
            ' Before and After wrap oCleGrin.Ripristina, which receives the current position and
            ' filter of dcGrin. If Before returns False, no restore happens.
            If Not grvGrin.NTSRipristinaRigaCorrenteBefore(dcGrin, True) Then Return
            oCleGrin.Ripristina(dcGrin.Position, dcGrin.Filter)
            grvGrin.NTSRipristinaRigaCorrenteAfter()
        Catch ex As Exception
            Dim strErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    ' Metodo tlbElabora_ItemClick ---------------------------------------------
    ' 
    Public Overridable Sub tlbElabora_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbElabora.ItemClick

        Try
            ' The completion message appears only when GeneraImpegni returns True, which includes
            ' the empty-grid case where nothing was generated.
            If GeneraImpegni() Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128608590069062500, "Elaborazione completata."))
            End If
        Catch ex As Exception
            Dim strErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub
    ' Metodo Salva ------------------------------------------------------------------------
    '
    Public Overridable Function Salva() As Boolean

        Dim rc As DialogResult
        Dim ex As Exception
        Dim strErrore As String

        Try

            ' No current row means nothing bound to save, so closing may proceed.
            If dcGrin.Position < 0 Then
                Salva = True
                Exit Function
            End If

            ' Commits the value of the control still being edited so it is included in the save.
            ValidaLastControl()

            ' The question is asked whenever there is a current row, whether or not anything
            ' changed.
            rc = oApp.MsgBoxInfoYesNo_DefYes("Salvare le modifiche apportate alla griglia?")
            Select Case rc
                Case Windows.Forms.DialogResult.Yes
                    ' Yes: GctlControllaOutNotEqual checks first, then oCleGrin.Salva(False)
                    ' writes. A False from either returns False, which cancels the close when
                    ' called from FormClosing.
                    If Not GctlControllaOutNotEqual() Then Return False
                    If Not oCleGrin.Salva(False) Then Return False
                Case Windows.Forms.DialogResult.No
                    ' No: discards the changes through Ripristina and still returns True, so the
                    ' form can close.
                    oCleGrin.Ripristina(dcGrin.Position, dcGrin.Filter)
                Case Windows.Forms.DialogResult.Cancel
                    Salva = False
                    Exit Function
                ' Abort has no branch of its own and falls through to return True.
                Case Windows.Forms.DialogResult.Abort
            End Select

            Salva = True

        Catch ex
            ' After an exception the function returns its default False, which keeps the form open
            ' when called from FormClosing.
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

    ' Metodo GeneraImpegni ------------------------------------------------------------------------
    '
    Public Overridable Function GeneraImpegni() As Boolean

        ' Starts as False so every early Return and any exception report failure.
        GeneraImpegni = False

        Dim rc As DialogResult
        Dim ex As Exception
        Dim strErrore As String
        Dim strMexLog As String = ""
        Dim bLogAperto As Boolean = False

        Try

            ' With no current row it returns True without doing anything, so tlbElabora still
            ' shows its completion message.
            If dcGrin.Position < 0 Then
                GeneraImpegni = True
                Exit Function
            End If

            ' Controlli che nella griglia sia selezionato un singolo magazzino
            If oCleGrin.nMagaz = 0 Then
                oApp.MsgBoxInfo("E' possibile generare gli impegni di trasferimento/cliente su magazzini singoli")
                Return False
            End If

            ' Controllo che la cella corrente sia stata validata rispetto a tutto il contesto della griglia
            ValidaLastControl()

            ' Controlli di merito eseguiti con il salva
            If Not oCleGrin.Salva(False) Then Return False

            ' The grid was already written by oCleGrin.Salva(False) above, so answering No leaves
            ' the data saved but generates nothing.
            rc = oApp.MsgBoxInfoYesNo_DefYes("Generare gli impegni di trasferimento/cliente con i dati presenti in griglia?")
            Select Case rc
                Case Windows.Forms.DialogResult.Yes
                    Me.Cursor = Cursors.WaitCursor
                    ' If the log cannot be opened, the method stops before any generation. From
                    ' here on, bLogAperto tells Finally to stop the log if a later step fails or
                    ' throws.
                    If Not oCleGrin.LogStart("BNORSITC", "GENERA RI-ASSORTIMENTO NEGOZI") Then
                        Return False
                    End If
                    bLogAperto = True
                    ' oCleGrin.GeneraImpegni collects its messages in strMexLog, which LogWrite
                    ' then writes to the log.
                    If Not oCleGrin.GeneraImpegni(strMexLog) Then
                        Return False
                    End If
                    oCleGrin.LogWrite(strMexLog, True)
                    ' The question is asked after every successful run. Yes opens LogFileName in
                    ' notepad.
                    If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 129151177987128906, "Esistono dei messaggi nel file di log. Visualizzare il file?")) = Windows.Forms.DialogResult.Yes Then
                        NTSProcessStart("notepad", oCleGrin.LogFileName)
                    End If
                    Me.Cursor = Cursors.Default
                    oCleGrin.LogStop()
                    ' Cleared after LogStop so Finally does not stop the log a second time.
                    bLogAperto = False

                    ' Rilettura della griglia
                    oCleGrin.ApriGriglia(dsGrin)
                    ' Same bind sequence as Load, so the grid shows the rows as reread after
                    ' generation.
                    dcGrin.DataSource = dsGrin.Tables("HHTTRIASSORTXNEG")
                    dsGrin.AcceptChanges()
                    grGrin.DataSource = dcGrin

                Case Windows.Forms.DialogResult.No
                    Return False
                Case Windows.Forms.DialogResult.Cancel
                    Return False
                Case Windows.Forms.DialogResult.Abort
                    Return False
            End Select

            GeneraImpegni = True

        Catch ex
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' Restores the cursor on every exit path, including the early Returns after WaitCursor
            ' was set.
            Me.Cursor = Cursors.Default
            If bLogAperto Then oCleGrin.LogStop()
        End Try

    End Function

End Class
