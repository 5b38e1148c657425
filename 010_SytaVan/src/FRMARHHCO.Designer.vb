Partial Class FRMARHHCO
    Inherits FRM__CHIL

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents tlbDesLingua As NTSBarMenuItem
    Public WithEvents tb_deshhcoen As NTSGridColumn
    Public WithEvents OpenFileDialog1 As NTSOpenFileDialog

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMARHHCO))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager()
        Me.tlbMain = New SytaVan.NTSBar()
        Me.tlbNuovo = New SytaVan.NTSBarButtonItem()
        Me.tlbSalva = New SytaVan.NTSBarButtonItem()
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem()
        Me.tlbCancella = New SytaVan.NTSBarButtonItem()
        Me.tlbZoom = New SytaVan.NTSBarButtonItem()
        Me.tlbStrumenti = New SytaVan.NTSBarSubItem()
        Me.tlbImpostaStampante = New SytaVan.NTSBarButtonItem()
        Me.tlbStampa = New SytaVan.NTSBarButtonItem()
        Me.tlbStampaVideo = New SytaVan.NTSBarButtonItem()
        Me.tlbGuida = New SytaVan.NTSBarButtonItem()
        Me.tlbEsci = New SytaVan.NTSBarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.tlbDesLingua = New SytaVan.NTSBarMenuItem()
        Me.grHhco = New SytaVan.NTSGrid()
        Me.grvHhco = New SytaVan.NTSGridView()
        Me.tb_codhhco = New SytaVan.NTSGridColumn()
        Me.tb_deshhco = New SytaVan.NTSGridColumn()
        Me.tb_deshhcoen = New SytaVan.NTSGridColumn()
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grHhco, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvHhco, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbSalva, Me.tlbCancella, Me.tlbRipristina, Me.tlbStampa, Me.tlbStampaVideo, Me.tlbGuida, Me.tlbEsci, Me.tlbZoom, Me.tlbStrumenti, Me.tlbImpostaStampante, Me.tlbDesLingua})
        Me.NtsBarManager1.MaxItemId = 18
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampa, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaVideo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbNuovo
        '
        Me.tlbNuovo.Caption = "Nuovo"
        Me.tlbNuovo.Glyph = CType(resources.GetObject("tlbNuovo.Glyph"), System.Drawing.Image)
        Me.tlbNuovo.Id = 0
        Me.tlbNuovo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.tlbNuovo.Name = "tlbNuovo"
        Me.tlbNuovo.Visible = True
        '
        'tlbSalva
        '
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Glyph = CType(resources.GetObject("tlbSalva.Glyph"), System.Drawing.Image)
        Me.tlbSalva.Id = 1
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = True
        '
        'tlbRipristina
        '
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Glyph = CType(resources.GetObject("tlbRipristina.Glyph"), System.Drawing.Image)
        Me.tlbRipristina.Id = 2
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = True
        '
        'tlbCancella
        '
        Me.tlbCancella.Caption = "Cancella"
        Me.tlbCancella.Glyph = CType(resources.GetObject("tlbCancella.Glyph"), System.Drawing.Image)
        Me.tlbCancella.Id = 3
        Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.tlbCancella.Name = "tlbCancella"
        Me.tlbCancella.Visible = True
        '
        'tlbZoom
        '
        Me.tlbZoom.Caption = "Zoom"
        Me.tlbZoom.Glyph = CType(resources.GetObject("tlbZoom.Glyph"), System.Drawing.Image)
        Me.tlbZoom.Id = 13
        Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
        Me.tlbZoom.Name = "tlbZoom"
        Me.tlbZoom.Visible = True
        '
        'tlbStrumenti
        '
        Me.tlbStrumenti.Caption = "Strumenti"
        Me.tlbStrumenti.Glyph = CType(resources.GetObject("tlbStrumenti.Glyph"), System.Drawing.Image)
        Me.tlbStrumenti.Id = 15
        Me.tlbStrumenti.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbImpostaStampante, True)})
        Me.tlbStrumenti.Name = "tlbStrumenti"
        Me.tlbStrumenti.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        Me.tlbStrumenti.Visible = True
        '
        'tlbImpostaStampante
        '
        Me.tlbImpostaStampante.Caption = "Imposta Stampante"
        Me.tlbImpostaStampante.Id = 16
        Me.tlbImpostaStampante.Name = "tlbImpostaStampante"
        Me.tlbImpostaStampante.Visible = True
        '
        'tlbStampa
        '
        Me.tlbStampa.Caption = "Stampa"
        Me.tlbStampa.Glyph = CType(resources.GetObject("tlbStampa.Glyph"), System.Drawing.Image)
        Me.tlbStampa.Id = 4
        Me.tlbStampa.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F6)
        Me.tlbStampa.Name = "tlbStampa"
        Me.tlbStampa.Visible = True
        '
        'tlbStampaVideo
        '
        Me.tlbStampaVideo.Caption = "Stampa video"
        Me.tlbStampaVideo.Glyph = CType(resources.GetObject("tlbStampaVideo.Glyph"), System.Drawing.Image)
        Me.tlbStampaVideo.Id = 5
        Me.tlbStampaVideo.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.tlbStampaVideo.Name = "tlbStampaVideo"
        Me.tlbStampaVideo.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.Id = 11
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.Id = 12
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'tlbDesLingua
        '
        Me.tlbDesLingua.Caption = "Descrizioni in lingua"
        Me.tlbDesLingua.Id = 17
        Me.tlbDesLingua.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys))
        Me.tlbDesLingua.Name = "tlbDesLingua"
        Me.tlbDesLingua.NTSIsCheckBox = False
        Me.tlbDesLingua.Visible = True
        '
        'grHhco
        '
        Me.grHhco.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grHhco.EmbeddedNavigator.Name = ""
        Me.grHhco.Location = New System.Drawing.Point(0, 26)
        Me.grHhco.MainView = Me.grvHhco
        Me.grHhco.Name = "grHhco"
        Me.grHhco.Size = New System.Drawing.Size(648, 416)
        Me.grHhco.TabIndex = 5
        Me.grHhco.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvHhco})
        '
        'grvHhco
        '
        Me.grvHhco.ActiveFilterEnabled = False
        Me.grvHhco.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tb_codhhco, Me.tb_deshhco, Me.tb_deshhcoen})
        Me.grvHhco.CustomizationFormBounds = New System.Drawing.Rectangle(680, 326, 208, 170)
        Me.grvHhco.Enabled = True
        Me.grvHhco.GridControl = Me.grHhco
        Me.grvHhco.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.grvHhco.MinRowHeight = 14
        Me.grvHhco.Name = "grvHhco"
        Me.grvHhco.NTSAllowDelete = True
        Me.grvHhco.NTSAllowInsert = True
        Me.grvHhco.NTSAllowUpdate = True
        Me.grvHhco.NTSMenuContext = Nothing
        Me.grvHhco.OptionsCustomization.AllowRowSizing = True
        Me.grvHhco.OptionsFilter.AllowFilterEditor = False
        Me.grvHhco.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvHhco.OptionsNavigation.UseTabKey = False
        Me.grvHhco.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvHhco.OptionsView.ColumnAutoWidth = False
        Me.grvHhco.OptionsView.EnableAppearanceEvenRow = True
        Me.grvHhco.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grvHhco.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grvHhco.OptionsView.ShowGroupPanel = False
        Me.grvHhco.RowHeight = 16
        '
        'tb_codhhco
        '
        Me.tb_codhhco.AppearanceCell.Options.UseBackColor = True
        Me.tb_codhhco.AppearanceCell.Options.UseTextOptions = True
        Me.tb_codhhco.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_codhhco.Caption = "Codice"
        Me.tb_codhhco.Enabled = True
        Me.tb_codhhco.FieldName = "tb_codhhco"
        Me.tb_codhhco.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_codhhco.Name = "tb_codhhco"
        Me.tb_codhhco.NTSRepositoryComboBox = Nothing
        Me.tb_codhhco.NTSRepositoryItemCheck = Nothing
        Me.tb_codhhco.NTSRepositoryItemMemo = Nothing
        Me.tb_codhhco.NTSRepositoryItemText = Nothing
        Me.tb_codhhco.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tb_codhhco.OptionsFilter.AllowFilter = False
        Me.tb_codhhco.Visible = True
        Me.tb_codhhco.VisibleIndex = 0
        Me.tb_codhhco.Width = 70
        '
        'tb_deshhco
        '
        Me.tb_deshhco.AppearanceCell.Options.UseBackColor = True
        Me.tb_deshhco.AppearanceCell.Options.UseTextOptions = True
        Me.tb_deshhco.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_deshhco.Caption = "Descrizione"
        Me.tb_deshhco.Enabled = True
        Me.tb_deshhco.FieldName = "tb_deshhco"
        Me.tb_deshhco.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_deshhco.Name = "tb_deshhco"
        Me.tb_deshhco.NTSRepositoryComboBox = Nothing
        Me.tb_deshhco.NTSRepositoryItemCheck = Nothing
        Me.tb_deshhco.NTSRepositoryItemMemo = Nothing
        Me.tb_deshhco.NTSRepositoryItemText = Nothing
        Me.tb_deshhco.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tb_deshhco.OptionsFilter.AllowFilter = False
        Me.tb_deshhco.Visible = True
        Me.tb_deshhco.VisibleIndex = 1
        Me.tb_deshhco.Width = 216
        '
        'tb_deshhcoen
        '
        Me.tb_deshhcoen.AppearanceCell.Options.UseBackColor = True
        Me.tb_deshhcoen.AppearanceCell.Options.UseTextOptions = True
        Me.tb_deshhcoen.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_deshhcoen.Caption = "Descrizione Inglese"
        Me.tb_deshhcoen.Enabled = True
        Me.tb_deshhcoen.FieldName = "tb_deshhcoen"
        Me.tb_deshhcoen.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_deshhcoen.Name = "tb_deshhcoen"
        Me.tb_deshhcoen.NTSRepositoryComboBox = Nothing
        Me.tb_deshhcoen.NTSRepositoryItemCheck = Nothing
        Me.tb_deshhcoen.NTSRepositoryItemMemo = Nothing
        Me.tb_deshhcoen.NTSRepositoryItemText = Nothing
        Me.tb_deshhcoen.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tb_deshhcoen.OptionsFilter.AllowFilter = False
        Me.tb_deshhcoen.Visible = True
        Me.tb_deshhcoen.VisibleIndex = 2
        Me.tb_deshhcoen.Width = 264
        '
        'FRMARHHCO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(648, 442)
        Me.Controls.Add(Me.grHhco)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FRMARHHCO"
        Me.NTSLastControlFocussed = Me.grHhco
        Me.Text = "COLORI"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grHhco, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvHhco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents NtsBarManager1 As SytaVan.NTSBarManager
    Public WithEvents tlbMain As SytaVan.NTSBar
    Public WithEvents tlbNuovo As SytaVan.NTSBarButtonItem
    Public WithEvents tlbSalva As SytaVan.NTSBarButtonItem
    Public WithEvents tlbCancella As SytaVan.NTSBarButtonItem
    Public WithEvents tlbRipristina As SytaVan.NTSBarButtonItem
    Public WithEvents tlbZoom As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampa As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStampaVideo As SytaVan.NTSBarButtonItem
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbGuida As SytaVan.NTSBarButtonItem
    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem
    Public WithEvents tlbStrumenti As SytaVan.NTSBarSubItem
    Public WithEvents tlbImpostaStampante As SytaVan.NTSBarButtonItem
    Public WithEvents grHhco As SytaVan.NTSGrid
    Public WithEvents grvHhco As SytaVan.NTSGridView
    Public WithEvents tb_codhhco As NTSGridColumn
    Public WithEvents tb_deshhco As NTSGridColumn

End Class
