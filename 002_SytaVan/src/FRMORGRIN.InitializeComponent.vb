Partial Class FRMORGRIN
    Inherits FRM__CHIL

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public Overridable Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMORGRIN))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager
        Me.tlbMain = New SytaVan.NTSBar
        Me.tlbSalva = New SytaVan.NTSBarButtonItem
        Me.tlbCancella = New SytaVan.NTSBarButtonItem
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem
        Me.tlbElabora = New SytaVan.NTSBarButtonItem
        Me.tlbGuida = New SytaVan.NTSBarButtonItem
        Me.tlbEsci = New SytaVan.NTSBarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lbCodMagaz = New SytaVan.NTSLabel
        Me.lbMagaz = New SytaVan.NTSLabel
        Me.pnGrmo = New SytaVan.NTSPanel
        Me.lbCodGruppo = New SytaVan.NTSLabel
        Me.lbGruppo = New SytaVan.NTSLabel
        Me.grGrin = New SytaVan.NTSGrid
        Me.grvGrin = New SytaVan.NTSGridView
        Me.tt_grupponeg = New SytaVan.NTSGridColumn
        Me.tt_codart = New SytaVan.NTSGridColumn
        Me.tt_desart = New SytaVan.NTSGridColumn
        Me.tt_magaz = New SytaVan.NTSGridColumn
        Me.tt_esist = New SytaVan.NTSGridColumn
        Me.tt_ordin = New SytaVan.NTSGridColumn
        Me.tt_n1esist = New SytaVan.NTSGridColumn
        Me.tt_n2esist = New SytaVan.NTSGridColumn
        Me.tt_n3esist = New SytaVan.NTSGridColumn
        Me.tt_n4esist = New SytaVan.NTSGridColumn
        Me.tt_n5esist = New SytaVan.NTSGridColumn
        Me.tt_n6esist = New SytaVan.NTSGridColumn
        Me.tt_n7esist = New SytaVan.NTSGridColumn
        Me.tt_n8esist = New SytaVan.NTSGridColumn
        Me.tt_n9esist = New SytaVan.NTSGridColumn
        Me.tt_n10esist = New SytaVan.NTSGridColumn
        Me.tt_n11esist = New SytaVan.NTSGridColumn
        Me.tt_n12esist = New SytaVan.NTSGridColumn
        Me.tt_n13esist = New SytaVan.NTSGridColumn
        Me.tt_n14esist = New SytaVan.NTSGridColumn
        Me.tt_n15esist = New SytaVan.NTSGridColumn
        Me.tt_n16esist = New SytaVan.NTSGridColumn
        Me.tt_n17esist = New SytaVan.NTSGridColumn
        Me.tt_n18esist = New SytaVan.NTSGridColumn
        Me.tt_n19esist = New SytaVan.NTSGridColumn
        Me.tt_n20esist = New SytaVan.NTSGridColumn
        Me.tt_n21esist = New SytaVan.NTSGridColumn
        Me.tt_n22esist = New SytaVan.NTSGridColumn
        Me.tt_n23esist = New SytaVan.NTSGridColumn
        Me.tt_n24esist = New SytaVan.NTSGridColumn
        Me.tt_n25esist = New SytaVan.NTSGridColumn
        Me.tt_n26esist = New SytaVan.NTSGridColumn
        Me.tt_n27esist = New SytaVan.NTSGridColumn
        Me.tt_n28esist = New SytaVan.NTSGridColumn
        Me.tt_n29esist = New SytaVan.NTSGridColumn
        Me.tt_n30esist = New SytaVan.NTSGridColumn
        Me.tt_n31esist = New SytaVan.NTSGridColumn
        Me.tt_n32esist = New SytaVan.NTSGridColumn
        Me.tt_n33esist = New SytaVan.NTSGridColumn
        Me.tt_n34esist = New SytaVan.NTSGridColumn
        Me.tt_n35esist = New SytaVan.NTSGridColumn
        Me.tt_n36esist = New SytaVan.NTSGridColumn
        Me.tt_n37esist = New SytaVan.NTSGridColumn
        Me.tt_n38esist = New SytaVan.NTSGridColumn
        Me.tt_n39esist = New SytaVan.NTSGridColumn
        Me.tt_n40esist = New SytaVan.NTSGridColumn
        Me.tt_n41esist = New SytaVan.NTSGridColumn
        Me.tt_n42esist = New SytaVan.NTSGridColumn
        Me.tt_n43esist = New SytaVan.NTSGridColumn
        Me.tt_n44esist = New SytaVan.NTSGridColumn
        Me.tt_n45esist = New SytaVan.NTSGridColumn
        Me.tt_n46esist = New SytaVan.NTSGridColumn
        Me.tt_n47esist = New SytaVan.NTSGridColumn
        Me.tt_n48esist = New SytaVan.NTSGridColumn
        Me.tt_n49esist = New SytaVan.NTSGridColumn
        Me.tt_n50esist = New SytaVan.NTSGridColumn
        Me.tt_n51esist = New SytaVan.NTSGridColumn
        Me.tt_n52esist = New SytaVan.NTSGridColumn
        Me.tt_n53esist = New SytaVan.NTSGridColumn
        Me.tt_n54esist = New SytaVan.NTSGridColumn
        Me.tt_n55esist = New SytaVan.NTSGridColumn
        Me.tt_n56esist = New SytaVan.NTSGridColumn
        Me.tt_n57esist = New SytaVan.NTSGridColumn
        Me.tt_n58esist = New SytaVan.NTSGridColumn
        Me.tt_n59esist = New SytaVan.NTSGridColumn
        Me.tt_n60esist = New SytaVan.NTSGridColumn
        Me.tt_n61esist = New SytaVan.NTSGridColumn
        Me.tt_n62esist = New SytaVan.NTSGridColumn
        Me.tt_n63esist = New SytaVan.NTSGridColumn
        Me.tt_n64esist = New SytaVan.NTSGridColumn
        Me.tt_n65esist = New SytaVan.NTSGridColumn
        Me.tt_n66esist = New SytaVan.NTSGridColumn
        Me.tt_n67esist = New SytaVan.NTSGridColumn
        Me.tt_n68esist = New SytaVan.NTSGridColumn
        Me.tt_n69esist = New SytaVan.NTSGridColumn
        Me.tt_n70esist = New SytaVan.NTSGridColumn
        Me.tt_n71esist = New SytaVan.NTSGridColumn
        Me.tt_n72esist = New SytaVan.NTSGridColumn
        Me.tt_n73esist = New SytaVan.NTSGridColumn
        Me.tt_n74esist = New SytaVan.NTSGridColumn
        Me.tt_n75esist = New SytaVan.NTSGridColumn
        Me.tt_n76esist = New SytaVan.NTSGridColumn
        Me.tt_n77esist = New SytaVan.NTSGridColumn
        Me.tt_n78esist = New SytaVan.NTSGridColumn
        Me.tt_n79esist = New SytaVan.NTSGridColumn
        Me.tt_n80esist = New SytaVan.NTSGridColumn
        Me.tt_n81esist = New SytaVan.NTSGridColumn
        Me.tt_n82esist = New SytaVan.NTSGridColumn
        Me.tt_n83esist = New SytaVan.NTSGridColumn
        Me.tt_n84esist = New SytaVan.NTSGridColumn
        Me.tt_n85esist = New SytaVan.NTSGridColumn
        Me.tt_n86esist = New SytaVan.NTSGridColumn
        Me.tt_n87esist = New SytaVan.NTSGridColumn
        Me.tt_n88esist = New SytaVan.NTSGridColumn
        Me.tt_n89esist = New SytaVan.NTSGridColumn
        Me.tt_n90esist = New SytaVan.NTSGridColumn
        Me.tt_n91esist = New SytaVan.NTSGridColumn
        Me.tt_n92esist = New SytaVan.NTSGridColumn
        Me.tt_n93esist = New SytaVan.NTSGridColumn
        Me.tt_n94esist = New SytaVan.NTSGridColumn
        Me.tt_n95esist = New SytaVan.NTSGridColumn
        Me.tt_n96esist = New SytaVan.NTSGridColumn
        Me.tt_n97esist = New SytaVan.NTSGridColumn
        Me.tt_n98esist = New SytaVan.NTSGridColumn
        Me.tt_n99esist = New SytaVan.NTSGridColumn
        Me.tt_n100esist = New SytaVan.NTSGridColumn
        Me.tt_totale = New SytaVan.NTSGridColumn
        Me.lbDesMagaz = New SytaVan.NTSLabel
        Me.lbArticoliValue = New SytaVan.NTSLabel
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnGrmo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnGrmo.SuspendLayout()
        CType(Me.grGrin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvGrin, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbSalva, Me.tlbCancella, Me.tlbRipristina, Me.tlbElabora, Me.tlbGuida, Me.tlbEsci})
        Me.NtsBarManager1.MaxItemId = 33
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbElabora, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbSalva
        '
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Id = 1
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = True
        '
        'tlbCancella
        '
        Me.tlbCancella.Caption = "Cancella"
        Me.tlbCancella.Id = 2
        Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.tlbCancella.Name = "tlbCancella"
        Me.tlbCancella.Visible = True
        '
        'tlbRipristina
        '
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Id = 3
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = True
        '
        'tlbElabora
        '
        Me.tlbElabora.Caption = "Genera Impegni"
        Me.tlbElabora.Id = 4
        Me.tlbElabora.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F7)
        Me.tlbElabora.Name = "tlbElabora"
        Me.tlbElabora.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.Id = 5
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.Id = 6
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'lbCodMagaz
        '
        Me.lbCodMagaz.BackColor = System.Drawing.Color.Transparent
        Me.lbCodMagaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbCodMagaz.Location = New System.Drawing.Point(109, 9)
        Me.lbCodMagaz.Name = "lbCodMagaz"
        Me.lbCodMagaz.NTSDbField = ""
        Me.lbCodMagaz.Size = New System.Drawing.Size(45, 20)
        Me.lbCodMagaz.TabIndex = 52
        Me.lbCodMagaz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbCodMagaz.Tooltip = ""
        Me.lbCodMagaz.UseMnemonic = False
        '
        'lbMagaz
        '
        Me.lbMagaz.AutoSize = True
        Me.lbMagaz.BackColor = System.Drawing.Color.Transparent
        Me.lbMagaz.Location = New System.Drawing.Point(12, 13)
        Me.lbMagaz.Name = "lbMagaz"
        Me.lbMagaz.NTSDbField = ""
        Me.lbMagaz.Size = New System.Drawing.Size(57, 13)
        Me.lbMagaz.TabIndex = 51
        Me.lbMagaz.Text = "Magazzino"
        Me.lbMagaz.Tooltip = ""
        Me.lbMagaz.UseMnemonic = False
        '
        'pnGrmo
        '
        Me.pnGrmo.AllowDrop = True
        Me.pnGrmo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnGrmo.Appearance.Options.UseBackColor = True
        Me.pnGrmo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnGrmo.Controls.Add(Me.lbCodGruppo)
        Me.pnGrmo.Controls.Add(Me.lbGruppo)
        Me.pnGrmo.Controls.Add(Me.grGrin)
        Me.pnGrmo.Controls.Add(Me.lbMagaz)
        Me.pnGrmo.Controls.Add(Me.lbDesMagaz)
        Me.pnGrmo.Controls.Add(Me.lbArticoliValue)
        Me.pnGrmo.Controls.Add(Me.lbCodMagaz)
        Me.pnGrmo.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnGrmo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnGrmo.Location = New System.Drawing.Point(0, 26)
        Me.pnGrmo.Name = "pnGrmo"
        Me.pnGrmo.NTSActiveTrasparency = True
        Me.pnGrmo.Size = New System.Drawing.Size(694, 385)
        Me.pnGrmo.TabIndex = 54
        Me.pnGrmo.Text = "NtsPanel1"
        '
        'lbCodGruppo
        '
        Me.lbCodGruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbCodGruppo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbCodGruppo.Location = New System.Drawing.Point(533, 9)
        Me.lbCodGruppo.Name = "lbCodGruppo"
        Me.lbCodGruppo.NTSDbField = ""
        Me.lbCodGruppo.Size = New System.Drawing.Size(45, 20)
        Me.lbCodGruppo.TabIndex = 58
        Me.lbCodGruppo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbCodGruppo.Tooltip = ""
        Me.lbCodGruppo.UseMnemonic = False
        '
        'lbGruppo
        '
        Me.lbGruppo.AutoSize = True
        Me.lbGruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbGruppo.Location = New System.Drawing.Point(436, 13)
        Me.lbGruppo.Name = "lbGruppo"
        Me.lbGruppo.NTSDbField = ""
        Me.lbGruppo.Size = New System.Drawing.Size(76, 13)
        Me.lbGruppo.TabIndex = 57
        Me.lbGruppo.Text = "Gruppo negozi"
        Me.lbGruppo.Tooltip = ""
        Me.lbGruppo.UseMnemonic = False
        '
        'grGrin
        '
        Me.grGrin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        'grGrin.EmbeddedNavigator
        '
        Me.grGrin.EmbeddedNavigator.Name = ""
        Me.grGrin.Location = New System.Drawing.Point(0, 32)
        Me.grGrin.MainView = Me.grvGrin
        Me.grGrin.Name = "grGrin"
        Me.grGrin.Size = New System.Drawing.Size(694, 353)
        Me.grGrin.TabIndex = 53
        Me.grGrin.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvGrin})
        '
        'grvGrin
        '
        Me.grvGrin.ActiveFilterEnabled = False
        Me.grvGrin.Appearance.EvenRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grvGrin.Appearance.EvenRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grvGrin.Appearance.EvenRow.Options.UseBackColor = True
        Me.grvGrin.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.grvGrin.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.grvGrin.Appearance.OddRow.Options.UseBackColor = True
        Me.tt_grupponeg.AppearanceCell.Options.UseBackColor = True
        Me.tt_grupponeg.AppearanceCell.Options.UseTextOptions = True
        Me.tt_grupponeg.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_grupponeg.Caption = "Gruppo Neg."
        Me.tt_grupponeg.Enabled = True
        Me.tt_grupponeg.FieldName = "tt_grupponeg"
        Me.tt_grupponeg.Name = "tt_grupponeg"
        Me.tt_grupponeg.NTSRepositoryComboBox = Nothing
        Me.tt_grupponeg.NTSRepositoryItemCheck = Nothing
        Me.tt_grupponeg.NTSRepositoryItemMemo = Nothing
        Me.tt_grupponeg.NTSRepositoryItemText = Nothing
        Me.grvGrin.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tt_grupponeg, Me.tt_codart, Me.tt_desart, Me.tt_magaz, Me.tt_esist, Me.tt_ordin, Me.tt_n1esist, Me.tt_n2esist, Me.tt_n3esist, Me.tt_n4esist, Me.tt_n5esist, Me.tt_n6esist, Me.tt_n7esist, Me.tt_n8esist, Me.tt_n9esist, Me.tt_n10esist, Me.tt_n11esist, Me.tt_n12esist, Me.tt_n13esist, Me.tt_n14esist, Me.tt_n15esist, Me.tt_n16esist, Me.tt_n17esist, Me.tt_n18esist, Me.tt_n19esist, Me.tt_n20esist, Me.tt_n21esist, Me.tt_n22esist, Me.tt_n23esist, Me.tt_n24esist, Me.tt_n25esist, Me.tt_n26esist, Me.tt_n27esist, Me.tt_n28esist, Me.tt_n29esist, Me.tt_n30esist, Me.tt_n31esist, Me.tt_n32esist, Me.tt_n33esist, Me.tt_n34esist, Me.tt_n35esist, Me.tt_n36esist, Me.tt_n37esist, Me.tt_n38esist, Me.tt_n39esist, Me.tt_n40esist, Me.tt_n41esist, Me.tt_n42esist, Me.tt_n43esist, Me.tt_n44esist, Me.tt_n45esist, Me.tt_n46esist, Me.tt_n47esist, Me.tt_n48esist, Me.tt_n49esist, Me.tt_n50esist, Me.tt_n51esist, Me.tt_n52esist, Me.tt_n53esist, Me.tt_n54esist, Me.tt_n55esist, Me.tt_n56esist, Me.tt_n57esist, Me.tt_n58esist, Me.tt_n59esist, Me.tt_n60esist, Me.tt_n61esist, Me.tt_n62esist, Me.tt_n63esist, Me.tt_n64esist, Me.tt_n65esist, Me.tt_n66esist, Me.tt_n67esist, Me.tt_n68esist, Me.tt_n69esist, Me.tt_n70esist, Me.tt_n71esist, Me.tt_n72esist, Me.tt_n73esist, Me.tt_n74esist, Me.tt_n75esist, Me.tt_n76esist, Me.tt_n77esist, Me.tt_n78esist, Me.tt_n79esist, Me.tt_n80esist, Me.tt_n81esist, Me.tt_n82esist, Me.tt_n83esist, Me.tt_n84esist, Me.tt_n85esist, Me.tt_n86esist, Me.tt_n87esist, Me.tt_n88esist, Me.tt_n89esist, Me.tt_n90esist, Me.tt_n91esist, Me.tt_n92esist, Me.tt_n93esist, Me.tt_n94esist, Me.tt_n95esist, Me.tt_n96esist, Me.tt_n97esist, Me.tt_n98esist, Me.tt_n99esist, Me.tt_n100esist, Me.tt_totale})
        Me.grvGrin.CustomizationFormBounds = New System.Drawing.Rectangle(680, 326, 208, 170)
        Me.grvGrin.Enabled = True
        Me.grvGrin.GridControl = Me.grGrin
        Me.grvGrin.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.grvGrin.GroupPanelText = "Per raggruppare: Tasto DX sulla colonna -> Group by this column *** Per totali pa" & _
            "rziali/generali: sul piede di gruppo della colonna tasto DX -> SUM "
        Me.grvGrin.MinRowHeight = 14
        Me.grvGrin.Name = "grvGrin"
        Me.grvGrin.NTSAllowDelete = False
        Me.grvGrin.NTSAllowInsert = False
        Me.grvGrin.NTSAllowUpdate = False
        Me.grvGrin.NTSMenuContext = Nothing
        Me.grvGrin.OptionsBehavior.ImmediateUpdateRowPosition = False
        Me.grvGrin.OptionsCustomization.AllowRowSizing = True
        Me.grvGrin.OptionsFilter.AllowFilterEditor = False
        Me.grvGrin.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvGrin.OptionsNavigation.UseTabKey = False
        Me.grvGrin.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvGrin.OptionsView.ColumnAutoWidth = False
        Me.grvGrin.OptionsView.EnableAppearanceEvenRow = True
        Me.grvGrin.OptionsView.EnableAppearanceOddRow = True
        Me.grvGrin.OptionsView.ShowGroupPanel = False
        Me.grvGrin.RowHeight = 16
        '
        'tt_codart
        '
        Me.tt_codart.AppearanceCell.Options.UseBackColor = True
        Me.tt_codart.AppearanceCell.Options.UseTextOptions = True
        Me.tt_codart.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_codart.Caption = "Articolo"
        Me.tt_codart.Enabled = False
        Me.tt_codart.FieldName = "tt_codart"
        Me.tt_codart.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_codart.Name = "tt_codart"
        Me.tt_codart.NTSRepositoryComboBox = Nothing
        Me.tt_codart.NTSRepositoryItemCheck = Nothing
        Me.tt_codart.NTSRepositoryItemMemo = Nothing
        Me.tt_codart.NTSRepositoryItemText = Nothing
        Me.tt_codart.OptionsColumn.AllowEdit = False
        Me.tt_codart.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_codart.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_codart.OptionsColumn.ReadOnly = True
        Me.tt_codart.Visible = True
        Me.tt_codart.VisibleIndex = 0
        Me.tt_codart.Width = 70
        '
        'tt_desart
        '
        Me.tt_desart.AppearanceCell.Options.UseBackColor = True
        Me.tt_desart.AppearanceCell.Options.UseTextOptions = True
        Me.tt_desart.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_desart.Caption = "Descrizione articolo"
        Me.tt_desart.Enabled = False
        Me.tt_desart.FieldName = "tt_desart"
        Me.tt_desart.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_desart.Name = "tt_desart"
        Me.tt_desart.NTSRepositoryComboBox = Nothing
        Me.tt_desart.NTSRepositoryItemCheck = Nothing
        Me.tt_desart.NTSRepositoryItemMemo = Nothing
        Me.tt_desart.NTSRepositoryItemText = Nothing
        Me.tt_desart.OptionsColumn.AllowEdit = False
        Me.tt_desart.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_desart.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_desart.OptionsColumn.ReadOnly = True
        Me.tt_desart.Visible = True
        Me.tt_desart.VisibleIndex = 1
        Me.tt_desart.Width = 170
        '
        'tt_magaz
        '
        Me.tt_magaz.AppearanceCell.Options.UseBackColor = True
        Me.tt_magaz.AppearanceCell.Options.UseTextOptions = True
        Me.tt_magaz.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_magaz.Caption = "Magazzino"
        Me.tt_magaz.Enabled = False
        Me.tt_magaz.FieldName = "tt_magaz"
        Me.tt_magaz.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_magaz.Name = "tt_magaz"
        Me.tt_magaz.NTSRepositoryComboBox = Nothing
        Me.tt_magaz.NTSRepositoryItemCheck = Nothing
        Me.tt_magaz.NTSRepositoryItemMemo = Nothing
        Me.tt_magaz.NTSRepositoryItemText = Nothing
        Me.tt_magaz.OptionsColumn.AllowEdit = False
        Me.tt_magaz.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_magaz.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_magaz.OptionsColumn.ReadOnly = True
        Me.tt_magaz.Visible = True
        Me.tt_magaz.VisibleIndex = 2
        '
        'tt_esist
        '
        Me.tt_esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_esist.Caption = "Esistenza"
        Me.tt_esist.Enabled = False
        Me.tt_esist.FieldName = "tt_esist"
        Me.tt_esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_esist.Name = "tt_esist"
        Me.tt_esist.NTSRepositoryComboBox = Nothing
        Me.tt_esist.NTSRepositoryItemCheck = Nothing
        Me.tt_esist.NTSRepositoryItemMemo = Nothing
        Me.tt_esist.NTSRepositoryItemText = Nothing
        Me.tt_esist.OptionsColumn.AllowEdit = False
        Me.tt_esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_esist.OptionsColumn.ReadOnly = True
        Me.tt_esist.Visible = True
        Me.tt_esist.VisibleIndex = 3
        '
        'tt_ordin
        '
        Me.tt_ordin.AppearanceCell.Options.UseBackColor = True
        Me.tt_ordin.AppearanceCell.Options.UseTextOptions = True
        Me.tt_ordin.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_ordin.Caption = "Ordinato"
        Me.tt_ordin.Enabled = False
        Me.tt_ordin.FieldName = "tt_ordin"
        Me.tt_ordin.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_ordin.Name = "tt_ordin"
        Me.tt_ordin.NTSRepositoryComboBox = Nothing
        Me.tt_ordin.NTSRepositoryItemCheck = Nothing
        Me.tt_ordin.NTSRepositoryItemMemo = Nothing
        Me.tt_ordin.NTSRepositoryItemText = Nothing
        Me.tt_ordin.OptionsColumn.AllowEdit = False
        Me.tt_ordin.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_ordin.OptionsColumn.ReadOnly = True
        Me.tt_ordin.Visible = True
        Me.tt_ordin.VisibleIndex = 4
        '
        'tt_n1esist
        '
        Me.tt_n1esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n1esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n1esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n1esist.Caption = "tt_n1esist"
        Me.tt_n1esist.Enabled = True
        Me.tt_n1esist.FieldName = "tt_n1esist"
        Me.tt_n1esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n1esist.Name = "tt_n1esist"
        Me.tt_n1esist.NTSRepositoryComboBox = Nothing
        Me.tt_n1esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n1esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n1esist.NTSRepositoryItemText = Nothing
        Me.tt_n1esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n1esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n1esist.Visible = True
        Me.tt_n1esist.VisibleIndex = 5
        '
        'tt_n2esist
        '
        Me.tt_n2esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n2esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n2esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n2esist.Caption = "tt_n2esist"
        Me.tt_n2esist.Enabled = True
        Me.tt_n2esist.FieldName = "tt_n2esist"
        Me.tt_n2esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n2esist.Name = "tt_n2esist"
        Me.tt_n2esist.NTSRepositoryComboBox = Nothing
        Me.tt_n2esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n2esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n2esist.NTSRepositoryItemText = Nothing
        Me.tt_n2esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n2esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n2esist.Visible = True
        Me.tt_n2esist.VisibleIndex = 6
        '
        'tt_n3esist
        '
        Me.tt_n3esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n3esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n3esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n3esist.Caption = "tt_n3esist"
        Me.tt_n3esist.Enabled = True
        Me.tt_n3esist.FieldName = "tt_n3esist"
        Me.tt_n3esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n3esist.Name = "tt_n3esist"
        Me.tt_n3esist.NTSRepositoryComboBox = Nothing
        Me.tt_n3esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n3esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n3esist.NTSRepositoryItemText = Nothing
        Me.tt_n3esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n3esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n3esist.Visible = True
        Me.tt_n3esist.VisibleIndex = 7
        '
        'tt_n4esist
        '
        Me.tt_n4esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n4esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n4esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n4esist.Caption = "tt_n4esist"
        Me.tt_n4esist.Enabled = True
        Me.tt_n4esist.FieldName = "tt_n4esist"
        Me.tt_n4esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n4esist.Name = "tt_n4esist"
        Me.tt_n4esist.NTSRepositoryComboBox = Nothing
        Me.tt_n4esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n4esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n4esist.NTSRepositoryItemText = Nothing
        Me.tt_n4esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n4esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n4esist.Visible = True
        Me.tt_n4esist.VisibleIndex = 8
        '
        'tt_n5esist
        '
        Me.tt_n5esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n5esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n5esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n5esist.Caption = "tt_n5esist"
        Me.tt_n5esist.Enabled = True
        Me.tt_n5esist.FieldName = "tt_n5esist"
        Me.tt_n5esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n5esist.Name = "tt_n5esist"
        Me.tt_n5esist.NTSRepositoryComboBox = Nothing
        Me.tt_n5esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n5esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n5esist.NTSRepositoryItemText = Nothing
        Me.tt_n5esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n5esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n5esist.Visible = True
        Me.tt_n5esist.VisibleIndex = 9
        '
        'tt_n6esist
        '
        Me.tt_n6esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n6esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n6esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n6esist.Caption = "tt_n6esist"
        Me.tt_n6esist.Enabled = True
        Me.tt_n6esist.FieldName = "tt_n6esist"
        Me.tt_n6esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n6esist.Name = "tt_n6esist"
        Me.tt_n6esist.NTSRepositoryComboBox = Nothing
        Me.tt_n6esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n6esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n6esist.NTSRepositoryItemText = Nothing
        Me.tt_n6esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n6esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n6esist.Visible = True
        Me.tt_n6esist.VisibleIndex = 10
        '
        'tt_n7esist
        '
        Me.tt_n7esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n7esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n7esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n7esist.Caption = "tt_n7esist"
        Me.tt_n7esist.Enabled = True
        Me.tt_n7esist.FieldName = "tt_n7esist"
        Me.tt_n7esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n7esist.Name = "tt_n7esist"
        Me.tt_n7esist.NTSRepositoryComboBox = Nothing
        Me.tt_n7esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n7esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n7esist.NTSRepositoryItemText = Nothing
        Me.tt_n7esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n7esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n7esist.Visible = True
        Me.tt_n7esist.VisibleIndex = 11
        '
        'tt_n8esist
        '
        Me.tt_n8esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n8esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n8esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n8esist.Caption = "tt_n8esist"
        Me.tt_n8esist.Enabled = True
        Me.tt_n8esist.FieldName = "tt_n8esist"
        Me.tt_n8esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n8esist.Name = "tt_n8esist"
        Me.tt_n8esist.NTSRepositoryComboBox = Nothing
        Me.tt_n8esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n8esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n8esist.NTSRepositoryItemText = Nothing
        Me.tt_n8esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n8esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n8esist.Visible = True
        Me.tt_n8esist.VisibleIndex = 12
        '
        'tt_n9esist
        '
        Me.tt_n9esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n9esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n9esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n9esist.Caption = "tt_n9esist"
        Me.tt_n9esist.Enabled = True
        Me.tt_n9esist.FieldName = "tt_n9esist"
        Me.tt_n9esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n9esist.Name = "tt_n9esist"
        Me.tt_n9esist.NTSRepositoryComboBox = Nothing
        Me.tt_n9esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n9esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n9esist.NTSRepositoryItemText = Nothing
        Me.tt_n9esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n9esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n9esist.Visible = True
        Me.tt_n9esist.VisibleIndex = 13
        '
        'tt_n10esist
        '
        Me.tt_n10esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n10esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n10esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n10esist.Caption = "tt_n10esist"
        Me.tt_n10esist.Enabled = True
        Me.tt_n10esist.FieldName = "tt_n10esist"
        Me.tt_n10esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n10esist.Name = "tt_n10esist"
        Me.tt_n10esist.NTSRepositoryComboBox = Nothing
        Me.tt_n10esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n10esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n10esist.NTSRepositoryItemText = Nothing
        Me.tt_n10esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n10esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n10esist.Visible = True
        Me.tt_n10esist.VisibleIndex = 14
        '
        'tt_n11esist
        '
        Me.tt_n11esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n11esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n11esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n11esist.Caption = "tt_n11esist"
        Me.tt_n11esist.Enabled = True
        Me.tt_n11esist.FieldName = "tt_n11esist"
        Me.tt_n11esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n11esist.Name = "tt_n11esist"
        Me.tt_n11esist.NTSRepositoryComboBox = Nothing
        Me.tt_n11esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n11esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n11esist.NTSRepositoryItemText = Nothing
        Me.tt_n11esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n11esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n11esist.Visible = True
        Me.tt_n11esist.VisibleIndex = 15
        '
        'tt_n12esist
        '
        Me.tt_n12esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n12esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n12esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n12esist.Caption = "tt_n12esist"
        Me.tt_n12esist.Enabled = True
        Me.tt_n12esist.FieldName = "tt_n12esist"
        Me.tt_n12esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n12esist.Name = "tt_n12esist"
        Me.tt_n12esist.NTSRepositoryComboBox = Nothing
        Me.tt_n12esist.NTSRepositoryItemCheck = Nothing
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
