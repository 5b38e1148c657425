Imports Xunit

''' <summary>The other table forms: sizes (BNARHHTG), sub-colours (BNARHHSC) with the zoom, stores (BNARHHNE) with their detail.</summary>
Public Class TabelleTest
  Implements IDisposable

  Private frm As Form

  Public Sub New()
    ' The tables are emptied for every company, not only TEST, so the rows below are the only
    ' ones.
    Esegui("DELETE FROM tabhhtg") : Esegui("DELETE FROM tabhhsc") : Esegui("DELETE FROM tabhhco") : Esegui("DELETE FROM tabhhne") : Esegui("DELETE FROM valhhne")
    ' ALTRA's size 3 must not appear in the TEST form, which shows two rows.
    Esegui("INSERT INTO tabhhtg VALUES ('TEST', 1, 'S', 'S'), ('TEST', 2, 'M', 'M'), ('ALTRA', 3, 'L', 'L')")
    Esegui("INSERT INTO tabhhco VALUES ('TEST', 1, 'BIANCO', 'WHITE'), ('TEST', 2, 'NERO', 'BLACK')")
    ' The sub-colour code is colour × 100 + sub-code: 101 is colour 1, sub 1; 203 is colour 2, sub
    ' 3.
    Esegui("INSERT INTO tabhhsc VALUES ('TEST', 101, 1, 'AVORIO', 'IVORY'), ('TEST', 203, 2, 'ANTRACITE', 'COAL')")
    ' Store 1 gets a detail in valhhne (group 5, 'S', quantity 10), which later blocks deleting or
    ' renumbering it; store 2 has none.
    Esegui("INSERT INTO tabhhne VALUES ('TEST', 1, 'CENTRO', 0, 1, 0, 'R'), ('TEST', 2, 'MARE', 0, 1, 0, 'R')")
    Esegui("INSERT INTO valhhne VALUES ('TEST', 1, 5, 'S', 10)")
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    ChiudiFinestre()
  End Sub

  Private Function Righe(ByVal strSQL As String) As String
    ' Columns are joined by "=", rows by ",": sizes 1 and 2 read as "1=S,2=M".
    Return String.Join(",", Leggi(strSQL).Rows.Cast(Of DataRow).Select(Function(r) String.Join("=", r.ItemArray)))
  End Function

  Private Function Vista(ByVal strCampo As String) As NTSGridView
    ' CallByName reads the grid by member name, so one helper serves forms of different classes.
    Return CType(CallByName(frm, strCampo, CallType.Get), NTSGridView)
  End Function

  <Fact>
  Public Sub TaglieApreNuovoSalvaCancellaRipristina()
    frm = Avvia("BNARHHTG")
    Dim grv As NTSGridView = Vista("grvHhtg")
    Assert.Equal(2, grv.RowCount)
    Premi(frm, Keys.F2)
    ' F2 appends the new row after the two existing ones, at index 2.
    Scrivi(grv, 2, "tb_codhhtg", "4")
    Scrivi(grv, 2, "tb_deshhtg", "XL")
    ' F9 asks for confirmation; Yes saves size 4.
    Rispondi(Sub() Premi(frm, Keys.F9), "Yes")
    Assert.Equal("1=S,2=M,4=XL", Righe("SELECT tb_codhhtg, tb_deshhtg FROM tabhhtg WHERE codditt = 'TEST' ORDER BY 1"))
    Scrivi(grv, 0, "tb_deshhtg", "XS")
    ' F8 with Yes discards the unsaved XS and brings back S.
    Rispondi(Sub() Premi(frm, Keys.F8), "Yes")
    Assert.Equal("S", grv.GetDataRow(0)("tb_deshhtg"))
    grv.FocusedRowHandle = 1
    ' F4 deletes the focused row, size 2 (M).
    Rispondi(Sub() Premi(frm, Keys.F4), "Yes")
    Assert.Equal("1=S,4=XL", Righe("SELECT tb_codhhtg, tb_deshhtg FROM tabhhtg WHERE codditt = 'TEST' ORDER BY 1"))
  End Sub

  <Fact>
  Public Sub TaglieChiedeNelLasciareUnaRigaCambiataEInUscita()
    frm = Avvia("BNARHHTG")
    Dim grv As NTSGridView = Vista("grvHhtg")
    Scrivi(grv, 0, "tb_deshhtg", "XS")
    ' Leaving a changed row asks exactly one question; Yes saves XS.
    Assert.Single(Rispondi(Sub() grv.FocusedRowHandle = 1, "Yes"))
    Assert.Equal("1=XS,2=M", Righe("SELECT tb_codhhtg, tb_deshhtg FROM tabhhtg WHERE codditt = 'TEST' ORDER BY 1"))
    Scrivi(grv, 1, "tb_deshhtg", "MM")
    ' Exit also asks; No discards MM, the form closes and the table keeps M.
    Assert.Single(Rispondi(Sub() CType(frm, FRMARHHTG).tlbEsci.PerformClick(), "No"))
    Assert.False(frm.Visible)
    Assert.Equal("1=XS,2=M", Righe("SELECT tb_codhhtg, tb_deshhtg FROM tabhhtg WHERE codditt = 'TEST' ORDER BY 1"))
  End Sub

  <Fact>
  Public Sub SottoColoriMostranoIlColoreESalvanoIlCodiceComposto()
    frm = Avvia("BNARHHSC")
    Dim grv As NTSGridView = Vista("grvHhsc")
    ' xx_codhhco shows the colour's description from tabhhco, xx_codhhsc the sub part of the code:
    ' 101 gives 1.
    Assert.Equal("BIANCO", grv.GetDataRow(0)("xx_codhhco"))
    Assert.Equal(1, grv.GetDataRow(0)("xx_codhhsc"))
    Premi(frm, Keys.F2)
    Scrivi(grv, 2, "tb_codhhco", "2")
    Scrivi(grv, 2, "xx_codhhsc", "7")
    Scrivi(grv, 2, "tb_deshhsc", "FUMO")
    ' The description follows the colour code as soon as it is written.
    Assert.Equal("NERO", grv.GetDataRow(2)("xx_codhhco"))
    Rispondi(Sub() Premi(frm, Keys.F9), "Yes")
    ' Colour 2 with sub-code 7 is saved as 2 × 100 + 7 = 207.
    Assert.Equal("101=1=AVORIO,203=2=ANTRACITE,207=2=FUMO", Righe("SELECT tb_codhhsc, tb_codhhco, tb_deshhsc FROM tabhhsc WHERE codditt = 'TEST' ORDER BY 1"))
    ' F4 removes 207, the row last worked on, and leaves the two original rows.
    Rispondi(Sub() Premi(frm, Keys.F4), "Yes")
    Assert.Equal("101,203", Righe("SELECT tb_codhhsc FROM tabhhsc WHERE codditt = 'TEST' ORDER BY 1"))
  End Sub

  <Fact>
  Public Sub SottoColoriSiApronoSullaRigaDelParametro()
    ' The part after ";" picks the row with code 203, which is row handle 1.
    frm = Avvia("BNARHHSC", "xxxx;203")
    Assert.Equal(1, Vista("grvHhsc").FocusedRowHandle)
  End Sub

  <Fact>
  Public Sub ZoomSulColoreMetteIlCodiceScelto()
    frm = Avvia("BNARHHSC")
    Dim grv As NTSGridView = Vista("grvHhsc")
    grv.FocusedColumn = grv.Columns("tb_codhhco")
    ' The user has begun typing in the cell: the pick replaces what was typed.
    grv.GridControl.Table.BeginEdit(True)
    grv.GridControl.Table.EditingControl.Text = "1"
    Dim voci As Integer = 0
    Usa(Sub() Premi(frm, Keys.F5), "NTSZOOM",
            Sub(z)
              Dim g As DataGridView = CType(z.Controls("grZoom"), DataGridView)
              voci = g.Rows.Count
              ' Row 1 of the zoom is the second colour, NERO (code 2); Enter confirms the pick.
              g.CurrentCell = g.Rows(1).Cells(0)
              Premi(z, Keys.Enter)
            End Sub)
    ' The zoom lists the two TEST colours.
    Assert.Equal(2, voci)
    ' PostEditor moves the cell's value into the row before the assertions read it.
    grv.PostEditor()
    Assert.Equal(2, grv.GetDataRow(0)("tb_codhhco"))
    Assert.Equal("NERO", grv.GetDataRow(0)("xx_codhhco"))
    ' Escape closes the zoom without touching the code picked before.
    Usa(Sub() Premi(frm, Keys.F5), "NTSZOOM", Sub(z) Premi(z, Keys.Escape))
    Assert.Equal(2, grv.GetDataRow(0)("tb_codhhco"))
  End Sub

  <Fact>
  Public Sub NegoziRifiutanoCodiceZeroODoppio()
    frm = Avvia("BNARHHNE")
    Dim grv As NTSGridView = Vista("grvTvar")
    Premi(frm, Keys.F2)
    Scrivi(grv, 2, "tb_deshhne", "MONTE")
    ' The new row has code 0: F9's confirmation is answered Yes and Skip(1) drops it, leaving only
    ' the refusal.
    Assert.Equal({"Inserire un codice negozio diverso da '0'"}, Rispondi(Sub() Premi(frm, Keys.F9), "Yes", "OK").Skip(1))
    ' Code 2 already exists; after the message the cell goes back to 0.
    Assert.Equal({"Il codice negozio inserito è già stato utilizzato. Inserire un codice negozio non utilizzato"}, Rispondi(Sub() Scrivi(grv, 2, "tb_codhhne", "2"), "OK"))
    Assert.Equal(0, grv.GetDataRow(2)("tb_codhhne"))
    Scrivi(grv, 2, "tb_codhhne", "3")
    Rispondi(Sub() Premi(frm, Keys.F9), "Yes")
    Assert.Equal("1,2,3", Righe("SELECT tb_codhhne FROM tabhhne WHERE codditt = 'TEST' ORDER BY 1"))
  End Sub

  <Fact>
  Public Sub UnNegozioConDettagliNonSiCancellaNeSiRinumera()
    frm = Avvia("BNARHHNE")
    Dim grv As NTSGridView = Vista("grvTvar")
    ' Store 1 has a detail, so F4 is refused and writing 9 over its code is refused too, leaving
    ' 1; store 2 has none and is deleted.
    Assert.Equal({"Prima di cancellare rimuovere tutte i dettagli collegati alla riga corrente"}, Rispondi(Sub() Premi(frm, Keys.F4), "OK"))
    Assert.Single(Rispondi(Sub() Scrivi(grv, 0, "tb_codhhne", "9"), "OK"))
    Assert.Equal(1, grv.GetDataRow(0)("tb_codhhne"))
    grv.FocusedRowHandle = 1
    Rispondi(Sub() Premi(frm, Keys.F4), "Yes")
    Assert.Equal("1", Righe("SELECT tb_codhhne FROM tabhhne WHERE codditt = 'TEST' ORDER BY 1"))
  End Sub

  <Fact>
  Public Sub ValoriVariantiGestisconoIDettagliDelNegozio()
    frm = Avvia("BNARHHNE")
    Dim messaggi As New List(Of String), dRipristinata As Decimal
    ' Ctrl+F7 opens the detail form for the focused store, store 1, whose only row is the one
    ' inserted by the constructor.
    Usa(Sub() Premi(frm, Keys.Control Or Keys.F7), "FRMMGVVAR",
            Sub(v)
              Dim grv As NTSGridView = CType(v, FRMMGVVAR).grvVvar
              messaggi.Add(v.Text & ":" & grv.RowCount)
              Premi(v, Keys.F2)
              ' The new row gets a quantity but no group, so saving is refused; that refusal is
              ' message 1.
              Scrivi(grv, 1, "ne_quant", "4")
              messaggi.AddRange(Rispondi(Sub() Premi(v, Keys.F9), "Yes", "OK").Skip(1))
              ' Group 5 already belongs to store 1, so it is refused as message 2; group 6 is then
              ' accepted and saved.
              messaggi.AddRange(Rispondi(Sub() Scrivi(grv, 1, "ne_gruppo", "5"), "OK"))
              Scrivi(grv, 1, "ne_gruppo", "6")
              Rispondi(Sub() Premi(v, Keys.F9), "Yes")
              Scrivi(grv, 0, "ne_quant", "99")
              ' Leaving the edited row and answering No restores the saved quantity 10 and adds
              ' message 3.
              messaggi.AddRange(Rispondi(Sub() grv.FocusedRowHandle = 1, "No"))
              dRipristinata = CDec(grv.GetDataRow(0)("ne_quant"))
              v.Close()
            End Sub)
    Assert.Equal(4, messaggi.Count)
    Assert.EndsWith(":1", messaggi(0))
    Assert.Equal("Codice gruppo già definito per questo negozio: inserire un diverso codice gruppo", messaggi(2))
    ' Quantities come back with three decimals: 10 and 4 read as "10.000" and "4.000".
    Assert.Equal("5=10.000,6=4.000", Righe("SELECT ne_gruppo, ne_quant FROM valhhne WHERE codditt = 'TEST' ORDER BY 1"))
    Assert.Equal(10D, dRipristinata)
  End Sub

  <Fact>
  Public Sub ValoriVariantiBloccanoIlGruppoDelleRigheSalvateEMostranoIlTipo()
    frm = Avvia("BNARHHNE")
    Dim strTipo As String = "", bSalvataBloccata, bNuovaBloccata As Boolean, nGruppo As Integer
    Usa(Sub() Premi(frm, Keys.Control Or Keys.F7), "FRMMGVVAR",
            Sub(v)
              Dim grv As NTSGridView = CType(v, FRMMGVVAR).grvVvar
              ' The stored 'S' is displayed as "Sottoscorta".
              strTipo = CStr(grv.GridControl.Table.Rows(0).Cells(grv.Columns("ne_polrio").TableColumn.Index).FormattedValue)
              ' The group column is read-only on the saved row, and no longer read-only once F2
              ' focuses a new row.
              bSalvataBloccata = grv.Columns("ne_gruppo").TableColumn.ReadOnly
              Premi(v, Keys.F2)
              bNuovaBloccata = grv.Columns("ne_gruppo").TableColumn.ReadOnly
              Scrivi(grv, 1, "ne_gruppo", "6")
              nGruppo = CInt(grv.GetDataRow(1)("ne_gruppo"))
              ' No on closing discards the new row with group 6.
              Rispondi(Sub() v.Close(), "No")
            End Sub)
    Assert.Equal("Sottoscorta", strTipo)
    Assert.True(bSalvataBloccata)
    Assert.False(bNuovaBloccata)
    Assert.Equal(6, nGruppo)
  End Sub

  <Fact>
  Public Sub SottoColoreDelColoreInesistente0NonSiSalva()
    frm = Avvia("BNARHHSC")
    Dim grv As NTSGridView = Vista("grvHhsc")
    Premi(frm, Keys.F2)
    Scrivi(grv, 2, "tb_deshhsc", "FUMO")
    ' With no colour chosen, the row points to colour 0, which does not exist, so saving reports
    ' the colour description as mandatory; index 1 skips the confirmation question.
    Assert.Equal("Descr. Colore: il valore è obbligatorio", Rispondi(Sub() Premi(frm, Keys.F9), "Yes", "OK")(1))
    Assert.Equal("101,203", Righe("SELECT tb_codhhsc FROM tabhhsc WHERE codditt = 'TEST' ORDER BY 1"))
  End Sub

  <Fact>
  Public Sub ValoriVariantiNoInUscitaTolgonoLaRigaNuova()
    frm = Avvia("BNARHHNE")
    Usa(Sub() Premi(frm, Keys.Control Or Keys.F7), "FRMMGVVAR",
            Sub(v)
              Premi(v, Keys.F2)
              Scrivi(CType(v, FRMMGVVAR).grvVvar, 1, "ne_quant", "4")
              Rispondi(Sub() CType(v, FRMMGVVAR).tlbEsci.PerformClick(), "No")
              Assert.False(v.Visible)
            End Sub)
    ' After No on exit the shared dataset holds only the saved row, so the new one was removed.
    Assert.Equal(1, CType(frm, FRMARHHNE).oCleTvar.dsVvarShared.Tables("VALHHNE").Rows.Count)
  End Sub

  <Fact>
  Public Sub ValoriVariantiUnaRigaNuovaLasciataConNoVaViaELaGrigliaProsegue()
    frm = Avvia("BNARHHNE")
    Dim domande As New List(Of String), nRighe, nFuoco As Integer
    Usa(Sub() Premi(frm, Keys.Control Or Keys.F7), "FRMMGVVAR",
            Sub(v)
              Dim grv As NTSGridView = CType(v, FRMMGVVAR).grvVvar
              Premi(v, Keys.F2)
              Scrivi(grv, 1, "ne_gruppo", "7")
              ' a row after the new one, so that taking the new one away moves the rows below it
              Dim dtt As DataTable = CType(v, FRMMGVVAR).dsVvar.Tables("VALHHNE")
              ' The extra blank row sits at index 2, after the new row at index 1.
              dtt.Rows.Add(dtt.NewRow())
              ' Clicking row 2 leaves the new row: one question, answered No, removes it, and the
              ' blank row moves up to index 1.
              domande.AddRange(Rispondi(Sub() Clicca(grv, 2, "ne_quant"), "No"))
              Clicca(grv, 1, "ne_polrio")
              nRighe = grv.RowCount : nFuoco = grv.FocusedRowHandle
              Rispondi(Sub() v.Close(), "No")
            End Sub)
    Assert.Single(domande)
    ' Two rows remain and the click on row 1 lands on the former blank row; the table still holds
    ' only group 5.
    Assert.Equal({2, 1}, {nRighe, nFuoco})
    Assert.Equal("5", Righe("SELECT ne_gruppo FROM valhhne WHERE codditt = 'TEST'"))
  End Sub

  <Fact>
  Public Sub ValoriVariantiF4NellEditorApertoToglieLaRigaELaGrigliaProsegue()
    ' A second detail for store 1: group 6, 'V', quantity 0.
    Esegui("INSERT INTO valhhne VALUES ('TEST', 1, 6, 'V', 0)")
    frm = Avvia("BNARHHNE")
    Dim messaggi As New List(Of String), strRimasta As String = ""
    Usa(Sub() Premi(frm, Keys.Control Or Keys.F7), "FRMMGVVAR",
            Sub(v)
              Dim grv As NTSGridView = CType(v, FRMMGVVAR).grvVvar
              ' F4 pressed while the quantity editor is open removes row 1 without any message,
              ' and clicking back on row 0 asks nothing either.
              messaggi.AddRange(Rispondi(Sub() PremiNellEditor(grv, 1, "ne_quant", "9", Keys.F4)))
              messaggi.AddRange(Rispondi(Sub() Clicca(grv, 0, "ne_polrio")))
              strRimasta = String.Join("=", grv.GetDataRow(0).ItemArray.Skip(2)) & ":" & grv.GetDataRow(0).RowState.ToString()
              v.Close()
            End Sub)
    Assert.Empty(messaggi)
    ' The row that stays is unchanged and the table keeps only group 5, so the removal reached the
    ' database.
    Assert.Equal("5=S=10.000:Unchanged", strRimasta)
    Assert.Equal("5", Righe("SELECT ne_gruppo FROM valhhne WHERE codditt = 'TEST'"))
  End Sub

  <Fact>
  Public Sub ValoriVariantiF4SullaTendinaToglieLaRigaSenzaAprirneAltre()
    Esegui("INSERT INTO valhhne VALUES ('TEST', 1, 4, 'V', 0)")
    frm = Avvia("BNARHHNE")
    Dim messaggi As New List(Of String), bApertoDaF4, bApertoDalClic As Boolean
    Usa(Sub() Premi(frm, Keys.Control Or Keys.F7), "FRMMGVVAR",
            Sub(v)
              Dim grv As NTSGridView = CType(v, FRMMGVVAR).grvVvar
              Dim t As DataGridView = grv.GridControl.Table
              Clicca(grv, 1, "ne_polrio")
              Dim wndProc As Reflection.MethodInfo = GetType(DataGridView).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
              ' &H100 and &H101 are the Windows key-down and key-up messages; sending them
              ' straight to WndProc delivers F4 to the grid as the keyboard would.
              For Each nMsg As Integer In {&H100, &H101}
                wndProc.Invoke(t, New Object() {Message.Create(t.Handle, nMsg, New IntPtr(Keys.F4), IntPtr.Zero)})
              Next
              ' F4 removes the row and opens no dropdown; a later click on the combo cell does
              ' enter edit mode.
              bApertoDaF4 = t.IsCurrentCellInEditMode
              Clicca(grv, 0, "ne_polrio")
              bApertoDalClic = t.IsCurrentCellInEditMode
              messaggi.AddRange(Rispondi(Sub() Premi(v, Keys.F9), "Yes"))
              v.Close()
            End Sub)
    Assert.Equal({False, True}, {bApertoDaF4, bApertoDalClic})
    Assert.Empty(messaggi)
    ' After saving, only group 4 with 'V' remains, so F4 removed the other row.
    Assert.Equal("4=V", Righe("SELECT ne_gruppo, ne_polrio FROM valhhne WHERE codditt = 'TEST'"))
  End Sub

  <Fact>
  Public Sub NegoziEscNellEditorLasciaLaTastieraAllaGriglia()
    frm = Avvia("BNARHHNE")
    ' After Escape in the description editor the grid itself keeps the focus.
    PremiNellEditor(Vista("grvTvar"), 0, "tb_deshhne", "LAGO", Keys.Escape)
    Assert.True(Vista("grvTvar").GridControl.Table.Focused)
  End Sub

End Class
