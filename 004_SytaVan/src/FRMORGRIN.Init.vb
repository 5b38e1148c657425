' Prepares a child form: Init links it to the menu, application and call parameters and builds its
' controls, InitEntity binds it to an entity's shared dataset and events, and LoadImage sets
' toolbar icons. LoadImage and both error handlers read oApp, which Init assigns.
Imports SytaVan.CLN__STD

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region " Menu "

#End Region

#Region "Init"
    Public Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        Me.oMenu = Menu
        Me.oApp = oMenu.App
        Me.oCallParams = Param

        ' An empty Ditta falls back to the application's current company.
        If Ditta <> "" Then
            Me.DittaCorrente = Ditta
        Else
            Me.DittaCorrente = Me.oApp.Ditta
        End If
        Me.GctlTipoDoc = ""

        Me.InitializeComponent()

        ' Read after InitializeComponent, so the designed size becomes the smallest size the form
        ' can be resized to.
        Me.MinimumSize = Me.Size
        Init = True
    End Function


    Public Overridable Sub InitEntity(ByRef oCleGrin As CLEARSITC)
        Try
            Me.oCleGrin = oCleGrin
            Me.dsGrin = Me.oCleGrin.dsShared

            ' Subscribes through the entity's CLE__BASN view and routes its remote events to
            ' GestisciEventiEntity.
            AddHandler CType(Me.oCleGrin, CLE__BASN).RemoteEvent, AddressOf Me.GestisciEventiEntity
        Catch ex As Exception

            Dim sErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try
    End Sub

#End Region

#Region "Gestione controlli"
    Public Overridable Sub LoadImage()
        Try
            ' A missing help or exit icon is silently skipped, each on its own.
            Try
                Me.tlbGuida.Glyph = System.Drawing.Image.FromFile(Me.oApp.ChildImageDir & "\help.gif")
            Catch ex As Exception

            End Try
            Try
                Me.tlbEsci.Glyph = System.Drawing.Image.FromFile(Me.oApp.ChildImageDir & "\exit.gif")
            Catch ex As Exception

            End Try

            ' These four share one handler, so the first file that fails to load skips the icons
            ' after it and reports the error.
            Me.tlbSalva.Glyph = System.Drawing.Image.FromFile(IO.Path.Combine(Me.oApp.ChildImageDir, "save.gif"))
            Me.tlbCancella.Glyph = System.Drawing.Image.FromFile(IO.Path.Combine(Me.oApp.ChildImageDir, "delete.gif"))
            Me.tlbRipristina.Glyph = System.Drawing.Image.FromFile(IO.Path.Combine(Me.oApp.ChildImageDir, "restore.gif"))
            Me.tlbElabora.Glyph = System.Drawing.Image.FromFile(IO.Path.Combine(Me.oApp.ChildImageDir, "elabora.gif"))
        Catch ex As Exception

            Dim sErrore As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try
    End Sub

#End Region

End Class
