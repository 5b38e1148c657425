''' <summary>
''' A child form for viewing and editing the rows of table TABHHCO in a grid, with the data loaded
''' and saved by an entity object. Init must run first: it creates the entity at runtime, builds the
''' form's controls and initializes the entity. Load then sets up the controls, opens the dataset,
''' binds it to the grid through dcHhco, and may start a new row or select a record, depending on
''' the call parameter. Every path that could leave an edited row goes through Salva first: the save
''' button, changing grid rows, closing the form and printing.
''' </summary>
Public Class FRMARHHCO
    Inherits FRM__CHIL

    ''' <summary>
    ''' Entity created in Init by NTSIstanziaDll; opening, saving, deleting and restoring the rows
    ''' all go through it.
    ''' </summary>
    Public oCleHhco As CLEARHHCO
    ''' <summary>
    ''' Caller's parameters; Load reads strParam, where a "NUOV;" prefix starts a new row and
    ''' otherwise the text from character 6 on is a code to select.
    ''' </summary>
    Public oCallParams As CLE__CLDP
    Public dsHhco As DataSet
    ''' <summary>
    ''' Sits between the TABHHCO table and the grid; its Position and Filter tell the entity which
    ''' row to restore.
    ''' </summary>
    Public dcHhco As New BindingSource
    ''' <summary>
    ''' Values behind the read-only Moduli properties; they are set only here and no shown code
    ''' changes them.
    ''' </summary>
    Private Moduli_P As Integer = 1073741823
    Private ModuliExt_P As Integer = 1073741823
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0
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

    ''' <summary>
    ''' Returns False if the entity can't be created or its Init fails, and the form should not be
    ''' shown then. An empty Ditta falls back to oApp.Ditta. InitializeComponent runs here, so the
    ''' controls exist only after this call.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

        oMenu = Menu
        oApp = oMenu.App

        oCallParams = Param
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If

        GctlTipoDoc = ""

        InitializeComponent()

        ' The designer size becomes the minimum, so the form can grow but never shrink below its
        ' layout.
        Me.MinimumSize = Me.Size

        Dim strErr As String = ""
        Dim oEntityDll As Object = Nothing
        ' On failure the error text is shown between pipes, and Init returns before the event
        ' handler is attached or the entity is initialized.
        If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNARHHCO", "BEARHHCO", oEntityDll, strErr, False) Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128490899411166000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strErr & "|"))
            Return False
        End If
        oCleHhco = oEntityDll

        ' Menu.Remoting fills the remote server and port, which are then passed on to the entity's
        ' Init.
        bRemoting = Menu.Remoting("BNARHHCO", strRemoteServer, strRemotePort)
        ' The handler is attached before the entity's Init, so events raised during its
        ' initialization reach the form.
        AddHandler oCleHhco.RemoteEvent, AddressOf GestisciEventiEntity

        If Not oCleHhco.Init(oApp, oScript, oMenu.oCleComm, "TABHHCO", bRemoting, strRemoteServer, strRemotePort) Then
            Return False
        End If

        Return True

    End Function

    Public Overridable Sub InitControls()

        ' The False call here and the True call after the outer Try bracket the setup; the closing
        ' call runs even if setup throws.
        Me.InitControlsBeginEndInit(Me, False)

        Try

            ' A missing or unreadable image only leaves a toolbar button without a glyph; the
            ' inner Catch lets the rest of the setup continue.
            Try
                Me.tlbNuovo.Glyph = Image.FromFile(oApp.ChildImageDir & "\new.gif")
                Me.tlbSalva.Glyph = Image.FromFile(oApp.ChildImageDir & "\save.gif")
                Me.tlbCancella.Glyph = Image.FromFile(oApp.ChildImageDir & "\delete.gif")
                Me.tlbRipristina.Glyph = Image.FromFile(oApp.ChildImageDir & "\restore.gif")
                Me.tlbZoom.Glyph = Image.FromFile(oApp.ChildImageDir & "\zoom.gif")
                Me.tlbStrumenti.Glyph = Image.FromFile(oApp.ChildImageDir & "\options.gif")
                Me.tlbStampa.Glyph = Image.FromFile(oApp.ChildImageDir & "\print.gif")
                Me.tlbStampaVideo.Glyph = Image.FromFile(oApp.ChildImageDir & "\prnscreen.gif")
                Me.tlbGuida.Glyph = Image.FromFile(oApp.ChildImageDir & "\help.gif")
                Me.tlbEsci.Glyph = Image.FromFile(oApp.ChildImageDir & "\exit.gif")
            Catch ex As Exception
                'nothing
            End Try

            Me.tlbMain.NTSSetToolTip()

            Me.grvHhco.NTSSetParam(oMenu, "COLORI")

            Me.tb_codhhco.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128490899410854000, "Codice"), "0", 4)
            Me.tb_deshhco.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128490899411010000, "Descrizione"), 50, False)
            Me.tb_codhhco.NTSSetParamZoom("")

            Me.tb_deshhcoen.NTSSetParamSTR(oMenu, oApp.Tr(Me, 129495814048812210, "Descrizione Inglese"), 50, True)

            ' The script hook runs after the standard settings, so a script can override them.
            Me.NTSScriptExec("InitControls", Me)


        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
        Me.InitControlsBeginEndInit(Me, True)
    End Sub

    Public Overridable Sub FRMARHHCO_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            Me.InitControls()

            Dim bActive As Boolean
            ' Apri fills dsHhco; if it returns False the form closes from inside Load and nothing
            ' is bound.
            bActive = oCleHhco.Apri(DittaCorrente, dsHhco)
            If Not bActive Then
                Me.Close()
                Exit Sub
            End If

            Me.dcHhco.DataSource = dsHhco.Tables("TABHHCO")
            ' Marks the freshly loaded rows as unchanged before the user edits anything.
            dsHhco.AcceptChanges()

            Me.grHhco.DataSource = dcHhco

            GctlSetRoules()

            If Not oCallParams Is Nothing Then
                ' Example: strParam "NUOV;" starts a new row only if the grid allows inserts;
                ' strParam "ABCDE12" gives Mid(...,6) = "12", and the rows are scanned for the
                ' first tb_codhhco whose string equals "12". If no row matches, the position stays
                ' where binding left it.
                If Strings.Left(oCallParams.strParam, 5) = "NUOV;" Then
                    'nuova 
                    If grvHhco.NTSAllowInsert Then
                        grvHhco.NTSNuovo()
                    End If
                ElseIf Mid(oCallParams.strParam, 6) <> "" Then
                    'se si proviene dalla lista assicuriamoci che si sia posizionati sul record corretto
                    For i As Integer = 0 To dcHhco.List.Count - 1
                        If DirectCast(dcHhco(i), System.Data.DataRowView).Item("tb_codhhco").ToString = Mid(oCallParams.strParam, 6) Then
                            dcHhco.Position = i
                            Exit For
                        End If
                    Next i
                End If
            End If

            ' When FRIENDLY is set, the English description field is hidden.
            If FRIENDLY Then
                tb_deshhcoen.Visible = False
            End If

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try

    End Sub

    Public Overridable Sub FRMARHHCO_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Closing is cancelled whenever Salva returns False: the user chose Cancel, a check or
        ' save failed, or Salva threw an exception.
        If Not Me.Salva Then
            e.Cancel = True
        End If
    End Sub

    Public Overridable Sub FRMARHHCO_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' Errors while disposing are ignored because the form is already closing.
            dcHhco.Dispose()
            dsHhco.Dispose()
        Catch ex As Exception
            'nothing
        End Try
    End Sub

#Region " Gestione bottoni toolbar "

#Region " MAIN "

    Public Overridable Sub tlbNuovo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick
        Try

            Me.grvHhco.NTSNuovo()

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

    Public Overridable Sub tlbSalva_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            Me.Salva()
        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

    Public Overridable Sub tlbCancella_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick

        Try

            ' If the grid refuses the deletion, nothing is persisted; otherwise the deletion is
            ' saved at once with Salva(True), without the save prompt in the form's Salva.
            If Not Me.grvHhco.NTSDeleteRigaCorrente(Me.dcHhco, True) Then
                Exit Sub
            End If

            oCleHhco.Salva(True)

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

    Public Overridable Sub tlbRipristina_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick

        Try

            ' The Before and After grid calls bracket the entity's restore; position and filter
            ' identify the row within the filtered view.
            If Not grvHhco.NTSRipristinaRigaCorrenteBefore(Me.dcHhco, True) Then Exit Sub
            oCleHhco.Ripristina(Me.dcHhco.Position, Me.dcHhco.Filter)

            grvHhco.NTSRipristinaRigaCorrenteAfter()

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try

    End Sub

    Public Overridable Sub tlbZoom_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick

        Try

            ' Zoom proceeds only when NTSFindControlForZoom finds a control; otherwise the click
            ' does nothing.
            Dim ctl As Control = Me.NTSFindControlForZoom()

            If ctl Is Nothing Then
                Exit Sub
            End If

            Dim PATB As CLE__PATB = New CLE__PATB

            NTSCallStandardZoom()


        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try

    End Sub

    Public Overridable Sub tlbStampa_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampa.ItemClick
        'a questo punto lancio il salvataggio del record
        Try

            ' Pending edits must be saved before printing; if Salva returns False, nothing is
            ' printed. This button passes 1 and the screen-print button passes 0 as the
            ' destination.
            If Not Me.Salva() Then Exit Sub

            Me.Stampa(1)

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

    Public Overridable Sub tlbStampaVideo_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaVideo.ItemClick
        'a questo punto lancio il salvataggio del record
        Try

            If Not Me.Salva() Then Exit Sub

            Me.Stampa(0)

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Help opens by simulating an F1 key press on the focused control.
        System.Windows.Forms.SendKeys.Send("{F1}")
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Me.Close()
    End Sub

    Public Overridable Sub tlbImpostaStampante_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbImpostaStampante.ItemClick
        oMenu.ReportImposta(Me)
    End Sub

#End Region

#End Region

#Region " Gestione eventi delle griglie "

    Public Overridable Sub grvHhco_NTSBeforeRowUpdate(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles grvHhco.NTSBeforeRowUpdate
        Try

            ' Leaving an edited row runs Salva; setting e.Allow to False keeps the grid on that
            ' row when the save is cancelled or fails.
            If Not Me.Salva Then
                e.Allow = False
            End If

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

#End Region

#Region " Metodi "

    ''' <summary>
    ''' Returns True after a save, after a discard (No, where the entity restores the current row)
    ''' or on Abort, and False on Cancel or a failed check or save. If an exception occurs, it is
    ''' logged and the function ends without Return, so it yields False.
    ''' </summary>
    Public Overridable Function Salva() As Boolean

        Try
            ' Commits the value in the last edited control before the grid checks for changes.
            ValidaLastControl()

            ' The prompt result depends on whether the entity reports the record as changed.
            Dim dlgRes As DialogResult = Me.grvHhco.NTSSalvaRigaCorrente(Me.dcHhco, oCleHhco.RecordIsChanged, False)
            Select Case dlgRes
                Case DialogResult.Cancel

                    Return False
                Case DialogResult.Yes 'salva
                    If Not Me.GctlControllaOutNotEqual() Then Return False
                    If Not oCleHhco.Salva(False) Then Return False
                Case DialogResult.No 'ignora
                    oCleHhco.Ripristina(Me.dcHhco.Position, Me.dcHhco.Filter)
                Case DialogResult.Abort
            End Select

            Return True

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)

        End Try

    End Function

#End Region

#Region " Report "

    Public Overridable Sub Stampa(nDestin As Integer)

        Dim i As Integer
        Dim nRetReportPE As Integer = 0
        Dim strCrpeSelect As String = ""

        Try

            ' Limits the report to rows of the current company, with DittaCorrente placed between
            ' single quotes.
            strCrpeSelect = "{tabhhco.codditt} = '" & DittaCorrente & "'"

            ' ReportPEInit returns a two-dimensional array with one report per index of the second
            ' dimension, or Nothing when there is nothing to print.
            Dim vetReport As Object = oMenu.ReportPEInit(oApp.Ditta, Me, "BSARHHCO", "Reports1", " ", 0, nDestin, "BSARHHCO.RPT", , "GRUPPI MERCEOLOGICI")
            If vetReport Is Nothing Then Exit Sub

            ' For each report, element 0 is its handle and element 2 its formula; the formula is
            ' resolved against strCrpeSelect, set as the selection and the report is run.
            For i = LBound(vetReport, 2) To UBound(vetReport, 2)
                nRetReportPE = oMenu.PESetSelectionFormula(NTSCInt(CType(vetReport, Array).GetValue(0, i)), CrpeResolveFormula(Me, CType(CType(vetReport, Array).GetValue(2, i), String), strCrpeSelect))
                nRetReportPE = oMenu.ReportPEVai(NTSCInt(CType(vetReport, Array).GetValue(0, i)))
            Next

        Catch ex As Exception
            Dim StrErr As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try

    End Sub

#End Region

End Class
