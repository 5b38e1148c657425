Imports SytaVan.CLN__STD
Imports System.ComponentModel
Imports SytaVan.CLE__APP
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Partial Class FRMARHHSC
    Inherits FRM__CHIL

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Public WithEvents tlbDesLingua As SytaVan.NTSBarMenuItem
    Public WithEvents tlbQualita As SytaVan.NTSBarMenuItem
    Public WithEvents tb_deshhscen As SytaVan.NTSGridColumn
    Public WithEvents OpenFileDialog1 As SytaVan.NTSOpenFileDialog

    'Richiesta da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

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
    Public WithEvents grHhsc As SytaVan.NTSGrid
    Public WithEvents grvHhsc As SytaVan.NTSGridView
    Public WithEvents xx_codhhsc As SytaVan.NTSGridColumn
    Public WithEvents xx_codhhco As SytaVan.NTSGridColumn
    Public WithEvents tb_deshhsc As SytaVan.NTSGridColumn
    Public WithEvents tb_codhhco As SytaVan.NTSGridColumn
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMARHHSC))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager
        Me.tlbMain = New SytaVan.NTSBar
        Me.tlbNuovo = New SytaVan.NTSBarButtonItem
        Me.tlbSalva = New SytaVan.NTSBarButtonItem
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem
        Me.tlbCancella = New SytaVan.NTSBarButtonItem
        Me.tlbZoom = New SytaVan.NTSBarButtonItem
        Me.tlbStrumenti = New SytaVan.NTSBarSubItem
        Me.tlbImpostaStampante = New SytaVan.NTSBarButtonItem
        Me.tlbStampa = New SytaVan.NTSBarButtonItem
        Me.tlbStampaVideo = New SytaVan.NTSBarButtonItem
        Me.tlbGuida = New SytaVan.NTSBarButtonItem
        Me.tlbEsci = New SytaVan.NTSBarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.tlbDesLingua = New SytaVan.NTSBarMenuItem
        Me.tlbQualita = New SytaVan.NTSBarMenuItem
        Me.grHhsc = New SytaVan.NTSGrid
        Me.grvHhsc = New SytaVan.NTSGridView
        Me.tb_codhhco = New SytaVan.NTSGridColumn
        Me.xx_codhhco = New SytaVan.NTSGridColumn
        Me.xx_codhhsc = New SytaVan.NTSGridColumn
        Me.tb_deshhsc = New SytaVan.NTSGridColumn
        Me.tb_deshhscen = New SytaVan.NTSGridColumn
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grHhsc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvHhsc, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbSalva, Me.tlbCancella, Me.tlbRipristina, Me.tlbStampa, Me.tlbStampaVideo, Me.tlbGuida, Me.tlbEsci, Me.tlbZoom, Me.tlbStrumenti, Me.tlbImpostaStampante, Me.tlbDesLingua, Me.tlbQualita})
        Me.NtsBarManager1.MaxItemId = 19
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(CType(Me.tlbRipristina, DevExpress.XtraBars.BarItem)), New DevExpress.XtraBars.LinkPersistInfo(CType(Me.tlbCancella, DevExpress.XtraBars.BarItem)), New DevExpress.XtraBars.LinkPersistInfo(CType(Me.tlbZoom, DevExpress.XtraBars.BarItem)), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStrumenti, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampa, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaVideo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(CType(Me.tlbEsci, DevExpress.XtraBars.BarItem))})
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
        'tlbQualita
        '
        Me.tlbQualita.Caption = "Controlli qualità"
        Me.tlbQualita.Id = 18
        Me.tlbQualita.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys))
        Me.tlbQualita.Name = "tlbQualita"
        Me.tlbQualita.NTSIsCheckBox = False
        Me.tlbQualita.Visible = True
        '
        'grHhsc
        '
        Me.grHhsc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grHhsc.EmbeddedNavigator.Name = ""
        Me.grHhsc.Location = New System.Drawing.Point(0, 26)
        Me.grHhsc.MainView = Me.grvHhsc
        Me.grHhsc.Name = "grHhsc"
        Me.grHhsc.Size = New System.Drawing.Size(648, 416)
        Me.grHhsc.TabIndex = 5
        Me.grHhsc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvHhsc})
        '
        'grvHhsc
        '
        Me.grvHhsc.ActiveFilterEnabled = False
        Me.grvHhsc.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tb_codhhco, Me.xx_codhhco, Me.xx_codhhsc, Me.tb_deshhsc, Me.tb_deshhscen})
        Me.grvHhsc.CustomizationFormBounds = New System.Drawing.Rectangle(680, 326, 208, 170)
        Me.grvHhsc.Enabled = True
        Me.grvHhsc.GridControl = Me.grHhsc
        Me.grvHhsc.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.grvHhsc.MinRowHeight = 14
        Me.grvHhsc.Name = "grvHhsc"
        Me.grvHhsc.NTSAllowDelete = True
        Me.grvHhsc.NTSAllowInsert = True
        Me.grvHhsc.NTSAllowUpdate = True
        Me.grvHhsc.NTSMenuContext = Nothing
        Me.grvHhsc.OptionsCustomization.AllowRowSizing = True
        Me.grvHhsc.OptionsFilter.AllowFilterEditor = False
        Me.grvHhsc.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvHhsc.OptionsNavigation.UseTabKey = False
        Me.grvHhsc.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvHhsc.OptionsView.ColumnAutoWidth = False
        Me.grvHhsc.OptionsView.EnableAppearanceEvenRow = True
        Me.grvHhsc.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grvHhsc.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grvHhsc.OptionsView.ShowGroupPanel = False
        Me.grvHhsc.RowHeight = 16
        '
        'tb_codhhco
        '
        Me.tb_codhhco.AppearanceCell.Options.UseBackColor = True
        Me.tb_codhhco.AppearanceCell.Options.UseTextOptions = True
        Me.tb_codhhco.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tb_codhhco.Caption = "Cod. colore"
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
        'xx_codhhco
        '
        Me.xx_codhhco.AppearanceCell.Options.UseBackColor = True
        Me.xx_codhhco.AppearanceCell.Options.UseTextOptions = True
        Me.xx_codhhco.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.xx_codhhco.Caption = "Descr. colore"
        Me.xx_codhhco.Enabled = False
        Me.xx_codhhco.FieldName = "xx_codhhco"
        Me.xx_codhhco.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.xx_codhhco.Name = "xx_codhhco"
        Me.xx_codhhco.NTSRepositoryComboBox = Nothing
        Me.xx_codhhco.NTSRepositoryItemCheck = Nothing
        Me.xx_codhhco.NTSRepositoryItemMemo = Nothing
        Me.xx_codhhco.NTSRepositoryItemText = Nothing
        Me.xx_codhhco.OptionsColumn.AllowEdit = False
        Me.xx_codhhco.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.xx_codhhco.OptionsColumn.ReadOnly = True
        Me.xx_codhhco.OptionsFilter.AllowFilter = False
        Me.xx_codhhco.Visible = True
        Me.xx_codhhco.VisibleIndex = 1
        Me.xx_codhhco.Width = 70
        '
        'xx_codhhsc
        '
        Me.xx_codhhsc.AppearanceCell.Options.UseBackColor = True
        Me.xx_codhhsc.AppearanceCell.Options.UseTextOptions = True
        Me.xx_codhhsc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.xx_codhhsc.Caption = "Codice"
        Me.xx_codhhsc.Enabled = True
        Me.xx_codhhsc.FieldName = "xx_codhhsc"
        Me.xx_codhhsc.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.xx_codhhsc.Name = "xx_codhhsc"
        Me.xx_codhhsc.NTSRepositoryComboBox = Nothing
        Me.xx_codhhsc.NTSRepositoryItemCheck = Nothing
        Me.xx_codhhsc.NTSRepositoryItemMemo = Nothing
        Me.xx_codhhsc.NTSRepositoryItemText = Nothing
        Me.xx_codhhsc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.xx_codhhsc.OptionsFilter.AllowFilter = False
        Me.xx_codhhsc.Visible = True
        Me.xx_codhhsc.VisibleIndex = 2
        Me.xx_codhhsc.Width = 70
        '
        'tb_deshhsc
        '
        Me.tb_deshhsc.AppearanceCell.Options.UseBackColor = True
        Me.tb_deshhsc.AppearanceCell.Options.UseTextOptions = True
        Me.tb_deshhsc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tb_deshhsc.Caption = "Descrizione"
        Me.tb_deshhsc.Enabled = True
        Me.tb_deshhsc.FieldName = "tb_deshhsc"
        Me.tb_deshhsc.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_deshhsc.Name = "tb_deshhsc"
        Me.tb_deshhsc.NTSRepositoryComboBox = Nothing
        Me.tb_deshhsc.NTSRepositoryItemCheck = Nothing
        Me.tb_deshhsc.NTSRepositoryItemMemo = Nothing
        Me.tb_deshhsc.NTSRepositoryItemText = Nothing
        Me.tb_deshhsc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tb_deshhsc.OptionsFilter.AllowFilter = False
        Me.tb_deshhsc.Visible = True
        Me.tb_deshhsc.VisibleIndex = 3
        Me.tb_deshhsc.Width = 70
        '
        'tb_deshhscen
        '
        Me.tb_deshhscen.AppearanceCell.Options.UseBackColor = True
        Me.tb_deshhscen.AppearanceCell.Options.UseTextOptions = True
        Me.tb_deshhscen.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tb_deshhscen.Caption = "Descrizione Inglese"
        Me.tb_deshhscen.Enabled = True
        Me.tb_deshhscen.FieldName = "tb_deshhscen"
        Me.tb_deshhscen.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_deshhscen.Name = "tb_deshhscen"
        Me.tb_deshhscen.NTSRepositoryComboBox = Nothing
        Me.tb_deshhscen.NTSRepositoryItemCheck = Nothing
        Me.tb_deshhscen.NTSRepositoryItemMemo = Nothing
        Me.tb_deshhscen.NTSRepositoryItemText = Nothing
        Me.tb_deshhscen.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.tb_deshhscen.OptionsFilter.AllowFilter = False
        Me.tb_deshhscen.Visible = True
        Me.tb_deshhscen.VisibleIndex = 4
        '
        'FRMARHHSC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(648, 442)
        Me.Controls.Add(Me.grHhsc)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FRMARHHSC"
        Me.NTSLastControlFocussed = Me.grHhsc
        Me.Text = "DETTAGLIO-COLORI"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grHhsc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvHhsc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
