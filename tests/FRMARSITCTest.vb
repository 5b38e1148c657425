Imports System.Globalization
Imports System.Threading
Imports Xunit

''' <summary>BNARSITC, the re-assortment of the stores and its orders, as the start creates it (on its own company SITC).</summary>
Public Class FRMARSITCTest
  Implements IDisposable

  ''' <summary>
  ''' A new form for each test, opened on company SITC with group 1 and the filter on all articles
  ''' preset.
  ''' </summary>
  Private ReadOnly frm As FRMARSITC
  ''' <summary>
  ''' Restored in Dispose after the constructor switches the thread to it-IT.
  ''' </summary>
  Private ReadOnly culturaPrima As CultureInfo = Thread.CurrentThread.CurrentCulture

  Public Sub New()
    Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("it-IT")
    For Each t As String In {"tabmaga", "tabhhne", "valhhne", "artico", "artpro", "hhartpro", "hhartprostorias", "anagra", "tabnuma", "testord", "movord",
                             "actlog", "hhttriassortxneg"}
      Esegui("DELETE FROM " & t & " WHERE codditt = 'SITC'")
    Next
    Esegui("INSERT INTO tabmaga (codditt, tb_codmaga, tb_desmaga) VALUES ('SITC', 1, 'SEDE')")
    Esegui("INSERT INTO tabhhne (codditt, tb_codhhne, tb_deshhne, tb_contohhne, tb_magazhhne, tb_gruppohhne, tb_tiporkhhne) VALUES " &
           "('SITC', 1, 'CENTRO', 3001, 5, 1, 'X'), ('SITC', 2, 'MARE', 3002, 6, 1, 'X'), ('SITC', 3, 'MONTE', 3003, 7, 2, 'X')")
    ' store 1 keeps 10 of the articles of group 1 (S), store 2 orders what it sold of them (V)
    Esegui("INSERT INTO valhhne (codditt, ne_codhhne, ne_gruppo, ne_polrio, ne_quant) VALUES ('SITC', 1, 1, 'S', 10), ('SITC', 2, 1, 'V', 0)")
    Esegui("INSERT INTO artico (codditt, ar_codart, ar_descr, ar_gruppo) VALUES ('SITC', 'A1', 'MAGLIA', 1), ('SITC', 'B1', 'SCARPA', 2)")
    Esegui("INSERT INTO artpro (codditt, ap_codart, ap_magaz, ap_esist, ap_ordin) VALUES ('SITC', 'A1', 1, 40, 10), ('SITC', 'B1', 1, 12, 0)")
    ' Store 1 holds 4 of A1 and has sold 0; store 2 holds 3 and has a cumulative sold count of 9.
    Esegui("INSERT INTO hhartpro (codditt, ap_codnegozio, ap_codart, ap_magaz, ap_esist, ap_scacli) VALUES ('SITC', 1, 'A1', 1, 4, 0), ('SITC', 2, 'A1', 1, 3, 9)")
    ' Store 2's history already holds 2, so its sold amount counts as 9 - 2 = 7.
    Esegui("INSERT INTO hhartprostorias (codditt, ap_data, ap_codnegozio, ap_codart, ap_magaz, ap_scacli) VALUES ('SITC', '2020-01-01', 2, 'A1', 1, 2)")
    Esegui("INSERT INTO anagra (codditt, an_conto, an_descr1) VALUES ('SITC', 3001, 'CENTRO SRL'), ('SITC', 3002, 'MARE SRL')")
    Dim oApp As CLE__APP = NuovaApp()
    oApp.Ditta = "SITC"
    frm = CType(Avvia("BNARSITC", "", oApp), FRMARSITC)
    frm.edGruppo.Text = "1"
    ' The preset filter keeps F11 from asking for the article selection.
    frm.strWhereFiar = "ar_codart >= ''"
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    Thread.CurrentThread.CurrentCulture = culturaPrima
    frm.Dispose()
  End Sub

  ''' <summary>The session's rows: article=store 1 rule/group quantity/stock/sold/quantity, store 2 …, total.</summary>
  Private Function Sessione() As String
    ' The rule and its group quantity are shown for each store, so an empty rule appears as a
    ' blank before the first slash.
    Return String.Join(",", Leggi("SELECT * FROM hhttriassortxneg WHERE codditt = 'SITC' ORDER BY tt_codart").Rows.Cast(Of DataRow).Select(
      Function(r) r!tt_codart & "=" & String.Join(" ", {1, 2}.Select(Function(n) CStr(r("tt_n" & n & "polrio")).Trim() & "/" & CInt(r("tt_n" & n & "quantgruppo")) & "/" &
                                                                          CInt(r("tt_n" & n & "esist")) & "/" & CInt(r("tt_n" & n & "vend")) & "/" & CInt(r("tt_n" & n & "quant")))) &
                  " " & CInt(r!tt_totale)))
  End Function

  ''' <summary>Report su griglia (F11), with agisci on the grid form it opens, which is then closed (saving nothing).</summary>
  Private Sub Griglia(ByVal agisci As Action(Of Object), ParamArray risposte As String())
    ' The answers are given to the questions raised by F11; the grid is closed answering No, so
    ' nothing unsaved is kept.
    Assert.True(Usa(Sub() Rispondi(Sub() Premi(frm, Keys.F11), risposte), "FRMORGRIN", Sub(g)
                                                                                          agisci(g)
                                                                                          Rispondi(Sub() g.Close(), "No")
                                                                                        End Sub))
  End Sub

  <Fact>
  Public Sub ReportSuGrigliaMostraINegoziDelGruppoConLeLoroRegole()
    ' The filter is cleared so it comes from the confirmed selection dialog instead.
    frm.strWhereFiar = ""
    Usa(Sub() frm.cmdSeleziona.PerformClick(), "NTSZOOMSEL", Sub(s) CType(s.Controls.Find("cmdOk", True)(0), Button).PerformClick())
    Dim colonne As String = ""
    ' Taking seven visible headers after the first seven shows store 1's block: its name, its five
    ' fields, and then the start of store 2's block.
    Griglia(Sub(g) colonne = String.Join(",", CType(g.grvGrin.GridControl.Table, DataGridView).Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).
                                                Select(Function(c) c.HeaderText).Skip(7).Take(7)))
    Assert.Equal("CENTRO,Tipo Riordino,Qua. Gruppo,Esistenza,Venduto,Quantità,MARE", colonne)
    ' Store 1 (S) orders 10 - 4 = 6 and store 2 (V) orders its 7 sold, for a total of 13; B1 is in
    ' group 2, so it has no rules and all zeros.
    Assert.Equal("A1=S/10/4/0/6 V/0/3/7/7 13,B1=/0/0/0/0 /0/0/0/0 0", Sessione())
  End Sub

  <Fact>
  Public Sub UnGruppoSenzaNegoziApreLaGrigliaConITotali()
    ' Group 9 has no stores.
    frm.edGruppo.Text = "9"
    Griglia(Sub(g) Return)
    ' The rule, stock and sold values are still filled, but every quantity and the total stay 0.
    Assert.Equal("A1=S/10/4/0/0 V/0/3/7/0 0,B1=/0/0/0/0 /0/0/0/0 0", Sessione())
  End Sub

  <Fact>
  Public Sub LaQuantitaDiUnNegozioAggiornaIlTotaleESalvaF9LaScrive()
    Dim domande As List(Of String) = Nothing
    Griglia(Sub(g)
              ' Store 1's quantity is set to 8; the total becomes 8 + 7 = 15.
              Scrivi(g.grvGrin, 0, "tt_n1quant", "8")
              Assert.Equal(15D, CDec(g.grvGrin.GetDataRow(0)!tt_totale))
              domande = Rispondi(Sub() Premi(g, Keys.F9), "Yes")
            End Sub)
    Assert.Equal({"Salvare le modifiche apportate alla griglia?"}, domande)
    Assert.Equal("A1=S/10/4/0/8 V/0/3/7/7 15,B1=/0/0/0/0 /0/0/0/0 0", Sessione())
  End Sub

  <Fact>
  Public Sub CancellaF4ERipristinaF8()
    Griglia(Sub(g)
              Scrivi(g.grvGrin, 0, "tt_n2quant", "1")
              ' F8 with Yes brings store 2's quantity back to the stored 7.
              Rispondi(Sub() Premi(g, Keys.F8), "Yes")
              Assert.Equal(7D, CDec(g.grvGrin.GetDataRow(0)!tt_n2quant))
              g.grvGrin.FocusedRowHandle = 1
              ' Row 1 is B1, which F4 deletes, leaving only A1.
              Rispondi(Sub() Premi(g, Keys.F4), "Yes")
            End Sub)
    Assert.Equal("A1=S/10/4/0/6 V/0/3/7/7 13", Sessione())
  End Sub

  <Fact>
  Public Sub ChiudereChiedeDiSalvare()
    Dim domande As List(Of String) = Nothing
    Assert.True(Usa(Sub() Premi(frm, Keys.F11), "FRMORGRIN", Sub(g)
                                                               ' Store 2's quantity is set to 2 without saving, so
                                                               ' closing asks about saving.
                                                               Scrivi(CObj(g).grvGrin, 0, "tt_n2quant", "2")
                                                               domande = Rispondi(Sub() g.Close(), "Yes")
                                                             End Sub))
    Assert.Equal({"Salvare le modifiche apportate alla griglia?"}, domande)
    ' Yes saves it, and the total becomes 6 + 2 = 8.
    Assert.StartsWith("A1=S/10/4/0/6 V/0/3/7/2 8,", Sessione())
  End Sub

  ''' <summary>Genera Impegni (F7) on the session, store 1's quantity first cleared: only store 2 has one (7 of A1).</summary>
  Private Function Genera() As List(Of String)
    Dim domande As List(Of String) = Nothing
    Griglia(Sub(g)
              ' Store 1's quantity is cleared so that only store 2 gets an order.
              Scrivi(g.grvGrin, 0, "tt_n1quant", "0")
              ' Yes starts the generation, No declines the log and OK closes the completion
              ' message.
              domande = Rispondi(Sub() Premi(g, Keys.F7), "Yes", "No", "OK")
            End Sub)
    Return domande
  End Function

  <Fact>
  Public Sub GeneraImpegniFaUnOrdinePerOgniNegozioConQuantitaESegnaIlVenduto()
    Assert.Equal({"Generare gli impegni di trasferimento/cliente con i dati presenti in griglia?",
                  "Esistono dei messaggi nel file di log. Visualizzare il file?", "Elaborazione completata."}, Genera())
    Dim testa As DataTable = Leggi("SELECT * FROM testord WHERE codditt = 'SITC'")
    ' Store 1 has quantity 0 and gets no order.
    Assert.Equal(1, testa.Rows.Count)
    ' The account is 3002 and td_magaz2 is 6, both from store 2's tabhhne row; warehouse 1 comes
    ' from the form.
    Assert.Equal("X/1/3002/1/6", testa.Rows(0)!td_tipork & "/" & testa.Rows(0)!td_numord & "/" & testa.Rows(0)!td_conto & "/" & testa.Rows(0)!td_magaz & "/" & testa.Rows(0)!td_magaz2)
    Assert.Equal("A1=7", String.Join(",", Leggi("SELECT * FROM movord WHERE codditt = 'SITC'").Rows.Cast(Of DataRow).Select(Function(r) r!mo_codart & "=" & CInt(r!mo_quant))))
    ' Once the order is generated, both stores' quantities go back to 0.
    Assert.StartsWith("A1=S/10/4/0/0 V/0/3/7/0 ", Sessione())
    ' what store 2 sold so far is now its history, from which its next sales count
    Assert.Equal(9, CInt(Leggi("SELECT ap_scacli FROM hhartprostorias WHERE codditt = 'SITC' AND ap_data = CURDATE() AND ap_codnegozio = 2").Rows(0)(0)))
    ' The generated order is recorded in the log under BSORSITC.
    Assert.Contains("n° 1 del", CStr(Leggi("SELECT al_testo FROM actlog WHERE codditt = 'SITC' AND al_prog = 'BSORSITC'").Rows(0)(0)))
  End Sub

  <Fact>
  Public Sub UnNumeroDOrdineGiaUsatoESaltato()
    ' Number 1 is taken, so the generated order gets number 2.
    Esegui("INSERT INTO testord (codditt, td_tipork, td_anno, td_serie, td_numord) VALUES ('SITC', 'X', YEAR(CURDATE()), ' ', 1)")
    Genera()
    Assert.Equal("1,2", String.Join(",", Leggi("SELECT td_numord FROM testord WHERE codditt = 'SITC' ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
  End Sub

End Class
