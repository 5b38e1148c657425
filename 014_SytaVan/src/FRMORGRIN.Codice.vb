' Shows a read-only grid of article availability per store, fed by a CLEARSITA entity. Init stores
' the menu, application, call parameters and company, then builds the designer controls.
' InitEntity must run before the form loads, because InitControls and the Load handler both use
' oCleGrin and dsGrin. On load the controls are configured, the entity fills the shared dataset,
' the grid is bound to table HHTTESISTXNEG, and the warehouse label is validated. Closing the form
' disposes the binding source and the dataset.
Imports System.Data
Imports System.Data.SqlClient
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__APP
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraTab

Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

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
        ' Taken after InitializeComponent, so the designer size becomes the smallest size the form
        ' can be resized to.
        Me.MinimumSize = Me.Size
        Return True
    End Function

    Public Overridable Sub InitEntity(ByRef oCleGrin As CLEARSITA)
        Try
            Me.oCleGrin = oCleGrin
            Me.dsGrin = oCleGrin.dsShared
            ' The handler is added on every call, so calling InitEntity twice would run
            ' GestisciEventiEntity twice per event.
            AddHandler oCleGrin.RemoteEvent, AddressOf Me.GestisciEventiEntity
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub LoadImage()
        Try
            'immagini di default
            ' help e exit
            Try
                Me.tlbGuida.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\help.gif")
            Catch ex As Exception
            End Try
            Try
                Me.tlbEsci.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\exit.gif")
            Catch ex As Exception
            End Try
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub InitControls()
        Dim nCont As Integer
        Dim sTmp As String
        ' Begin-init is undone by the call after the Try block, so it still runs when an error is
        ' caught here.
        Me.InitControlsBeginEndInit(Me, False)
        Try
            'immagini
            Me.LoadImage()
            'tooltip
            Me.tlbMain.NTSSetToolTip()
            'griglia
            Me.grvGrin.NTSSetParam(Me.oMenu, "STAMPA DISPONIBILITA' ARTICOLI X NEGOZI")
            Me.tt_codart.NTSSetParamSTR(Me.oMenu, oApp.Tr(Me, 128614760406718750, "Articolo"), CodartMaxLen, True)
            Me.tt_desart.NTSSetParamSTR(Me.oMenu, oApp.Tr(Me, 128614760406875000, "Descrizione articolo"), 200, True)
            Me.tt_magaz.NTSSetParamSTR(Me.oMenu, oApp.Tr(Me, 128614760406875000, "Magazzino"), 40, True)
            sTmp = ""
            ' Captions for 100 store columns come from table TABHHNE. For example, nCont = 3 sets
            ' column "tt_n3esist" to the code's description when code 3 is found, or to a blank
            ' caption otherwise. A missing column raises an error that skips the remaining setup.
            For nCont = 1 To 100
                If Me.oCleGrin.ocldBase.ValCodiceDb(NTSCStr(nCont), DittaCorrente, "TABHHNE", "N", sTmp, Nothing, "", "", "") Then
                    Me.grvGrin.Columns("tt_n" & nCont & "esist").Caption = sTmp
                Else
                    Me.grvGrin.Columns("tt_n" & nCont & "esist").Caption = ""
                End If
            Next nCont
            ' The grid only displays data: editing, inserting and deleting are all off.
            Me.grvGrin.NTSAllowUpdate = False
            Me.grvGrin.NTSAllowInsert = False
            Me.grvGrin.NTSAllowDelete = False
            Me.grvGrin.Enabled = False
            Me.NTSScriptExec("InitControls", Me, Nothing)
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        Me.InitControlsBeginEndInit(Me, True)
    End Sub

    Public Overridable Sub FRMORGRIN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sMsgErr As String
        Try
            Me.InitControls()
            ' If the entity cannot fill the dataset, the form closes before any binding.
            If Me.oCleGrin.ApriGriglia(Me.dsGrin) = False Then
                Me.Close()
                Exit Sub
            End If
            Me.dcGrin.DataSource = Me.dsGrin.Tables("HHTTESISTXNEG")
            ' Marks the freshly loaded rows as unchanged, so they are not treated as pending
            ' edits.
            Me.dsGrin.AcceptChanges()
            Me.grGrin.DataSource = Me.dcGrin
            Me.lbCodMagaz.Text = NTSCStr(Me.oCleGrin.nMagaz)
            sMsgErr = ""
            ' A non-empty error message from warehouse validation is shown, and the form then
            ' closes.
            Call Me.oCleGrin.edMagaz_Validated(Me.oCleGrin.nMagaz, Me.lbDesMagaz.Text, sMsgErr)
            If sMsgErr <> "" Then
                oApp.MsgBoxErr(sMsgErr)
                Me.Close()
                Exit Sub
            End If
            ' Warehouse 0 replaces the description with the "all warehouses" text.
            If Me.oCleGrin.nMagaz = 0 Then
                Me.lbDesMagaz.Text = "Tutti i magazzini"
            End If

            Me.GctlSetRoules()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub FRMORGRIN_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' dcGrin is disposed without a check, while dsGrin is disposed only when it is set.
            Me.dcGrin.Dispose()
            If Me.dsGrin IsNot Nothing Then
                Me.dsGrin.Dispose()
            End If
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        Try
            ' Help opens by simulating an F1 key press on the form.
            SendKeys.SendWait("{F1}")
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#Region "  VBFIX Proprieta' che devono essere incluse"

#End Region

End Class
