' A child form for viewing and editing the TABHHSC rows of the current company in a grid. Init
' must run before the form loads: it stores the menu, the application and the caller parameters,
' then creates and initialises the entity object. The Load handler opens the data through that
' entity and binds the TABHHSC table to the grid through dcHhsc. It can also start a new row or
' select a row, depending on the caller's parameter string. Closing, changing rows and printing
' all pass through Salva, which asks the grid whether to save the current row and then commits or
' restores it through the entity.
Option Strict Off
Option Explicit On

Imports SytaVan.CLS2STD
Imports SytaVan.CLS5ZOOM
Imports SytaVan.CLN__STD
Imports System.Windows.Forms
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__MENU
Imports SytaVan.CLE__PATB
Imports SytaVan.CLE__BASE
Imports System.Data
Imports SytaVan.CLEARHHSC
Imports System.ComponentModel
Imports DevExpress.XtraBars

Public Class FRMARHHSC
    Inherits FRM__CHIL

#Region " Costanti e strutture dati "

    ''' <summary>
    ''' The Moduli fields are given their values here and exposed only through read-only properties;
    ''' nothing in this class assigns them again.
    ''' </summary>
    Private Moduli_P As Integer = 1073741823
    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property
    Private ModuliExt_P As Integer = 1073741823
    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property
    Private ModuliSup_P As Integer = 0
    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property
    Private ModuliSupExt_P As Integer = 0
    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property
    Private ModuliPtn_P As Integer = 0
    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property
    Private ModuliPtnExt_P As Integer = 0
    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property


#End Region

#Region " Variabili "

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    'PUBLIC
    '================================================================================================
    Public oCleHhsc As CLEARHHSC

    'Accoppiamento con chiamanti 
    Public oCallParams As CLE__CLDP

    ''' <summary>
    ''' Filled through oCleHhsc.Apri in the Load handler and disposed in FormClosed; dcHhsc wraps
    ''' its TABHHSC table, so dcHhsc.Position and dcHhsc.Filter identify the row that Ripristina
    ''' acts on.
    ''' </summary>
    Public dsHhsc As DataSet

    Public dcHhsc As New BindingSource

#End Region

#Region " Proprietà "

#End Region

#Region " Metodi "

#Region " Init "

    ''' <summary>
    ''' Returns False, leaving the form unusable, if the entity cannot be created or its own Init
    ''' fails. When Ditta is empty, the company comes from oApp.Ditta, so a call with Ditta "" works
    ''' on the application's current company.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        Dim oHHSCen As Object
        Dim sErrore As String

        oMenu = Menu
        oApp = oMenu.App

        oCallParams = Param

        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""

        InitializeComponent()

        ' Taken right after InitializeComponent, so the designer size becomes the smallest size
        ' the user can shrink the form to.
        MinimumSize = Size

        sErrore = ""
        oHHSCen = Nothing
        ' Loads the entity from the named libraries and returns it in oHHSCen, with any error text
        ' in sErrore, which is shown inside the message.
        If NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNARHHSC", "BEARHHSC", oHHSCen, sErrore, False, "", "") = False Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128490904192452000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & sErrore & "|"))
            Init = False
            Exit Function
        End If

        oCleHhsc = oHHSCen

        ' Menu.Remoting fills strRemoteServer and strRemotePort, which are passed on to the
        ' entity. The handler is attached before the entity's Init, so any event raised during
        ' that Init already reaches GestisciEventiEntity.
        bRemoting = Menu.Remoting("BNARHHSC", strRemoteServer, strRemotePort)
        AddHandler oCleHhsc.RemoteEvent, New NTSEventHandler(AddressOf Me.GestisciEventiEntity)
        If Not oCleHhsc.Init(oApp, oScript, oMenu.oCleComm, "TABHHSC", bRemoting, strRemoteServer, strRemotePort) Then Return False

        Return True

    End Function

    ''' <summary>
    ''' Called at the start of the Load handler and bracketed by InitControlsBeginEndInit with False
    ''' and then True. The toolbar icons sit in an inner Try whose errors are discarded, so a
    ''' missing image file leaves that button without a glyph while the grid setup below still runs.
    ''' </summary>
    Public Overridable Sub InitControls()
        Dim myException As Exception, sError As String

        InitControlsBeginEndInit(Me, False)

        Try
            Try

                tlbNuovo.Glyph = Image.FromFile(oApp.ChildImageDir & "\new.gif")
                tlbSalva.Glyph = Image.FromFile(oApp.ChildImageDir & "\save.gif")
                tlbCancella.Glyph = Image.FromFile(oApp.ChildImageDir & "\delete.gif")
                tlbRipristina.Glyph = Image.FromFile(oApp.ChildImageDir & "\restore.gif")
                tlbZoom.Glyph = Image.FromFile(oApp.ChildImageDir & "\zoom.gif")
                tlbStrumenti.Glyph = Image.FromFile(oApp.ChildImageDir & "\options.gif")
                tlbStampa.Glyph = Image.FromFile(oApp.ChildImageDir & "\print.gif")
                tlbStampaVideo.Glyph = Image.FromFile(oApp.ChildImageDir & "\prnscreen.gif")
                tlbGuida.Glyph = Image.FromFile(oApp.ChildImageDir & "\help.gif")
                tlbEsci.Glyph = Image.FromFile(oApp.ChildImageDir & "\exit.gif")

            Catch myException
            End Try

            tlbMain.NTSSetToolTip()

            ' Grid and column parameters set each column's label, length and numeric or text
            ' format before data is bound in Load.
            grvHhsc.NTSSetParam(oMenu, "SOTTO COLORI")
            xx_codhhsc.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128490904191828000, "Codice"), "0", 2, 0, 99)
            tb_deshhsc.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128490904192140000, "Descrizione"), 50, False)

            tb_codhhco.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128490904192296000, "Cod. colore"), "0", 4)
            xx_codhhco.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128490904191984000, "Descr. Colore"), 0, False)
            tb_deshhscen.NTSSetParamSTR(oMenu, oApp.Tr(Me, 129495814048812210, "Descrizione Inglese"), 50, True)

            ' Runs after the standard setup, so whatever the script changes takes effect on top of
            ' it.
            NTSScriptExec("InitControls", Me, Nothing)
        Catch myException
            sError = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

        InitControlsBeginEndInit(Me, True)

    End Sub

    Public Overridable Sub FRMARHHSC_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim myException As Exception, sErrore As String

        Try

            InitControls()

            ' If the entity cannot open the data, the form closes before anything is bound to the
            ' grid.
            If Not oCleHhsc.Apri(DittaCorrente, dsHhsc) Then Close() : Exit Sub

            dcHhsc.DataSource = dsHhsc.Tables("TABHHSC")

            ' Marks every loaded row as unchanged in the DataSet, so the rows as read do not count
            ' as pending edits.
            dsHhsc.AcceptChanges()

            grHhsc.DataSource = dcHhsc

            GctlSetRoules()

            If Not oCallParams Is Nothing Then
                ' Caller protocol: a parameter starting with "NUOV;" opens a new row, if the grid
                ' allows inserts. Otherwise the text from the sixth character on is compared with
                ' tb_codHHSC of each row, and the first match becomes current. For example,
                ' "XXXX;7" gives "7" and selects the row whose code is "7"; with no match the
                ' position stays where it was.
                If Microsoft.VisualBasic.Left(oCallParams.strParam, 5) = "NUOV;" Then
                    If grvHhsc.NTSAllowInsert = True Then grvHhsc.NTSNuovo("")
                ElseIf Mid(oCallParams.strParam, 6) <> "" Then
                    Dim i As Integer
                    For i = 0 To dcHhsc.List.Count - 1
                        If DirectCast(dcHhsc.Item(i), DataRowView).Item("tb_codHHSC").ToString = Mid(oCallParams.strParam, 6) Then
                            dcHhsc.Position = i : Exit For
                        End If
                    Next
                End If
            End If

            ' In FRIENDLY mode the toolbar button tlbQualita and the English description field are
            ' hidden.
            If FRIENDLY = True Then
                tlbQualita.Visible = False
                tb_deshhscen.Visible = False
            End If

        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub FRMARHHSC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' If the pending row cannot be saved, or the user cancels, closing is stopped and the form
        ' stays open.
        If Not Salva() Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Errors while releasing the binding source and the dataset are ignored, so closing always
    ''' completes.
    ''' </summary>
    Public Overridable Sub FRMARHHSC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            dcHhsc.Dispose()
            dsHhsc.Dispose()
        Catch
        End Try
    End Sub

    Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick
        Dim myException As Exception, sErrore As String

        Try
            grvHhsc.NTSNuovo("")
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Dim myException As Exception, sErrore As String

        Try
            Salva()
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
        Dim myException As Exception, sErrore As String

        Try
            ' Stops when the grid does not remove the row; otherwise Salva(True) on the entity
            ' persists the deletion.
            If grvHhsc.NTSDeleteRigaCorrente(dcHhsc, True, Nothing) = False Then Exit Sub
            oCleHhsc.Salva(True)
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Dim myException As Exception, sErrore As String

        Try
            ' The Before step may stop the restore. The entity then restores the row at the
            ' current position under the current filter, and the After step refreshes the grid.
            If grvHhsc.NTSRipristinaRigaCorrenteBefore(dcHhsc, True) = False Then Exit Sub
            oCleHhsc.Ripristina(dcHhsc.Position, dcHhsc.Filter)
            grvHhsc.NTSRipristinaRigaCorrenteAfter()
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        Dim oControl As Control, oParamZoom As CLE__PATB

        Dim myException As Exception, sErrore As String

        Try
            ' Nothing happens unless there is a control to zoom from.
            oControl = NTSFindControlForZoom()
            If oControl Is Nothing Then Exit Sub
            oParamZoom = New CLE__PATB
            ' In the colour-code column, the ZOOMTABHHCO lookup starts from the value being
            ' edited. The result is written back only when it differs from that value; every other
            ' field uses the standard zoom.
            If grvHhsc.FocusedColumn.Equals(tb_codhhco) Then
                NTSZOOM.strIn = NTSCStr(grvHhsc.EditingValue)
                NTSZOOM.ZoomStrIn("ZOOMTABHHCO", DittaCorrente, oParamZoom)
                If NTSZOOM.strIn <> NTSCStr(grvHhsc.EditingValue) Then grvHhsc.SetFocusedValue(NTSZOOM.strIn)
            Else
                NTSCallStandardZoom()
            End If
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbStampa_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampa.ItemClick
        Dim myException As Exception, sErrore As String

        Try
            ' Printing requires the current row to be saved first; the argument of Stampa selects
            ' the destination, with 1 for this button and 0 for the screen button.
            If Salva() = False Then Exit Sub
            Stampa(1)
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbStampaVideo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaVideo.ItemClick
        Dim myException As Exception, sErrore As String

        Try
            If Salva() = False Then Exit Sub
            Stampa(0)
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Help is opened by simulating the F1 key on the focused control.
        SendKeys.Send("{F1}")
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Close()
    End Sub

    Public Overridable Sub tlbImpostaStampante_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbImpostaStampante.ItemClick
        oMenu.ReportImposta(Me)
    End Sub

    Public Overridable Sub grvHHSC_NTSBeforeRowUpdate(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles grvHhsc.NTSBeforeRowUpdate
        Dim myException As Exception, sErrore As String

        Try
            ' Moving off a row in the grid runs Salva, and a False result blocks the row change.
            If Salva() = False Then e.Allow = False
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when the row was saved, restored or left alone, and False when the user
    ''' cancels, a check fails or the entity's save fails. After an exception the function returns
    ''' Boolean's default, False. ValidaLastControl runs first, so the value in the focused editor
    ''' is validated before the grid decides whether the row changed.
    ''' </summary>
    Public Overridable Function Salva() As Boolean
        Dim myException As Exception, sErrore As String
        Try
            ValidaLastControl()

            Select Case grvHhsc.NTSSalvaRigaCorrente(dcHhsc, oCleHhsc.RecordIsChanged, False)
                Case Windows.Forms.DialogResult.Cancel
                    Return False
                ' Abort does nothing here and falls through to return True.
                Case Windows.Forms.DialogResult.Abort
                Case Windows.Forms.DialogResult.Yes
                    ' On Yes, GctlControllaOutNotEqual must pass before the entity saves, so a
                    ' failed check leaves the row unsaved and returns False.
                    If Not GctlControllaOutNotEqual() Then
                        Return False
                    End If
                    If oCleHhsc.Salva(False) = False Then
                        Return False
                    End If
                Case Windows.Forms.DialogResult.No
                    ' On No, the edits are discarded by restoring the current row from the entity.
                    oCleHhsc.Ripristina(dcHhsc.Position, dcHhsc.Filter)
            End Select
            Return True
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Function

    ''' <summary>
    ''' Prints the report set registered for BSARHHSC, filtered to the current company. nDestin is
    ''' passed straight to ReportPEInit as the destination.
    ''' </summary>
    Public Overridable Sub Stampa(ByVal nDestin As Integer)
        Dim elencoIndex As Integer
        Dim elencoRep
        Dim nRis As Integer = 0
        Dim FormulaComposta As String = ""

        Dim myException As Exception, sErrore As String
        Try
            ' Restricts the report to rows whose codditt equals DittaCorrente, quoted through
            ' CStrSQL.
            FormulaComposta = "{tabhhsc.codditt} = " & CStrSQL(DittaCorrente)

            elencoRep = oMenu.ReportPEInit(oApp.Ditta, Me, "BSARHHSC", "Reports1", " ", 0, nDestin, "BSARHHSC.RPT", False, "Dettaglio-Colori", False)
            ' Nothing is printed when ReportPEInit returns no report list.
            If elencoRep Is Nothing Then Exit Sub

            ' elencoRep is a two-dimensional array with one column per report; row 0 holds the job
            ' number and row 2 the formula text. For each report, that formula is resolved against
            ' FormulaComposta and set as the selection, and then the job is run.
            For elencoIndex = LBound(elencoRep, 2) To UBound(elencoRep, 2)
                nRis = oMenu.PESetSelectionFormula(NTSCInt(elencoRep(0, elencoIndex)), CrpeResolveFormula(Me, elencoRep(2, elencoIndex), FormulaComposta))
                nRis = oMenu.ReportPEVai(NTSCInt(elencoRep(0, elencoIndex)))
            Next elencoIndex
        Catch myException
            sErrore = GestError(myException, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

#End Region

#Region " Events "

#End Region

End Class
