Imports System.Globalization
Imports Xunit

''' <summary>CLECXLAVQ, the labour-hours entry, created by a caller through its DLL name.</summary>
Public Class CLECXLAVQTest

  Private ReadOnly oCle As CLECXLAVQ
  ''' <summary>
  ''' Yesterday; its Year is the exercise passed to every GetDataSet call.
  ''' </summary>
  Private ReadOnly dtData As Date = Date.Today.AddDays(-1)

  Public Sub New()
    ' Only company TEST's rows are cleared, so other companies' data in the shared database stays
    ' as it is.
    For Each strTab As String In {"lavmano", "organig", "tabcope", "tabcena", "anagra"}
      Esegui("DELETE FROM " & strTab & " WHERE codditt = 'TEST'")
    Next
    ' Links user test, the name NuovaApp sets, to operator 7; GetDataSet finds the operator
    ' through this row and fails once it is deleted, as the first test checks.
    Esegui("INSERT INTO organig VALUES ('TEST', 'test', 7)")
    Esegui("INSERT INTO tabcope VALUES ('TEST', 7, 'ROSSI', 3, 30, 10)")
    Esegui("INSERT INTO tabcena VALUES ('TEST', 10, 'NEGOZI'), ('TEST', 20, 'SEDE')")
    Esegui("INSERT INTO anagra (codditt, an_conto, an_descr1) VALUES ('TEST', 4010001, 'BIANCHI SRL')")
    Dim o As Object = Nothing, strErr As String = ""
    Assert.True(NTSIstanziaDll("", NuovaApp().NetDir, "TEST", "BECXLAVQ", o, strErr, False), strErr)
    oCle = CType(o, CLECXLAVQ)
    oCle.Init(NuovaApp(), Nothing, Nothing, "LAVMANO", False, "", "")
  End Sub

  ''' <summary>A new entry of operator 7 (user test) on dtData, causal 1, its first row with hours and a client.</summary>
  Private Function Apri(ByVal dOre As Decimal, ByVal nCenaben As Integer) As DataTable
    Dim ds As DataSet = Nothing
    Assert.True(oCle.GetDataSet("TEST", dtData.Year, 1, dtData, ds))
    Dim dtr As DataRow = ds.Tables("LAVMANO").Rows(0)
    ' Hours are in hh.mm form, so 2.30 means two hours and thirty minutes.
    dtr!lcm_quanthhmm = dOre
    dtr!lcm_codcli = 4010001
    dtr!xx_codcenaben = nCenaben
    Return ds.Tables("LAVMANO")
  End Function

  <Fact>
  Public Sub GetDataSetApreLaNotaDellOperatorePerEsercizioCausaleEData()
    Dim ds As DataSet = Nothing
    Assert.True(oCle.GetDataSet("TEST", dtData.Year, 1, dtData, ds))
    Dim dtr As DataRow = ds.Tables("LAVMANO").Rows(0)
    ' Center 10 and work code 3 appear in operator 7's tabcope row; NTSCInt turns every value into
    ' an Integer so boxed values of different types compare equal.
    Assert.Equal({7, dtData.Year, 1, 10, 3}, {dtr!lcm_codcope, dtr!lcm_escomp, dtr!lcm_codcaca, dtr!lcm_codcena, dtr!lcm_codlavo}.Select(Function(v) NTSCInt(v)))
    Assert.Equal(dtData, dtr!lcm_datreg)
    Esegui("DELETE FROM organig WHERE codditt = 'TEST'")
    Assert.False(oCle.GetDataSet("TEST", dtData.Year, 1, dtData, ds))
  End Sub

  <Fact>
  Public Sub SalvaRigaConCentroBeneficiarioScriveAncheLaRigaDiPrestito()
    Apri(2.3D, 20)
    Assert.True(oCle.SalvaRiga())
    Dim righe = Leggi("SELECT lcm_codcaca, lcm_quanthhmm, lcm_codcena, lcm_codcenad, lcm_importoda FROM lavmano WHERE codditt = 'TEST' ORDER BY lcm_progr")
    ' Invariant culture keeps the dot decimal separator of the expected strings; a beneficiary
    ' center of 20, unlike the operator's 10, also saves a second row with causal 1044 from center
    ' 10 to center 20.
    Assert.Equal({"1 2.30 20 0 0.00", "1044 2.30 10 20 75.00"},
                 righe.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(v) Convert.ToString(v, CultureInfo.InvariantCulture)))))
    Assert.Contains("CLIENTE: 4010001 - BIANCHI SRL;", CStr(Leggi("SELECT lcm_note FROM lavmano WHERE codditt = 'TEST' AND lcm_codcaca = 1044").Rows(0)(0)))
  End Sub

  <Fact>
  Public Sub UnCentroBeneficiarioInesistenteOQuelloDellaRisorsaERifiutato()
    Dim dtt As DataTable = Apri(1D, 99)
    ' 99 has no tabcena row and 10 is the operator's own center, so the row resets each of them to
    ' 0.
    Assert.Equal(0, dtt.Rows(0)!xx_codcenaben)
    dtt.Rows(0)!xx_codcenaben = 10
    Assert.Equal(0, dtt.Rows(0)!xx_codcenaben)
  End Sub

  <Fact>
  Public Sub DeleteTogliLaRigaConLaSuaRigaDiPrestito()
    Dim dtt As DataTable = Apri(1.15D, 20)
    ' RigaTestPreSalva adds the loan row to the same table before any save, hence two rows;
    ' deleting the first row takes both away.
    Assert.True(oCle.RigaTestPreSalva(dtt.Rows(0)))
    Assert.Equal(2, dtt.Rows.Count)
    Assert.True(oCle.Delete(dtt.Rows(0)))
    Assert.Equal(0, dtt.Rows.Count)
  End Sub

  <Fact>
  Public Sub GetTotaleOreSommaLeOreInHHmmSenzaLeRigheDiPrestito()
    Dim dtt As DataTable = Apri(2.3D, 20)
    oCle.RigaTestPreSalva(dtt.Rows(0))
    Dim dtr As DataRow = dtt.NewRow()
    dtr!lcm_quanthhmm = 1.45D
    dtt.Rows.Add(dtr)
    oCle.GetTotaleOre()
    ' 2.30 plus 1.45 in hh.mm is 2h30m + 1h45m = 4h15m, so 4.15 and not the decimal 3.75; the loan
    ' row's 2.30 is left out, otherwise the total would be 6.45.
    Assert.Equal(4.15D, oCle.dttPage.Rows(0)!xx_totaleore)
  End Sub

End Class
