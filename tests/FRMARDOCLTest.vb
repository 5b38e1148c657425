Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Threading
Imports Xunit

''' <summary>
''' BNARDOCL, the import of received documents, as the start creates it, on its own company DOCL, against an FTP server of
''' Debian's python3-pyftpdlib on 127.0.0.1 that the options (BSARDOCL/OPZIONI) name: shop 7, supplier 701, causal 5,
''' warehouse 3, price list 2.
''' </summary>
Public Class FRMARDOCLTest
  Implements IDisposable

  ''' <summary>
  ''' A company of its own, so clearing and refilling its tables leaves TEST's rows alone.
  ''' </summary>
  Private Const DOCL As String = "DOCL"
  Private frm As FRMARDOCL
  ''' <summary>
  ''' Kept so that Dispose can restore the thread's culture after the constructor switches it to
  ''' Italian.
  ''' </summary>
  Private ReadOnly oCultura As CultureInfo = Thread.CurrentThread.CurrentCulture
  ''' <summary>
  ''' The FTP server's root, so tests write and check the remote files directly on disk.
  ''' </summary>
  Private ReadOnly strFtp As String = Path.Combine(Path.GetTempPath(), "sytavan_docl_ftp")
  ''' <summary>
  ''' Given to the application as AscDir, where the BUB file of batch runs is written and read.
  ''' </summary>
  Private ReadOnly strAsc As String = Path.Combine(Path.GetTempPath(), "sytavan_docl_asc")
  Private ReadOnly prcFtp As Process

  Public Sub New()
    ' The program's texts, such as the date in the import question, are then in the Italian form
    ' the expected strings use.
    Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo("it-IT")
    For Each t As String In {"tabpeve", "tabpeac", "tabcaum", "artico", "listini", "testmag", "movmag", "tabnuma", "listsar", "tablsar"}
      Esegui("DELETE FROM " & t & " WHERE codditt = '" & DOCL & "'")
    Next
    Esegui("INSERT INTO tabpeve (codditt, tb_codpeve) VALUES ('DOCL', 1)")
    Esegui("INSERT INTO tabpeac (codditt, tb_codpeac) VALUES ('DOCL', 1)")
    ' Causal 5, named in the options, has secondary causal 6, which the movement lines are
    ' expected to carry in mm_causale2.
    Esegui("INSERT INTO tabcaum (codditt, tb_codcaum, tb_causec) VALUES ('DOCL', 5, 6)")
    Esegui("INSERT INTO artico (codditt, ar_codart, ar_descr, ar_unmis) VALUES ('DOCL', 'MAGLIA', 'MAGLIA COTONE', 'PZ'), ('DOCL', 'PANTA', 'PANTALONE', 'PZ')")
    ' On list 2, MAGLIA's supplier-701 price 8 is expected over the generic 10, and list 1's 5 is
    ' ignored; PANTA's expected price is 30, not the 99 whose date lies in the future.
    Esegui("INSERT INTO listini (codditt, lc_codart, lc_listino, lc_conto, lc_datagg, lc_prezzo) VALUES ('DOCL', 'MAGLIA', 2, 0, '1900-01-01', 10), " &
           "('DOCL', 'MAGLIA', 2, 701, '1900-01-01', 8), ('DOCL', 'MAGLIA', 1, 701, '1900-01-01', 5), ('DOCL', 'PANTA', 2, 0, '1900-01-01', 30), ('DOCL', 'PANTA', 2, 0, '2099-01-01', 99)")
    Dim nPorta As Integer = PortaLibera()
    ' Options are rows with an empty company code under BSARDOCL/OPZIONI; the FTP address carries
    ' the port picked at run time.
    Esegui("DELETE FROM regbus WHERE rb_prog = 'BSARDOCL'")
    Esegui("INSERT INTO regbus (codditt, rb_prog, rb_sez, rb_subsez, rb_nome, rb_valore) VALUES ('', 'BSARDOCL', 'OPZIONI', '.', 'FTPServer', 'ftp://127.0.0.1:" & nPorta & "'), " &
           "('', 'BSARDOCL', 'OPZIONI', '.', 'User', 'docl'), ('', 'BSARDOCL', 'OPZIONI', '.', 'Password', 'docl'), ('', 'BSARDOCL', 'OPZIONI', '.', 'ContoNegozio', '7'), " &
           "('', 'BSARDOCL', 'OPZIONI', '.', 'ContoForn', '701'), ('', 'BSARDOCL', 'OPZIONI', '.', 'Causale', '5'), ('', 'BSARDOCL', 'OPZIONI', '.', 'Magaz1', '3'), " &
           "('', 'BSARDOCL', 'OPZIONI', '.', 'Listino', '2')")
    For Each strDir As String In {strFtp, strAsc}
      If Directory.Exists(strDir) Then Directory.Delete(strDir, True)
      Directory.CreateDirectory(strDir)
    Next
    ' File names hold shop, document number, letter and date; only the first has shop 7, the
    ' ContoNegozio option, so the second is expected to stay on the server in every test.
    File.WriteAllText(Path.Combine(strFtp, "7_120_A_05032031.txt"), "MAGLIA;2" & vbLf & "PANTA;3" & vbLf)
    File.WriteAllText(Path.Combine(strFtp, "8_9_A_05032031.txt"), "MAGLIA;1" & vbLf)
    ' Serves strFtp over FTP with user and password docl, and -w lets the program delete imported
    ' files; output is redirected and read asynchronously so filled pipes can't stall the server.
    prcFtp = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p " & nPorta & " -d " & strFtp & " -u docl -P docl -w") With
                           {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
    prcFtp.BeginErrorReadLine()
    prcFtp.BeginOutputReadLine()
    ' The server needs a moment to listen: try a connection every 100 ms and rethrow the last
    ' SocketException once ten seconds have passed.
    Dim dFine As Date = Now.AddSeconds(10)
    Do
      Try
        Using c As New TcpClient("127.0.0.1", nPorta)
        End Using
        Exit Do
      Catch ex As SocketException
        If Now > dFine Then Throw
        Thread.Sleep(100)
      End Try
    Loop
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    If frm IsNot Nothing Then frm.Dispose()
    ' Killed and awaited so no server outlives its test.
    prcFtp.Kill()
    prcFtp.WaitForExit()
    Thread.CurrentThread.CurrentCulture = oCultura
  End Sub

  Private Shared Function PortaLibera() As Integer
    ' Port 0 lets the system pick a free loopback port; the listener is stopped at once so the FTP
    ' server can bind that port.
    Dim l As New TcpListener(Net.IPAddress.Loopback, 0)
    l.Start()
    Dim nPorta As Integer = CType(l.LocalEndpoint, Net.IPEndPoint).Port
    l.Stop()
    Return nPorta
  End Function

  ''' <summary>Starts BNARDOCL on company DOCL (in batch, as a start with parameters does, where bBatch).</summary>
  Private Function Apri(Optional ByVal bBatch As Boolean = False) As FRMARDOCL
    ' Each start gets its own application on DOCL and strAsc; Batch together with the BATCH
    ' parameter acts as a start with parameters does.
    Dim oApp As CLE__APP = NuovaApp()
    oApp.Ditta = DOCL
    oApp.AscDir = strAsc
    oApp.Batch = bBatch
    oApp.AvvioProgrammaParametri = If(bBatch, "BATCH", "")
    frm = CType(Avvia("BNARDOCL", oApp.AvvioProgrammaParametri, oApp), FRMARDOCL)
    Return frm
  End Function

  Private Function Righe(ByVal strSQL As String) As String
    ' Rows joined by commas and fields by slashes, each trimmed so padded CHAR values compare
    ' plainly.
    Return String.Join(",", Leggi(strSQL).Rows.Cast(Of DataRow).Select(Function(r) String.Join("/", r.ItemArray.Select(Function(v) NTSCStr(v).Trim()))))
  End Function

  Private Function SulServer() As String
    ' Sorted, so the expected list doesn't depend on the directory's order.
    Return String.Join(",", Directory.GetFiles(strFtp).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
  End Function

  <Fact>
  Public Sub ImportaDocumentiFaIlDocumentoDelNegozioConIPrezziDelListinoECancellaIlFile()
    Apri()
    ' F2 runs the import: Yes accepts the document, and No declines to view the log file.
    Dim domande = Rispondi(Sub() Premi(frm, Keys.F2), "Yes", "No")
    Assert.Equal({"Importare il documento 120 del 05/03/2031 00:00:00?", "Esistono dei messaggi nel file di log. Visualizzare il file?"}, domande)
    ' 106.00 is 2 × 8 for MAGLIA plus 3 × 30 for PANTA; the document takes number 1, while the
    ' supplier's number 120 and letter A go to tm_numpar and tm_alfpar.
    Assert.Equal("M/" & Today.Year & "/1/701/3/2/5/A/120/05/03/2031/106.00",
                 Righe("SELECT tm_tipork, tm_anno, tm_numdoc, tm_conto, tm_magaz, tm_listino, tm_causale, tm_alfpar, tm_numpar, tm_datpar, CAST(tm_totdoc AS CHAR) FROM testmag WHERE codditt = 'DOCL'"))
    Assert.Equal("1/MAGLIA/PZ/2.000/8.0000/6,2/PANTA/PZ/3.000/30.0000/6",
                 Righe("SELECT mm_riga, mm_codart, mm_unmis, CAST(mm_quant AS CHAR), CAST(mm_preziva AS CHAR), mm_causale2 FROM movmag WHERE codditt = 'DOCL' ORDER BY mm_riga"))
    Assert.Equal("8_9_A_05032031.txt", SulServer())
    ' The import writes no listsar rows.
    Assert.Equal("", Righe("SELECT lsa_codart FROM listsar WHERE codditt = 'DOCL'"))
    ' The log the program names records the created document.
    Assert.Contains("Creato doc 'M' '  " & Today.Year & " 1", File.ReadAllText(frm.oCleDOCL.LogFileName))
  End Sub

  <Fact>
  Public Sub UnDocumentoGiaImportatoNonSiRifa()
    ' A document with the same letter, number and date exists: only the confirmation is asked,
    ' number 50 stays alone, and the file is still removed from the server.
    Esegui("INSERT INTO testmag (codditt, tm_tipork, tm_anno, tm_serie, tm_numdoc, tm_alfpar, tm_numpar, tm_datpar) VALUES ('DOCL', 'M', 2031, ' ', 50, 'A', 120, '2031-03-05')")
    Apri()
    Dim domande = Rispondi(Sub() Premi(frm, Keys.F2), "Yes")
    Assert.Single(domande)
    Assert.Equal("50", Righe("SELECT tm_numdoc FROM testmag WHERE codditt = 'DOCL'"))
    Assert.Equal("8_9_A_05032031.txt", SulServer())
    Assert.Equal("", Righe("SELECT lsa_codart FROM listsar WHERE codditt = 'DOCL'"))
  End Sub

  <Fact>
  Public Sub UnDocumentoConLoStessoNumeroDiUnAltraDataSiImporta()
    ' Same number 120 but a year earlier, so it doesn't count as imported and the new document
    ' gets number 1.
    Esegui("INSERT INTO testmag (codditt, tm_tipork, tm_anno, tm_serie, tm_numdoc, tm_alfpar, tm_numpar, tm_datpar) VALUES ('DOCL', 'M', 2030, ' ', 50, 'A', 120, '2030-03-05')")
    Apri()
    Rispondi(Sub() Premi(frm, Keys.F2), "Yes", "No")
    Assert.Equal("50/2030-03-05,1/2031-03-05", Righe("SELECT tm_numdoc, DATE_FORMAT(tm_datpar, '%Y-%m-%d') FROM testmag WHERE codditt = 'DOCL' ORDER BY tm_datpar"))
    Assert.Equal("8_9_A_05032031.txt", SulServer())
  End Sub

  <Fact>
  Public Sub UnaRigaSenzaQuantitaFermaLImportazioneELasciaIlFile()
    ' The PANTA line lacks its quantity field: the second message reports
    ' IndexOutOfRangeException, no document is written and the file stays.
    File.WriteAllText(Path.Combine(strFtp, "7_120_A_05032031.txt"), "MAGLIA;2" & vbLf & "PANTA" & vbLf)
    Apri()
    Dim domande = Rispondi(Sub() Premi(frm, Keys.F2), "Yes", "OK")
    Assert.Equal(2, domande.Count)
    Assert.Contains("IndexOutOfRangeException", domande(1))
    Assert.Equal("", Righe("SELECT tm_numdoc FROM testmag WHERE codditt = 'DOCL'"))
    Assert.Equal("7_120_A_05032031.txt,8_9_A_05032031.txt", SulServer())
  End Sub

  <Fact>
  Public Sub SenzaLaPersonalizzazioneVenditeNonPrendeUnNumeroELasciaIlFile()
    Apri()
    ' Deleted after the form opens, so the missing table is met during the import; the second
    ' message names it, tabnuma gets no number, and both files stay.
    Esegui("DELETE FROM tabpeve WHERE codditt = 'DOCL'")
    Dim domande = Rispondi(Sub() Premi(frm, Keys.F2), "Yes", "OK", "No")
    Assert.Equal("Tabella 'Personalizzazione Vendite' non compilata. Impostarla prima di proseguire", domande(1))
    Assert.Equal("", Righe("SELECT tb_numprog FROM tabnuma WHERE codditt = 'DOCL'"))
    Assert.Equal("7_120_A_05032031.txt,8_9_A_05032031.txt", SulServer())
  End Sub

  ''' <summary>The controls saved for batch runs, as Ctrl+Alt+F5 writes them.</summary>
  Private Sub ScriviBUB()
    ' Each line pairs a control with its caption; a batch start works the controls this file
    ' lists.
    File.WriteAllText(Path.Combine(strAsc, "BNARDOCL.BUB"), "cmdElabora;Importa Documenti" & vbCrLf)
  End Sub

  <Fact>
  Public Sub AvviatoInBatchImportaSenzaChiedereESiChiude()
    ScriviBUB()
    ' Rispondi with no answers still collects every message box, so an empty list shows the batch
    ' run asked nothing; the form is disposed once the run ends.
    Dim domande = Rispondi(Sub() Apri(True))
    Assert.Empty(domande)
    Assert.True(frm.IsDisposed)
    Assert.Equal("1/120", Righe("SELECT tm_numdoc, tm_numpar FROM testmag WHERE codditt = 'DOCL'"))
    Assert.Equal("8_9_A_05032031.txt", SulServer())
  End Sub

  <Fact>
  Public Sub InBatchUnErroreNonAttendeNessunoESiChiude()
    ' A line without quantity in batch: no message waits for anyone, the form closes and the file
    ' stays.
    File.WriteAllText(Path.Combine(strFtp, "7_120_A_05032031.txt"), "MAGLIA" & vbLf)
    ScriviBUB()
    Dim domande = Rispondi(Sub() Apri(True))
    Assert.Empty(domande)
    Assert.True(frm.IsDisposed)
    Assert.Equal("7_120_A_05032031.txt,8_9_A_05032031.txt", SulServer())
  End Sub

  <Fact>
  Public Sub InBatchSenzaIlFileBUBNonImportaNullaESiChiude()
    ' Without the BUB file no control is worked, so nothing is imported and the log records the
    ' stop.
    Dim domande = Rispondi(Sub() Apri(True))
    Assert.Empty(domande)
    Assert.True(frm.IsDisposed)
    Assert.Equal("", Righe("SELECT tm_numdoc FROM testmag WHERE codditt = 'DOCL'"))
    Assert.Equal("7_120_A_05032031.txt,8_9_A_05032031.txt", SulServer())
    Assert.Contains("Elaborazione interrotta", File.ReadAllText(frm.oCleDOCL.LogFileName))
  End Sub

  <Fact>
  Public Sub CtrlAltF5ScriveIControlliNelFileBUB()
    Apri()
    ' Ctrl+Alt+F5 writes the BUB file into AscDir and confirms with one message, where the path is
    ' joined with a backslash.
    Dim messaggi = Rispondi(Sub() Premi(frm, Keys.F5 Or Keys.Control Or Keys.Alt), "OK")
    Dim strBub As String = Path.Combine(strAsc, "BNARDOCL.BUB")
    Assert.Equal({"Creato file " & strAsc & "\BNARDOCL.BUB correttamente"}, messaggi)
    Assert.Equal("cmdElabora;Importa Documenti" & vbCrLf, File.ReadAllText(strBub))
  End Sub

  <Fact>
  Public Sub EsciChiude()
    Apri()
    ' With no changes, exit closes the form without a question.
    frm.tlbEsci.PerformClick()
    Assert.False(frm.Visible)
  End Sub

End Class
