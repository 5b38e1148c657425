Imports Xunit

''' <summary>The rules of the framework that the programs rest on.</summary>
Public Class FrameworkTest

  <Fact>
  Public Sub LeOpzioniDannoIlValoreDellaDittaOQuelloDiDefault()
    ' Clearing every BSTEST row first leaves the default as the only possible answer to the first
    ' assertion, whatever an earlier run left in regbus.
    Esegui("DELETE FROM regbus WHERE rb_prog = 'BSTEST'")
    Dim oMenu As New CLE__MENU(NuovaApp())
    ' The last argument is the default: with no row, " " passed last comes back as " ".
    Assert.Equal(" ", oMenu.GetSettingBus("BSTEST", "OPZIONI", ".", "Prova", "0", " ", " "))
    ' The key gets two rows: one with an empty company code, one for company TEST.
    Esegui("INSERT INTO regbus VALUES ('', 'BSTEST', 'OPZIONI', '.', 'Prova', 'G'), ('TEST', 'BSTEST', 'OPZIONI', '.', 'Prova', 'D')")
    Assert.Equal("G", oMenu.GetSettingBus("BSTEST", "OPZIONI", ".", "Prova", "0", " ", " "))
    ' Asked for TEST, the company's own row wins, so 'D' comes back instead of the 'G' of the
    ' empty-company row.
    Assert.Equal("D", oMenu.GetSettingBusDitt("TEST", "BSTEST", "OPZIONI", ".", "Prova", "0", " ", " "))
    ' Subsection "x" has no row at all, so the 'G' returned is the one passed as the last
    ' argument.
    Assert.Equal("G", oMenu.GetSettingBusDitt("ALTRA", "BSTEST", "OPZIONI", "x", "Prova", "0", " ", "G"))
  End Sub

  <Fact>
  Public Sub UnaDllCheNonCeNonCreaNullaEDiceIlPerche()
    Dim o As Object = Nothing, strErr As String = ""
    ' BNXXXXXX has no dll in NetDir, so the call returns False, leaves o at Nothing and names the
    ' missing file in strErr.
    Assert.False(NTSIstanziaDll("", NuovaApp().NetDir, "TEST", "BNXXXXXX", o, strErr, False))
    Assert.Contains("BNXXXXXX.dll", strErr)
    Assert.Null(o)
  End Sub

  <Fact>
  Public Sub UnValoreFuoriDalTipoDellaColonnaERifiutatoDallEntita()
    Esegui("DELETE FROM tabhhco WHERE codditt = 'TEST'")
    Esegui("INSERT INTO tabhhco VALUES ('TEST', 1, 'BIANCO', 'WHITE')")
    Dim oEnt As Object = Nothing, strErr As String = "", ds As DataSet = Nothing
    Assert.True(NTSIstanziaDll("", NuovaApp().NetDir, "TEST", "BEARHHCO", oEnt, strErr, False))
    Dim oCle As CLE__BASE = CType(oEnt, CLE__BASE)
    oCle.Init(NuovaApp(), Nothing, Nothing, "TABHHCO", False, "", "")
    Assert.True(oCle.Apri("TEST", ds))
    Dim dtr As DataRow = ds.Tables("TABHHCO").Rows(0)
    ' 40000 does not fit the column's type, and 51 characters are too long for the description;
    ' both throw NTSException, and the row is not marked as changed, as the next assertion checks.
    Assert.Throws(Of NTSException)(Sub() dtr("tb_codhhco") = 40000)
    Assert.Throws(Of NTSException)(Sub() dtr("tb_deshhco") = New String("X"c, 51))
    Assert.False(oCle.RecordIsChanged)
    dtr("tb_deshhco") = "GRIGIO"
    Assert.True(oCle.RecordIsChanged)
  End Sub

End Class
