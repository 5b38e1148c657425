Imports Xunit

''' <summary>CLDMGGMER, the lines of the goods groups, created by a caller through its DLL name.</summary>
Public Class CLDMGGMERTest

  ''' <summary>
  ''' Set in the constructor, so each test works on a fresh instance over tables the constructor has
  ''' just reset.
  ''' </summary>
  Private ReadOnly oCld As CLDMGGMER

  Public Sub New()
    Esegui("DELETE FROM gmerlin")
    Esegui("DELETE FROM tabling")
    Esegui("DELETE FROM tabgmer")
    Esegui("INSERT INTO tabling VALUES (1, 'UOMO'), (2, 'DONNA')")
    Esegui("INSERT INTO tabgmer VALUES ('TEST', 5, 'MAGLIE'), ('ALTRA', 6, 'GONNE')")
    Esegui("INSERT INTO gmerlin VALUES ('TEST', 5, 1), ('TEST', 5, 3), ('TEST', 6, 2), ('ALTRA', 5, 2), ('ALTRA', 7, 1)")
    Dim o As Object = Nothing, strErr As String = ""
    ' NTSIstanziaDll builds the class from the name BDMGGMER, as a calling program would; strErr
    ' becomes the assertion message when that fails.
    Assert.True(NTSIstanziaDll("", NuovaApp().NetDir, "TEST", "BDMGGMER", o, strErr, False), strErr)
    oCld = CType(o, CLDMGGMER)
    oCld.Init(NuovaApp())
  End Sub

  <Fact>
  Public Sub GetGmerlinDaLeLineeDelGruppoDellaDittaConLaDescrizione()
    Dim ds As DataSet = Nothing
    Assert.True(oCld.GetGmerlin("TEST", 5, ds))
    ' Only code 1 comes back for TEST group 5, because code 3 has no tabling row to give it a
    ' description.
    Assert.Equal({"1=UOMO"}, ds.Tables("GMERLIN").Rows.Cast(Of DataRow).Select(Function(r) r!tl_codling & "=" & r!xx_codling))
  End Sub

  <Fact>
  Public Sub CancellaGmerlinTogliLeVociDeiGruppiSenzaTabgmer()
    Assert.True(oCld.CancellaGmerlin("TEST"))
    ' Only TEST 6 2 is removed, since TEST has a tabgmer row for group 5 alone; ALTRA's lines stay
    ' because only the given company is touched.
    Assert.Equal({"ALTRA 5 2", "ALTRA 7 1", "TEST 5 1", "TEST 5 3"},
                 Leggi("SELECT codditt, tl_codgmer, tl_codling FROM gmerlin ORDER BY 1, 2, 3").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
  End Sub

End Class
