''' <summary>
''' A child form where the user picks a warehouse and a set of articles, has a business entity
''' process them, and shows the result in a modal grid form. Init must run before the form is shown:
''' it loads the entity by name, hooks its remote events and initializes it with the name
''' "HHTTESISTXNEG". Load then calls InitEntity and then InitControls. The article filter in
''' strWhereFiar and the warehouse number in edMagaz are the shared state that the print-grid action
''' passes to the entity's Elabora. Closing the form asks the entity to delete its temporary table.
''' </summary>
Public Class FRMARSITA

    Inherits FRM__CHIL

#Region " Windows Form - Moduli Aggiunti "
    ''' <summary>
    ''' These values are set only here and exposed through the read-only properties below; nothing
    ''' in this class changes them.
    ''' </summary>
    Private Moduli_P As Integer = 2
    Private ModuliExt_P As Integer = 0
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
#End Region

    ''' <summary>
    ''' Created in Init and used for all data work; it stays Nothing if Init fails, which is why
    ''' edMagaz_Validated checks it.
    ''' </summary>
    Public oCleSita As CLEARSITA
    Public oCallParams As CLE__CLDP
    ''' <summary>
    ''' Holds the filter returned by the article zoom; an empty string means no articles are
    ''' selected, and TestPreElabora refuses to continue in that case.
    ''' </summary>
    Public strWhereFiar As String = ""
    ''' <summary>
    ''' Returns False after showing an error if the entity cannot be created; otherwise it returns
    ''' the entity's own Init result. An empty Ditta falls back to the application's current
    ''' company.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

        Dim ok As Boolean = True

        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param

        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""
        'Inizializza i controlli
        Me.InitializeComponent()

        ' InitializeComponent has to run first so that the designed size becomes the smallest size
        ' the user can shrink the form to.
        Me.MinimumSize = Me.Size

        Dim errore As String = ""
        Dim Entity As Object = Nothing
        ' The entity is created at runtime from the names "BNARSITA" and "BEARSITA"; on failure,
        ' errore carries the reason into the message.
        If Not CLN__STD.NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNARSITA", "BEARSITA", Entity, errore, False) Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128534975466065282, "ERRORE in fase di creazione Entity:" & vbCrLf) & errore)
            Return False
        End If
        oCleSita = Entity

        bRemoting = Menu.Remoting("BEARSITA", strRemoteServer, strRemotePort)
        ' The handler is attached before the entity's Init runs, so events raised during
        ' initialization already reach the form.
        AddHandler oCleSita.RemoteEvent, AddressOf Me.GestisciEventiEntity

        ok = oCleSita.Init(oApp, oScript, oMenu.oCleComm, "HHTTESISTXNEG", bRemoting, strRemoteServer, strRemotePort)

        Return ok

    End Function
    ''' <summary>
    ''' Runs between the begin and end init calls, so the controls are set up as one batch.
    ''' </summary>
    Public Overridable Sub InitControls()

        Dim Err As Exception
        Dim appoggio As String

        InitControlsBeginEndInit(Me, False)

        'Impostazioni default
        Dim Num As Integer = 0
        Try
            ' Image loading has its own Try with an empty Catch, so a missing image file only
            ' leaves that button without a glyph. The tooltip, warehouse field and script steps
            ' after it still run.
            Try
                'Imposta Image dei bottoni da immagine di default
                'Stampa
                tlbStampa.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\print.gif")
                'Stampa video
                tlbStampaVideo.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\prnscreen.gif")
                tlbStampaGriglia.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\prngrid.gif")
                tlbZoom.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\zoom.gif")
                tlbGuida.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\help.gif")
                tlbEsci.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\exit.gif")

            Catch Err

            End Try

            tlbMain.NTSSetToolTip()

            'Codice magazzino
            edMagaz.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128535054427066016, "Codice magazzino"), 200)

            ' The script hook runs after the defaults, so it can override them.
            NTSScriptExec("InitControls", Me, Nothing)

        Catch ex As Exception
            appoggio = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try

        InitControlsBeginEndInit(Me, True)

    End Sub
    ''' <summary>
    ''' Returns False when the entity fails to initialize or an exception is logged, because the
    ''' function value starts as False. On success, the entity's default warehouse is copied into
    ''' edMagaz.
    ''' </summary>
    Public Overridable Function InitEntity() As Boolean

        Dim appoggio As String

        InitEntity = False

        Try

            If Not oCleSita.InitEntity() Then Return False
            edMagaz.Text = NTSCStr(oCleSita.nMagaz)

            Return True

        Catch ex As Exception

            appoggio = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)

        End Try

    End Function
    Public Overridable Sub FRMARSITA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim appoggio As String
        Try
            ' If the entity cannot initialize, the form closes before any control is configured.
            If Not InitEntity() Then
                Me.Close()
                Exit Sub
            End If
            InitControls()
            GctlSetRoules()
        Catch ex As Exception
            appoggio = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub
    Public Overridable Sub FRMARSITA_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim appoggio As String
        Try
            'Elimina la tabella temporanea
            oCleSita.CancellaHHTTESISTXNEG()

        Catch ex As Exception
            appoggio = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try

    End Sub
    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        Dim appoggio As String = ""
        Dim popup As String = ""
        Dim currentControl As Control
        Dim oPK As CLE__PATB
        Try
            ' Nothing happens unless the focused control supports zoom.
            currentControl = NTSFindControlForZoom()
            If currentControl Is Nothing Then Exit Sub

            oPK = New CLE__PATB
            Call NTSCallStandardZoom()

        Catch ex As Exception
            appoggio = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

    ''' <summary>
    ''' The modal form is created before the pre-check, so the Finally block disposes it even when
    ''' TestPreElabora makes the method exit early.
    ''' </summary>
    Public Overridable Sub tlbStampaGriglia_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaGriglia.ItemClick
        Dim appoggio As String

        Dim win As FRMORGRIN = Nothing

        Try
            win = Me.NTSNewFormModal("FRMORGRIN")
            If Not TestPreElabora() Then Exit Sub
            ' Elabora prepares the data from the warehouse number and the article filter. The grid
            ' form then receives this same entity through InitEntity.
            oCleSita.Elabora(NTSCInt(edMagaz.Text), strWhereFiar)
            win.Init(oMenu, oCallParams, DittaCorrente)
            win.InitEntity(oCleSita)
            win.ShowDialog()
        Catch ex As Exception
            appoggio = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        Finally
            If Not win Is Nothing Then
                win.Dispose()
            End If
            win = Nothing
        End Try


    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        Dim appoggio As String
        Try
            ' Help is opened by simulating an F1 key press on the focused control.
            SendKeys.SendWait("{F1}")
        Catch ex As Exception
            appoggio = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Dim appoggio As String

        Try
            Me.Close()
        Catch ex As Exception
            appoggio = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when an article filter exists. It returns False on cancel, on an empty
    ''' selection or on an exception, since the function value is never set in that path.
    ''' </summary>
    Public Overridable Function TestPreElabora() As Boolean
        Dim err As String
        Dim nRis As DialogResult
        Try
            'Test modifica ultimo controllo
            ValidaLastControl()
            If strWhereFiar = "" Then
                nRis = oApp.MsgBoxInfoOkCancel_DefOk(oApp.Tr(Me, 128612918349531250, "Non sono stati selezionati gli Articoli." & vbCrLf & "Procedere con la selezione?"))
                If nRis = Windows.Forms.DialogResult.Cancel Then
                    Return False
                Else
                    'Apri la selezione degli articoli
                    Call Me.cmdSeleziona_Click(Nothing, Nothing)
                End If
            End If
            ' This is checked again because the user may close the article zoom without choosing
            ' anything.
            If strWhereFiar = "" Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            err = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Function
    ''' <summary>
    ''' Opens the article zoom with its grid hidden and the article type "N". The returned text,
    ''' trimmed, replaces any previous filter.
    ''' </summary>
    Public Overridable Sub cmdSeleziona_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSeleziona.Click
        Dim oPK As CLE__PATB = Nothing

        Try

            oPK = New CLE__PATB
            oPK.bVisGriglia = False
            oPK.strTipoArticolo = "N"
            ' The shared zoom input is cleared so that a value from an earlier zoom is not reused.
            NTSZOOM.strIn = ""
            NTSZOOM.ZoomStrIn("ZOOMARTICO", DittaCorrente, oPK)
            strWhereFiar = oPK.strOut.Trim

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Dim appoggio As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub
    ''' <summary>
    ''' The entity checks the warehouse number and returns its description in strRit. If the check
    ''' fails, the error is shown and the field is reset to 0, with the label reading "Tutti i
    ''' magazzini". For example, a number the entity rejects becomes 0.
    ''' </summary>
    Public Overridable Sub edMagaz_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles edMagaz.Validated
        Dim strRit As String = ""
        Dim err As String = ""
        Try
            ' Validation can fire before Init has created the entity.
            If oCleSita Is Nothing Then Exit Sub

            If Not oCleSita.edMagaz_Validated(NTSCInt(edMagaz.Text), strRit, err) Then
                oApp.MsgBoxErr(err)
                edMagaz.Text = "0"
                lbDesMagaz.Text = "Tutti i magazzini"
                Exit Sub
            Else
                lbDesMagaz.Text = strRit
            End If


        Catch ex As Exception
            Dim appoggio As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try


    End Sub
#Region " Manager dei Tool e della barra dei pulsanti "

    ''' <summary>
    ''' The zoom button is enabled only while edMagaz has focus; leaving the field disables it
    ''' again.
    ''' </summary>
    Public Overridable Sub Zoom_Enable(ByVal sender As Object, ByVal e As System.EventArgs) Handles edMagaz.Enter
        Dim err As String
        Try
            tlbZoom.Enabled = True
        Catch ex As Exception
            err = SytaVan.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

    Public Overridable Sub Zoom_Disable(ByVal sender As Object, ByVal e As System.EventArgs) Handles edMagaz.Leave
        Dim err As String
        Try
            tlbZoom.Enabled = False
        Catch ex As Exception
            err = SytaVan.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile)
        End Try
    End Sub

#End Region

End Class
