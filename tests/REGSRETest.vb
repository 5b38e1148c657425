Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>BNREGSRE, the retail register with its Fallato customisation (FROREGSRE over CLFREGSRE), as the start creates it.</summary>
Public Class REGSRETest
  Implements IDisposable

  Private ReadOnly frm As FROREGSRE
  ''' <summary>
  ''' The path is stored in tabregi.tb_nomefile by the constructor, so closing a receipt writes its
  ''' lines here.
  ''' </summary>
  Private ReadOnly strFile As String = Path.Combine(Path.GetTempPath(), "sytavan_regsre.txt")

  Public Sub New()
    ' Every TEST article, price, VAT code and register this class uses is removed and inserted
    ' again, so each test starts from the same data.
    Esegui("DELETE FROM regbus WHERE rb_prog = 'Bsregsre'")
    Esegui("DELETE FROM artico WHERE codditt = 'TEST' AND ar_codart LIKE 'REG%'")
    Esegui("DELETE FROM listini WHERE codditt = 'TEST' AND lc_codart LIKE 'REG%'")
    Esegui("DELETE FROM tabciva WHERE codditt = 'TEST' AND tb_codciva = 22")
    Esegui("DELETE FROM tabregi WHERE codditt = 'TEST'")
    ' Options CausaleFallato=9 and MagazzinoFallato=2 are what a Fallato row is expected to carry
    ' in ec_causale and ec_magaz.
    Esegui("INSERT INTO regbus (codditt, rb_prog, rb_sez, rb_subsez, rb_nome, rb_valore) VALUES ('TEST', 'Bsregsre', 'Opzioni', 'test', 'CausaleFallato', '9'), ('TEST', 'Bsregsre', 'Opzioni', 'test', 'MagazzinoFallato', '2')")
    ' VAT code 22 carries department 3; the articles have ar_reparto 0, and the receipt lines the
    ' tests expect show n03.
    Esegui("INSERT INTO tabciva (codditt, tb_codciva, tb_desciva, tb_aliq, tb_reparto) VALUES ('TEST', 22, 'IVA 22%', 22, 3)")
    Esegui("INSERT INTO artico (codditt, ar_codart, ar_descr, ar_unmis, ar_codiva, ar_reparto) VALUES ('TEST', 'REGMAGLIA', 'MAGLIA BLU', 'PZ', 22, 0), ('TEST', 'REGSCIARPA', 'SCIARPA', 'PZ', 22, 0)")
    Esegui("INSERT INTO listini (codditt, lc_codart, lc_listino, lc_prezzo) VALUES ('TEST', 'REGMAGLIA', 1, 12.20), ('TEST', 'REGSCIARPA', 1, 10)")
    ' Backslashes are doubled so the SQL literal keeps each one of the path; tb_maxchardes 20 pads
    ' descriptions to 20 characters, as in "MAGLIA BLU" plus ten spaces.
    Esegui("INSERT INTO tabregi (codditt, tb_codregi, tb_desregi, tb_nomefile, tb_maxchardes, tb_cfgchk1, tb_saqtaprzdescr) VALUES ('TEST', 1, 'CASSA', '" & strFile.Replace("\", "\\") & "', 20, 'N', 'N')")
    ' Deleting the file first means the tests read only the lines written by their own receipt.
    File.Delete(strFile)
    frm = CType(Avvia("BNREGSRE"), FROREGSRE)
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    frm.Dispose()
  End Sub

  Private ReadOnly Property oCle As CLFREGSRE
    Get
      ' oCleGsre is typed as the base class; the cast gives access to the mode flags and
      ' ImpostaColoreCella of the customisation.
      Return CType(frm.oCleGsre, CLFREGSRE)
    End Get
  End Property

  ''' <summary>Types strCodice into the article field and presses Enter, as a user does at the register.</summary>
  Private Sub Articolo(ByVal strCodice As String)
    frm.edCodart.Text = strCodice
    ' OnKeyDown is protected, so reflection calls it to deliver Enter as the field would receive
    ' it; DoEvents then runs any work the form queued.
    GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.edCodart, New Object() {New KeyEventArgs(Keys.Enter)})
    Application.DoEvents()
  End Sub

  ''' <summary>Types strTesto into a field of the row and leaves it.</summary>
  Private Sub Campo(ByVal ed As TextBox, ByVal strTesto As String)
    ed.Text = strTesto
    ' OnValidated is raised the same way, so the row is updated as when the user leaves the field.
    GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ed, New Object() {EventArgs.Empty})
    Application.DoEvents()
  End Sub

  <Fact>
  Public Sub FallatoAccendeESpegneIlModo()
    ' The first click turns the mode on and changes caption, label and price colour; the second
    ' click restores each of them.
    frm.cmdFallato.PerformClick()
    Assert.True(oCle.bFallato)
    Assert.Equal("Annulla", frm.cmdFallato.Text)
    Assert.Equal("Fallato", frm.lbArticolo.Text)
    Assert.Equal(Color.Fuchsia, frm.lbPrezzo.BackColor)
    frm.cmdFallato.PerformClick()
    Assert.False(oCle.bFallato)
    Assert.Equal("Fallato", frm.cmdFallato.Text)
    Assert.Equal("Articolo", frm.lbArticolo.Text)
    Assert.Equal(Color.LightCyan, frm.lbPrezzo.BackColor)
  End Sub

  <Fact>
  Public Sub UnaRigaInFallatoPrendeCausaleEMagazzinoDelleOpzioni()
    Articolo("REGSCIARPA")
    frm.cmdFallato.PerformClick()
    Articolo("REGMAGLIA")
    ' Row 0 was entered in normal mode, row 1 in Fallato mode.
    Assert.Equal(2, frm.grvRighe.RowCount)
    Dim dtrNormale As DataRow = frm.grvRighe.GetDataRow(0), dtrFallato As DataRow = frm.grvRighe.GetDataRow(1)
    Assert.Equal("F", dtrFallato("xxo_reso"))
    ' The values come back as Decimal, so 9D and 2D are compared, not integers.
    Assert.Equal(9D, dtrFallato("ec_causale"))
    Assert.Equal(2D, dtrFallato("ec_magaz"))
    ' Only the Fallato row is coloured; ImpostaColoreCella gives Transparent for the normal one.
    Assert.Equal(Color.Fuchsia, oCle.ImpostaColoreCella(dtrFallato, "ec_codart"))
    Assert.Equal("", dtrNormale("xxo_reso"))
    Assert.Equal(1D, dtrNormale("ec_causale"))
    Assert.Equal(Color.Transparent, oCle.ImpostaColoreCella(dtrNormale, "ec_codart"))
    ' the mode ends with the article entered
    Assert.False(oCle.bFallato)
    Assert.Equal("Fallato", frm.cmdFallato.Text)
  End Sub

  <Fact>
  Public Sub ResoEDifettoSpengonoIlFallato()
    frm.cmdFallato.PerformClick()
    frm.cmdReso.PerformClick()
    Assert.False(oCle.bFallato)
    Assert.True(oCle.bReso)
    Assert.Equal("Fallato", frm.cmdFallato.Text)
    Assert.Equal("Reso", frm.lbArticolo.Text)
    frm.cmdFallato.PerformClick()
    Assert.False(oCle.bReso)
    frm.cmdDifetto.PerformClick()
    Assert.False(oCle.bFallato)
    Assert.True(oCle.bDifetto)
  End Sub

  <Fact>
  Public Sub PrezziESontiNettiDellaRiga()
    Articolo("REGMAGLIA")
    Campo(frm.edSconto, "10")
    Dim dtr As DataRow = frm.grvRighe.GetDataRow(0)
    ' The list price 12.20 includes 22% VAT: 12.20 / 1.22 = 10; a 10% discount gives 9 net, and 9
    ' × 1.22 = 10.98 with VAT.
    Assert.Equal(10D, CDec(dtr("ec_prezzo")))
    Assert.Equal(9D, CDec(dtr("ec_hhprznet")))
    Assert.Equal(10.98D, CDec(dtr("ec_hhprznetiva")))
    Assert.Equal(10D, CDec(dtr("ec_hhscoeff")))
    Assert.Equal(50D, CDec(dtr("ec_hhscopv")))
    ' past half the list price the offer's discount is worked out from the net price
    Campo(frm.edSconto, "60")
    ' At 60% the net is 10 − 6 = 4.
    Assert.Equal(4D, CDec(dtr("ec_hhprznet")))
    Assert.Equal(60D, CDec(dtr("ec_hhscoeff")))
    Assert.Equal(45D, CDec(dtr("ec_hhscopv")))
  End Sub

  <Fact>
  Public Sub ChiudereLoScontrinoScriveIlFileDellaCassa()
    Articolo("REGMAGLIA")
    Articolo("REGSCIARPA")
    Campo(frm.edQuant, "2")
    ' Closing writes one PLUD line per article with the price in cents (12.20 → P1220) and the
    ' quantity (q2 for the scarf), then OPNF, PRNT lines and CLNF as the last line.
    frm.cmdChiudi.PerformClick()
    Dim righe As String() = File.ReadAllLines(strFile)
    Assert.Equal("PLUD,CODE[REGMAGLIA         ],n03,P1220,q1,:MAGLIA BLU          ;", righe(0))
    Assert.Equal("PLUD,CODE[REGSCIARPA        ],n03,P1000,q2,:SCIARPA             ;", righe(1))
    Assert.Equal("OPNF;", righe(2))
    Assert.Contains("PRNT,:2 X REGSCIARPA      ;", righe)
    Assert.Equal("CLNF;", righe.Last())
    ' After closing, the booking object holds the two rows and the register grid is empty again.
    Assert.Equal(2, oCle.oCleBoll.dttEC.Rows.Count)
    Assert.Equal(0, frm.grvRighe.RowCount)
  End Sub

  <Fact>
  Public Sub UnResoScontatoHaIlPrezzoNegativo()
    frm.cmdReso.PerformClick()
    Articolo("REGMAGLIA")
    Campo(frm.edSconto, "10")
    ' Reso is pressed again before the second article, so both rows are returns.
    frm.cmdReso.PerformClick()
    Articolo("REGSCIARPA")
    frm.cmdChiudi.PerformClick()
    Dim righe As String() = File.ReadAllLines(strFile)
    ' The discounted return shows its net with VAT, 10.98, as P-1098 and carries "-1x" in the
    ' description instead of q1; the undiscounted one keeps q1; both end with ,R.
    Assert.Equal("PLUD,CODE[REGMAGLIA         ],n03,P-1098,:-1x MAGLIA BLU      ,R;", righe(0))
    Assert.Equal("PLUD,CODE[REGSCIARPA        ],n03,P-1000,q1,:SCIARPA             ,R;", righe(1))
  End Sub

  <Fact>
  Public Sub IlMoltiplicatoreFrazionarioDelPrezzoEntraNelValoreNetto()
    Articolo("REGMAGLIA")
    Campo(frm.edSconto, "10")
    ' The multiplier halves the net value: 10.98 × 0.5 = 5.49, written as P549.
    frm.grvRighe.GetDataRow(0)("ec_perqta") = 0.5D
    frm.cmdChiudi.PerformClick()
    Assert.Equal("PLUD,CODE[REGMAGLIA         ],n03,P549,:MAGLIA BLU          ;", File.ReadAllLines(strFile)(0))
  End Sub

  <Fact>
  Public Sub UnArticoloInesistenteERifiutatoELoScontrinoSiChiude()
    ' The unknown code's message is answered OK and no row is added; the next article is still
    ' accepted and the receipt closes normally.
    Assert.Equal({"Codice NOPE99 non trovato in ARTICO"}, Rispondi(Sub() Articolo("NOPE99"), "OK"))
    Assert.Equal(0, frm.grvRighe.RowCount)
    Articolo("REGSCIARPA")
    frm.cmdChiudi.PerformClick()
    Assert.Equal("PLUD,CODE[REGSCIARPA        ],n03,P1000,q1,:SCIARPA             ;", File.ReadAllLines(strFile)(0))
  End Sub

End Class
