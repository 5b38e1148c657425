Imports System.IO
Imports Xunit

''' <summary>The translation files (009) as the framework reads them: BNARHHCO in another language.</summary>
Public Class LinguaTest
  Implements IDisposable

  ''' <summary>
  ''' Each test gets its own application object; the constructor sets language and folder on it
  ''' before Apri starts any form.
  ''' </summary>
  Private ReadOnly oApp As CLE__APP = NuovaApp()
  Private frm As FRMARHHCO

  Public Sub New()
    oApp.Lingua = "EN"
    ' A new GUID-named folder per test keeps one test's translation files away from another's;
    ' Dispose deletes it with all its content.
    oApp.LinguaDir = Path.Combine(Path.GetTempPath(), "lingua" & Guid.NewGuid().ToString("N"))
    Directory.CreateDirectory(oApp.LinguaDir)
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    ' frm is still Nothing when a test fails before Apri, hence the check.
    If frm IsNot Nothing Then frm.Dispose()
    Directory.Delete(oApp.LinguaDir, True)
  End Sub

  ''' <summary>Writes BNARHHCO_EN.int with righe (none: no file) and starts BNARHHCO.</summary>
  Private Sub Apri(ParamArray righe As String())
    ' With no lines no file is written at all, which is the case where the Italian texts must
    ' stay.
    If righe.Length > 0 Then File.WriteAllLines(Path.Combine(oApp.LinguaDir, "BNARHHCO_EN.int"), righe)
    frm = CType(Avvia("BNARHHCO", "", oApp), FRMARHHCO)
  End Sub

  <Fact>
  Public Sub ConIlFileTitoloBottoneEMessaggioSonoTradotti()
    ' Each line is key=text: form and control keys are class name plus member name, numeric keys
    ' are the message numbers passed to Tr.
    Apri("FRMARHHCO.Me=COLOURS", "FRMARHHCO._tlbNuovo=New", "128490899410854000=Code")
    Assert.Equal("COLOURS", frm.Text)
    Assert.Equal("New", frm.tlbNuovo.Drawn.Text)
    ' The hint is built from the translated caption plus the shortcut: "New" becomes "New (F2)".
    Assert.Equal("New (F2)", frm.tlbNuovo.Hint)
    Assert.Equal("Code", frm.tb_codhhco.TableColumn.HeaderText)
  End Sub

  <Fact>
  Public Sub SenzaFileRestanoITestiItalianiSenzaLeBarre()
    Apri()
    Assert.Equal("COLORI", frm.Text)
    Assert.Equal("Nuovo", frm.tlbNuovo.Drawn.Text)
    Assert.Equal("Codice", frm.tb_codhhco.TableColumn.HeaderText)
    ' Even with no file, Tr removes the bars around a parameter: "Entity: |x|" gives "Entity: x".
    Assert.Equal("Entity: x", oApp.Tr(frm, 128490899411166000, "Entity: |x|"))
  End Sub

  <Fact>
  Public Sub AliasDi18CifrePartiTraBarreEClasseSenzaVoci()
    ' The first number points to the second, whose text places {0} and {1}; the bar-delimited A
    ' and B fill them, giving "Colour B of A". Entries under FRMORGRIN leave FRMARHHCO's title and
    ' caption in Italian.
    Apri("FRMORGRIN.Me=OTHER", "111111111111111111=222222222222222222", "222222222222222222=Colour {1} of {0}NEW_LINE")
    Assert.Equal("Colour B of A", oApp.Tr(frm, 111111111111111111, "Colore |A| di |B|"))
    Assert.Equal("COLORI", frm.Text)
    Assert.Equal("Nuovo", frm.tlbNuovo.Caption)
  End Sub

  <Fact>
  Public Sub UnaTraduzioneVuotaNonPrendeLaVoceDiUnAltroTesto()
    Apri("128490899411166000=", "100000000000000000=Other")
    ' An empty translation is returned as empty rather than being filled from the other entry in
    ' the file.
    Assert.Equal("", oApp.Tr(frm, 128490899411166000, "Entity: |x|"))
  End Sub

  <Fact>
  Public Sub LaDomandaDellaGrigliaSiTraduceColFileDelFramework()
    ' The save question belongs to the framework's own file, SytaVan_EN.int, not to
    ' BNARHHCO_EN.int; F2 opens a new row and F9 then asks it.
    File.WriteAllLines(Path.Combine(oApp.LinguaDir, "SytaVan_EN.int"), {"639329195981300000=Save the changes?"})
    Apri()
    Premi(frm, Keys.F2)
    Assert.Equal({"Save the changes?"}, Rispondi(Sub() Premi(frm, Keys.F9), "No"))
  End Sub

End Class
