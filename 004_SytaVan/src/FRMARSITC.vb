''' <summary>
''' RI-ASSORTIMENTO NEGOZI: warehouse, store group and the articles to work on; Report su griglia (F11) fills the
''' session of the group's stores (CLEARSITC.Elabora) and opens it in FRMORGRIN.
''' </summary>
Partial Public Class FRMARSITC

  ''' <summary>
  ''' Created in Init and handed to FRMORGRIN.InitEntity, so the grid form works on the same entity
  ''' and reads its warehouse, group and store list from it.
  ''' </summary>
  Public oCleSitc As CLEARSITC
  Public oCallParams As CLE__CLDP
  ''' <summary>The articles chosen with Seleziona articoli: conditions on artico joined by "§".</summary>
  Public strWhereFiar As String = ""

  ''' <summary>
  ''' oMenu must be set before oApp, which is read from it, and MinimumSize only after
  ''' InitializeComponent. A False result means the entity could not be created or initialised.
  ''' </summary>
  Public Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
    Dim obj As Object = Nothing, strErr As String = ""
    oMenu = Menu
    oApp = oMenu.App
    oCallParams = Param
    DittaCorrente = If(Ditta <> "", Ditta, oApp.Ditta)
    InitializeComponent()
    MinimumSize = Size
    If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNARSITC", "BEARSITC", obj, strErr, False) Then
      oApp.MsgBoxErr(oApp.Tr(Me, 128534975466065282, "ERRORE in fase di creazione Entity:" & vbCrLf) & strErr)
      Return False
    End If
    oCleSitc = obj
    bRemoting = Menu.Remoting("BEARSITC", strRemoteServer, strRemotePort)
    ' The handler is attached before oCleSitc.Init runs, so events raised during Init are already
    ' routed to GestisciEventiEntity.
    AddHandler oCleSitc.RemoteEvent, AddressOf GestisciEventiEntity
    ' HHTTRIASSORTXNEG is the table that FRMORGRIN later binds to its grid.
    Return oCleSitc.Init(oApp, oScript, oMenu.oCleComm, "HHTTRIASSORTXNEG", bRemoting, strRemoteServer, strRemotePort)
  End Function

  Public Overridable Sub FRMARSITC_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    Try
      ' If the entity cannot start, the form closes before any control is set up.
      If Not oCleSitc.InitEntity() Then
        Me.Close()
        Exit Sub
      End If
      edMagaz.NTSSetParamTabe(oMenu, oApp.Tr(Me, 128535054427066016, "Codice magazzino"), 200)
      edGruppo.NTSSetParam(oMenu, oApp.Tr(Me, 128535054427066016, "Codice gruppo"), "#")
      edMagaz.Text = NTSCStr(oCleSitc.nMagaz)
      edGruppo.Text = NTSCStr(oCleSitc.nGruppo)
      GctlSetRoules()
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub tlbStampaGriglia_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaGriglia.ItemClick
    Dim frmGrin As FRMORGRIN = Nothing
    Try
      ValidaLastControl()
      ' With no articles chosen yet, the selection zoom opens first. An empty result after it,
      ' when the user picks nothing, stops the report.
      If strWhereFiar = "" Then cmdSeleziona_Click(Nothing, Nothing)
      If strWhereFiar = "" Then Exit Sub
      ' The group's stores are read before Elabora, and either call failing stops before the grid
      ' form opens.
      If Not oCleSitc.GetGRUPPONEGOZI(NTSCInt(edGruppo.Text)) Then Exit Sub
      If Not oCleSitc.Elabora(NTSCInt(edMagaz.Text), NTSCInt(edGruppo.Text), strWhereFiar) Then Exit Sub
      ' The grid form is modal; the Finally block disposes it whether it closed normally or an
      ' error occurred.
      frmGrin = NTSNewFormModal("FRMORGRIN")
      frmGrin.Init(oMenu, oCallParams, DittaCorrente)
      frmGrin.InitEntity(oCleSitc)
      frmGrin.ShowDialog()
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    Finally
      If frmGrin IsNot Nothing Then frmGrin.Dispose()
    End Try
  End Sub

  Public Overridable Sub tlbZoom_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
    Try
      If NTSFindControlForZoom() IsNot Nothing Then NTSCallStandardZoom()
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub tlbEsci_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
    Me.Close()
  End Sub

  Public Overridable Sub cmdSeleziona_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSeleziona.Click
    Dim ctlPreZoom As New CLE__PATB
    Try
      ctlPreZoom.bVisGriglia = False
      ctlPreZoom.strTipoArticolo = "N"
      NTSZOOM.strIn = ""
      NTSZOOM.ZoomStrIn("ZOOMARTICO", DittaCorrente, ctlPreZoom)
      ' Trimmed, so a blank result counts as no selection.
      strWhereFiar = ctlPreZoom.strOut.Trim
    Catch ex As Exception
      GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub edMagaz_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles edMagaz.Validated
    Dim strDescrMagaz As String = "", strMsg As String = ""
    If oCleSitc Is Nothing Then Exit Sub
    ' An invalid warehouse falls back to 0, meaning all warehouses, which FRMORGRIN's
    ' GeneraImpegni then refuses to process.
    If oCleSitc.edMagaz_Validated(NTSCInt(edMagaz.Text), strDescrMagaz, strMsg) Then
      lbDesMagaz.Text = strDescrMagaz
    Else
      oApp.MsgBoxErr(strMsg)
      edMagaz.Text = "0"
      lbDesMagaz.Text = "Tutti i magazzini"
    End If
  End Sub

End Class
