Imports Xunit

''' <summary>BNARSITA, the stock of the stores by article, as the start creates it (on its own company SITA).</summary>
Public Class FRMARSITATest
  Implements IDisposable

  ''' <summary>
  ''' Opened by the constructor after the seeding and disposed after each test, so every test gets
  ''' its own form and its own session instance.
  ''' </summary>
  Private ReadOnly frm As FRMARSITA

  ''' <summary>
  ''' xUnit builds a new instance for each test, so each test starts from freshly deleted and
  ''' reseeded SITA rows.
  ''' </summary>
  Public Sub New()
    ' Clearing hhttesistxneg too removes session rows that an earlier run may have left behind.
    For Each t As String In {"tabmaga", "tabhhne", "artico", "hhartpro", "hhttesistxneg"}
      ' Only company SITA is touched, so rows of other companies stay as they are.
      Esegui("DELETE FROM " & t & " WHERE codditt = 'SITA'")
    Next
    Esegui("INSERT INTO tabmaga (codditt, tb_codmaga, tb_desmaga) VALUES ('SITA', 1, 'SEDE'), ('SITA', 2, 'DEPOSITO')")
    Esegui("INSERT INTO tabhhne (codditt, tb_codhhne, tb_deshhne) VALUES ('SITA', 1, 'CENTRO'), ('SITA', 3, 'MARE')")
    Esegui("INSERT INTO artico (codditt, ar_codart, ar_descr, ar_gruppo) VALUES ('SITA', 'A1', 'MAGLIA', 1), ('SITA', 'B1', 'SCARPA', 2)")
    ' A1 has 5 in store 1 and 2 in store 3 in warehouse 1, plus 9 in store 1 in warehouse 2; B1
    ' has 4 in store 1; store 2 has no stock and no tabhhne row.
    Esegui("INSERT INTO hhartpro (codditt, ap_codnegozio, ap_codart, ap_magaz, ap_esist) VALUES " &
           "('SITA', 1, 'A1', 1, 5), ('SITA', 3, 'A1', 1, 2), ('SITA', 1, 'A1', 2, 9), ('SITA', 1, 'B1', 1, 4)")
    frm = Apri()
  End Sub

  ''' <summary>
  ''' The company is set before the start, so the form works on the SITA rows; the last test calls
  ''' this twice to get two runs side by side.
  ''' </summary>
  Private Function Apri() As FRMARSITA
    Dim oApp As CLE__APP = NuovaApp()
    oApp.Ditta = "SITA"
    Return CType(Avvia("BNARSITA", "", oApp), FRMARSITA)
  End Function

  Public Sub Dispose() Implements IDisposable.Dispose
    frm.Dispose()
  End Sub

  ''' <summary>
  ''' Rows are counted by this form's own instance id, so another run's rows sharing the table are
  ''' not included.
  ''' </summary>
  Private Function Righe(ByVal frmSita As FRMARSITA) As Integer
    Return Leggi("SELECT * FROM hhttesistxneg WHERE codditt = 'SITA' AND instid = " & frmSita.oCleSita.lIITTEsistxneg).Rows.Count
  End Function

  <Fact>
  Public Sub IlMagazzinoMostraLaDescrizioneERifiutaUnCodiceSconosciuto()
    Assert.Equal("1", frm.edMagaz.Text)
    ' ValidaLastControl checks the active control, so edMagaz must be made active first.
    frm.ActiveControl = frm.edMagaz
    frm.edMagaz.Text = "2"
    frm.ValidaLastControl()
    Assert.Equal("DEPOSITO", frm.lbDesMagaz.Text)
    frm.edMagaz.Text = "7"
    ' The message is answered OK; the unknown code 7 then falls back to 0, shown as all
    ' warehouses.
    Dim messaggi = Rispondi(Sub() frm.ValidaLastControl(), "OK")
    Assert.Equal({"Magazzino inesistente."}, messaggi)
    Assert.Equal("0", frm.edMagaz.Text)
    Assert.Equal("Tutti i magazzini", frm.lbDesMagaz.Text)
  End Sub

  <Fact>
  Public Sub LoZoomF5ElencaIMagazzini()
    frm.ActiveControl = frm.edMagaz
    Dim nRighe As Integer
    ' With edMagaz active, F5 opens the warehouse zoom; its two rows are the two seeded
    ' warehouses, and picking row 1 brings back code 2.
    Assert.True(Usa(Sub() Premi(frm, Keys.F5), "NTSZOOM", Sub(z)
                                                            Dim g As DataGridView = CType(z.Controls("grZoom"), DataGridView)
                                                            nRighe = g.Rows.Count
                                                            g.CurrentCell = g.Rows(1).Cells(0)
                                                            z.DialogResult = DialogResult.OK
                                                          End Sub))
    Assert.Equal(2, nRighe)
    Assert.Equal("2", frm.edMagaz.Text)
  End Sub

  <Fact>
  Public Sub SelezionaArticoliImpostaIlFiltro()
    ' The description and group filters are joined with § after the base condition ar_codart >=
    ' ''.
    Assert.True(Usa(Sub() frm.cmdSeleziona.PerformClick(), "NTSZOOMSEL", Sub(s)
                                                                          s.Controls.Find("edDescr", True)(0).Text = "MAGL"
                                                                          s.Controls.Find("edGruppo", True)(0).Text = "1"
                                                                          CType(s.Controls.Find("cmdOk", True)(0), Button).PerformClick()
                                                                        End Sub))
    Assert.Equal("ar_codart >= ''§ar_descr LIKE '%MAGL%'§ar_gruppo = 1", frm.strWhereFiar)
  End Sub

  <Fact>
  Public Sub ReportSuGrigliaF11MostraLEsistenzaPerNegozio()
    ' Setting the filter directly skips the selection prompt that F11 raises otherwise, as the
    ' test with no articles shows.
    frm.strWhereFiar = "ar_codart >= ''"
    Dim dtt As DataTable = Nothing, testi As String() = Nothing
    Assert.True(Usa(Sub() Premi(frm, Keys.F11), "FRMORGRIN", Sub(g)
                                                               Dim grin As Object = g
                                                               ' The table is copied because the grid form is
                                                               ' closed right after.
                                                               dtt = grin.dsGrin.Tables("HHTTESISTXNEG").Copy()
                                                               testi = {grin.grvGrin.Columns("tt_n1esist").Caption, grin.grvGrin.Columns("tt_n2esist").Caption, grin.grvGrin.Columns("tt_n3esist").Caption, grin.lbDesMagaz.Text}
                                                               grin.tlbEsci.PerformClick()
                                                             End Sub))
    ' Each column belongs to the store with the same code; store 2 has no tabhhne row, so its
    ' caption is empty.
    Assert.Equal({"CENTRO", "", "MARE", "SEDE"}, testi)
    ' With the default warehouse 1, A1 gets 5 in store 1 and 2 in store 3, while its 9 in
    ' warehouse 2 is left out; B1 gets 4 in store 1.
    Assert.Equal("A1=5/0/2,B1=4/0/0", String.Join(",", dtt.Rows.Cast(Of DataRow).Select(Function(r) r!tt_codart & "=" & CInt(r!tt_n1esist) & "/" & CInt(r!tt_n2esist) & "/" & CInt(r!tt_n3esist))))
    ' One session row per article, for this form's instance only.
    Assert.Equal(2, Righe(frm))
  End Sub

  <Fact>
  Public Sub SenzaArticoliF11ChiedeLaSelezione()
    ' Cancel declines the selection, so no session rows are written.
    Dim domande = Rispondi(Sub() Premi(frm, Keys.F11), "Cancel")
    Assert.Equal({"Non sono stati selezionati gli Articoli." & vbCrLf & "Procedere con la selezione?"}, domande)
    Assert.Equal(0, Righe(frm))
  End Sub

  <Fact>
  Public Sub EsciCancellaSoloLeRigheDellaPropriaEsecuzione()
    ' Each run gets its own instance id, which keeps their rows apart in the shared table.
    Dim frmAltro As FRMARSITA = Apri()
    Assert.NotEqual(frm.oCleSita.lIITTEsistxneg, frmAltro.oCleSita.lIITTEsistxneg)
    ' Warehouse 0 means all warehouses, and each run then writes 3 rows.
    frm.oCleSita.Elabora(0, "ar_codart >= ''")
    frmAltro.oCleSita.Elabora(0, "ar_codart >= ''")
    Assert.Equal(3, Righe(frm))
    ' Closing removes only the rows of this form's instance; the other run's 3 rows remain.
    frm.tlbEsci.PerformClick()
    Assert.False(frm.Visible)
    Assert.Equal(0, Righe(frm))
    Assert.Equal(3, Righe(frmAltro))
    frmAltro.Dispose()
  End Sub

End Class
