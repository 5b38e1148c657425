' Runs a processing step once the user has chosen a warehouse, a shop group and a set of articles:
' the BEARSITB entity runs Elabora, then FRMORGRIN opens on the result. Init must run first,
' because it loads the entity, wires its RemoteEvent and initialises it on the HHTTRIAPPROXNEG
' table. Load then copies the entity defaults into the edit fields. The handlers share the entity
' oCleSitb and the article filter strWhereFiar, and the print-grid button is where both are used.
Imports BEARSITB
Imports System.Windows.Forms
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__APP
Imports SytaVan.CLN__SQL
Imports SytaVan.CLE__STD
Imports System.Data.OleDb
Imports System.Data.SQLClient

Partial Public Class FRMARSITB

#Region " Declaration "

  ''' <summary>
  ''' Backing values for the read-only Moduli properties below; nothing in this form changes them,
  ''' so Moduli reads 2 and the others 0.
  ''' </summary>
  Private Moduli_P As Integer = 2, ModuliExt_P As Integer = 0, ModuliSup_P As Integer = 0, ModuliSupExt_P As Integer = 0, ModuliPtn_P As Integer = 0, ModuliPtnExt_P As Integer = 0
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

  Public Shadows oCleSitb As CLEARSITB
  Public oCallParams As CLE__CLDP
  ''' <summary>
  ''' Article filter text returned by the ZOOMARTICO selection in cmdSeleziona_Click and passed
  ''' unchanged to Elabora; an empty string means no articles have been chosen yet, which
  ''' TestPreElabora treats as blocking.
  ''' </summary>
  Public strWhereFiar As String = ""

#End Region

#Region " INIT "

  ''' <summary>
  ''' Must be called before the form is shown, since Load relies on oApp and oCleSitb being set
  ''' here. Returns False, leaving oCleSitb unset, if the entity assembly cannot be loaded, and also
  ''' returns False if the entity's own Init fails.
  ''' </summary>
  Public Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
    Dim obj As Object
    Dim strAppoggio As String

    oMenu = Menu
    oApp = oMenu.App

    oCallParams = Param

    ' An empty Ditta falls back to the application's current company.
    If Ditta <> "" Then
      DittaCorrente = Ditta
    Else
      DittaCorrente = oApp.Ditta
    End If

    GctlTipoDoc = ""

    'AGGIUNTA DEL 27/04/2007
    '==============================================================
    InitializeComponent()

    ' Set right after InitializeComponent so the designed size becomes the smallest size the user
    ' can resize the form to.
    MinimumSize = Size

    '==============================================================

    strAppoggio = ""
    obj = Nothing

    ' On failure, strAppoggio carries the loader's error text, which is appended to the message
    ' shown.
    If NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNARSITB", "BEARSITB", obj, strAppoggio, False) = False Then
      oApp.MsgBoxErr(oApp.Tr(Me, 128534975466065282, "ERRORE in fase di creazione Entity:" & vbCrLf) & strAppoggio)
      Return False
    End If

    oCleSitb = obj

    bRemoting = Menu.Remoting("BEARSITB", strRemoteServer, strRemotePort)

    ' The handler is attached before oCleSitb.Init so any RemoteEvent raised during initialisation
    ' already reaches GestisciEventiEntity.
    AddHandler oCleSitb.RemoteEvent, AddressOf GestisciEventiEntity

    If oCleSitb.Init(oApp, oScript, oMenu.oCleComm, "HHTTRIAPPROXNEG", bRemoting, strRemoteServer, strRemotePort) = False Then
      Return False
    End If

    Return True

  End Function

  ''' <summary>
  ''' Control setup sits between the False and True calls of InitControlsBeginEndInit; the closing
  ''' call still runs when an exception is caught and reported inside.
  ''' </summary>
  Public Overridable Sub InitControls()
    Dim lResult As Integer = 0
    InitControlsBeginEndInit(Me, False)
    Try
      ' Icon loading has its own empty Catch, so a missing image file leaves that button without a
      ' glyph but does not stop the rest of the control setup.
      Try
        tlbStampa.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\print.gif")
        tlbStampaVideo.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\prnscreen.gif")
        tlbStampaGriglia.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\prngrid.gif")
        tlbZoom.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\zoom.gif")
        tlbGuida.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\help.gif")
        tlbEsci.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\exit.gif")
      Catch ex As Exception
      End Try

      tlbMain.NTSSetToolTip()

      edMagaz.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128535054427066016, "Codice magazzino"), 200)
      edGruppo.NTSSetParam(oMenu, oApp.Tr(Me, 128535054427066016, "Codice gruppo"), "#")
      NTSScriptExec("InitControls", Me, Nothing)
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
    InitControlsBeginEndInit(Me, True)
  End Sub

#End Region

#Region " INITENTITY "

  ''' <summary>
  ''' Copies the entity defaults nMagaz and nGruppo into the edit fields once the entity has built
  ''' its dataset. On an exception the error is reported and the function falls through, returning
  ''' the default False.
  ''' </summary>
  Public Overridable Function InitEntity() As Boolean

    Try
      'INSERISCE I CAMPI DEL DBSTRUCT NEL DATASET

      If oCleSitb.InitEntity() = False Then Return False

      'carica sulle varie controles i valori di default della tabella

      edMagaz.Text = NTSCStr(oCleSitb.nMagaz)
      edGruppo.Text = NTSCStr(oCleSitb.nGruppo)

      Return True
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Function

#End Region

#Region " FORM EVENTS "

  Public Overridable Sub FRMARSITB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Try
      ' A failed InitEntity closes the form before InitControls runs, so no control is set up
      ' against an uninitialised entity.
      If InitEntity() = False Then
        Me.Close()
        Exit Sub
      End If

      InitControls()

      GctlSetRoules()

    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Sub

  Public Overridable Sub FRMARSITB_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
    Try
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub
#End Region

#Region " TOOLBAR EVENTS "
  Public Overridable Sub tlbZoom_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick

    Dim strInput As String = ""
    Dim strOut As String = ""
    Dim ctlCurs As System.Windows.Forms.Control

    Try
      ' Proceeds only when a control to zoom on is found; the zoom itself is left to
      ' NTSCallStandardZoom.
      ctlCurs = NTSFindControlForZoom()
      If ctlCurs Is Nothing Then Exit Sub

      Dim oCleZoom As New CLE__PATB

      NTSCallStandardZoom()

    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Sub

  Public Overridable Sub tlbStampaGriglia_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaGriglia.ItemClick

    Dim dst As DataSet = Nothing
    Dim Magaz As Integer
    Dim Gruppo As Integer
    Dim FrmElaborazione As FRMORGRIN = Nothing

    Try
      ' The result form is created before any check, so every early Exit Sub still passes through
      ' Finally, which disposes it.
      FrmElaborazione = NTSNewFormModal("FRMORGRIN")
      If oCleSitb.GetHHTTRIAPPROXNEG(dst) = False Then Exit Sub
      'modifica del 15/07/2008 aggiunto controllo se già aperta una sessione
      If dst.Tables("HHTTRIAPPROXNEG").Rows.Count Then
        If oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 129211559138551057, "Esiste già una sessione aperta. Continuando andrà persa." & vbCrLf & "Procedere con la nuova elaborazione?")) = Windows.Forms.DialogResult.No Then
          ' Answering No keeps the stored session: the warehouse and group it was built with are
          ' read back into the entity, that shop group is reloaded, and Elabora is skipped; the
          ' edit fields on this form are not updated.
          oCleSitb.GetMAGAZGRUPPO(Magaz, Gruppo)
          oCleSitb.nMagaz = Magaz
          oCleSitb.nGruppo = Gruppo
          oCleSitb.GetGRUPPONEGOZI(Gruppo)
          ' Imposta i filtri di magazzino e gruppo negozi e sequenza in base all'ultima variazione dell'elaborazione
        Else
          ' Replacing the session runs the same steps as a first run: the pre-checks, the shop
          ' group, then Elabora.
          If TestPreElabora() = False Then Exit Sub
          oCleSitb.GetGRUPPONEGOZI(NTSCInt(edGruppo.Text))
          oCleSitb.Elabora(NTSCInt(edMagaz.Text), NTSCInt(edGruppo.Text), strWhereFiar)
        End If
      Else
        If TestPreElabora() = False Then Exit Sub
        oCleSitb.GetGRUPPONEGOZI(NTSCInt(edGruppo.Text))
        oCleSitb.Elabora(NTSCInt(edMagaz.Text), NTSCInt(edGruppo.Text), strWhereFiar)
      End If
      ' Reached on every path that does not exit early, so FRMORGRIN opens on whatever data
      ' oCleSitb now holds, whether kept or freshly elaborated.
      FrmElaborazione.Init(oMenu, oCallParams, DittaCorrente)
      FrmElaborazione.InitEntity(oCleSitb)
      FrmElaborazione.ShowDialog()
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      'CAncellazione di frmElaborazione
      If Not FrmElaborazione Is Nothing Then FrmElaborazione.Dispose()
      FrmElaborazione = Nothing
    End Try

  End Sub

  Public Overridable Sub tlbGuida_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
    Try
      Windows.Forms.SendKeys.SendWait("{F1}")
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub tlbEsci_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
    Try
      Me.Close()
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' Gate run before Elabora. Returns True only when strWhereFiar ends up non-empty. If it is
  ''' empty, the user may open the article selection once; cancelling the prompt, or a selection
  ''' that still returns nothing, gives False, and so does an exception.
  ''' </summary>
  Public Overridable Function TestPreElabora() As Boolean

    Try
      ValidaLastControl()
      If strWhereFiar = "" Then
        If oApp.MsgBoxInfoOkCancel_DefOk(oApp.Tr(Me, 128612918349531250, "Non sono stati selezionati gli Articoli." & vbCrLf & "Procedere con la selezione?")) = System.Windows.Forms.DialogResult.Cancel Then
          Return False
        End If
        cmdSeleziona_Click(Nothing, Nothing)
      End If
      ' Checked again because the selection zoom can be closed without choosing any articles.
      If strWhereFiar = "" Then
        Return False
      End If

      Return True
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Function

  Public Overridable Sub cmdSeleziona_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSeleziona.Click
    Dim ctlPreZoom As CLE__PATB = Nothing

    Try
      ctlPreZoom = New CLE__PATB

      ' The zoom runs without its grid and is limited to article type "N"; its trimmed output
      ' string becomes the filter.
      ctlPreZoom.bVisGriglia = False
      ctlPreZoom.strTipoArticolo = "N"

      NTSZOOM.strIn = ""
      NTSZOOM.ZoomStrIn("ZOOMARTICO", DittaCorrente, ctlPreZoom)
      strWhereFiar = ctlPreZoom.strOut.Trim

    Catch ex As Exception
      Me.Cursor = System.Windows.Forms.Cursors.Default
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

  ''' <summary>
  ''' Asks the entity to validate the warehouse code. When the code is rejected, the error message
  ''' is shown and the field falls back to 0, labelled as all warehouses, so the rejected code does
  ''' not stay in the field.
  ''' </summary>
  Public Overridable Sub edMagaz_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles edMagaz.Validated

    Dim strDescrMagaz As String = "" : Dim strMsg As String = ""
    Try
      If oCleSitb Is Nothing Then Exit Sub

      If oCleSitb.edMagaz_Validated(NTSCInt(edMagaz.Text), strDescrMagaz, strMsg) = False Then

        oApp.MsgBoxErr(strMsg)

        edMagaz.Text = "0"
        lbDesMagaz.Text = "Tutti i magazzini"

      Else
        lbDesMagaz.Text = strDescrMagaz
      End If

    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Sub

  ''' <summary>
  ''' The group is not checked against the entity; only its label changes. A value that converts to
  ''' 0 is rewritten as "0" and labelled as all shops, and any other number is labelled as that
  ''' group's shops, e.g. 5 gives "Negozi gruppo 5".
  ''' </summary>
  Public Overridable Sub edGruppo_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles edGruppo.Validated
    Dim strDescrGruppo As String = "" : Dim strMsg As String = ""

    Try
      If oCleSitb Is Nothing Then Exit Sub

      If NTSCInt(edGruppo.Text) = 0 Then
        edGruppo.Text = "0"
        lbDesGruppo.Text = "Tutti i negozi"
      Else
        lbDesGruppo.Text = "Negozi gruppo " & edGruppo.Text

      End If

    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Sub

  ''' <summary>
  ''' The zoom button is enabled only while edMagaz has focus and disabled again on leaving it, so
  ''' the zoom acts on the warehouse field; edGruppo has no such handler.
  ''' </summary>
  Public Overridable Sub Zoom_Enable(ByVal sender As Object, ByVal e As EventArgs) Handles edMagaz.Enter

    Try
      tlbZoom.Enabled = True

    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Sub

  Public Overridable Sub Zoom_Disable(ByVal sender As Object, ByVal e As EventArgs) Handles edMagaz.Leave

    Try
      tlbZoom.Enabled = False

    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Sub
#End Region

End Class
