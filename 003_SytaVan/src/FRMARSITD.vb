' A child form that creates a backend entity, fills a group and date range from it, and on the
' grid-print button either keeps an existing session or runs new processing before showing a modal
' FRMORGRIN on that same entity. Init must run first, because it loads the entity from a DLL,
' hooks its remote events and initialises it, and every later handler uses oCleSitd. On Load,
' InitEntity reads defaults from the entity into the edit fields, and InitControls then sets up
' the toolbar and field parameters. Exceptions in the handlers go to GestError rather than up to
' the caller.
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP
Public Class FRMARSITD
    Inherits FRM__CHIL

    ''' <summary>
    ''' Backing field for the read-only Moduli property, starting at 2, while the other five start
    ''' at 0. No code in this class assigns any of them after that.
    ''' </summary>
    Private Moduli_P As Integer = 2
    Private ModuliExt_P As Integer = 0
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0

    Public oCallParams As CLE__CLDP

    ' Proprietà personalizzate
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

    Public Shadows Function Init(ByRef Menu As CLE__MENU, _
                            ByRef Param As CLE__CLDP, _
                            Optional ByVal Ditta As String = "", _
                            Optional ByRef SharedControls As CLE__EVNT = Nothing _
                           ) As Boolean

        Dim strErrore As String
        Dim objEntity As Object
        Dim NomeDll As String

        ' The menu, app and call parameters are stored before InitializeComponent, and the entity
        ' and the modal form opened later use them.
        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param

        ' An explicit Ditta argument takes priority, and an empty string falls back to the
        ' application's current Ditta.
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If

        GctlTipoDoc = ""

        InitializeComponent()
        ' Set after InitializeComponent, so the form cannot be resized below its designed size.
        MinimumSize = Size

        strErrore = ""
        objEntity = Nothing
        NomeDll = "BEARSITD"
        ' NTSIstanziaDll fills objEntity and strErrore by reference. On failure the error text is
        ' shown and Init returns False, so no entity exists.
        If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNARSITD", NomeDll, objEntity, strErrore, False, "", "") Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128534975466065282, "ERRORE in fase di creazione Entity:" & vbCrLf) & strErrore)
            Return False
        End If

        oCleSitd = objEntity

        '*** GESTIONE REMOTING
        bRemoting = Menu.Remoting(NomeDll, strRemoteServer, strRemotePort)
        ' The event handler is attached before the entity is initialised.
        AddHandler oCleSitd.RemoteEvent, AddressOf GestisciEventiEntity

        ' inizializzo entity

        If Not oCleSitd.Init(oApp, oScript, oMenu.oCleComm, "HHTTRIASSORTXNEG", bRemoting, strRemoteServer, strRemotePort) Then
            Return False
        End If

        Return True

    End Function

    Public Overloads Overridable Sub InitControls()
        Dim i As Integer
        Dim ex As Exception
        Dim strErrore As String

        ' Called with False before setup and True after it, so the setup runs between the two
        ' calls.
        InitControlsBeginEndInit(Me, False)

        i = 0

        Try
            ' This inner Try ignores a missing or unreadable image file, so the tooltips and field
            ' setup still run.
            Try
                tlbStampa.Glyph = Image.FromFile(oApp.ChildImageDir & "\print.gif")
                tlbStampaVideo.Glyph = Image.FromFile(oApp.ChildImageDir & "\prnscreen.gif")
                tlbStampaGriglia.Glyph = Image.FromFile(oApp.ChildImageDir & "\prngrid.gif")
                tlbZoom.Glyph = Image.FromFile(oApp.ChildImageDir & "\zoom.gif")
                tlbGuida.Glyph = Image.FromFile(oApp.ChildImageDir & "\help.gif")
                tlbEsci.Glyph = Image.FromFile(oApp.ChildImageDir & "\exit.gif")
            Catch ex
            End Try

            tlbMain.NTSSetToolTip()

            edGruppo.NTSSetParam(oMenu, oApp.Tr(Me, 128535054427066016, "Codice gruppo"), "#")
            edAData.NTSSetParam(oMenu, oApp.Tr(Me, 128535054429409181, "A data"), False)
            edDaData.NTSSetParam(oMenu, oApp.Tr(Me, 128535054429565392, "Da data"), False)
            NTSScriptExec("InitControls", Me, Nothing)

        Catch ex
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

        InitControlsBeginEndInit(Me, True)

    End Sub

    Public Overridable Function InitEntity() As Boolean

        ' Because this is a Function, an exception goes to GestError and the function then returns
        ' the default False, which makes Load close the form.
        Try

            If Not oCleSitd.InitEntity Then
                Return False
            End If

            ' The start date is fixed at 01/01/1900, while the end date and group come from the
            ' entity's InitEntity.
            edDaData.Text = NTSCStr("01/01/1900")

            edAData.Text = NTSCStr(oCleSitd.dtAData)
            edGruppo.Text = NTSCStr(oCleSitd.nGruppo)

            Return True

        Catch ex As Exception

            Dim strErrore As String

            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Function

    Public Overridable Sub FRMARSITD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strErrore As String

        Try
            ' If the entity fails to initialise, the form closes before any controls are set up.
            If Not InitEntity() Then
                Close()
                Exit Sub
            End If
            InitControls()
            GctlSetRoules()

        Catch ex As Exception
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub FRMARSITD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        Dim strErrore As String

        Try

        Catch ex As Exception
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public oCleSitd As CLEARSITD

    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick

        Dim DbServer As String
        Dim DbPassword As String

        DbServer = ""
        DbPassword = ""

        Try
            Dim PathDitte As CLE__PATB

            ' If no control is found for the zoom, the handler does nothing.
            Dim oSender As Control = NTSFindControlForZoom()

            If oSender Is Nothing Then
                Exit Sub
            End If

            PathDitte = New CLE__PATB

            NTSCallStandardZoom()

        Catch ex As Exception
            Dim strErrore As String
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbStampaGriglia_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaGriglia.ItemClick
        Dim Form As FRMORGRIN = Nothing
        Dim DtSet As DataSet
        Dim AData As Date
        Dim DaData As Date
        Dim nGruppo As Integer

        DtSet = Nothing

        Try
            ' The modal form is created first, and the Finally block disposes of it on every path,
            ' including the early Exit Sub lines.
            Form = NTSNewFormModal("FRMORGRIN")
            If Not oCleSitd.GetHHTTFATTURAZIONE(DtSet) Then
                Exit Sub
            End If
            ' Any row in HHTTFATTURAZIONE counts as an open session, and the user is asked whether
            ' to discard it.
            If DtSet.Tables("HHTTFATTURAZIONE").Rows.Count <> 0 Then

                If oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 129211559138551057, "Esiste già una sessione aperta. Continuando andrà persa." & vbCrLf & "Procedere con la nuova elaborazione?")) = System.Windows.Forms.DialogResult.No Then
                    ' Answering No keeps the session: group and dates are read back with GetGRUPPO
                    ' and copied onto the entity. The values typed in the edit fields are then
                    ' ignored and Elabora is not called.
                    oCleSitd.GetGRUPPO(nGruppo, DaData, AData)
                    oCleSitd.dtDaData = DaData
                    oCleSitd.dtAData = AData
                    oCleSitd.nGruppo = nGruppo
                    oCleSitd.GetGRUPPONEGOZI(nGruppo)
                Else
                    ' Answering Yes, or having no session at all, follows the same path: validate,
                    ' load the shops for the typed group, then run Elabora with the typed dates
                    ' and group.
                    If Not TestPreElabora() Then
                        Exit Sub
                    End If
                    oCleSitd.GetGRUPPONEGOZI(NTSCInt(edGruppo.Text))
                    oCleSitd.Elabora(NTSCDate(edDaData.Text), NTSCDate(edAData.Text), NTSCInt(edGruppo.Text))
                End If
            Else
                If Not TestPreElabora() Then
                    Exit Sub
                End If
                oCleSitd.GetGRUPPONEGOZI(NTSCInt(edGruppo.Text))
                oCleSitd.Elabora(NTSCDate(edDaData.Text), NTSCDate(edAData.Text), NTSCInt(edGruppo.Text))
            End If
            ' The modal form is set up only after the entity holds either the restored session or
            ' the new processing, and it gets that same entity instance.
            Form.Init(oMenu, oCallParams, DittaCorrente, Nothing)
            Form.InitEntity(oCleSitd)
            Form.ShowDialog()
        Catch ex As Exception
            Dim strErrore As String
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not Form Is Nothing Then
                Form.Dispose()
            End If
            Form = Nothing
        End Try

    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        Dim strErrore As String

        Try
            ' Sends an F1 keystroke so that the help opens through the standard key handling.
            SendKeys.SendWait("{F1}")

        Catch ex As Exception
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Dim strErrore As String

        Try
            Close()
        Catch ex As Exception
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Function TestPreElabora() As Boolean
        Dim strErrore As String

        Try
            ' Called before the edit fields are read. If it throws, the function returns the
            ' default False and no processing is done.
            ValidaLastControl()
            Return True
        Catch ex As Exception
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function

    Public Overridable Sub edGruppo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edGruppo.Validated
        Dim strErrore As String
        Dim CodiceNegozio As String = ""
        Dim RecParRowPar As String = ""

        Try
            ' Validation can fire before Init has created the entity, and in that case the handler
            ' does nothing.
            If oCleSitd Is Nothing Then
                Exit Sub
            End If

            ' A group value of 0 is rewritten as the text "0" and labelled as all shops. Any other
            ' value is shown as that group's shops, for example 5 gives "Negozi gruppo 5".
            If NTSCInt(edGruppo.Text) = 0 Then
                edGruppo.Text = "0"
                lbDesGruppo.Text = "Tutti i negozi"
            Else
                lbDesGruppo.Text = "Negozi gruppo " & edGruppo.Text
            End If

        Catch ex As Exception
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so it runs only if it is attached to an event somewhere
    ''' else. It turns the zoom button on, and Zoom_Disable below turns it off.
    ''' </summary>
    Public Overridable Sub Zoom_Enable(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strErrore As String
        Try
            tlbZoom.Enabled = True
        Catch ex As Exception
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub Zoom_Disable(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim strErrore As String
        Try
            tlbZoom.Enabled = False
        Catch ex As Exception
            strErrore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class
