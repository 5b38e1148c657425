Imports System.Globalization
Imports System.Threading
Imports Xunit

''' <summary>BNARSITB, the re-supply of the stores and its orders, as the start creates it (on its own company SITB).</summary>
Public Class FRMARSITBTest
  Implements IDisposable

  ''' <summary>
  ''' A new form for each test, opened on company SITB with store group 1 already typed in.
  ''' </summary>
  Private ReadOnly frm As FRMARSITB
  ''' <summary>
  ''' Captured at construction so Dispose can undo the it-IT culture that Genera sets.
  ''' </summary>
  Private ReadOnly culturaPrima As CultureInfo = Thread.CurrentThread.CurrentCulture

  Public Sub New()
    ' The session table hhttriapproxneg is cleared too, so no open session is found unless a test
    ' inserts one.
    For Each t As String In {"tabmaga", "tabhhne", "artico", "artpro", "hhartpro", "anagra", "tabpaga", "tabnuma", "testord", "movord", "actlog", "hhttriapproxneg"}
      Esegui("DELETE FROM " & t & " WHERE codditt = 'SITB'")
    Next
    Esegui("INSERT INTO tabmaga (codditt, tb_codmaga, tb_desmaga) VALUES ('SITB', 1, 'SEDE')")
    ' Stores 1 and 2 form group 1 and store 3 is in group 2; each has its own account and
    ' warehouse (5, 6, 7), and these show up in the order header as td_conto and td_magaz2.
    Esegui("INSERT INTO tabhhne (codditt, tb_codhhne, tb_deshhne, tb_contohhne, tb_magazhhne, tb_gruppohhne, tb_tiporkhhne) VALUES " &
           "('SITB', 1, 'CENTRO', 2001, 5, 1, 'X'), ('SITB', 2, 'MARE', 2002, 6, 1, 'X'), ('SITB', 3, 'MONTE', 2003, 7, 2, 'X')")
    Esegui("INSERT INTO artico (codditt, ar_codart, ar_descr) VALUES ('SITB', 'A1', 'MAGLIA'), ('SITB', 'B1', 'SCARPA')")
    ' Stock and ordered quantity of the central warehouse 1.
    Esegui("INSERT INTO artpro (codditt, ap_codart, ap_magaz, ap_esist, ap_ordin) VALUES ('SITB', 'A1', 1, 40, 10), ('SITB', 'B1', 1, 12, 0)")
    ' Store 1 holds 5 of A1 and store 3 holds 4 of B1; store 3 is outside group 1, so group 1's
    ' report shows 0 for B1.
    Esegui("INSERT INTO hhartpro (codditt, ap_codnegozio, ap_codart, ap_magaz, ap_esist) VALUES ('SITB', 1, 'A1', 1, 5), ('SITB', 3, 'B1', 1, 4)")
    ' Only stores 1 and 2 have accounts registered.
    Esegui("INSERT INTO anagra (codditt, an_conto, an_descr1) VALUES ('SITB', 2001, 'CENTRO SRL'), ('SITB', 2002, 'MARE SRL')")
    Dim oApp As CLE__APP = NuovaApp()
    oApp.Ditta = "SITB"
    frm = CType(Avvia("BNARSITB", "", oApp), FRMARSITB)
    frm.edGruppo.Text = "1"
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    ' The culture is restored before the form is disposed.
    Thread.CurrentThread.CurrentCulture = culturaPrima
    frm.Dispose()
  End Sub

  ''' <summary>The session's rows: article=store 1/store 2/store 3/total.</summary>
  Private Function Sessione() As String
    ' Reads the whole SITB session, not one instance, ordered by article, so the expected strings
    ' follow the article order.
    Return String.Join(",", Leggi("SELECT * FROM hhttriapproxneg WHERE codditt = 'SITB' ORDER BY tt_codart").Rows.Cast(Of DataRow).Select(
      Function(r) r!tt_codart & "=" & CInt(r!tt_n1esist) & "/" & CInt(r!tt_n2esist) & "/" & CInt(r!tt_n3esist) & "/" & CInt(r!tt_totale)))
  End Function

  ''' <summary>Report su griglia (F11), with agisci on the grid form it opens, which is then closed (saving nothing).</summary>
  Private Sub Griglia(ByVal agisci As Action(Of Object), ParamArray risposte As String())
    ' The answers are given to the questions raised by F11; the grid is then closed answering No
    ' to the save question, so only explicit saves inside agisci reach the table.
    Assert.True(Usa(Sub() Rispondi(Sub() Premi(frm, Keys.F11), risposte), "FRMORGRIN", Sub(g)
                                                                                          agisci(g)
                                                                                          Rispondi(Sub() g.Close(), "No")
                                                                                        End Sub))
  End Sub

  <Fact>
  Public Sub MagazzinoEGruppoNegozi()
    ' The preset group 1 is validated, which fills its description.
    frm.ActiveControl = frm.edGruppo
    frm.ValidaLastControl()
    Assert.Equal("Negozi gruppo 1", frm.lbDesGruppo.Text)
    frm.ActiveControl = frm.edMagaz
    frm.edMagaz.Text = "9"
    ' Warehouse 9 does not exist; the message is answered OK and the label returns to all
    ' warehouses.
    Assert.Equal({"Magazzino inesistente."}, Rispondi(Sub() frm.ValidaLastControl(), "OK"))
    Assert.Equal("Tutti i magazzini", frm.lbDesMagaz.Text)
  End Sub

  <Fact>
  Public Sub ReportSuGrigliaMostraSoloINegoziDelGruppo()
    ' The selection dialog is confirmed with no filters, so F11 can run without asking for
    ' articles.
    Usa(Sub() frm.cmdSeleziona.PerformClick(), "NTSZOOMSEL", Sub(s) CType(s.Controls.Find("cmdOk", True)(0), Button).PerformClick())
    Dim visibili As Boolean() = Nothing
    Griglia(Sub(g) visibili = {g.grvGrin.Columns("tt_n1esist").Visible, g.grvGrin.Columns("tt_n2esist").Visible, g.grvGrin.Columns("tt_n3esist").Visible})
    ' Store 3's column is hidden because store 3 belongs to group 2.
    Assert.Equal({True, True, False}, visibili)
    Assert.Equal("A1=5/0/0/5,B1=0/0/0/0", Sessione())
  End Sub

  <Fact>
  Public Sub UnaSessioneApertaSiPuoTenere()
    ' An open session is inserted for group 2, with store 3 holding 2 of B1.
    Esegui("INSERT INTO hhttriapproxneg (codditt, tt_grupponeg, tt_codart, tt_magaz, tt_n3esist, tt_totale) VALUES ('SITB', 2, 'B1', 1, 2, 2)")
    Dim domande As List(Of String) = Nothing
    Dim visibili As Boolean() = Nothing
    ' Answering No keeps the open session instead of building a new one.
    Assert.True(Usa(Sub() domande = Rispondi(Sub() Premi(frm, Keys.F11), "No"), "FRMORGRIN",
                    Sub(g)
                      Dim grin As Object = g
                      ' The columns follow the kept session's group 2, not the typed group 1, so
                      ' store 1 is hidden and store 3 is shown.
                      visibili = {grin.grvGrin.Columns("tt_n1esist").Visible, grin.grvGrin.Columns("tt_n3esist").Visible}
                      Rispondi(Sub() g.Close(), "No")
                    End Sub))
    Assert.Equal("Esiste già una sessione aperta. Continuando andrà persa." & vbCrLf & "Procedere con la nuova elaborazione?", domande(0))
    Assert.Equal({False, True}, visibili)
    ' The inserted row is unchanged and no group 1 rows are added.
    Assert.Equal("B1=0/0/2/2", Sessione())
  End Sub

  <Fact>
  Public Sub LaQuantitaDiUnNegozioAggiornaIlTotaleESalvaF9LaScrive()
    frm.strWhereFiar = "ar_codart = 'A1'"
    Dim domande As List(Of String) = Nothing
    Griglia(Sub(g)
              ' Store 2's quantity is set to 4; the total becomes 5 + 4 + 0 = 9.
              Scrivi(g.grvGrin, 0, "tt_n2esist", "4")
              Assert.Equal(9D, CDec(g.grvGrin.GetDataRow(0)!tt_totale))
              ' F9 saves after the Yes answer, so the later No on close does not undo it.
              domande = Rispondi(Sub() Premi(g, Keys.F9), "Yes")
            End Sub)
    Assert.Equal({"Salvare le modifiche apportate alla griglia?"}, domande)
    Assert.Equal("A1=5/4/0/9", Sessione())
  End Sub

  <Fact>
  Public Sub CancellaF4ERipristinaF8()
    frm.strWhereFiar = "ar_codart >= ''"
    Griglia(Sub(g)
              ' Row 1 is B1 in article order; its store 1 quantity is changed to 6.
              Scrivi(g.grvGrin, 1, "tt_n1esist", "6")
              ' F8 with Yes brings the row back to its stored value, 0.
              Rispondi(Sub() Premi(g, Keys.F8), "Yes")
              Assert.Equal(0D, CDec(g.grvGrin.GetDataRow(1)!tt_n1esist))
              g.grvGrin.FocusedRowHandle = 0
              ' F4 with Yes deletes A1; the deletion remains even though the grid is closed
              ' without saving.
              Rispondi(Sub() Premi(g, Keys.F4), "Yes")
            End Sub)
    Assert.Equal("B1=0/0/0/0", Sessione())
  End Sub

  <Fact>
  Public Sub ChiudereChiedeDiSalvare()
    frm.strWhereFiar = "ar_codart = 'A1'"
    Dim domande As List(Of String) = Nothing
    Assert.True(Usa(Sub() Premi(frm, Keys.F11), "FRMORGRIN", Sub(g)
                                                               ' The edit is made without saving, so closing raises
                                                               ' the save question.
                                                               Scrivi(CObj(g).grvGrin, 0, "tt_n2esist", "3")
                                                               domande = Rispondi(Sub() g.Close(), "Yes")
                                                             End Sub))
    Assert.Equal({"Salvare le modifiche apportate alla griglia?"}, domande)
    ' Yes on close saves 3 for store 2, giving the total 5 + 3 = 8.
    Assert.Equal("A1=5/3/0/8", Sessione())
  End Sub

  ''' <summary>Genera Impegni (F7) on the session: store 1 has 5 of A1, store 2 nothing.</summary>
  Private Function Genera() As List(Of String)
    ' The culture is restored by Dispose.
    Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("it-IT")
    frm.strWhereFiar = "ar_codart >= ''"
    Dim domande As List(Of String) = Nothing
    ' Yes starts the generation, No declines to view the log and OK closes the completion message.
    Griglia(Sub(g) domande = Rispondi(Sub() Premi(g, Keys.F7), "Yes", "No", "OK"))
    Return domande
  End Function

  <Fact>
  Public Sub GeneraImpegniFaUnOrdinePerOgniNegozioConQuantita()
    Dim domande = Genera()
    Assert.Equal({"Generare gli impegni di trasferimento/cliente con i dati presenti in griglia?",
                  "Esistono dei messaggi nel file di log. Visualizzare il file?", "Elaborazione completata."}, domande)
    Dim testa As DataTable = Leggi("SELECT * FROM testord WHERE codditt = 'SITB'")
    ' Only store 1 has a quantity, so only one order header is written.
    Assert.Equal(1, testa.Rows.Count)
    ' Type X comes from the store's tb_tiporkhhne, account 2001 from tb_contohhne, warehouse 1
    ' from the form and td_magaz2 5 from the store's tb_magazhhne.
    Assert.Equal("X/1/2001/1/5", testa.Rows(0)!td_tipork & "/" & testa.Rows(0)!td_numord & "/" & testa.Rows(0)!td_conto & "/" & testa.Rows(0)!td_magaz & "/" & testa.Rows(0)!td_magaz2)
    Dim righe As DataTable = Leggi("SELECT * FROM movord WHERE codditt = 'SITB'")
    Assert.Equal("A1=5", String.Join(",", righe.Rows.Cast(Of DataRow).Select(Function(r) r!mo_codart & "=" & CInt(r!mo_quant))))
    ' After generation the store quantities and totals of the session go back to 0.
    Assert.Equal("A1=0/0/0/0,B1=0/0/0/0", Sessione())
    Assert.Contains("n° 1 del", CStr(Leggi("SELECT al_testo FROM actlog WHERE codditt = 'SITB' AND al_prog = 'BSORSITB'").Rows(0)(0)))
  End Sub

  <Fact>
  Public Sub UnNumeroDOrdineGiaUsatoESaltato()
    ' Order number 1 of type X is already taken this year.
    Esegui("INSERT INTO testord (codditt, td_tipork, td_anno, td_serie, td_numord) VALUES ('SITB', 'X', YEAR(CURDATE()), ' ', 1)")
    Genera()
    ' The new order skips to number 2 and tabnuma records 2 as the last number used.
    Assert.Equal("1,2", String.Join(",", Leggi("SELECT td_numord FROM testord WHERE codditt = 'SITB' ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    Assert.Equal(2, CInt(Leggi("SELECT tb_numprog FROM tabnuma WHERE codditt = 'SITB'").Rows(0)(0)))
  End Sub

End Class
