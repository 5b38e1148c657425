Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Xunit

''' <summary>
''' BNARSITD, the invoicing of the stores, as the start creates it, on its own company SITD: stores 91 and 92 (of
''' type X, group 7) sold in 2031, store 93 (type R) is left out, the article GIACCA is blocked.
''' </summary>
Public Class FRMARSITDTest
  Implements IDisposable

  ''' <summary>
  ''' The company every seeded row and query uses.
  ''' </summary>
  Private Const SITD As String = "SITD"
  Private ReadOnly frm As FRMARSITD
  Private ReadOnly oCultura As CultureInfo = Thread.CurrentThread.CurrentCulture
  ''' <summary>
  ''' Invoices are numbered in the current year, whatever the year of the sales.
  ''' </summary>
  Private ReadOnly nAnno As Integer = Today.Year

  Public Sub New()
    ' Set before the start, so the dates typed below are read as day/month/year.
    Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("it-IT")
    ' Clearing hhmovmagfat and hhttfatturazione makes every sale open for invoicing and leaves no
    ' open session.
    For Each t As String In {"tabhhne", "anagra", "tabpaga", "artico", "hhmovmag", "hhmovmagfat", "hhttfatturazione", "testmag", "movmag", "tabnuma", "actlog"}
      Esegui("DELETE FROM " & t & " WHERE codditt = '" & SITD & "'")
    Next
    ' All three stores are in group 7, but store 93 is of type R and is left out of the report and
    ' the invoices.
    Esegui("INSERT INTO tabhhne (codditt, tb_codhhne, tb_deshhne, tb_contohhne, tb_magazhhne, tb_gruppohhne, tb_tiporkhhne) VALUES " &
           "('SITD', 91, 'LAGO', 9101, 1, 7, 'X'), ('SITD', 92, 'MONTE', 9102, 2, 7, 'X'), ('SITD', 93, 'CENTRO', 9103, 1, 7, 'R')")
    ' 9101 has price list 2 and no payment or carrier; 9102 has payment 3 and carrier 5; the
    ' invoices carry payments 1 and 3, price lists 2 and 1, and tm_acuradi V only for 9102.
    Esegui("INSERT INTO anagra (codditt, an_conto, an_descr1, an_listino, an_codpag, an_vett) VALUES ('SITD', 9101, 'LAGO SRL', 2, 0, 0), ('SITD', 9102, 'MONTE SNC', 0, 3, 5)")
    Esegui("INSERT INTO tabpaga (codditt, tb_codpaga, tb_despaga) VALUES ('SITD', 1, 'RIMESSA DIRETTA')")
    Esegui("INSERT INTO artico (codditt, ar_codart, ar_descr, ar_unmis, ar_blocco) VALUES ('SITD', 'MAGLIA', 'MAGLIA COTONE', 'PZ', 'N'), " &
           "('SITD', 'PANTA', 'PANTALONE LINO', 'PZ', 'N'), ('SITD', 'GIACCA', 'GIACCA LANA', 'PZ', 'S')")
    ' Store 91 sells 2 MAGLIA at 10 with coefficient 5 and 1 blocked GIACCA; store 92 sells 3
    ' PANTA at 50 and 1 MAGLIA at 10; store 93's 5 MAGLIA are of type R.
    Esegui("INSERT INTO hhmovmag (codditt, mm_tipork, mm_anno, mm_serie, mm_numdoc, mm_riga, mm_codnegozio, mm_datdoc, mm_codart, mm_quant, mm_codiva, mm_prezzo, mm_hhscoeff) VALUES " &
           "('SITD', 'S', 2031, ' ', 1, 1, 91, '2031-03-01', 'MAGLIA', 2, 22, 10, 5), ('SITD', 'S', 2031, ' ', 1, 2, 91, '2031-03-01', 'GIACCA', 1, 22, 100, 0), " &
           "('SITD', 'S', 2031, ' ', 2, 1, 92, '2031-03-02', 'PANTA', 3, 22, 50, 0), ('SITD', 'S', 2031, ' ', 2, 2, 92, '2031-03-02', 'MAGLIA', 1, 22, 10, 0), " &
           "('SITD', 'S', 2031, ' ', 3, 1, 93, '2031-03-02', 'MAGLIA', 5, 22, 10, 0)")
    Dim oApp As CLE__APP = NuovaApp()
    oApp.Ditta = SITD
    frm = CType(Avvia("BNARSITD", "", oApp), FRMARSITD)
    frm.edGruppo.Text = "7"
    ' The range covers all of 2031, so every seeded sale falls inside it.
    frm.edDaData.Text = "01/01/2031"
    frm.edAData.Text = "31/12/2031"
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    frm.Dispose()
    ' The culture is restored after the form is disposed.
    Thread.CurrentThread.CurrentCulture = oCultura
  End Sub

  ''' <summary>Runs azione; when the grid form (FRMORGRIN) is up with its rows, hands it to suGriglia and closes it. Tells whether it came up.</summary>
  Private Function ConGriglia(ByVal azione As Action, ByVal suGriglia As Action(Of Object)) As Boolean
    Dim bVista As Boolean
    Mentre(azione, Sub()
                     ' Only a visible FRMORGRIN whose grid already has a data source counts, so
                     ' suGriglia sees the rows loaded.
                     Dim g As Object = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "FRMORGRIN" AndAlso f.Visible AndAlso CallByName(f, "grGrin", CallType.Get).DataSource IsNot Nothing)
                     ' bVista lets suGriglia run at most once for each call of ConGriglia.
                     If bVista OrElse g Is Nothing Then Return
                     bVista = True
                     suGriglia(g)
                     ' suGriglia may already have closed the form.
                     If g.Visible Then g.Close()
                   End Sub)
    Return bVista
  End Function

  ''' <summary>Report su griglia (F11) and then Genera Fatture (F8) on the grid, not looking at the log.</summary>
  Private Function Genera() As List(Of String)
    ' Yes starts the generation, No declines the log and OK closes the completion message.
    Return Rispondi(Sub() ConGriglia(Sub() Premi(frm, Keys.F11), Sub(g) Premi(g, Keys.F8)), "Yes", "No", "OK")
  End Function

  Private Function Righe(ByVal strSQL As String) As String
    ' Each row's values are trimmed and joined with /, and the rows are joined with commas.
    Return String.Join(",", Leggi(strSQL).Rows.Cast(Of DataRow).Select(Function(r) String.Join("/", r.ItemArray.Select(Function(v) NTSCStr(v).Trim()))))
  End Function

  <Fact>
  Public Sub ReportSuGrigliaMostraLeQuantitaDeiNegozi()
    ' The same sale under company ALTRA must not be counted, so MAGLIA still shows 2 for store 91.
    Esegui("DELETE FROM hhmovmag WHERE codditt = 'ALTRA'")
    Esegui("INSERT INTO hhmovmag (codditt, mm_tipork, mm_anno, mm_serie, mm_numdoc, mm_riga, mm_codnegozio, mm_datdoc, mm_codart, mm_quant) VALUES ('ALTRA', 'S', 2031, ' ', 1, 1, 91, '2031-03-01', 'MAGLIA', 9)")
    Dim strCaption91 As String = "", strCaption92 As String = "", bVisibile93 As Boolean = True, strRighe As String = ""
    Dim domande = Rispondi(Sub() ConGriglia(Sub() Premi(frm, Keys.F11),
                                            Sub(g)
                                              strCaption91 = g.grvGrin.Columns("tt_n91esist").Caption
                                              strCaption92 = g.grvGrin.Columns("tt_n92esist").Caption
                                              bVisibile93 = g.grvGrin.Columns("tt_n93esist").Visible
                                              strRighe = String.Join(",", Enumerable.Range(0, g.grvGrin.RowCount).Select(Function(i) g.grvGrin.GetDataRow(i)).
                                                                     Select(Function(r) r!tt_codart & "=" & CInt(r!tt_n91esist) & "+" & CInt(r!tt_n92esist)).OrderBy(Function(x) x))
                                            End Sub))
    ' A fresh session raises no question.
    Assert.Empty(domande)
    Assert.Equal("LAGO", strCaption91)
    Assert.Equal("MONTE", strCaption92)
    Assert.False(bVisibile93)
    ' GIACCA is still listed here; it is left out only when invoicing.
    Assert.Equal("GIACCA=1+0,MAGLIA=2+1,PANTA=0+3", strRighe)
    ' Every session row records group 7.
    Assert.Equal("7", Righe("SELECT DISTINCT tt_grupponeg FROM hhttfatturazione WHERE codditt = 'SITD'"))
  End Sub

  <Fact>
  Public Sub ConRigheGiaPresentiChiedeSeTenerleEConNoRiapreLaSessione()
    ' The first session is built for group 7 and left open.
    Rispondi(Sub() ConGriglia(Sub() Premi(frm, Keys.F11), Sub(g) Return))
    frm.edGruppo.Text = "8"
    Dim strGruppo As String = ""
    ' Answering No keeps the open session, so the grid shows group 7 even though 8 is typed.
    Dim domande = Rispondi(Sub() ConGriglia(Sub() Premi(frm, Keys.F11), Sub(g) strGruppo = g.lbCodGruppo.Text), "No", "OK")
    Assert.StartsWith("Esiste già una sessione aperta.", domande(0))
    Assert.Equal("7", strGruppo)
    ' The kept session still has its three articles.
    Assert.Equal(3, Leggi("SELECT * FROM hhttfatturazione WHERE codditt = 'SITD'").Rows.Count)
  End Sub

  <Fact>
  Public Sub GeneraFattureFaUnaFatturaPerNegozioESegnaIMovimenti()
    Dim domande = Genera()
    Assert.Equal({"Generare le fatture ai punti vendita con i dati presenti in griglia?", "Esistono dei messaggi nel file di log. Visualizzare il file?", "Elaborazione completata."}, domande)
    ' Invoice 1 for 9101 totals 19.00, since GIACCA is left out; invoice 2 for 9102 totals 150 +
    ' 10 = 160.00.
    Assert.Equal("A/" & nAnno & "/1/9101/1/2//19.00,A/" & nAnno & "/2/9102/3/1/V/160.00",
                 Righe("SELECT tm_tipork, tm_anno, tm_numdoc, tm_conto, tm_codpaga, tm_listino, tm_acuradi, CAST(tm_totdoc AS CHAR) FROM testmag WHERE codditt = 'SITD' ORDER BY tm_numdoc"))
    ' MAGLIA at 10 with discount 5 gives 2 × 10 × 0.95 = 19.00.
    Assert.Equal("1/1/MAGLIA/2.000/10.0000/5.00/19.00,2/1/MAGLIA/1.000/10.0000/0.00/10.00,2/2/PANTA/3.000/50.0000/0.00/150.00",
                 Righe("SELECT mm_numdoc, mm_riga, mm_codart, CAST(mm_quant AS CHAR), CAST(mm_prezzo AS CHAR), CAST(mm_scont1 AS CHAR), CAST(mm_valore AS CHAR) FROM movmag WHERE codditt = 'SITD' ORDER BY mm_numdoc, mm_riga"))
    Assert.Equal("1/1/1,1/2/1,2/1/2,2/2/2", Righe("SELECT mm_numdoc, mm_riga, mm_numdocfat FROM hhmovmagfat WHERE codditt = 'SITD' ORDER BY 1, 2"))
    ' After invoicing, the session quantities are 0.
    Assert.Equal("0.000/0.000", Righe("SELECT CAST(SUM(tt_n91esist) AS CHAR), CAST(SUM(tt_n92esist) AS CHAR) FROM hhttfatturazione WHERE codditt = 'SITD'"))
    ' The numbering ends at 2.
    Assert.Equal("2", Righe("SELECT tb_numprog FROM tabnuma WHERE codditt = 'SITD'"))
    Dim strLog As String = Righe("SELECT al_prog, al_testo FROM actlog WHERE codditt = 'SITD'")
    Assert.StartsWith("BSORSITD/Generazione Fatture Punti Vendita", strLog)
    Assert.Contains("'Fattura immediata' n° 2 del " & nAnno, strLog)
  End Sub

  <Fact>
  Public Sub UnArticoloBloccatoRestaFuoriDallaFattura()
    Genera()
    Assert.Equal("MAGLIA", Righe("SELECT mm_codart FROM movmag WHERE codditt = 'SITD' AND mm_numdoc = 1"))
    ' The skipped article is reported in the log file.
    Assert.Contains("L'articolo 'GIACCA' risulta bloccato e sarà ignorato", File.ReadAllText(frm.oCleSitd.LogFileName))
  End Sub

  <Fact>
  Public Sub UnNumeroGiaUsatoVieneSaltato()
    ' Numbers 1 and 3 are taken by invoices to account 1.
    Esegui("INSERT INTO testmag (codditt, tm_tipork, tm_anno, tm_serie, tm_numdoc, tm_conto) VALUES ('SITD', 'A', " & nAnno & ", ' ', 1, 1), ('SITD', 'A', " & nAnno & ", ' ', 3, 1)")
    Genera()
    ' The invoices skip them and get 2 and 4, and tabnuma ends at 4.
    Assert.Equal("2/9101,4/9102", Righe("SELECT tm_numdoc, tm_conto FROM testmag WHERE codditt = 'SITD' AND tm_conto <> 1 ORDER BY 1"))
    Assert.Equal("4", Righe("SELECT tb_numprog FROM tabnuma WHERE codditt = 'SITD'"))
  End Sub

  <Fact>
  Public Sub IMovimentiFatturatiNonSiFatturanoPiu()
    Genera()
    ' A new sale for store 91 after the first invoices.
    Esegui("INSERT INTO hhmovmag (codditt, mm_tipork, mm_anno, mm_serie, mm_numdoc, mm_riga, mm_codnegozio, mm_datdoc, mm_codart, mm_quant, mm_codiva, mm_prezzo) VALUES " &
           "('SITD', 'S', 2031, ' ', 4, 1, 91, '2031-04-01', 'MAGLIA', 4, 22, 10)")
    ' The first Yes answers the open-session question and starts a new session, then Yes
    ' generates, No declines the log and OK closes.
    Dim domande = Rispondi(Sub() ConGriglia(Sub() Premi(frm, Keys.F11), Sub(g) Premi(g, Keys.F8)), "Yes", "Yes", "No", "OK")
    ' Only the 4 new pieces are invoiced, as invoice 3.
    Assert.Equal("3/MAGLIA/4.000", Righe("SELECT mm_numdoc, mm_codart, CAST(mm_quant AS CHAR) FROM movmag WHERE codditt = 'SITD' AND mm_numdoc > 2"))
    Assert.Equal("1/1/1,1/2/1,2/1/2,2/2/2,4/1/3", Righe("SELECT mm_numdoc, mm_riga, mm_numdocfat FROM hhmovmagfat WHERE codditt = 'SITD' ORDER BY 1, 2"))
    ' Starting a third session finds nothing left to invoice, and the last message says so.
    Dim messaggi = Rispondi(Sub() Premi(frm, Keys.F11), "Yes", "OK", "OK")
    Assert.Equal("Non ci sono quantità da fatturare con i parametri selezionati." & vbCrLf, messaggi.Last())
  End Sub

  <Fact>
  Public Sub EsciChiude()
    frm.tlbEsci.PerformClick()
    Assert.False(frm.Visible)
  End Sub

  <Fact>
  Public Sub ZoomSullaDataNeFaSceglierneUnaEdEscLaLascia()
    ' F5 opens the date zoom for the active control.
    frm.ActiveControl = frm.edDaData
    Assert.True(Usa(Sub() Premi(frm, Keys.F5), "NTSZOOMDATA", Sub(z)
                                                               CType(z.Controls("dtpData"), DateTimePicker).Value = New Date(2031, 2, 3)
                                                               ' Enter accepts the picked date, 3 February 2031.
                                                               Premi(z, Keys.Enter)
                                                             End Sub))
    Assert.Equal("03/02/2031", frm.edDaData.Text)
    ' Escape closes the zoom and leaves the earlier date unchanged.
    Assert.True(Usa(Sub() Premi(frm, Keys.F5), "NTSZOOMDATA", Sub(z) Premi(z, Keys.Escape)))
    Assert.Equal("03/02/2031", frm.edDaData.Text)
  End Sub

End Class
