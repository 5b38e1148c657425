Imports System.Reflection
Imports Xunit

''' <summary>BNARHHCO, the colours table, as the start creates it.</summary>
Public Class FRMARHHCOTest
  Implements IDisposable

  ''' <summary>
  ''' Opened for each test by the constructor; the ALTRA row checks that only company TEST's colours
  ''' are loaded.
  ''' </summary>
  Private ReadOnly frm As FRMARHHCO

  Public Sub New()
    Esegui("DELETE FROM tabhhco")
    Esegui("INSERT INTO tabhhco VALUES ('TEST', 1, 'BIANCO', 'WHITE'), ('TEST', 2, 'NERO', 'BLACK'), ('ALTRA', 9, 'BLU', 'BLUE')")
    frm = CType(Avvia("BNARHHCO"), FRMARHHCO)
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    ' Pending edits are dropped and the changed flag cleared, so no unsaved change is left when
    ' the form is disposed.
    frm.dsHhco.RejectChanges()
    frm.oCleHhco.bHasChanges = False
    frm.Dispose()
  End Sub

  Private Function Codici() As String
    ' Read from the database rather than the grid, so it shows only what was really saved.
    Return String.Join(",", Leggi("SELECT tb_codhhco, tb_deshhco FROM tabhhco WHERE codditt = 'TEST' ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) r(0) & "=" & r(1)))
  End Function

  <Fact>
  Public Sub ApreConLaBarraEIColoriDellaDitta()
    ' Two rows: ALTRA's colour is not listed.
    Assert.Equal(2, frm.grvHhco.RowCount)
    Assert.Equal("BIANCO", frm.grvHhco.GetDataRow(0)("tb_deshhco"))
    Assert.True(frm.tlbNuovo.Drawn.Visible)
    Assert.Equal("Nuovo (F2)", frm.tlbNuovo.Hint)
  End Sub

  <Fact>
  Public Sub NuovoConF2ESalvaConF9ScriveLaRiga()
    Premi(frm, Keys.F2)
    Assert.Equal(3, frm.grvHhco.RowCount)
    ' F2 appends a row after the two existing ones and focuses it, at handle 2.
    Assert.Equal(2, frm.grvHhco.FocusedRowHandle)
    Scrivi(frm.grvHhco, 2, "tb_codhhco", "7")
    Scrivi(frm.grvHhco, 2, "tb_deshhco", "VERDE")
    Dim domande = Rispondi(Sub() Premi(frm, Keys.F9), "Yes")
    Assert.Equal({"Salvare le modifiche apportate?"}, domande)
    Assert.Equal("1=BIANCO,2=NERO,7=VERDE", Codici())
    Assert.False(frm.oCleHhco.RecordIsChanged)
  End Sub

  <Fact>
  Public Sub UnaRigaNuovaLasciataConUnClicSiSalvaEIlFuocoVaSullaRigaCliccata()
    Premi(frm, Keys.F2)
    Scrivi(frm.grvHhco, 2, "tb_codhhco", "7")
    Scrivi(frm.grvHhco, 2, "tb_deshhco", "VERDE")
    ' Clicking another row while a new row is pending asks once to save; Yes writes it, focus
    ' lands on the clicked row, and all three rows stay listed.
    Assert.Single(Rispondi(Sub() Clicca(frm.grvHhco, 0, "tb_deshhco"), "Yes"))
    Assert.Equal("1=BIANCO,2=NERO,7=VERDE", Codici())
    Assert.Equal(0, frm.grvHhco.FocusedRowHandle)
    Assert.Equal(3, frm.grvHhco.RowCount)
  End Sub

  <Fact>
  Public Sub DueRigheNuoveUnaDopoLAltraConF2SonoScritteEntrambe()
    Premi(frm, Keys.F2)
    Scrivi(frm.grvHhco, 2, "tb_codhhco", "7")
    Scrivi(frm.grvHhco, 2, "tb_deshhco", "VERDE")
    ' A second F2 while the first new row is unsaved asks to save it first, so the next new row
    ' takes handle 3.
    Assert.Single(Rispondi(Sub() Premi(frm, Keys.F2), "Yes"))
    Scrivi(frm.grvHhco, 3, "tb_codhhco", "8")
    Scrivi(frm.grvHhco, 3, "tb_deshhco", "GIALLO")
    Assert.Single(Rispondi(Sub() Premi(frm, Keys.F9), "Yes"))
    Assert.Equal("1=BIANCO,2=NERO,7=VERDE,8=GIALLO", Codici())
  End Sub

  <Fact>
  Public Sub F9NellEditorApertoDiUnaCellaSalvaLaRiga()
    Premi(frm, Keys.F2)
    Scrivi(frm.grvHhco, 2, "tb_codhhco", "7")
    ' F9 pressed inside the open cell editor still saves, together with the text being typed.
    Assert.Single(Rispondi(Sub() PremiNellEditor(frm.grvHhco, 2, "tb_deshhco", "VERDE", Keys.F9), "Yes"))
    Assert.Equal("1=BIANCO,2=NERO,7=VERDE", Codici())
  End Sub

  <Fact>
  Public Sub CancellaConF4TogliLaRigaDopoLaConferma()
    frm.grvHhco.FocusedRowHandle = 1
    ' No keeps the row; only Yes deletes it.
    Rispondi(Sub() Premi(frm, Keys.F4), "No")
    Assert.Equal("1=BIANCO,2=NERO", Codici())
    Dim domande = Rispondi(Sub() Premi(frm, Keys.F4), "Yes")
    Assert.Single(domande)
    Assert.Equal("1=BIANCO", Codici())
    Assert.Equal(1, frm.grvHhco.RowCount)
  End Sub

  <Fact>
  Public Sub DueCancellaDiFilaTolgonoDueRigheVicineELaFrecciaMuoveDallaRigaRimasta()
    ' Four rows with the first focused: each F4 deletes the focused row and focus passes to the
    ' next, so BIANCO then NERO go. Down from ROSSO must reach VERDE in both grid and binding, so
    ' the two agree after deletions; ProcessDataGridViewKey is protected, hence reflection.
    Esegui("INSERT INTO tabhhco VALUES ('TEST', 3, 'ROSSO', 'RED'), ('TEST', 4, 'VERDE', 'GREEN')")
    Using frmCo As FRMARHHCO = CType(Avvia("BNARHHCO"), FRMARHHCO)
      Rispondi(Sub() Premi(frmCo, Keys.F4), "Yes")
      Rispondi(Sub() Premi(frmCo, Keys.F4), "Yes")
      Assert.Equal("3=ROSSO,4=VERDE", Codici())
      GetType(DataGridView).GetMethod("ProcessDataGridViewKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frmCo.grvHhco.GridControl.Table, New Object() {New KeyEventArgs(Keys.Down)})
      Assert.Equal("VERDE", frmCo.grvHhco.GetFocusedDataRow()("tb_deshhco"))
      Assert.Equal("VERDE", CType(frmCo.dcHhco.Current, DataRowView)("tb_deshhco"))
    End Using
  End Sub

  <Fact>
  Public Sub RipristinaConF8RiportaIValori()
    Scrivi(frm.grvHhco, 0, "tb_deshhco", "GRIGIO")
    ' F8, confirmed, puts back the loaded values and clears the changed state without touching the
    ' database.
    Rispondi(Sub() Premi(frm, Keys.F8), "Yes")
    Assert.Equal("BIANCO", frm.grvHhco.GetDataRow(0)("tb_deshhco"))
    Assert.False(frm.oCleHhco.RecordIsChanged)
    Assert.Equal("1=BIANCO,2=NERO", Codici())
  End Sub

  <Fact>
  Public Sub LasciareUnaRigaCambiataChiedeSeSalvare()
    Scrivi(frm.grvHhco, 0, "tb_deshhco", "GRIGIO")
    ' Cancel keeps focus on the changed row 0 and saves nothing; Yes then moves to row 1 and saves
    ' GRIGIO.
    Dim domande = Rispondi(Sub() frm.grvHhco.FocusedRowHandle = 1, "Cancel")
    Assert.Equal({"Salvare le modifiche apportate?"}, domande)
    Assert.Equal(0, frm.grvHhco.FocusedRowHandle)
    domande = Rispondi(Sub() frm.grvHhco.FocusedRowHandle = 1, "Yes")
    Assert.Single(domande)
    Assert.Equal(1, frm.grvHhco.FocusedRowHandle)
    Assert.Equal("1=GRIGIO,2=NERO", Codici())
  End Sub

  <Fact>
  Public Sub EsciChiudeEChiedeSoloConModifiche()
    Scrivi(frm.grvHhco, 0, "tb_deshhco", "GRIGIO")
    ' Exit with a change asks once; No closes without saving.
    Dim domande = Rispondi(Sub() frm.tlbEsci.PerformClick(), "No")
    Assert.Single(domande)
    Assert.False(frm.Visible)
    Assert.Equal("1=BIANCO,2=NERO", Codici())
  End Sub

  <Fact>
  Public Sub UnCodiceTroppoLungoERifiutato()
    ' "12345" is refused with a single message, and the cell keeps code 1.
    Dim messaggi = Rispondi(Sub() Scrivi(frm.grvHhco, 0, "tb_codhhco", "12345"), "OK")
    Assert.Single(messaggi)
    Assert.Equal(1, frm.grvHhco.GetDataRow(0)("tb_codhhco"))
  End Sub

  <Fact>
  Public Sub NoAllaDomandaAnnullaLaRigaCambiataELaNuovaConCodiceZero()
    Scrivi(frm.grvHhco, 0, "tb_codhhco", "43")
    ' No discards the changed code; then a new row left with code zero is dropped on No at F9,
    ' leaving no pending changes in the dataset.
    Rispondi(Sub() frm.grvHhco.FocusedRowHandle = 1, "No")
    Assert.Equal(1, frm.grvHhco.GetDataRow(0)("tb_codhhco"))
    Premi(frm, Keys.F2)
    Rispondi(Sub() Premi(frm, Keys.F9), "No")
    Assert.Equal(2, frm.grvHhco.RowCount)
    Assert.Null(frm.dsHhco.GetChanges())
  End Sub

  <Fact>
  Public Sub UnColoreSenzaDescrizioneNonSiSalva()
    Premi(frm, Keys.F2)
    ' The second message, after the save question, names the empty description, and nothing is
    ' written.
    Assert.Equal("Descrizione: il valore è obbligatorio", Rispondi(Sub() Premi(frm, Keys.F9), "Yes", "OK")(1))
    Assert.Equal("1=BIANCO,2=NERO", Codici())
  End Sub

  <Fact>
  Public Sub UnCodiceGiaPresenteNonSiSalva()
    ' Row 1 takes code 1, already used by row 0: the save is refused and the table stays
    ' unchanged.
    Scrivi(frm.grvHhco, 1, "tb_codhhco", "1")
    Assert.Equal("Il codice inserito è già presente: la riga non è stata salvata", Rispondi(Sub() Premi(frm, Keys.F9), "Yes", "OK")(1))
    Assert.Equal("1=BIANCO,2=NERO", Codici())
  End Sub

End Class
