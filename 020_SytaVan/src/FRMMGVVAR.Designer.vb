Partial Class FRMMGVVAR
    Inherits FRM__CHIL

    Friend WithEvents ne_gruppo As SytaVan.NTSGridColumn
    Friend WithEvents ne_quant As SytaVan.NTSGridColumn
    Friend WithEvents ne_polrio As SytaVan.NTSGridColumn

    Private components As System.ComponentModel.IContainer

    Public WithEvents NtsBarManager1 As SytaVan.NTSBarManager
    Public WithEvents tlbMain As SytaVan.NTSBar
    Public WithEvents tlbNuovo As SytaVan.NTSBarButtonItem
    Public WithEvents tlbSalva As SytaVan.NTSBarButtonItem
    Public WithEvents tlbCancella As SytaVan.NTSBarButtonItem
    Public WithEvents tlbRipristina As SytaVan.NTSBarButtonItem
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbGuida As SytaVan.NTSBarButtonItem
    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem
    Public WithEvents grVvar As SytaVan.NTSGrid
    Public WithEvents grvVvar As SytaVan.NTSGridView

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMMGVVAR))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager()
        Me.tlbMain = New SytaVan.NTSBar()
        Me.tlbNuovo = New SytaVan.NTSBarButtonItem()
        Me.tlbSalva = New SytaVan.NTSBarButtonItem()
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem()
        Me.tlbCancella = New SytaVan.NTSBarButtonItem()
        Me.tlbGuida = New SytaVan.NTSBarButtonItem()
        Me.tlbEsci = New SytaVan.NTSBarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.grVvar = New SytaVan.NTSGrid()
        Me.grvVvar = New SytaVan.NTSGridView()
        Me.ne_gruppo = New SytaVan.NTSGridColumn()
        Me.ne_polrio = New SytaVan.NTSGridColumn()
        Me.ne_quant = New SytaVan.NTSGridColumn()
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grVvar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvVvar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbSalva, Me.tlbCancella, Me.tlbRipristina, Me.tlbGuida, Me.tlbEsci})
        Me.NtsBarManager1.MaxItemId = 18
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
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
        'grVvar
        '
        Me.grVvar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grVvar.EmbeddedNavigator.Name = ""
        Me.grVvar.Location = New System.Drawing.Point(0, 26)
        Me.grVvar.MainView = Me.grvVvar
        Me.grVvar.Name = "grVvar"
        Me.grVvar.Size = New System.Drawing.Size(711, 416)
        Me.grVvar.TabIndex = 5
        Me.grVvar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvVvar})
        '
        'grvVvar
        '
        Me.grvVvar.ActiveFilterEnabled = False
        Me.grvVvar.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ne_gruppo, Me.ne_polrio, Me.ne_quant})
        Me.grvVvar.CustomizationFormBounds = New System.Drawing.Rectangle(680, 326, 208, 170)
        Me.grvVvar.Enabled = True
        Me.grvVvar.GridControl = Me.grVvar
        Me.grvVvar.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.grvVvar.MinRowHeight = 14
        Me.grvVvar.Name = "grvVvar"
        Me.grvVvar.NTSAllowDelete = True
        Me.grvVvar.NTSAllowInsert = True
        Me.grvVvar.NTSAllowUpdate = True
        Me.grvVvar.NTSMenuContext = Nothing
        Me.grvVvar.OptionsCustomization.AllowRowSizing = True
        Me.grvVvar.OptionsFilter.AllowFilterEditor = False
        Me.grvVvar.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvVvar.OptionsNavigation.UseTabKey = False
        Me.grvVvar.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvVvar.OptionsView.ColumnAutoWidth = False
        Me.grvVvar.OptionsView.EnableAppearanceEvenRow = True
        Me.grvVvar.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grvVvar.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grvVvar.OptionsView.ShowGroupPanel = False
        Me.grvVvar.RowHeight = 16
        '
        'ne_gruppo
        '
        Me.ne_gruppo.AppearanceCell.Options.UseBackColor = True
        Me.ne_gruppo.AppearanceCell.Options.UseTextOptions = True
        Me.ne_gruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ne_gruppo.Caption = "Gruppo Merc."
        Me.ne_gruppo.Enabled = True
        Me.ne_gruppo.FieldName = "ne_gruppo"
        Me.ne_gruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.ne_gruppo.MinWidth = 100
        Me.ne_gruppo.Name = "ne_gruppo"
        Me.ne_gruppo.NTSRepositoryComboBox = Nothing
        Me.ne_gruppo.NTSRepositoryItemCheck = Nothing
        Me.ne_gruppo.NTSRepositoryItemMemo = Nothing
        Me.ne_gruppo.NTSRepositoryItemText = Nothing
        Me.ne_gruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.ne_gruppo.OptionsFilter.AllowFilter = False
        Me.ne_gruppo.Visible = True
        Me.ne_gruppo.VisibleIndex = 0
        Me.ne_gruppo.Width = 100
        '
        'ne_polrio
        '
        Me.ne_polrio.AppearanceCell.Options.UseBackColor = True
        Me.ne_polrio.AppearanceCell.Options.UseTextOptions = True
        Me.ne_polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ne_polrio.Caption = "Politica riassortimento"
        Me.ne_polrio.Enabled = True
        Me.ne_polrio.FieldName = "ne_polrio"
        Me.ne_polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.ne_polrio.MinWidth = 120
        Me.ne_polrio.Name = "ne_polrio"
        Me.ne_polrio.NTSRepositoryComboBox = Nothing
        Me.ne_polrio.NTSRepositoryItemCheck = Nothing
        Me.ne_polrio.NTSRepositoryItemMemo = Nothing
        Me.ne_polrio.NTSRepositoryItemText = Nothing
        Me.ne_polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.ne_polrio.OptionsFilter.AllowFilter = False
        Me.ne_polrio.Visible = True
        Me.ne_polrio.VisibleIndex = 1
        Me.ne_polrio.Width = 120
        '
        'ne_quant
        '
        Me.ne_quant.AppearanceCell.Options.UseBackColor = True
        Me.ne_quant.AppearanceCell.Options.UseTextOptions = True
        Me.ne_quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.ne_quant.Caption = "Quantità"
        Me.ne_quant.Enabled = True
        Me.ne_quant.FieldName = "ne_quant"
        Me.ne_quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.ne_quant.MinWidth = 120
        Me.ne_quant.Name = "ne_quant"
        Me.ne_quant.NTSRepositoryComboBox = Nothing
        Me.ne_quant.NTSRepositoryItemCheck = Nothing
        Me.ne_quant.NTSRepositoryItemMemo = Nothing
        Me.ne_quant.NTSRepositoryItemText = Nothing
        Me.ne_quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.ne_quant.OptionsFilter.AllowFilter = False
        Me.ne_quant.Visible = True
        Me.ne_quant.VisibleIndex = 2
        Me.ne_quant.Width = 120
        '
        'FRMMGVVAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(711, 442)
        Me.Controls.Add(Me.grVvar)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FRMMGVVAR"
        Me.NTSLastControlFocussed = Me.grVvar
        Me.Text = "DETTAGLIO NEGOZIO"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grVvar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvVvar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
