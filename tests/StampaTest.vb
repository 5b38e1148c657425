Imports System.IO
Imports Xunit

''' <summary>Printing of the table forms: Stampa (F6) to the print folder, Stampa video (F12) to a window.</summary>
Public Class StampaTest
  Implements IDisposable

  ''' <summary>
  ''' One fixed folder under the temp path, deleted by the constructor, so a missing folder proves
  ''' nothing was printed and an existing one holds only this test's output.
  ''' </summary>
  Private ReadOnly strStampe As String = Path.Combine(Path.GetTempPath(), "sytavan-stampe")
  Private frm As Form

  Public Sub New()
    If Directory.Exists(strStampe) Then Directory.Delete(strStampe, True)
    Esegui("DELETE FROM tabhhtg") : Esegui("DELETE FROM tabhhco")
    ' The ALTRA rows must never reach a TEST print.
    Esegui("INSERT INTO tabhhtg VALUES ('TEST', 1, 'S', 'S'), ('TEST', 2, 'M', 'M'), ('ALTRA', 3, 'XXL', 'XXL')")
    Esegui("INSERT INTO tabhhco VALUES ('TEST', 1, 'BIANCO', 'WHITE'), ('ALTRA', 2, 'VIOLA', 'PURPLE')")
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    ChiudiFinestre()
  End Sub

  Private Function Apri(ByVal strProgramma As String) As Form
    Dim oApp As CLE__APP = NuovaApp()
    ' The print folder is set on the application object before the program starts.
    oApp.StampeDir = strStampe
    frm = Avvia(strProgramma, "", oApp)
    Return frm
  End Function

  <Fact>
  Public Sub StampaScriveLeRigheDellaDittaESoloQuelle()
    Apri("BNARHHTG")
    Premi(frm, Keys.F6)
    ' Single fails unless exactly one BSARHHTG_ file was written.
    Dim strTesto As String = File.ReadAllText(Directory.GetFiles(strStampe, "BSARHHTG_*.txt").Single())
    Assert.Contains("TAGLIE", strTesto)
    Assert.Contains("{tabhhtg.codditt} = 'TEST'", strTesto)
    ' "2 righe" counts only the two TEST sizes; XXL belongs to ALTRA.
    Assert.Contains("2 righe", strTesto)
    Assert.DoesNotContain("XXL", strTesto)
  End Sub

  <Fact>
  Public Sub StampaVideoMostraLeRigheInUnaFinestra()
    Apri("BNARHHCO")
    Premi(frm, Keys.F12)
    ' The preview is found among the open forms by the name ReportPE; its txtReport control holds
    ' the report text.
    Dim v As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "ReportPE")
    Dim strTesto As String = v.Controls("txtReport").Text
    Assert.Contains("BIANCO", strTesto)
    Assert.DoesNotContain("VIOLA", strTesto)
    ' Printing to the window creates no print folder.
    Assert.False(Directory.Exists(strStampe))
  End Sub

  <Fact>
  Public Sub PrimaDiStampareUnaRigaCambiataESalvataSeSiVuole()
    Apri("BNARHHTG")
    Scrivi(CType(frm, FRMARHHTG).grvHhtg, 0, "tb_deshhtg", "XS")
    ' A changed row makes F6 ask to save first; Cancel stops the print altogether, Yes saves and
    ' prints, so the file holds XS.
    Assert.Equal({"Salvare le modifiche apportate?"}, Rispondi(Sub() Premi(frm, Keys.F6), "Cancel"))
    Assert.False(Directory.Exists(strStampe))
    Rispondi(Sub() Premi(frm, Keys.F6), "Yes")
    Assert.Contains("XS", File.ReadAllText(Directory.GetFiles(strStampe).Single()))
  End Sub

  <Fact>
  Public Sub ImpostaStampanteApreLeImpostazioniDellaStampante()
    Apri("BNARHHCO")
    ' Usa must find the dialog matched by "Print" opened by the button; the callback closes it so
    ' the test can go on.
    Assert.True(Usa(Sub() CType(frm, FRMARHHCO).tlbImpostaStampante.PerformClick(), "Print", Sub(d) d.Close()))
  End Sub

End Class
