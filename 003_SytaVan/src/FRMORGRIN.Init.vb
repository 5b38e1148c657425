' Prepares a child form in a fixed order. Init stores the menu, application, call parameters and
' company code, then builds the controls. InitEntity and LoadImage rely on oApp, so Init must run
' first. InitEntity attaches the entity's shared dataset and listens for its RemoteEvent, and
' LoadImage sets the toolbar glyphs.
Imports System.Data.Common
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__BASN
Imports SytaVan.CLEARSITD
Imports SytaVan.CLE__CLDP
Partial Public Class FRMORGRIN
  Inherits SytaVan.FRM__CHIL

#Region "Dichiarazioni"

#End Region

#Region "Init"

  Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, _
                            Optional ByVal Ditta As String = "", _
                            Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

    oMenu = Menu
    oApp = oMenu.App
    oCallParams = Param
    ' An empty Ditta falls back to the application's current company.
    If Ditta <> "" Then
      DittaCorrente = Ditta
    Else
      DittaCorrente = oApp.Ditta
    End If
    GctlTipoDoc = ""

    InitializeComponent()
    ' Size here is the designer size, so the form cannot be shrunk below its initial layout.
    MinimumSize = Size

    Return True

  End Function

  Public Overridable Sub InitEntity(ByRef oCleGrin As CLEARSITD)

    Try

      Me.oCleGrin = oCleGrin
      dsGrin = Me.oCleGrin.dsShared

      'Handler della routine per la gestione dell'evento
      AddHandler Me.oCleGrin.RemoteEvent, AddressOf GestisciEventiEntity

    Catch ex As Exception
      Dim Errore As String
      Errore = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try


  End Sub

#End Region

#Region "Gestione Immagini"

  Public Overridable Sub LoadImage()

    Try

      ' A missing help or exit image is silently skipped, but a failure on save.gif stops delete,
      ' restore and elabora from loading and is logged by GestError.
      Try
        tlbGuida.Glyph = Image.FromFile(oApp.ChildImageDir & "\help.gif")
      Catch exImg As Exception
      End Try

      Try
        tlbEsci.Glyph = Image.FromFile(oApp.ChildImageDir & "\exit.gif")
      Catch exImg1 As Exception
      End Try

      tlbSalva.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "save.gif"))
      tlbCancella.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "delete.gif"))
      tlbRipristina.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "restore.gif"))
      tlbElabora.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "elabora.gif"))

    Catch e As Exception
      Dim Errore As String
      Errore = GestError(e, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try

  End Sub

#End Region

End Class
