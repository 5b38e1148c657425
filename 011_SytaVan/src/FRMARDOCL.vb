' Windows form that imports documents from an FTP folder. It lists the folder, keeps the files
' whose name starts with the configured store account, downloads each one, loads its
' semicolon-separated rows into the CLEARDOCL entity and asks the entity to generate the document,
' then deletes the file from the server. Init must run first, because it creates the entity that
' Load and every later step use. The import runs from the Elabora button or toolbar item, or, in
' batch mode with start parameters, automatically on first activation. Ctrl+Alt+F5 saves the
' control state to the BNARDOCL.BUB file that CaricaControlli checks for in batch runs.
Imports System.IO
Imports System.Net

Public Class FRMARDOCL
    Inherits FRM__CHIL

    ''' <summary>
    ''' These are fixed values exposed through the read-only Moduli properties below, and nothing in
    ''' this class changes them after construction.
    ''' </summary>
    Private Moduli_P As Integer = 36
    Private ModuliExt_P As Integer = 0
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0
    ''' <summary>
    ''' Entità del programma
    ''' </summary>
    Public oCleDOCL As CLEARDOCL
    ''' <summary>
    ''' Parameters passed by the caller to Init, kept as received.
    ''' </summary>
    Public oCallParams As CLE__CLDP
    Public dsDocl As New DataSet
    ''' <summary>
    ''' Writer used only by RiempiBUB, which opens, writes and closes it in one call.
    ''' </summary>
    Private lw1 As System.IO.StreamWriter

    Public ReadOnly Property Moduli() As Integer
        Get
            Moduli = Moduli_P
        End Get
    End Property

    Public ReadOnly Property ModuliExt() As Integer
        Get
            ModuliExt = ModuliExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliSup() As Integer
        Get
            ModuliSup = ModuliSup_P
        End Get
    End Property
    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            ModuliSupExt = ModuliSupExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtn() As Integer
        Get
            ModuliPtn = ModuliPtn_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            ModuliPtnExt = ModuliPtnExt_P
        End Get
    End Property

#Region " Inizializza Entities "

    ''' <summary>
    ''' Must run before the form is shown. It sets DittaCorrente, which Load reads for the module
    ''' mask, and creates oCleDOCL, which every other method uses. It returns False if the entity
    ''' cannot be instantiated or if the entity's own Init fails.
    ''' </summary>
    Overloads Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

        ' **********************************************
        ' Inizializzazione dell'oggetto Entities
        ' **********************************************
        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param
        ' An explicit company code wins, and an empty one falls back to the application's current
        ' company.
        If Ditta <> "" Then
            DittaCorrente = Ditta
        Else
            DittaCorrente = oApp.Ditta
        End If
        GctlTipoDoc = ""

        Me.InitializeComponent()
        ' The minimum is taken right after the designer layout, so the form cannot be shrunk below
        ' its design size.
        Me.MinimumSize = Me.Size

        Dim strError As String
        Dim mEnte As Object

        strError = ""
        mEnte = Nothing
        If Not CLN__STD.NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BNARDOCL", "BEARDOCL", mEnte, strError, False, "", "") Then ' Chiamata in OOP
            oApp.MsgBoxErr(oApp.Tr(Me, 128607611686875000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strError & "|"))
            Return False
        Else
            oCleDOCL = mEnte
            ' The remoting choice is read before the entity's Init because it is passed on to it,
            ' together with the server and port that this call fills in.
            bRemoting = Menu.Remoting("BNARDOCL", strRemoteServer, strRemotePort)
            ' Registered before Init so that events the entity raises from Init onward reach
            ' GestisciEventiEntity.
            AddHandler oCleDOCL.RemoteEvent, AddressOf GestisciEventiEntity
            If Not oCleDOCL.Init(oApp, oScript, oMenu.oCleComm, "", bRemoting, strRemoteServer, strRemotePort) Then
                Return False
            End If
        End If

        Return True

    End Function

    Public Overridable Sub InitControls()

        ' **********************************************
        ' Inizializzazione dei controlli della gestione 
        ' **********************************************

        Dim ex As Exception
        Dim strError As String

        ' Blocco il Form
        InitControlsBeginEndInit(Me, False)
        ' Form layout stays suspended for the whole setup and is resumed even when an error is
        ' logged, since the resume call sits outside the Try.
        Try

            ' -------------------------------------------------------------------------
            ' Inizializza controlli toolbar
            ' -------------------------------------------------------------------------

            ' piazzo icone nella toolbar
            Try
                ' Images are loaded in their own Try, so a missing file only leaves a button
                ' without an icon instead of skipping the script hook below.
                tlbElabora.Glyph = System.Drawing.Bitmap.FromFile(oApp.ChildImageDir & "\elabora.gif")
                tlbGuida.Glyph = System.Drawing.Bitmap.FromFile(oApp.ChildImageDir & "\help.gif")
                tlbEsci.Glyph = System.Drawing.Bitmap.FromFile(oApp.ChildImageDir & "\exit.gif")
            Catch ex
            End Try

            ' Visualizzo il ToolTip nei pulsanti con testo vuoto
            tlbMain.NTSSetToolTip()

            ' -------------------------------------------------------------------------
            ' Fine inizializzazione toolbar
            ' -------------------------------------------------------------------------

            ' Inizilizzazione eventi associati ai singoli controlli della maschera tramite VBS
            NTSScriptExec("InitControls", Me, Nothing)

        Catch ex
            strError = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

        ' Risblocco il Form
        InitControlsBeginEndInit(Me, True)
    End Sub

#End Region

#Region " Init della Maschera "

    ''' <summary>
    ''' Runs once, on first activation. In batch mode with start parameters, the form is moved off
    ''' screen, the import runs unattended and the form closes. Otherwise the form stays open for
    ''' the user.
    ''' </summary>
    Public Overridable Sub FRMARDOCL_ActivatedFirst(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ActivatedFirst
        Dim strError As String
        Try
            GctlApplicaDefaultValue(False)

            'Acquisisco parametri dal chiamante (solo controlli normali e radio)
            If oApp.Batch = True And oApp.AvvioProgrammaParametri.Trim <> "" Then
                Me.Top = -10000
                Me.Left = -10000

                'Carica controlli da file
                If oApp.Batch = True Then
                    ' A False result, such as when the BUB file is missing, closes the form
                    ' without importing anything.
                    If Not CaricaControlli() Then
                        Me.Close()
                        Exit Sub
                    End If
                End If

                'esegue l'elaborazione senza visualizzare il form
                Elabora()

                Me.Close()
            End If
        Catch ex As Exception
            strError = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters here. The extension flag must be set before InitExt, and InitExt must succeed
    ''' before the controls are built; if it fails, the form closes at once.
    ''' </summary>
    Public Overridable Sub FRMARDOCL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim strError As String
        Try
            ' Tests bit value 4 of the company's extension mask. For example, a mask of 6 gives 6
            ' And 4 = 4, which is non-zero, so the flag is True, while a mask of 3 gives 0 and
            ' False.
            If (oMenu.ModuliExtDittaDitt(DittaCorrente) And 4) Then
                oCleDOCL.bModExtTCO = True
            Else
                oCleDOCL.bModExtTCO = False
            End If

            If Not oCleDOCL.InitExt() Then
                Me.Close()
                Exit Sub
            End If

            'inizializza grafica
            Me.InitControls()

            ' -----------------------------------------------------------------
            ' Abilitazione alla modifica dei controlli
            ' -----------------------------------------------------------------
            Me.GctlSetRoules()

        Catch ex As Exception
            strError = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ' *****************************************************
    ' *** Handlers
    ' *****************************************************
    Public Overridable Sub FRMARDOCL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim oControlFocused As Control = Nothing
        Dim strError As String = ""

        Try
            ' Ctrl+Alt+F5 without Shift saves the current control values. ValidaLastControl first
            ' commits the value being edited so that it is included.
            If e.KeyCode = Keys.F5 And e.Control = True And e.Alt = True And e.Shift = False Then
                ValidaLastControl()

                If File.Exists(oApp.AscDir & "\BNARDOCL.BUB") Then
                    ' The default answer is No, so pressing Enter keeps the existing file.
                    If oApp.MsgBoxInfoYesNo_DefNo(oApp.Tr(Me, 128744957738192000, "Esiste già un file con nome |" & oApp.AscDir & "\BNARDOCL.BUB|: sovrascriverlo?")) = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If
                End If

                RiempiBUB(oApp.AscDir & "\BNARDOCL.BUB")
                oApp.MsgBoxInfo(oApp.Tr(Me, 128744371685129000, "Creato file |" & oApp.AscDir & "\BNARDOCL.BUB| correttamente"))
                e.Handled = True

            End If
        Catch ex As Exception
            strError = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

#End Region

#Region " Gestione eventi sulla toolbar "

    Private Sub cmdElabora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdElabora.Click
        Elabora()
    End Sub

    Public Overridable Sub tlbElabora_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbElabora.ItemClick
        Elabora()
    End Sub

    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        ' Help is raised by sending an F1 keystroke, so the form's normal F1 handling applies.
        System.Windows.Forms.SendKeys.Send("{F1}")
    End Sub

    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Me.Close()
    End Sub

#End Region

#Region " Gestione dell'elaborazione "

    ''' <summary>
    ''' Runs one import pass. A log session is opened first and closed on both the normal and the
    ''' error path. Any exception, including a non-numeric setting or a malformed file name or row,
    ''' ends the whole pass and goes to GestError, and files handled before the failure have already
    ''' been deleted from the server.
    ''' </summary>
    Private Sub Elabora()
        Dim reader As System.IO.StreamReader = Nothing
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim ftpRequestSoli, ftpRequestDocl As FtpWebRequest
            Dim richiesta As FtpWebRequest
            Dim lineFile() As String
            Dim lineDocc As Integer
            Dim lineDocl As String
            Dim lsData As String
            Dim src As Stream
            Dim risposta As FtpWebResponse
            Dim cont As Integer
            Dim docx As Boolean
            Dim lsDatadocx As Date

            ' If the log cannot be started, nothing is read or changed.
            If Not oCleDOCL.LogStart("BNARDOCL", "GENERAZIONE DOCUMENTI") Then
                Exit Sub
            End If

            ' Every option is read again on each run, so settings changed between runs take effect
            ' without reopening the form. Numeric options pass through CInt, which throws on
            ' non-numeric text and aborts the run.
            oCleDOCL.strFTPServer = oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "FTPServer", "", " ", "")
            oCleDOCL.strUser = oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "User", "", " ", "")
            oCleDOCL.strPassword = oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "Password", "", " ", "")
            oCleDOCL.lContoNegozio = CInt(oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "ContoNegozio", "1", " ", "1"))
            oCleDOCL.strTipork = oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "Tipork", "M", " ", "M")
            oCleDOCL.strSerie = oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "Serie", " ", " ", " ")
            oCleDOCL.nTipobf = CInt(oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "Tipobf", "1", " ", "1"))
            oCleDOCL.lContoForn = CInt(oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "ContoForn", "1", " ", "1"))
            oCleDOCL.nCausale = CInt(oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "Causale", "1", " ", "1"))
            oCleDOCL.nMagaz1 = CInt(oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "Magaz1", "1", " ", "1"))
            oCleDOCL.nListino = CInt(oMenu.GetSettingBus("BSARDOCL", "OPZIONI", ".", "Listino", "2", " ", "2"))

            ftpRequestSoli = DirectCast(WebRequest.Create(oCleDOCL.strFTPServer), FtpWebRequest)

            'Set credenziali
            ftpRequestSoli.Credentials = New NetworkCredential(oCleDOCL.strUser.Normalize(), oCleDOCL.strPassword.Normalize())

            ftpRequestSoli.KeepAlive = True

            'specifica il comando FTP
            ftpRequestSoli.Method = WebRequestMethods.Ftp.ListDirectory

            Dim strContentResponse As String

            reader = Nothing
            ftpRequestDocl = DirectCast(WebRequest.Create(oCleDOCL.strFTPServer), FtpWebRequest)

            src = Nothing

            docx = False
            ' The directory listing returns one file name per line, and each name is examined as
            ' it is read.
            reader = New IO.StreamReader(ftpRequestSoli.GetResponse().GetResponseStream())
            Do While Not reader.EndOfStream
                docx = False
                lineDocl = ""

                strContentResponse = reader.ReadLine()
                ' Names of four characters or fewer are skipped. The last four characters are
                ' dropped and the rest is split on underscores: part 0 must equal the store
                ' account, part 1 is the document number, part 2 is passed on as text, and part 3
                ' holds the date. For example, "5_17_A_DDMMYYYY.txt" becomes parts 5, 17, A and
                ' DDMMYYYY, and a name with fewer than four parts throws.
                If Len(strContentResponse) > 4 Then
                    lineFile = Split(Strings.Left(strContentResponse, Len(strContentResponse) - 4), "_")
                    If CLN__STD.NTSCInt(lineFile(0)) = oCleDOCL.lContoNegozio Then
                        lineDocc = CLN__STD.NTSCInt(lineFile(1))
                        lsData = CLN__STD.NTSCStr(lineFile(2))

                        ' Characters 1-2, 3-4 and 5-8 of part 3 are joined with slashes before
                        ' conversion, so an eight-character value ABCDEFGH becomes AB/CD/EFGH.
                        lsDatadocx = CLN__STD.NTSCDate(Mid(lineFile(3), 1, 2) & "/" & Mid(lineFile(3), 3, 2) & "/" & Mid(lineFile(3), 5, 4))

                        ' Interactively, each matching file needs confirmation; in batch mode,
                        ' every matching file is imported.
                        If Not oApp.Batch Then
                            If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 127940796626250000, "Importare il documento " & lineDocc & " del " & lsDatadocx.ToString & "?")) = Windows.Forms.DialogResult.Yes Then
                                docx = True
                            Else
                                docx = False
                            End If
                        Else
                            docx = True
                        End If

                        If docx = True Then
                            richiesta = DirectCast(WebRequest.Create(New Uri(oCleDOCL.strFTPServer & "/" & strContentResponse)), FtpWebRequest)
                            'Set credenziali
                            richiesta.Credentials = New NetworkCredential(oCleDOCL.strUser.Normalize(), oCleDOCL.strPassword.Normalize())

                            richiesta.KeepAlive = False
                            richiesta.Method = WebRequestMethods.Ftp.DownloadFile
                            ' Binary transfer leaves the file bytes unchanged before the
                            ' StreamReader decodes them as text.
                            richiesta.UseBinary = True
                            risposta = DirectCast(richiesta.GetResponse(), FtpWebResponse)

                            src = risposta.GetResponseStream()

                            ' DelList runs before each file's rows are inserted, and cont restarts
                            ' at 1, so rows are numbered per file starting from one.
                            oCleDOCL.oCldDOCL.DelList(DittaCorrente, 0)

                            'Parte docl
                            cont = 1
                            Dim readerdocl As New IO.StreamReader(src)
                            Try
                                lineDocl = readerdocl.ReadLine()
                                Do While Not lineDocl Is Nothing
                                    ' Each row needs at least two semicolon-separated fields. The
                                    ' first is passed as text and the second is converted with
                                    ' CDec, so a row with one field or a non-numeric second field
                                    ' throws and ends the pass.
                                    oCleDOCL.InsertListsar(cont, Split(lineDocl, ";")(0), CDec(Split(lineDocl, ";")(1)))
                                    lineDocl = readerdocl.ReadLine()
                                    cont = cont + 1
                                Loop
                            Finally
                                readerdocl.Close()
                                src.Close()
                                risposta.Close()
                            End Try

                            'Genera Documenti

                            ' If generation throws, the Catch ends the run before the delete
                            ' below; if it fails, the next file is taken. Either way the file
                            ' stays on the server and is offered again next time.
                            If Not oCleDOCL.GeneraDocumenti(lineDocc, lsData, lsDatadocx) Then Continue Do

                            ftpRequestSoli = DirectCast(WebRequest.Create(oCleDOCL.strFTPServer), FtpWebRequest)

                            'parte cancellazione file

                            ftpRequestSoli = DirectCast(WebRequest.Create(New Uri(oCleDOCL.strFTPServer & "/" & strContentResponse)), FtpWebRequest)

                            'Set credenziali
                            ftpRequestSoli.Credentials = New NetworkCredential(oCleDOCL.strUser.Normalize(), oCleDOCL.strPassword.Normalize())

                            ftpRequestSoli.KeepAlive = False

                            'specifica il comando FTP
                            ftpRequestSoli.Method = WebRequestMethods.Ftp.DeleteFile

                            Dim responserichesta As FtpWebResponse
                            ' The delete is reached only after GeneraDocumenti returns True, so a
                            ' file leaves the server only once its documents were generated. A
                            ' failed delete throws and ends the pass.
                            responserichesta = DirectCast(ftpRequestSoli.GetResponse(), FtpWebResponse)

                            responserichesta.Close()
                        End If
                    End If
                End If
            Loop

            reader.Close()

            oCleDOCL.LogStop()

            ' The log viewer is offered only to an interactive user, and only when the entity
            ' reports log messages.
            If Not oApp.Batch And oCleDOCL.LogError Then
                If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 127940796626250000, "Esistono dei messaggi nel file di log. Visualizzare il file?")) = Windows.Forms.DialogResult.Yes Then
                    NTSProcessStart("notepad", oCleDOCL.LogFileName)
                End If
            End If

        Catch ex As Exception

            ' Stops the log on failure as well, so the session opened by LogStart is closed on
            ' both paths.
            oCleDOCL.LogStop()

            Dim strError As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)

        Finally
            ' Covers the error path, where the listing reader would otherwise stay open.
            If reader IsNot Nothing Then
                reader.Close()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "UtilityGenerati"

    ''' <summary>
    ''' Collects the form's control values with GetControl and writes them to strPath. When
    ''' GetControl returns only blanks, nothing is written and the result is False; errors are
    ''' logged and also yield False.
    ''' </summary>
    Public Overridable Function RiempiBUB(ByVal strPath As String) As Boolean
        Dim info As String = ""

        Try
            RiempiBUB = False
            GetControl(Me, info)

            If info.Trim <> "" Then

                lw1 = New StreamWriter(strPath)
                lw1.Write(info)
                lw1.Flush()
                lw1.Close()

                RiempiBUB = True
            End If

        Catch ex As Exception
            Dim strError As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Function

    ''' <summary>
    ''' Used in batch runs to check for the BUB file in oApp.AscDir and read it line by line,
    ''' splitting each line on semicolons. It returns True after reading the file. A missing file is
    ''' logged and returns False, and an exception is logged and leaves the result at its default of
    ''' False.
    ''' </summary>
    Public Overridable Function CaricaControlli() As Boolean
        Dim lineFile As StreamReader = Nothing
        Dim lineString As String() = Nothing
        Try
            If Not File.Exists(oApp.AscDir & "\BNARDOCL.BUB") Then
                oCleDOCL.LogWrite("Elaborazione interrotta: file '" & oApp.AscDir & "\BNARDOCL.BUB' non trovato.", True)
                CaricaControlli = False
                Exit Function
            Else
                lineFile = New StreamReader(oApp.AscDir & "\BNARDOCL.BUB")
                Do While Not lineFile.EndOfStream
                    lineString = lineFile.ReadLine.Split(";".ToCharArray())
                    Dim strControl As String = lineString(0).ToLower()
                Loop
            End If
            CaricaControlli = True
        Catch exc As Exception
            oCleDOCL.LogWrite(exc.Message, True)
        Finally
            If lineFile IsNot Nothing Then
                lineFile.Close()
                lineFile.Dispose()
            End If
        End Try
    End Function


#End Region

End Class
