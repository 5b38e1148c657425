Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLI

Public Class FRMARHHTG
    Inherits FRM__CHIL

#Region " Dichiarazioni "

    Private Moduli_P As Integer = 2 ^ 30 - 1 'Tutti
    Private ModuliExt_P As Integer = 2 ^ 30 - 1
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0

    Public oCleHhtg As CLEARHHTG
    Public oCallParams As CLE__CLDP
    Public dsHhtg As DataSet

    Public dcHhtg As New BindingSource

#End Region


#Region " Proprietà "

    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property

    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property

    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property

    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property

#End Region

#Region " Init "

    Public Function Init(ByRef Menu As CLE__MENU, _
                         ByRef Param As CLE__CLDP, _
                         Optional ByVal Ditta As String = "", _
                         Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean


        'Menu
        oMenu = Menu
        oApp = oMenu.App

        'Parametri
        oCallParams = Param

        'Ditta
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If

        GctlTipoDoc = ""
        '---------------------------------------------------------------
        'NON MODIFICARE NULLA DI QUANTO SEGUE
        '---------------------------------------------------------------
        'Inizializza componenti
        InitializeComponent()

        'Dimensioni minime form
        Me.MinimumSize = Me.Size

        'Entities
        Dim oEntity As Object
        Dim strError As String

        strError = ""
        If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, _
                              "BNARHHTG", "BEARHHTG", _
                              oEntity, strError, False, "", "") Then
            oApp.MsgBoxErr(oApp.Tr(Me, 128490904192452000, _
                                   "ERRORE in fase di creazione Entity:" & vbCrLf & _
                                   "|" & strError & "|"))
            Return False
        End If

        oCleHhtg = oEntity

        bRemoting = Menu.Remoting("BNARHHTG", strRemoteServer, strRemotePort)


        RemoveHandler oCleHhtg.RemoteEvent, AddressOf GestisciEventiEntity
        AddHandler oCleHhtg.RemoteEvent, AddressOf GestisciEventiEntity

        'Entity.Init 
        'Entity Comuni [oppure Configurazioni Speciali]
        If Not oCleHhtg.Init(oApp, oScript, Menu.oCleComm, "TABHHTG", bRemoting, strRemoteServer, strRemotePort) Then
            Return False
        End If

        'True = Init eseguito
        Return True

    End Function

#End Region

#Region " Inizializzazione Form "

    Public Overridable Sub InitControls()
        Dim exCStr As Exception
        Dim ErrMess As String

        InitControlsBeginEndInit(Me, False)
        Try
            'immagini: non sono caricabili da file VS2003, lo faccio qui, il resto è da file
            Try
                Me.tlbNuovo.Glyph = Image.FromFile((oApp.ChildImageDir & "\new.gif"))
                Me.tlbSalva.Glyph = Image.FromFile((oApp.ChildImageDir & "\save.gif"))
                Me.tlbCancella.Glyph = Image.FromFile((oApp.ChildImageDir & "\delete.gif"))
                Me.tlbRipristina.Glyph = Image.FromFile((oApp.ChildImageDir & "\restore.gif"))
                Me.tlbStrumenti.Glyph = Image.FromFile((oApp.ChildImageDir & "\options.gif"))
                Me.tlbStampa.Glyph = Image.FromFile((oApp.ChildImageDir & "\print.gif"))
                Me.tlbStampaVideo.Glyph = Image.FromFile((oApp.ChildImageDir & "\prnscreen.gif"))
                Me.tlbGuida.Glyph = Image.FromFile((oApp.ChildImageDir & "\help.gif"))
                Me.tlbEsci.Glyph = Image.FromFile((oApp.ChildImageDir & "\exit.gif"))
            Catch ex As Exception
            End Try

            'ToolTip
            Me.tlbMain.NTSSetToolTip()

            Me.grvHhtg.NTSSetParam(oMenu, "TAGLIE")

            Me.tb_codhhtg.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128490904192296000, "Codice"), "0", 4)
            Me.tb_deshhtg.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128490904192140000, "Descrizione"), 50, False)
            Me.tb_deshhtgen.NTSSetParamSTR(oMenu, oApp.Tr(Me, 129495814048812210, "Descrizione Inglese"), 50, True)
            '------------------- lo script va messo così senza ulteriore protezione anche ripetuto ----------------
            NTSScriptExec("InitControls", Me, Nothing)
            '-----------------------------------------------------------------------------------------------------

        Catch exCStr
            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        InitControlsBeginEndInit(Me, True)
    End Sub

#End Region

#Region " Load e Unload form "

    Public Overridable Sub FRMARHHTG_Load(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) Handles MyBase.Load
        Dim exCStr As Exception
        Dim ErrMess As String
        Dim I As Integer

        Try

            'Inizializza Form
            Call InitControls()

            'Apro Entity
            If Not oCleHhtg.Apri(DittaCorrente, dsHhtg) Then
                Me.Close()
            End If

            'Attacco Datacontrol ai dati
            dcHhtg.DataSource = dsHhtg.Tables("TABHHTG")
            dsHhtg.AcceptChanges()
            grHhtg.DataSource = dcHhtg

            'disabilito o modifico in base alle regole-profilo profilo operatore
            Call GctlSetRoules()


            'Leggo parametri passati da chiamante
            If Not oCallParams Is Nothing Then
                'Scelgo di eseguire operazione se specifica maschera 
                '# NOME_CAMPO;1_CODICE_RECORD_CHIAVE [;2_CODICE_RECORD_SECONDARIA [;ecc]]
                If Strings.Left(oCallParams.strParam, 5) = "NUOV;" Then
                    If grvHhtg.NTSAllowInsert Then
                        grvHhtg.NTSNuovo("")
                    End If
                ElseIf Mid(oCallParams.strParam, 6) <> "" Then
                    For I = 0 To dcHhtg.List.Count - 1
                        If CType(dcHhtg(I), DataRowView).Item("tb_codhhtg").ToString = Mid(oCallParams.strParam, 6) Then
                            dcHhtg.Position = I
                            Exit Sub
                        End If
                    Next
                End If
            End If


        Catch exCStr
            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub FRMARHHTG_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        'Salvo i dati correnti
        If Not Salva() Then e.Cancel = True

    End Sub

    Public Overridable Sub FRMARHHTG_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try

            Me.dcHhtg.Dispose()
            Me.dsHhtg.Dispose()


        Catch
        End Try

    End Sub

#End Region

#Region " Toolbar (new, salva, cancella, ripristina, zoom, stampa, stampavideo, guida, esci) "

    Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick

        Try

            grvHhtg.NTSNuovo("")

        Catch exCStr As Exception
            Dim ErrMess As String

            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick

        Try

            'Salvo i dati correnti
            Salva()

        Catch exCStr As Exception
            Dim ErrMess As String

            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick

        Try

            'Cancello riga corrente
            If Not grvHhtg.NTSDeleteRigaCorrente(dcHhtg, True, Nothing) Then Exit Sub

            'Salvo dati correnti
            oCleHhtg.Salva(True)

        Catch exCStr As Exception
            Dim ErrMess As String

            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Dim ErrMess As String

        Try

            'Ripristino dati correnti
            If Not grvHhtg.NTSRipristinaRigaCorrenteBefore(dcHhtg, True) Then
                Exit Sub
            End If

            oCleHhtg.Ripristina(dcHhtg.Position, dcHhtg.Filter)

            grvHhtg.NTSRipristinaRigaCorrenteAfter()

        Catch exCStr As Exception
            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbStampa_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampa.ItemClick

        Try

            'Salvo i dati correnti
            If Not Salva() Then Exit Sub

            'Stampo
            Stampa(1)

        Catch exCStr As Exception
            Dim ErrMess As String

            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbStampaVideo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbStampaVideo.ItemClick

        Try

            'Salvo i dati correnti
            If Not Salva() Then Exit Sub

            'Stampo Video
            Stampa(0)

        Catch exCStr As Exception
            Dim ErrMess As String

            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick

        'Vai al file di Help
        SendKeys.Send("{F1}")

    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick

        Me.Close()

    End Sub

    Public Overridable Sub tlbImpostaStampante_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbImpostaStampante.ItemClick

        'Cambia impostazioni stampante
        oMenu.ReportImposta(Me)

    End Sub

#End Region

#Region " Grid e Toolbar (new, salva, cancella, ripristina, zoom, stampa, stampavideo, guida, esci) "

    Public Overridable Sub grvhhtg_NTSBeforeRowUpdate(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowAllowEventArgs) Handles grvHhtg.NTSBeforeRowUpdate

        Try

            'Salvo i dati correnti
            If Not Salva() Then
                e.Allow = False
            End If

        Catch exCStr As Exception
            Dim ErrMess As String

            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

#End Region

#Region " Salva "

    Public Overridable Function Salva() As Boolean
        Dim r As DialogResult

        Try
            ValidaLastControl()

            'Ho effettuato modifiche e voglio salvare ?
            r = grvHhtg.NTSSalvaRigaCorrente(dcHhtg, oCleHhtg.RecordIsChanged, False)
            Select Case r
                Case DialogResult.Yes
                    'Controllo errori segnalati da PROPERTY DI OUTPUT
                    If Not GctlControllaOutNotEqual() Then
                        'Uscita con errore
                        Salva = False
                        Exit Function
                    End If
                    If Not oCleHhtg.Salva(False) Then
                        Salva = False
                        Exit Function
                    End If
                Case DialogResult.No
                    'Ripristino dati correnti se sul DB
                    oCleHhtg.Ripristina(dcHhtg.Position, dcHhtg.Filter)
                Case DialogResult.Cancel
                    Salva = False
                    Exit Function
                Case DialogResult.Abort
            End Select
            'Return
            Salva = True

        Catch exCStr As Exception
            Dim ErrMess As String

            ErrMess = CLN__STD.GestError(exCStr, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        End Try

    End Function

#End Region

#Region " Stampa "

    Public Overridable Sub Stampa(ByVal nDestin As Integer)
        Dim PETables As Object
        Dim PEBind As Integer = 0
        Dim strFilter As String = ""

        Try

            'Preparo filtro report
            strFilter = "{tabhhtg.codditt} = " & CStrSQL(DittaCorrente)

            'Apro Report
            PETables = oMenu.ReportPEInit(oApp.Ditta, Me, "BSARHHTG", "Reports1", " ", 0, nDestin, _
                                          "BSARHHTG.RPT", _
                                          False, "TAGLIE", False)

            If PETables Is Nothing Then
                'Operazione annullata
                Exit Sub
            End If

            'Ciclo tabelle del report
            For si64 As Integer = LBound(PETables, 2) To UBound(PETables, 2)

                'Imposto formule
                PEBind = oMenu.PESetSelectionFormula(NTSCInt(CType(PETables, Array).GetValue(0, si64)), _
                                                     CrpeResolveFormula(Me, CStr(CType(PETables, Array).GetValue(2, si64)), _
                                                                        strFilter))

                'Stampo
                PEBind = oMenu.ReportPEVai(NTSCInt(CType(PETables, Array).GetValue(0, si64)))

            Next 'Legati

        Catch exCStr As Exception
            Dim ErrMess As String

            ErrMess = CLN__STD.GestError(exCStr, Me, "", _
                                         oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

#End Region


End Class
