Partial Class FRMARHHNE
    Inherits SytaVan.FRM__CHIL

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public WithEvents tlbValori As SytaVan.NTSBarButtonItem
    Friend WithEvents tb_codhhne As SytaVan.NTSGridColumn
    Friend WithEvents tb_deshhne As SytaVan.NTSGridColumn
    Friend WithEvents tb_magazhhne As SytaVan.NTSGridColumn
    Friend WithEvents tb_gruppohhne As SytaVan.NTSGridColumn
    Friend WithEvents tb_contohhne As SytaVan.NTSGridColumn
    Friend WithEvents tb_tiporkhhne As SytaVan.NTSGridColumn
    Friend WithEvents RCBETipork As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox

    Public WithEvents NtsBarManager1 As NTSBarManager
    Public WithEvents tlbMain As NTSBar
    Public WithEvents tlbNuovo As NTSBarButtonItem
    Public WithEvents tlbSalva As NTSBarButtonItem
    Public WithEvents tlbCancella As NTSBarButtonItem
    Public WithEvents tlbRipristina As NTSBarButtonItem
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbGuida As NTSBarButtonItem
    Public WithEvents tlbEsci As NTSBarButtonItem
    Public WithEvents tlbImpostaStampante As NTSBarButtonItem
    Public WithEvents grTvar As NTSGrid
    Public WithEvents grvTvar As NTSGridView
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMARHHNE))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager
        Me.tlbMain = New SytaVan.NTSBar
        Me.tlbNuovo = New SytaVan.NTSBarButtonItem
        Me.tlbSalva = New SytaVan.NTSBarButtonItem
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem
        Me.tlbCancella = New SytaVan.NTSBarButtonItem
        Me.tlbValori = New SytaVan.NTSBarButtonItem
        Me.tlbGuida = New SytaVan.NTSBarButtonItem
        Me.tlbEsci = New SytaVan.NTSBarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.tlbImpostaStampante = New SytaVan.NTSBarButtonItem
        Me.grTvar = New SytaVan.NTSGrid
        Me.grvTvar = New SytaVan.NTSGridView
        Me.tb_tiporkhhne = New SytaVan.NTSGridColumn
        Me.tb_codhhne = New SytaVan.NTSGridColumn
        Me.tb_deshhne = New SytaVan.NTSGridColumn
        Me.tb_contohhne = New SytaVan.NTSGridColumn
        Me.tb_magazhhne = New SytaVan.NTSGridColumn
        Me.tb_gruppohhne = New SytaVan.NTSGridColumn
        Me.RCBETipork = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grTvar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvTvar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RCBETipork, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbNuovo, Me.tlbSalva, Me.tlbCancella, Me.tlbRipristina, Me.tlbGuida, Me.tlbEsci, Me.tlbImpostaStampante, Me.tlbValori})
        Me.NtsBarManager1.MaxItemId = 18
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbNuovo), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbValori, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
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
        'tlbValori
        '
        Me.tlbValori.Caption = "Valori varianti"
        Me.tlbValori.Glyph = CType(resources.GetObject("tlbValori.Glyph"), System.Drawing.Image)
        Me.tlbValori.Id = 17
        Me.tlbValori.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys))
        Me.tlbValori.Name = "tlbValori"
        Me.tlbValori.Visible = True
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
        'tlbImpostaStampante
        '
        Me.tlbImpostaStampante.Caption = "Imposta Stampante"
        Me.tlbImpostaStampante.Id = 16
        Me.tlbImpostaStampante.Name = "tlbImpostaStampante"
        Me.tlbImpostaStampante.Visible = True
        '
        'grTvar
        '
        Me.grTvar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grTvar.EmbeddedNavigator.Name = ""
        Me.grTvar.Location = New System.Drawing.Point(0, 30)
        Me.grTvar.MainView = Me.grvTvar
        Me.grTvar.Name = "grTvar"
        Me.grTvar.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RCBETipork})
        Me.grTvar.Size = New System.Drawing.Size(776, 412)
        Me.grTvar.TabIndex = 5
        Me.grTvar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvTvar})
        '
        'grvTvar
        '
        Me.grvTvar.ActiveFilterEnabled = False
        '
        'tb_tiporkhhne
        '
        Me.tb_tiporkhhne.AppearanceCell.Options.UseBackColor = True
        Me.tb_tiporkhhne.AppearanceCell.Options.UseTextOptions = True
        Me.tb_tiporkhhne.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_tiporkhhne.Caption = "Tipo Impegno"
        Me.tb_tiporkhhne.ColumnEdit = Me.RCBETipork
        Me.tb_tiporkhhne.Enabled = True
        Me.tb_tiporkhhne.FieldName = "tb_tiporkhhne"
        Me.tb_tiporkhhne.Name = "tb_tiporkhhne"
        Me.tb_tiporkhhne.NTSRepositoryComboBox = Nothing
        Me.tb_tiporkhhne.NTSRepositoryItemCheck = Nothing
        Me.tb_tiporkhhne.NTSRepositoryItemMemo = Nothing
        Me.tb_tiporkhhne.NTSRepositoryItemText = Nothing
        Me.tb_tiporkhhne.Visible = True
        Me.tb_tiporkhhne.VisibleIndex = 2
        Me.grvTvar.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tb_codhhne, Me.tb_deshhne, Me.tb_tiporkhhne, Me.tb_contohhne, Me.tb_magazhhne, Me.tb_gruppohhne})
        Me.grvTvar.CustomizationFormBounds = New System.Drawing.Rectangle(680, 326, 208, 170)
        Me.grvTvar.Enabled = True
        Me.grvTvar.GridControl = Me.grTvar
        Me.grvTvar.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleIfExpanded
        Me.grvTvar.MinRowHeight = 14
        Me.grvTvar.Name = "grvTvar"
        Me.grvTvar.NTSAllowDelete = True
        Me.grvTvar.NTSAllowInsert = True
        Me.grvTvar.NTSAllowUpdate = True
        Me.grvTvar.NTSMenuContext = Nothing
        Me.grvTvar.OptionsCustomization.AllowRowSizing = True
        Me.grvTvar.OptionsFilter.AllowFilterEditor = False
        Me.grvTvar.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvTvar.OptionsNavigation.UseTabKey = False
        Me.grvTvar.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvTvar.OptionsView.ColumnAutoWidth = False
        Me.grvTvar.OptionsView.EnableAppearanceEvenRow = True
        Me.grvTvar.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grvTvar.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grvTvar.OptionsView.ShowGroupPanel = False
        Me.grvTvar.RowHeight = 16
        '
        'tb_codhhne
        '
        Me.tb_codhhne.AppearanceCell.Options.UseBackColor = True
        Me.tb_codhhne.AppearanceCell.Options.UseTextOptions = True
        Me.tb_codhhne.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_codhhne.Caption = "Codice Negozio"
        Me.tb_codhhne.Enabled = True
        Me.tb_codhhne.FieldName = "tb_codhhne"
        Me.tb_codhhne.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_codhhne.MinWidth = 85
        Me.tb_codhhne.Name = "tb_codhhne"
        Me.tb_codhhne.NTSRepositoryComboBox = Nothing
        Me.tb_codhhne.NTSRepositoryItemCheck = Nothing
        Me.tb_codhhne.NTSRepositoryItemMemo = Nothing
        Me.tb_codhhne.NTSRepositoryItemText = Nothing
        Me.tb_codhhne.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tb_codhhne.OptionsFilter.AllowFilter = False
        Me.tb_codhhne.Visible = True
        Me.tb_codhhne.VisibleIndex = 0
        Me.tb_codhhne.Width = 85
        '
        'tb_deshhne
        '
        Me.tb_deshhne.AppearanceCell.Options.UseBackColor = True
        Me.tb_deshhne.AppearanceCell.Options.UseTextOptions = True
        Me.tb_deshhne.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_deshhne.Caption = "Descrizione"
        Me.tb_deshhne.Enabled = True
        Me.tb_deshhne.FieldName = "tb_deshhne"
        Me.tb_deshhne.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_deshhne.MinWidth = 100
        Me.tb_deshhne.Name = "tb_deshhne"
        Me.tb_deshhne.NTSRepositoryComboBox = Nothing
        Me.tb_deshhne.NTSRepositoryItemCheck = Nothing
        Me.tb_deshhne.NTSRepositoryItemMemo = Nothing
        Me.tb_deshhne.NTSRepositoryItemText = Nothing
        Me.tb_deshhne.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tb_deshhne.OptionsFilter.AllowFilter = False
        Me.tb_deshhne.Visible = True
        Me.tb_deshhne.VisibleIndex = 1
        Me.tb_deshhne.Width = 107
        '
        'tb_contohhne
        '
        Me.tb_contohhne.AppearanceCell.Options.UseBackColor = True
        Me.tb_contohhne.AppearanceCell.Options.UseTextOptions = True
        Me.tb_contohhne.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_contohhne.Caption = "Conto Negozio"
        Me.tb_contohhne.Enabled = True
        Me.tb_contohhne.FieldName = "tb_contohhne"
        Me.tb_contohhne.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_contohhne.MinWidth = 100
        Me.tb_contohhne.Name = "tb_contohhne"
        Me.tb_contohhne.NTSRepositoryComboBox = Nothing
        Me.tb_contohhne.NTSRepositoryItemCheck = Nothing
        Me.tb_contohhne.NTSRepositoryItemMemo = Nothing
        Me.tb_contohhne.NTSRepositoryItemText = Nothing
        Me.tb_contohhne.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tb_contohhne.OptionsFilter.AllowFilter = False
        Me.tb_contohhne.Visible = True
        Me.tb_contohhne.VisibleIndex = 3
        Me.tb_contohhne.Width = 100
        '
        'tb_magazhhne
        '
        Me.tb_magazhhne.AppearanceCell.Options.UseBackColor = True
        Me.tb_magazhhne.AppearanceCell.Options.UseTextOptions = True
        Me.tb_magazhhne.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_magazhhne.Caption = "Magazzino"
        Me.tb_magazhhne.Enabled = True
        Me.tb_magazhhne.FieldName = "tb_magazhhne"
        Me.tb_magazhhne.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_magazhhne.MinWidth = 100
        Me.tb_magazhhne.Name = "tb_magazhhne"
        Me.tb_magazhhne.NTSRepositoryComboBox = Nothing
        Me.tb_magazhhne.NTSRepositoryItemCheck = Nothing
        Me.tb_magazhhne.NTSRepositoryItemMemo = Nothing
        Me.tb_magazhhne.NTSRepositoryItemText = Nothing
        Me.tb_magazhhne.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tb_magazhhne.OptionsFilter.AllowFilter = False
        Me.tb_magazhhne.Visible = True
        Me.tb_magazhhne.VisibleIndex = 4
        Me.tb_magazhhne.Width = 100
        '
        'tb_gruppohhne
        '
        Me.tb_gruppohhne.AppearanceCell.Options.UseBackColor = True
        Me.tb_gruppohhne.AppearanceCell.Options.UseTextOptions = True
        Me.tb_gruppohhne.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tb_gruppohhne.Caption = "Raggruppamento"
        Me.tb_gruppohhne.Enabled = True
        Me.tb_gruppohhne.FieldName = "tb_gruppohhne"
        Me.tb_gruppohhne.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tb_gruppohhne.MinWidth = 100
        Me.tb_gruppohhne.Name = "tb_gruppohhne"
        Me.tb_gruppohhne.NTSRepositoryComboBox = Nothing
        Me.tb_gruppohhne.NTSRepositoryItemCheck = Nothing
        Me.tb_gruppohhne.NTSRepositoryItemMemo = Nothing
        Me.tb_gruppohhne.NTSRepositoryItemText = Nothing
        Me.tb_gruppohhne.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tb_gruppohhne.OptionsFilter.AllowFilter = False
        Me.tb_gruppohhne.Visible = True
        Me.tb_gruppohhne.VisibleIndex = 5
        Me.tb_gruppohhne.Width = 100
        '
        'RCBETipork
        '
        Me.RCBETipork.AutoHeight = False
        Me.RCBETipork.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RCBETipork.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Impegno Cliente", "R", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Impegno Trasferimento", "X", -1)})
        Me.RCBETipork.Name = "RCBETipork"
        '
        'FRMARHHNE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(776, 442)
        Me.Controls.Add(Me.grTvar)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FRMARHHNE"
        Me.NTSLastControlFocussed = Me.grTvar
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "ANAGRAFICA NEGOZI"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grTvar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvTvar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RCBETipork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
