' Shows editable rows of the HHTTRIAPPROXNEG table from dsGrin in grid grGrin through the binding
' source dcGrin, and leaves loading, saving, restoring and generation to oCleGrin. Load fills and
' binds the data, checks the warehouse code and reads the defaults for new documents, then shows
' only the per-code stock columns listed in oCleGrin.strWhereNegozi. The toolbar handlers call
' Salva, delete, restore or GeneraImpegni. Salva also runs on FormClosing, so a close is cancelled
' unless the user's choice succeeds. GeneraImpegni always saves first, then generates under a log
' and reloads the grid.
Option Strict Off
Option Explicit On

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

    Public Overridable Sub FRMORGRIN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lngI As Integer
        Dim lngJ As Integer
        Dim strStazione As String
        Dim msgErr As String
        Try
            'lancio la gestione che restituisce il dataset
            Call InitControls()
            ' If the dataset cannot be filled, the form closes before anything is bound.
            If oCleGrin.ApriGriglia(dsGrin) = False Then
                Me.Close()
                Exit Sub
            End If
            dcGrin.DataSource = dsGrin.Tables("HHTTRIAPPROXNEG")
            ' Marks the rows just loaded as unchanged, so only later grid edits count as pending
            ' changes.
            dsGrin.AcceptChanges()
            'collego datasource con form
            grGrin.DataSource = dcGrin

            lbCodMagaz.Text = NTSCStr(oCleGrin.nMagaz)
            msgErr = ""
            ' The description comes back by reference in lbDesMagaz.Text and any problem comes
            ' back in msgErr. A non-empty message shows the error and closes the form.
            oCleGrin.edMagaz_Validated(oCleGrin.nMagaz, lbDesMagaz.Text, msgErr)
            If msgErr <> "" Then
                oApp.MsgBoxErr(msgErr)
                Me.Close()
                Exit Sub
            End If
            ' Code 0 means no single warehouse, so the description is replaced. GeneraImpegni
            ' refuses to run in this case.
            If oCleGrin.nMagaz = 0 Then lbDesMagaz.Text = "Tutti i magazzini"
            lbCodGruppo.Text = NTSCStr(oCleGrin.nGruppo)

            'recupera informazioni su "new doc"
            oCleGrin.strTiporkNewDoc = "X"
            oCleGrin.nAnnoNewDoc = Year(Today)
            oCleGrin.strDataNewDoc = NTSCStr(NTSCDate(Today))
            oCleGrin.strSerieNewDoc = NTSCStr(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITB", "OPZIONI", ".", "strSerieNewDoc", " ", " ", " "))
            oCleGrin.nListinoNewDoc = NTSCInt(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITB", "OPZIONI", ".", "nListinoNewDoc", "1", " ", "1"))
            oCleGrin.nTipobfNewImp = NTSCInt(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITB", "OPZIONI", ".", "nTipobfNewDocImp", "1", " ", "1"))
            oCleGrin.nTipobfNewTra = NTSCInt(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITB", "OPZIONI", ".", "nTipobfNewDocTra", "1", " ", "1"))

            Call GctlSetRoules()

            Dim strDescr As String = ""
            'rendere visibili solo le colonne trovate con esistenze
            For lngI = 1 To 100
                grvGrin.Columns("tt_n" & lngI & "esist").Visible = False
            Next

            Dim strSplitNegozi() As String
            ' strWhereNegozi is a comma-separated list of codes. For example, "3,7" can show
            ' tt_n3esist and tt_n7esist. A code is shown only if ValCodiceDb accepts it against
            ' TABHHNE.
            strSplitNegozi = Split(oCleGrin.strWhereNegozi, ",")
            lngI = 0
            lngJ = 0
            For Each strStazione In strSplitNegozi
                lngI = NTSCInt(strStazione)

                If oCleGrin.ocldBase.ValCodiceDb(NTSCStr(lngI), DittaCorrente, "TABHHNE", "N", strDescr, Nothing, "", "", "") = True Then
                    grvGrin.Columns("tt_n" & lngI & "esist").Visible = True
                    ' lngJ flips only for accepted codes, so the shown columns alternate pale
                    ' yellow (255,255,192) and white. The order is set by code times ten: for
                    ' "3,7", column 3 is yellow at index 30 and column 7 is white at index 70.
                    If lngJ = 0 Then
                        lngJ = 1
                        grvGrin.Columns("tt_n" & lngI & "esist").AppearanceCell.BackColor = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & lngI & "esist").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 192)
                        grvGrin.Columns("tt_n" & lngI & "esist").VisibleIndex = lngI * 10
                    Else
                        lngJ = 0
                        grvGrin.Columns("tt_n" & lngI & "esist").AppearanceCell.BackColor = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & lngI & "esist").AppearanceCell.BackColor2 = Color.FromArgb(255, 255, 255)
                        grvGrin.Columns("tt_n" & lngI & "esist").VisibleIndex = lngI * 10
                    End If

                End If
            Next
            ' Index 1000 puts the total after code columns up to 99, which reach index 990.
            grvGrin.Columns("tt_totale").VisibleIndex = 1000
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Salva returns False when the user cancels or saving fails, so the window stays open. Load's
    ''' own Me.Close calls also pass through here.
    ''' </summary>
    Public Overridable Sub FRMORGRIN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.Salva() = False Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Releases the binding source and the dataset once the window is gone.
    ''' </summary>
    Public Overridable Sub FRMORGRIN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim msgErr As String
        Try
            dcGrin.Dispose()
            If Me.dsGrin Is Nothing = False Then Me.dsGrin.Dispose()
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        Dim msgErr As String
        Try
            ' Opens help by simulating an F1 keypress on the form.
            SendKeys.SendWait("{F1}")
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Dim msgErr As String
        Try
            Me.Close()
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Dim msgErr As String
        Try
            Call Salva()
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing on an empty table or when the grid's delete step returns False. Otherwise the
    ''' deletion is saved at once with oCleGrin.Salva(True), without the prompt used in Salva.
    ''' </summary>
    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
        Dim msgErr As String
        Try
            If dsGrin.Tables("HHTTRIAPPROXNEG").Rows.Count = 0 Then
                Exit Sub
            End If
            If grvGrin.NTSDeleteRigaCorrente(Me.dcGrin, True, Nothing) = False Then
                Exit Sub
            End If
            Me.oCleGrin.Salva(True)
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Dim msgErr As String
        Try
            ' The grid's before and after steps bracket oCleGrin.Ripristina, which receives the
            ' current position and filter of dcGrin.
            If grvGrin.NTSRipristinaRigaCorrenteBefore(dcGrin, True) = False Then
                Exit Sub
            End If

            Call oCleGrin.Ripristina(dcGrin.Position, dcGrin.Filter)

            grvGrin.NTSRipristinaRigaCorrenteAfter()
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbElabora_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbElabora.ItemClick
        Dim msgErr As String
        Try
            If Me.GeneraImpegni() = True Then
                oApp.MsgBoxInfo(oApp.Tr(Me, 128608590069062500, "Elaborazione completata."))
            End If
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' With no current row, returns True without asking. ValidaLastControl runs before the prompt
    ''' so that an edit still in the focused control is included. Yes checks the grid and then
    ''' saves, and a failure at either step returns False. No discards changes through Ripristina
    ''' and still returns True, so closing goes on. Cancel returns False. After an exception the
    ''' function returns the default False.
    ''' </summary>
    Public Overridable Function Salva() As Boolean
        Dim ret As Boolean
        Dim res As DialogResult
        Dim msgErr As String
        Try
            If Me.dcGrin.Position < 0 Then
                ret = True
                GoTo Fine
            End If
            Call Me.ValidaLastControl()
            res = oApp.MsgBoxInfoYesNo_DefYes("Salvare le modifiche apportate alla griglia?")
            Select Case res
                Case Windows.Forms.DialogResult.Yes
                    If Me.GctlControllaOutNotEqual() = False Then
                        ret = False
                        GoTo Fine
                    End If
                    If oCleGrin.Salva(False) = False Then
                        ret = False
                        GoTo Fine
                    End If
                Case Windows.Forms.DialogResult.No
                    oCleGrin.Ripristina(dcGrin.Position, dcGrin.Filter)
                Case Windows.Forms.DialogResult.Cancel
                    ret = False
                    GoTo Fine
            End Select
            ret = True
Fine:
            Return (ret)
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function

    Public Overridable Function GeneraImpegni() As Boolean
        Dim ret As Boolean
        Dim res As DialogResult
        Dim msgErr As String
        Dim strMsg As String = ""
        Try
            If Me.dcGrin.Position < 0 Then
                ret = True
                GoTo Fine
            End If
            ' Generation is allowed only for a single warehouse, not for code 0.
            If oCleGrin.nMagaz = 0 Then
                oApp.MsgBoxInfo("E' possibile generare gli impegni di trasferimento/cliente su magazzini singoli")
                ret = False
                GoTo Fine
            End If
            Call Me.ValidaLastControl()
            ' Saves pending edits without asking, so generation works on the stored data. A failed
            ' save stops here.
            If oCleGrin.Salva(False) = False Then
                ret = False
                GoTo Fine
            End If
            res = oApp.MsgBoxInfoYesNo_DefYes("Generare gli impegni di trasferimento/cliente con i dati presenti in griglia?")

            Select Case res
                Case Windows.Forms.DialogResult.Yes
                    Me.Cursor = Cursors.WaitCursor
                    ' If logging cannot start, the cursor is reset here because the inner Finally
                    ' has not been entered yet.
                    If oCleGrin.LogStart("BNORSITB", "GENERA RI-APPROVVIGIONAMENTI NEGOZI") = False Then
                        Me.Cursor = Cursors.Default
                        Return False
                    End If
                    Try
                        ' On failure, the jump to Fine runs the Finally first and skips the grid
                        ' reload.
                        If oCleGrin.GeneraImpegni(strMsg) = False Then
                            ret = False
                            GoTo Fine
                        End If
                        ' The returned messages are written to the log, and the user may open the
                        ' log file in notepad.
                        Call oCleGrin.LogWrite(strMsg, True)
                        If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 129151177987128906, "Esistono dei messaggi nel file di log. Visualizzare il file?")) = Windows.Forms.DialogResult.Yes Then
                            Call NTSProcessStart("notepad", oCleGrin.LogFileName)
                        End If
                    Finally
                        ' Runs on success, failure or exception, so the wait cursor and the open
                        ' log never outlive generation.
                        Me.Cursor = Cursors.Default
                        Call oCleGrin.LogStop()
                    End Try

                    'ricarica i dati nella griglia
                    Call oCleGrin.ApriGriglia(dsGrin)
                    ' Rebinds the refreshed data and resets the change baseline exactly as Load
                    ' does.
                    dcGrin.DataSource = dsGrin.Tables("HHTTRIAPPROXNEG")
                    dsGrin.AcceptChanges()
                    grGrin.DataSource = dcGrin
                ' Every answer other than Yes returns False, so tlbElabora shows no completion
                ' message.
                Case Windows.Forms.DialogResult.No
                    ret = False
                    GoTo Fine
                Case Windows.Forms.DialogResult.Cancel
                    ret = False
                    GoTo Fine
                Case Windows.Forms.DialogResult.Abort
                    ret = False
                    GoTo Fine
            End Select
            ret = True
Fine:
            Return (ret)
        Catch ex As Exception
            msgErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function
End Class
