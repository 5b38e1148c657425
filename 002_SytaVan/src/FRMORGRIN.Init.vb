' Prepares the child form for use. Init records the menu, its application and the call parameters,
' picks the working company and then builds the controls. InitEntity attaches an entity object,
' takes its shared dataset and routes its remote events to GestisciEventiEntity. LoadImage sets
' toolbar icons from the application's image folder, so it needs Init to have run first.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

    Public Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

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

        ' This runs after InitializeComponent, so the designed size becomes the smallest size the
        ' form can be resized to.
        Me.MinimumSize = Me.Size

        Return True

    End Function

    Public Overridable Sub InitEntity(ByRef oCleGrin As CLEARSITB)
        Try
            Me.oCleGrin = oCleGrin
            dsGrin = oCleGrin.dsShared
            ' Each call adds another handler, so calling this twice runs GestisciEventiEntity
            ' twice per event.
            AddHandler Me.oCleGrin.RemoteEvent, AddressOf GestisciEventiEntity
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub LoadImage()
        Try
            ' A missing help or exit icon is ignored. A failure on any later icon skips the
            ' remaining icons and is passed to GestError.
            Try
                tlbGuida.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "help.gif"))
            Catch ex As Exception
            End Try
            Try
                tlbEsci.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "exit.gif"))
            Catch ex As Exception
            End Try

            tlbSalva.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "save.gif"))
            tlbCancella.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "delete.gif"))
            tlbRipristina.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "restore.gif"))

            Me.tlbElabora.Glyph = Image.FromFile(IO.Path.Combine(oApp.ChildImageDir, "elabora.gif"))
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#Region " Controlli ereditati "

#End Region

End Class
