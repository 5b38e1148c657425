Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP
Partial Class FRMARSITD
    Inherits FRM__CHIL

    Public WithEvents lbDesGruppo As NTSLabel
    Public WithEvents edGruppo As NTSTextBoxNum
    Public WithEvents lbGruppo As NTSLabel
    Public WithEvents edDaData As NTSTextBoxData
    Public WithEvents edAData As NTSTextBoxData
    Public WithEvents lbDaData As NTSLabel
    Public WithEvents lbAData As NTSLabel

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Public WithEvents NtsBarManager1 As NTSBarManager
    Public WithEvents tlbMain As NTSBar
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbZoom As NTSBarButtonItem
    Public WithEvents tlbStampa As NTSBarButtonItem
    Public WithEvents tlbStampaVideo As NTSBarButtonItem
    Public WithEvents tlbGuida As NTSBarButtonItem
    Public WithEvents tlbEsci As NTSBarButtonItem
    Public WithEvents pnSitd As NTSPanel
    Public WithEvents tlbStampaGriglia As NTSBarButtonItem
    Public WithEvents tlbStrumenti As NTSBarSubItem
    Public WithEvents tlbImpostaStampante As NTSBarButtonItem
    Public Overridable Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMARSITD))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager()
        Me.tlbMain = New SytaVan.NTSBar()
        Me.tlbStampaGriglia = New SytaVan.NTSBarButtonItem()
        Me.tlbZoom = New SytaVan.NTSBarButtonItem()
        Me.tlbStrumenti = New SytaVan.NTSBarSubItem()
        Me.tlbImpostaStampante = New SytaVan.NTSBarButtonItem()
        Me.tlbGuida = New SytaVan.NTSBarButtonItem()
        Me.tlbEsci = New SytaVan.NTSBarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.tlbStampa = New SytaVan.NTSBarButtonItem()
        Me.tlbStampaVideo = New SytaVan.NTSBarButtonItem()
        Me.pnSitd = New SytaVan.NTSPanel()
        Me.edDaData = New SytaVan.NTSTextBoxData()
        Me.edAData = New SytaVan.NTSTextBoxData()
        Me.lbDaData = New SytaVan.NTSLabel()
        Me.lbAData = New SytaVan.NTSLabel()
        Me.lbDesGruppo = New SytaVan.NTSLabel()
        Me.edGruppo = New SytaVan.NTSTextBoxNum()
        Me.lbGruppo = New SytaVan.NTSLabel()
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnSitd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnSitd.SuspendLayout()
        CType(Me.edDaData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edAData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edGruppo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'frmAuto
        '
        Me.frmAuto.Appearance.BackColor = System.Drawing.Color.Black
        Me.frmAuto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmAuto.Appearance.Options.UseBackColor = True
        Me.frmAuto.Appearance.Options.UseImage = True
        '
        'NtsBarManager1
        '
        Me.NtsBarManager1.AllowCustomization = False
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbZoom, Me.tlbStampa, Me.tlbStampaVideo, Me.tlbGuida, Me.tlbEsci, Me.tlbStampaGriglia, Me.tlbStrumenti, Me.tlbImpostaStampante})
        Me.NtsBarManager1.MaxItemId = 33
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaGriglia), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbStampaGriglia
        '
        Me.tlbStampaGriglia.Caption = "Report su griglia"
        Me.tlbStampaGriglia.Glyph = CType(resources.GetObject("tlbStampaGriglia.Glyph"), System.Drawing.Image)
        Me.tlbStampaGriglia.GlyphPath = ""
        Me.tlbStampaGriglia.Id = 28
        Me.tlbStampaGriglia.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F11)
        Me.tlbStampaGriglia.Name = "tlbStampaGriglia"
        Me.tlbStampaGriglia.Visible = True
        '
        'tlbZoom
        '
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"), System.Drawing.Image)
        Me.tlbZoom.GlyphPath = ""
        Me.tlbZoom.Id = 4
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = True
        '
        'tlbStrumenti
        '
        Me.tlbStrumenti.Caption = "Strumenti"
        Me.tlbStrumenti.Glyph = CType(resources.GetObject("tlbStrumenti.Glyph"), System.Drawing.Image)
        Me.tlbStrumenti.GlyphPath = ""
        Me.tlbStrumenti.Id = 31
        Me.tlbStrumenti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbImpostaStampante)})
        Me.tlbStrumenti.Name = "tlbStrumenti"
        Me.tlbStrumenti.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.tlbStrumenti.Visible = True
        '
        'tlbImpostaStampante
        '
        Me.tlbImpostaStampante.Caption = "Imposta stampante"
        Me.tlbImpostaStampante.GlyphPath = ""
        Me.tlbImpostaStampante.Id = 32
        Me.tlbImpostaStampante.Name = "tlbImpostaStampante"
        Me.tlbImpostaStampante.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.GlyphPath = ""
        Me.tlbGuida.Id = 18
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.GlyphPath = ""
        Me.tlbEsci.Id = 19
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'barDockControlTop
        '
        '
        'barDockControlBottom
        '
        '
        'barDockControlLeft
        '
        '
        'barDockControlRight
        '
        '
        'tlbStampa
        '
        Me.tlbStampa.Caption = "Stampa"
        Me.tlbStampa.Glyph = CType(resources.GetObject("tlbStampa.Glyph"), System.Drawing.Image)
        Me.tlbStampa.GlyphPath = ""
        Me.tlbStampa.Id = 16
        Me.tlbStampa.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.tlbStampa.Name = "tlbStampa"
        Me.tlbStampa.Visible = True
        '
        'tlbStampaVideo
        '
        Me.tlbStampaVideo.Caption = "Stampa video"
        Me.tlbStampaVideo.Glyph = CType(resources.GetObject("tlbStampaVideo.Glyph"), System.Drawing.Image)
        Me.tlbStampaVideo.GlyphPath = ""
        Me.tlbStampaVideo.Id = 17
        Me.tlbStampaVideo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.tlbStampaVideo.Name = "tlbStampaVideo"
        Me.tlbStampaVideo.Visible = True
        '
        'pnSitd
        '
        Me.pnSitd.AllowDrop = True
        Me.pnSitd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnSitd.Appearance.Options.UseBackColor = True
        Me.pnSitd.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnSitd.Controls.Add(Me.edDaData)
        Me.pnSitd.Controls.Add(Me.edAData)
        Me.pnSitd.Controls.Add(Me.lbDaData)
        Me.pnSitd.Controls.Add(Me.lbAData)
        Me.pnSitd.Controls.Add(Me.lbDesGruppo)
        Me.pnSitd.Controls.Add(Me.edGruppo)
        Me.pnSitd.Controls.Add(Me.lbGruppo)
        Me.pnSitd.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnSitd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnSitd.Location = New System.Drawing.Point(0, 30)
        Me.pnSitd.Name = "pnSitd"
        Me.pnSitd.NTSActiveTrasparency = True
        Me.pnSitd.Size = New System.Drawing.Size(500, 124)
        Me.pnSitd.TabIndex = 55
        Me.pnSitd.Text = "NtsPanel1"
        '
        'edDaData
        '
        Me.edDaData.Cursor = System.Windows.Forms.Cursors.Default
        Me.edDaData.Location = New System.Drawing.Point(119, 64)
        Me.edDaData.Name = "edDaData"
        Me.edDaData.NTSDbField = ""
        Me.edDaData.NTSForzaVisZoom = False
        Me.edDaData.NTSOldValue = ""
        Me.edDaData.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edDaData.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edDaData.Properties.AutoHeight = False
        Me.edDaData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edDaData.Properties.MaxLength = 65536
        Me.edDaData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edDaData.Size = New System.Drawing.Size(85, 20)
        Me.edDaData.TabIndex = 53
        '
        'edAData
        '
        Me.edAData.Cursor = System.Windows.Forms.Cursors.Default
        Me.edAData.Location = New System.Drawing.Point(287, 64)
        Me.edAData.Name = "edAData"
        Me.edAData.NTSDbField = ""
        Me.edAData.NTSForzaVisZoom = False
        Me.edAData.NTSOldValue = ""
        Me.edAData.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edAData.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edAData.Properties.AutoHeight = False
        Me.edAData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edAData.Properties.MaxLength = 65536
        Me.edAData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edAData.Size = New System.Drawing.Size(85, 20)
        Me.edAData.TabIndex = 54
        '
        'lbDaData
        '
        Me.lbDaData.AutoSize = True
        Me.lbDaData.BackColor = System.Drawing.Color.Transparent
        Me.lbDaData.Location = New System.Drawing.Point(28, 68)
        Me.lbDaData.Name = "lbDaData"
        Me.lbDaData.NTSDbField = ""
        Me.lbDaData.Size = New System.Drawing.Size(48, 13)
        Me.lbDaData.TabIndex = 55
        Me.lbDaData.Text = "Da data "
        Me.lbDaData.Tooltip = ""
        Me.lbDaData.UseMnemonic = False
        '
        'lbAData
        '
        Me.lbAData.AutoSize = True
        Me.lbAData.BackColor = System.Drawing.Color.Transparent
        Me.lbAData.Location = New System.Drawing.Point(227, 68)
        Me.lbAData.Name = "lbAData"
        Me.lbAData.NTSDbField = ""
        Me.lbAData.Size = New System.Drawing.Size(39, 13)
        Me.lbAData.TabIndex = 56
        Me.lbAData.Text = "A data"
        Me.lbAData.Tooltip = ""
        Me.lbAData.UseMnemonic = False
        '
        'lbDesGruppo
        '
        Me.lbDesGruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbDesGruppo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbDesGruppo.Location = New System.Drawing.Point(211, 14)
        Me.lbDesGruppo.Name = "lbDesGruppo"
        Me.lbDesGruppo.NTSDbField = ""
        Me.lbDesGruppo.Size = New System.Drawing.Size(278, 20)
        Me.lbDesGruppo.TabIndex = 52
        Me.lbDesGruppo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbDesGruppo.Tooltip = ""
        Me.lbDesGruppo.UseMnemonic = False
        '
        'edGruppo
        '
        Me.edGruppo.Cursor = System.Windows.Forms.Cursors.Default
        Me.edGruppo.Location = New System.Drawing.Point(119, 15)
        Me.edGruppo.Name = "edGruppo"
        Me.edGruppo.NTSDbField = ""
        Me.edGruppo.NTSFormat = "0"
        Me.edGruppo.NTSForzaVisZoom = False
        Me.edGruppo.NTSOldValue = ""
        Me.edGruppo.Properties.Appearance.Options.UseTextOptions = True
        Me.edGruppo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edGruppo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edGruppo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edGruppo.Properties.AutoHeight = False
        Me.edGruppo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edGruppo.Properties.MaxLength = 65536
        Me.edGruppo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edGruppo.Size = New System.Drawing.Size(85, 20)
        Me.edGruppo.TabIndex = 51
        '
        'lbGruppo
        '
        Me.lbGruppo.AutoSize = True
        Me.lbGruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbGruppo.Location = New System.Drawing.Point(28, 18)
        Me.lbGruppo.Name = "lbGruppo"
        Me.lbGruppo.NTSDbField = ""
        Me.lbGruppo.Size = New System.Drawing.Size(76, 13)
        Me.lbGruppo.TabIndex = 50
        Me.lbGruppo.Text = "Gruppo negozi"
        Me.lbGruppo.Tooltip = ""
        Me.lbGruppo.UseMnemonic = False
        '
        'FRMARSITD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(500, 154)
        Me.Controls.Add(Me.pnSitd)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FRMARSITD"
        Me.Text = "FATTURAZIONE A PUNTI VENDITA"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnSitd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnSitd.ResumeLayout(False)
        Me.pnSitd.PerformLayout()
        CType(Me.edDaData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edAData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edGruppo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
