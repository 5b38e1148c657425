Partial Class FRMARSITA
    Inherits FRM__CHIL

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public WithEvents NtsBarManager1 As SytaVan.NTSBarManager
    Public WithEvents tlbMain As SytaVan.NTSBar
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbZoom As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampa As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampaVideo As SytaVan.NTSBarButtonItem
    Public WithEvents tlbGuida As SytaVan.NTSBarButtonItem
    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem
    Public WithEvents lbMagaz As SytaVan.NTSLabel
    Public WithEvents edMagaz As SytaVan.NTSTextBoxNum
    Public WithEvents lbDesMagaz As SytaVan.NTSLabel
    Public WithEvents pnSita As SytaVan.NTSPanel
    Public WithEvents cmdSeleziona As SytaVan.NTSButton
    Public WithEvents tlbStampaGriglia As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStrumenti As SytaVan.NTSBarSubItem
    Public WithEvents tlbImpostaStampante As SytaVan.NTSBarButtonItem
    Public Overridable Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMARSITA))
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
        Me.lbMagaz = New SytaVan.NTSLabel()
        Me.edMagaz = New SytaVan.NTSTextBoxNum()
        Me.lbDesMagaz = New SytaVan.NTSLabel()
        Me.pnSita = New SytaVan.NTSPanel()
        Me.cmdSeleziona = New SytaVan.NTSButton()

        DirectCast(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.edMagaz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        DirectCast(Me.pnSita, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnSita.SuspendLayout()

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

        'NtsBarManager1
        '
        Me.NtsBarManager1.AllowCustomization = False
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbZoom, _
        Me.tlbStampa, Me.tlbStampaVideo, Me.tlbGuida, Me.tlbEsci, Me.tlbStampaGriglia, Me.tlbStrumenti, Me.tlbImpostaStampante})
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
        Me.tlbStampaGriglia.Id = 28
        Me.tlbStampaGriglia.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F11)
        Me.tlbStampaGriglia.Name = "tlbStampaGriglia"
        Me.tlbStampaGriglia.Visible = True
        '
        'tlbZoom
        '
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"), System.Drawing.Image)
        Me.tlbZoom.Id = 4
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = True
        '
        'tlbStrumenti
        '
        Me.tlbStrumenti.Caption = "Strumenti"
        Me.tlbStrumenti.Glyph = CType(resources.GetObject("tlbStrumenti.Glyph"), System.Drawing.Image)
        Me.tlbStrumenti.Id = 31
        Me.tlbStrumenti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbImpostaStampante)})
        Me.tlbStrumenti.Name = "tlbStrumenti"
        Me.tlbStrumenti.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.tlbStrumenti.Visible = True
        '
        'tlbImpostaStampante
        '
        Me.tlbImpostaStampante.Caption = "Imposta stampante"
        Me.tlbImpostaStampante.Id = 32
        Me.tlbImpostaStampante.Name = "tlbImpostaStampante"
        Me.tlbImpostaStampante.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.Id = 18
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.Id = 19
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'tlbStampa
        '
        Me.tlbStampa.Caption = "Stampa"
        Me.tlbStampa.Glyph = CType(resources.GetObject("tlbStampa.Glyph"), System.Drawing.Image)
        Me.tlbStampa.Id = 16
        Me.tlbStampa.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.tlbStampa.Name = "tlbStampa"
        Me.tlbStampa.Visible = True
        '
        'tlbStampaVideo
        '
        Me.tlbStampaVideo.Caption = "Stampa video"
        Me.tlbStampaVideo.Glyph = CType(resources.GetObject("tlbStampaVideo.Glyph"), System.Drawing.Image)
        Me.tlbStampaVideo.Id = 17
        Me.tlbStampaVideo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.tlbStampaVideo.Name = "tlbStampaVideo"
        Me.tlbStampaVideo.Visible = True
        '
        'lbMagaz
        '
        Me.lbMagaz.AutoSize = True
        Me.lbMagaz.BackColor = System.Drawing.Color.Transparent
        Me.lbMagaz.Location = New System.Drawing.Point(12, 14)
        Me.lbMagaz.Name = "lbMagaz"
        Me.lbMagaz.NTSDbField = ""
        Me.lbMagaz.Size = New System.Drawing.Size(92, 13)
        Me.lbMagaz.TabIndex = 34
        Me.lbMagaz.Text = "Codice magazzino"
        Me.lbMagaz.Tooltip = ""
        Me.lbMagaz.UseMnemonic = False
        '
        'edMagaz
        '
        Me.edMagaz.Cursor = System.Windows.Forms.Cursors.Default
        Me.edMagaz.Location = New System.Drawing.Point(125, 11)
        Me.edMagaz.Name = "edMagaz"
        Me.edMagaz.NTSDbField = ""
        Me.edMagaz.NTSFormat = "0"
        Me.edMagaz.NTSForzaVisZoom = False
        Me.edMagaz.NTSOldValue = ""
        Me.edMagaz.Properties.Appearance.Options.UseTextOptions = True
        Me.edMagaz.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.edMagaz.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edMagaz.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edMagaz.Properties.AutoHeight = False
        Me.edMagaz.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edMagaz.Properties.MaxLength = 65536
        Me.edMagaz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edMagaz.Size = New System.Drawing.Size(64, 20)
        Me.edMagaz.TabIndex = 33
        '
        'lbDesMagaz
        '
        Me.lbDesMagaz.BackColor = System.Drawing.Color.Transparent
        Me.lbDesMagaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbDesMagaz.Location = New System.Drawing.Point(195, 11)
        Me.lbDesMagaz.Name = "lbDesMagaz"
        Me.lbDesMagaz.NTSDbField = ""
        Me.lbDesMagaz.Size = New System.Drawing.Size(252, 20)
        Me.lbDesMagaz.TabIndex = 49
        Me.lbDesMagaz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbDesMagaz.Tooltip = ""
        Me.lbDesMagaz.UseMnemonic = False
        ' 
        'pnSita
        '
        Me.pnSita.AllowDrop = True
        Me.pnSita.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnSita.Appearance.Options.UseBackColor = True
        Me.pnSita.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnSita.Controls.Add(Me.cmdSeleziona)
        Me.pnSita.Controls.Add(Me.edMagaz)
        Me.pnSita.Controls.Add(Me.lbDesMagaz)
        Me.pnSita.Controls.Add(Me.lbMagaz)
        Me.pnSita.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnSita.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnSita.Location = New System.Drawing.Point(0, 30)
        Me.pnSita.Name = "pnSita"
        Me.pnSita.NTSActiveTrasparency = True
        Me.pnSita.Size = New System.Drawing.Size(460, 94)
        Me.pnSita.TabIndex = 55
        Me.pnSita.Text = "NtsPanel1"
        '
        'cmdSeleziona
        '
        Me.cmdSeleziona.ImageText = ""
        Me.cmdSeleziona.Location = New System.Drawing.Point(336, 44)
        Me.cmdSeleziona.Name = "cmdSeleziona"
        Me.cmdSeleziona.NTSContextMenu = Nothing
        Me.cmdSeleziona.Size = New System.Drawing.Size(111, 24)
        Me.cmdSeleziona.TabIndex = 9
        Me.cmdSeleziona.Text = "&Seleziona articoli"
        '
        'FRMARSITA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(460, 124)
        Me.Controls.Add(Me.pnSita)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FRMARSITA"
        Me.Text = "STAMPA DISPONIBILITA' ARTICOLI PER NEGOZIO"
        DirectCast(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.edMagaz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.pnSita, System.ComponentModel.ISupportInitialize).EndInit()


        Me.pnSita.ResumeLayout(False)
        Me.pnSita.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
