' A child form for editing the rows of table TABHHNE in a grid, with code, description, account,
' warehouse and group columns, through an entity object created at run time. Init must run before
' the form is shown: it sets the menu, application and company, builds the controls, then creates
' and initialises the entity. Load fills dsTvar through the entity, binds it to the grid through
' dcTvar, and applies any call parameters. Salva acts as the gate for closing, row changes and
' opening the values dialog, and a False result cancels each of them.
Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Partial Public Class FRMARHHNE
    Inherits SytaVan.FRM__CHIL

    ''' <summary>
    ''' 1073741823 is 2^30 − 1, so all of the low 30 bits are set, while the Sup and Ptn values
    ''' below start at zero; callers can only read these values through the read-only properties.
    ''' </summary>
    Private Moduli_P As Integer = 1073741823
    Private ModuliExt_P As Integer = 1073741823

    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0

    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0

    ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property
    ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property
    ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property
    ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property
    ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property
    ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property
    ''' <summary>
    ''' The constructor only calls the base class; the controls and the entity are built in Init,
    ''' which has to be called before the form loads.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    '--------------------------------------------------------
    Public oCleTvar As CLEARHHNE

    ''' <summary>
    ''' Read in Load: a strParam that starts with "NUOV;" opens a new row, otherwise the text from
    ''' the sixth character onward is a code to select.
    ''' </summary>
    Public oCallParams As CLE__CLDP

    ''' <summary>
    ''' Filled by oCleTvar.Apri in Load and released in FormClosed.
    ''' </summary>
    Public dsTvar As DataSet
    ''' <summary>
    ''' Binds table TABHHNE to the grid; its Position and Filter tell the entity which row to
    ''' restore.
    ''' </summary>
    Public dcTvar As New BindingSource

    Public bMyAllowDelete As Boolean
    ''' <summary>
    ''' Returns False if the entity cannot be created or its own Init fails, and the caller should
    ''' then not show the form; an empty Ditta falls back to the application's company.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        Dim Err As String
        Dim oEntity As Object


        'Gestione Menu Contestuale
        oMenu = Menu
        oApp = oMenu.App
        'gestione passaggio parametri
        oCallParams = Param
        'assegnazione della ditta
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""
        '
        '   Inizializza la form
        '
        Me.InitializeComponent()
        ' Set after InitializeComponent, so the designer size becomes the smallest size the user
        ' can shrink the form to.
        Me.MinimumSize = Me.Size
        '
        ' istanzio l'entity che gestisce le transazioni
        '
        Err = ""
        oEntity = Nothing
        ' Loads the entity by the component names given; on failure Err holds the reason, which is
        ' shown between pipe characters.
        If Not CLN__STD.NTSIstanziaDll(oApp.ServerDir, _
                                       oApp.NetDir, _
                                       "BNARHHNE", _
                                       "BEARHHNE", _
                                       oEntity, _
                                       Err, _
                                       False, _
                                       "", _
                                       "") Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128491149494730500, "ERRORE in fase di creazione Entity:" & ControlChars.NewLine & "|" & Err & "|"))
            Return False
        End If
        '
        ' Alloco lo strumento entity
        '
        oCleTvar = CType(oEntity, CLEARHHNE)
        ' The remoting flag, server and port have to be known before the entity's Init, which
        ' receives them; the entity's RemoteEvent is wired to GestisciEventiEntity before that
        ' Init runs.
        bRemoting = Menu.Remoting("BNARHHNE", strRemoteServer, strRemotePort)
        '
        '   controllo gli eventi dell'entity
        '
        AddHandler oCleTvar.RemoteEvent, AddressOf GestisciEventiEntity
        '
        '   inizializzo lo strumento entity
        '
        If Not oCleTvar.Init(oApp, _
                             oScript, _
                             oMenu.oCleComm, _
                              "TABHHNE", _
                              bRemoting, _
                              strRemoteServer, _
                              strRemotePort _
                             ) Then
            Return False
        End If

        Return True
    End Function

    Public Overridable Sub InitControls()
        '
        ' caricamento delle immagini
        '
        InitControlsBeginEndInit(Me, False)
        ' Image loading has its own inner Try, so a missing or unreadable image file is skipped
        ' and the grid and field setup still run.
        Try
            Try

                tlbNuovo.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\new.gif")
                tlbSalva.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\save.gif")
                tlbCancella.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\delete.gif")
                tlbRipristina.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\restore.gif")
                tlbValori.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\prngrid.gif")
                tlbGuida.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\help.gif")
                tlbEsci.Glyph = System.Drawing.Image.FromFile(oApp.ChildImageDir & "\exit.gif")
            Catch ex As Exception
            End Try
            ' inizializzo le toolbar
            tlbMain.NTSSetToolTip()
            ''----------------------------------------------------
            'Setto le linee guida
            grvTvar.NTSSetParam(oMenu, "ANAGRAFICA NEGOZI")


            ' Each grid column is given its translated caption and input settings; the code and
            ' group columns are numeric, and the other three are text columns.
            tb_codhhne.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128230023470389312, "Codice"), "0", 3)
            tb_deshhne.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128230023470545485, "Descrizione"), 100, False)
            tb_contohhne.NTSSetParamSTRTabe(oMenu, oApp.Tr(Me, 129055178873994229, "Conto Negozio"), 4, False)

            tb_magazhhne.NTSSetParamSTRTabe(oMenu, oApp.Tr(Me, 129055178873994229, "Magazzino"), 200, True)

            tb_gruppohhne.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128230023470389312, "Gruppo"), "0", 3)


            tb_codhhne.NTSSetParamZoom("")

            '--------------------------------------------------------------------------------
            NTSScriptExec("InitControls", Me, Nothing)
        Catch ex As Exception
            ' Errors are only logged and shown; the returned message is not used.
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        ' Runs after the Try, so the controls leave init mode even when setup throws.
        InitControlsBeginEndInit(Me, True)
    End Sub

    ''' <summary>
    ''' If the entity cannot open the data, the form closes straight away and nothing is bound.
    ''' </summary>
    Public Overridable Sub FRMARHHNE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '
            ' init dei controlli della maschera
            '
            InitControls()
            ''--------------------------------------------------------
            If Not oCleTvar.Apri(DittaCorrente, dsTvar) Then
                Me.Close()
                Exit Sub
            End If

            dcTvar.DataSource = dsTvar.Tables("TABHHNE")
            ' AcceptChanges marks every loaded row as Unchanged, so only edits made afterwards
            ' count as pending changes.
            dsTvar.AcceptChanges()
            grTvar.DataSource = dcTvar


            GctlSetRoules()

            If Not oCallParams Is Nothing Then
                ' Example: "NUOV;" starts a new row, but only if the grid allows inserts. For
                ' "ABCD;12", Mid from position 6 gives "12", the loop compares that with each
                ' row's tb_codhhne as text, and it moves to the first match. If nothing matches,
                ' the current position stays as it is.
                If Microsoft.VisualBasic.Left(oCallParams.strParam, 5) = "NUOV;" Then
                    If grvTvar.NTSAllowInsert Then
                        grvTvar.NTSNuovo("")
                    End If
                ElseIf Mid(oCallParams.strParam, 6) <> "" Then
                    Dim i As Integer

                    For i = 0 To dcTvar.List.Count - 1
                        If CType(dcTvar.Item(i), System.Data.DataRowView).Item("tb_codhhne").ToString() = Mid(oCallParams.strParam, 6) Then
                            dcTvar.Position = i
                            Exit For
                        End If
                    Next

                End If
            End If

        Catch EX As Exception
            Dim strerr2 As String = CLN__STD.GestError(EX, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' If Salva fails or the user cancels its prompt, closing is stopped and the pending row stays
    ''' on screen.
    ''' </summary>
    Public Overridable Sub FRMARHHNE_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Not Salva() Then
            e.Cancel = True
        End If
    End Sub


    ''' <summary>
    ''' Exceptions during disposal are swallowed so that closing always completes.
    ''' </summary>
    Public Overridable Sub FRMARHHNE_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            dcTvar.Dispose()
            If Not dsTvar Is Nothing Then dsTvar.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick
        Try
            grvTvar.NTSNuovo("")
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            Salva()
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub


    ''' <summary>
    ''' Each check exits early: there must be a current row, the entity's pre-delete test must pass,
    ''' and the grid must remove the row. Only then does Salva(True) commit the deletion.
    ''' </summary>
    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
        Try

            If grvTvar.NTSGetCurrentDataRow() Is Nothing Then Exit Sub
            If Not oCleTvar.TestPreCancella(grvTvar.NTSGetCurrentDataRow()) Then Exit Sub

            If Not grvTvar.NTSDeleteRigaCorrente(dcTvar, True, Nothing) Then Exit Sub
            oCleTvar.Salva(True)

        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Try
            ' If the grid's pre-check declines, nothing is restored; otherwise the entity reloads
            ' the row at the current position under the active filter, and the grid then
            ' refreshes.
            If Not grvTvar.NTSRipristinaRigaCorrenteBefore(dcTvar, True) Then Exit Sub
            oCleTvar.Ripristina(dcTvar.Position, dcTvar.Filter)
            grvTvar.NTSRipristinaRigaCorrenteAfter()
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub tlbValori_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbValori.ItemClick
        Dim frm As FRMMGVVAR = Nothing
        Dim strErr As String
        Try
            ' The current row is saved first, so the code and description handed to the entity
            ' match what is stored.
            If Not Salva() Then Exit Sub
            If grvTvar.NTSGetCurrentDataRow() Is Nothing Then Exit Sub
            oCleTvar.strCodVari = CLN__STD.NTSCStr(grvTvar.NTSGetCurrentDataRow()("tb_codhhne"))
            oCleTvar.strDesVari = CLN__STD.NTSCStr(grvTvar.NTSGetCurrentDataRow()("tb_deshhne"))


            ' The modal form shares this form's entity and is disposed in Finally even when Init
            ' fails or an error occurs.
            frm = CType(NTSNewFormModal("FRMMGVVAR"), FRMMGVVAR)
            If Not frm.Init(oMenu, Nothing, DittaCorrente, Nothing) Then Exit Sub
            frm.InitEntity(oCleTvar)
            frm.ShowDialog(Me)

        Catch ex As Exception
            strErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            If Not frm Is Nothing Then
                frm.Dispose()
            End If
            frm = Nothing
        End Try

    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Opens help by simulating an F1 key press on the focused control.
        SendKeys.Send("{F1}")

    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Me.Close()
    End Sub

    '----------------------------------------------
    Public Overridable Sub grvTvar_NTSBeforeRowUpdate(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles grvTvar.NTSBeforeRowUpdate
        ' A failed or cancelled save blocks the grid from leaving or committing the edited row.
        Try
            If Not Salva() Then
                e.Allow = False
            End If
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    '----------------------------------------------
    Public Overridable Function Salva() As Boolean
        ' Returns True when the row is saved, discarded or the answer is Abort, and False on
        ' Cancel or a failed check or save. If an exception occurs it is logged and the function
        ' returns the default value False.
        Dim Resp As DialogResult
        Dim strErr As String

        Try
            ' Commits the value still held by the focused editor, so that the change check below
            ' sees it.
            ValidaLastControl()
            '--------------------------------------------------------

            Resp = grvTvar.NTSSalvaRigaCorrente(dcTvar, oCleTvar.RecordIsChanged, False)
            Select Case Resp
                Case DialogResult.Yes
                    ' This check has to pass before the entity writes anything.
                    If Not GctlControllaOutNotEqual() Then
                        Return False
                    End If
                    If Not oCleTvar.Salva(False) Then
                        Return False
                    End If
                Case DialogResult.No
                    ' Answering No throws the edits away and reloads the current row under the
                    ' current filter.
                    oCleTvar.Ripristina(dcTvar.Position, dcTvar.Filter)
                Case DialogResult.Cancel
                    Return False
                Case DialogResult.Abort
            End Select
            Return True

        Catch ex As Exception
            strErr = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try
    End Function
End Class
