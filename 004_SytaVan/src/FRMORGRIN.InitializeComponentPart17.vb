Imports SytaVan.CLN__STD
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors


Partial Class FRMORGRIN
  Inherits FRM__CHIL

  Private Sub InitializeComponentPart17()
    '
    'tt_n61esist
    '
    Me.tt_n61esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n61esist.OptionsColumn.ReadOnly = True
    Me.tt_n61esist.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n61esist.Visible = True
    Me.tt_n61esist.VisibleIndex = 309
    '
    'tt_n61vend
    '
    Me.tt_n61vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n61vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n61vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n61vend.AppearanceCell.Options.UseBackColor = True
    Me.tt_n61vend.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n61vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n61vend.Caption = "Venduto"
    Me.tt_n61vend.Enabled = False
    Me.tt_n61vend.FieldName = "tt_n61vend"
    Me.tt_n61vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n61vend.Name = "tt_n61vend"
    Me.tt_n61vend.NTSRepositoryComboBox = Nothing
    Me.tt_n61vend.NTSRepositoryItemCheck = Nothing
    Me.tt_n61vend.NTSRepositoryItemMemo = Nothing
    Me.tt_n61vend.NTSRepositoryItemText = Nothing
    Me.tt_n61vend.OptionsColumn.AllowEdit = False
    Me.tt_n61vend.OptionsColumn.AllowFocus = False
    Me.tt_n61vend.OptionsColumn.AllowMove = False
    Me.tt_n61vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n61vend.OptionsColumn.ReadOnly = True
    Me.tt_n61vend.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n61vend.Visible = True
    Me.tt_n61vend.VisibleIndex = 310
    '
    'tt_n61quant
    '
    Me.tt_n61quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n61quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n61quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n61quant.AppearanceCell.Options.UseBackColor = True
    Me.tt_n61quant.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n61quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n61quant.Caption = "Qtà Riass."
    Me.tt_n61quant.Enabled = True
    Me.tt_n61quant.FieldName = "tt_n61quant"
    Me.tt_n61quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n61quant.Name = "tt_n61quant"
    Me.tt_n61quant.NTSRepositoryComboBox = Nothing
    Me.tt_n61quant.NTSRepositoryItemCheck = Nothing
    Me.tt_n61quant.NTSRepositoryItemMemo = Nothing
    Me.tt_n61quant.NTSRepositoryItemText = Nothing
    Me.tt_n61quant.OptionsColumn.AllowMove = False
    Me.tt_n61quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n61quant.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n61quant.Visible = True
    Me.tt_n61quant.VisibleIndex = 311
    '
    'tt_n62descr
    '
    Me.tt_n62descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n62descr.AppearanceCell.Options.UseBackColor = True
    Me.tt_n62descr.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n62descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n62descr.Caption = "tt_n62descr"
    Me.tt_n62descr.Enabled = False
    Me.tt_n62descr.FieldName = "tt_n62descr"
    Me.tt_n62descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n62descr.Name = "tt_n62descr"
    Me.tt_n62descr.NTSRepositoryComboBox = Nothing
    Me.tt_n62descr.NTSRepositoryItemCheck = Nothing
    Me.tt_n62descr.NTSRepositoryItemMemo = Nothing
    Me.tt_n62descr.NTSRepositoryItemText = Nothing
    Me.tt_n62descr.OptionsColumn.AllowEdit = False
    Me.tt_n62descr.OptionsColumn.AllowFocus = False
    Me.tt_n62descr.OptionsColumn.AllowMove = False
    Me.tt_n62descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n62descr.OptionsColumn.ReadOnly = True
    Me.tt_n62descr.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n62descr.UnboundType = DevExpress.Data.UnboundColumnType.String
    Me.tt_n62descr.Visible = True
    Me.tt_n62descr.VisibleIndex = 312
    '
    'tt_n62polrio
    '
    Me.tt_n62polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n62polrio.AppearanceCell.Options.UseBackColor = True
    Me.tt_n62polrio.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n62polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n62polrio.Caption = "Tipo Riass."
    Me.tt_n62polrio.Enabled = False
    Me.tt_n62polrio.FieldName = "tt_n62polrio"
    Me.tt_n62polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n62polrio.Name = "tt_n62polrio"
    Me.tt_n62polrio.NTSRepositoryComboBox = Nothing
    Me.tt_n62polrio.NTSRepositoryItemCheck = Nothing
    Me.tt_n62polrio.NTSRepositoryItemMemo = Nothing
    Me.tt_n62polrio.NTSRepositoryItemText = Nothing
    Me.tt_n62polrio.OptionsColumn.AllowEdit = False
    Me.tt_n62polrio.OptionsColumn.AllowFocus = False
    Me.tt_n62polrio.OptionsColumn.AllowMove = False
    Me.tt_n62polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n62polrio.OptionsColumn.ReadOnly = True
    Me.tt_n62polrio.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n62polrio.Visible = True
    Me.tt_n62polrio.VisibleIndex = 313
    '
    'tt_n62esist
    '
    Me.tt_n62esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n62esist.AppearanceCell.Options.UseBackColor = True
    Me.tt_n62esist.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n62esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n62esist.Caption = "Giacenza"
    Me.tt_n62esist.Enabled = False
    Me.tt_n62esist.FieldName = "tt_n62esist"
    Me.tt_n62esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n62esist.Name = "tt_n62esist"
    Me.tt_n62esist.NTSRepositoryComboBox = Nothing
    Me.tt_n62esist.NTSRepositoryItemCheck = Nothing
    Me.tt_n62esist.NTSRepositoryItemMemo = Nothing
    Me.tt_n62esist.NTSRepositoryItemText = Nothing
    Me.tt_n62esist.OptionsColumn.AllowEdit = False
    Me.tt_n62esist.OptionsColumn.AllowFocus = False
    Me.tt_n62esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n62esist.OptionsColumn.AllowMove = False
    Me.tt_n62esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n62esist.OptionsColumn.ReadOnly = True
    Me.tt_n62esist.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n62esist.Visible = True
    Me.tt_n62esist.VisibleIndex = 314
    '
    'tt_n62vend
    '
    Me.tt_n62vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n62vend.AppearanceCell.Options.UseBackColor = True
    Me.tt_n62vend.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n62vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n62vend.Caption = "Venduto"
    Me.tt_n62vend.Enabled = False
    Me.tt_n62vend.FieldName = "tt_n62vend"
    Me.tt_n62vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n62vend.Name = "tt_n62vend"
    Me.tt_n62vend.NTSRepositoryComboBox = Nothing
    Me.tt_n62vend.NTSRepositoryItemCheck = Nothing
    Me.tt_n62vend.NTSRepositoryItemMemo = Nothing
    Me.tt_n62vend.NTSRepositoryItemText = Nothing
    Me.tt_n62vend.OptionsColumn.AllowEdit = False
    Me.tt_n62vend.OptionsColumn.AllowFocus = False
    Me.tt_n62vend.OptionsColumn.AllowMove = False
    Me.tt_n62vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n62vend.OptionsColumn.ReadOnly = True
    Me.tt_n62vend.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n62vend.Visible = True
    Me.tt_n62vend.VisibleIndex = 315
    '
    'tt_n62quant
    '
    Me.tt_n62quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n62quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n62quant.AppearanceCell.Options.UseBackColor = True
    Me.tt_n62quant.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n62quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n62quant.Caption = "Qtà Riass."
    Me.tt_n62quant.Enabled = True
    Me.tt_n62quant.FieldName = "tt_n62quant"
    Me.tt_n62quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n62quant.Name = "tt_n62quant"
    Me.tt_n62quant.NTSRepositoryComboBox = Nothing
    Me.tt_n62quant.NTSRepositoryItemCheck = Nothing
    Me.tt_n62quant.NTSRepositoryItemMemo = Nothing
    Me.tt_n62quant.NTSRepositoryItemText = Nothing
    Me.tt_n62quant.OptionsColumn.AllowMove = False
    Me.tt_n62quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n62quant.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n62quant.Visible = True
    Me.tt_n62quant.VisibleIndex = 316
    '
    'tt_n63descr
    '
    Me.tt_n63descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n63descr.AppearanceCell.Options.UseBackColor = True
    Me.tt_n63descr.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n63descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n63descr.Caption = "tt_n63descr"
    Me.tt_n63descr.Enabled = False
    Me.tt_n63descr.FieldName = "tt_n63descr"
    Me.tt_n63descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n63descr.Name = "tt_n63descr"
    Me.tt_n63descr.NTSRepositoryComboBox = Nothing
    Me.tt_n63descr.NTSRepositoryItemCheck = Nothing
    Me.tt_n63descr.NTSRepositoryItemMemo = Nothing
    Me.tt_n63descr.NTSRepositoryItemText = Nothing
    Me.tt_n63descr.OptionsColumn.AllowEdit = False
    Me.tt_n63descr.OptionsColumn.AllowFocus = False
    Me.tt_n63descr.OptionsColumn.AllowMove = False
    Me.tt_n63descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n63descr.OptionsColumn.ReadOnly = True
    Me.tt_n63descr.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n63descr.UnboundType = DevExpress.Data.UnboundColumnType.String
    Me.tt_n63descr.Visible = True
    Me.tt_n63descr.VisibleIndex = 317
    '
    'tt_n63polrio
    '
    Me.tt_n63polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n63polrio.AppearanceCell.Options.UseBackColor = True
    Me.tt_n63polrio.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n63polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n63polrio.Caption = "Tipo Riass."
    Me.tt_n63polrio.Enabled = False
    Me.tt_n63polrio.FieldName = "tt_n63polrio"
    Me.tt_n63polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n63polrio.Name = "tt_n63polrio"
    Me.tt_n63polrio.NTSRepositoryComboBox = Nothing
    Me.tt_n63polrio.NTSRepositoryItemCheck = Nothing
    Me.tt_n63polrio.NTSRepositoryItemMemo = Nothing
    Me.tt_n63polrio.NTSRepositoryItemText = Nothing
    Me.tt_n63polrio.OptionsColumn.AllowEdit = False
    Me.tt_n63polrio.OptionsColumn.AllowFocus = False
    Me.tt_n63polrio.OptionsColumn.AllowMove = False
    Me.tt_n63polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n63polrio.OptionsColumn.ReadOnly = True
    Me.tt_n63polrio.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n63polrio.Visible = True
    Me.tt_n63polrio.VisibleIndex = 318
    '
    'tt_n63esist
    '
    Me.tt_n63esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n63esist.AppearanceCell.Options.UseBackColor = True
    Me.tt_n63esist.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n63esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n63esist.Caption = "Giacenza"
    Me.tt_n63esist.Enabled = False
    Me.tt_n63esist.FieldName = "tt_n63esist"
    Me.tt_n63esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n63esist.Name = "tt_n63esist"
    Me.tt_n63esist.NTSRepositoryComboBox = Nothing
    Me.tt_n63esist.NTSRepositoryItemCheck = Nothing
    Me.tt_n63esist.NTSRepositoryItemMemo = Nothing
    Me.tt_n63esist.NTSRepositoryItemText = Nothing
    Me.tt_n63esist.OptionsColumn.AllowEdit = False
    Me.tt_n63esist.OptionsColumn.AllowFocus = False
    Me.tt_n63esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n63esist.OptionsColumn.AllowMove = False
    Me.tt_n63esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n63esist.OptionsColumn.ReadOnly = True
    Me.tt_n63esist.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n63esist.Visible = True
    Me.tt_n63esist.VisibleIndex = 319
    '
    'tt_n63vend
    '
    Me.tt_n63vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n63vend.AppearanceCell.Options.UseBackColor = True
    Me.tt_n63vend.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n63vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n63vend.Caption = "Venduto"
    Me.tt_n63vend.Enabled = False
    Me.tt_n63vend.FieldName = "tt_n63vend"
    Me.tt_n63vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n63vend.Name = "tt_n63vend"
    Me.tt_n63vend.NTSRepositoryComboBox = Nothing
    Me.tt_n63vend.NTSRepositoryItemCheck = Nothing
    Me.tt_n63vend.NTSRepositoryItemMemo = Nothing
    Me.tt_n63vend.NTSRepositoryItemText = Nothing
    Me.tt_n63vend.OptionsColumn.AllowEdit = False
    Me.tt_n63vend.OptionsColumn.AllowFocus = False
    Me.tt_n63vend.OptionsColumn.AllowMove = False
    Me.tt_n63vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n63vend.OptionsColumn.ReadOnly = True
    Me.tt_n63vend.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n63vend.Visible = True
    Me.tt_n63vend.VisibleIndex = 320
    '
    'tt_n63quant
    '
    Me.tt_n63quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n63quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n63quant.AppearanceCell.Options.UseBackColor = True
    Me.tt_n63quant.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n63quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n63quant.Caption = "Qtà Riass."
    Me.tt_n63quant.Enabled = True
    Me.tt_n63quant.FieldName = "tt_n63quant"
    Me.tt_n63quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n63quant.Name = "tt_n63quant"
    Me.tt_n63quant.NTSRepositoryComboBox = Nothing
    Me.tt_n63quant.NTSRepositoryItemCheck = Nothing
    Me.tt_n63quant.NTSRepositoryItemMemo = Nothing
    Me.tt_n63quant.NTSRepositoryItemText = Nothing
    Me.tt_n63quant.OptionsColumn.AllowMove = False
    Me.tt_n63quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n63quant.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n63quant.Visible = True
    Me.tt_n63quant.VisibleIndex = 321
    '
    'tt_n64descr
    '
    Me.tt_n64descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n64descr.AppearanceCell.Options.UseBackColor = True
    Me.tt_n64descr.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n64descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n64descr.Caption = "tt_n64descr"
    Me.tt_n64descr.Enabled = False
    Me.tt_n64descr.FieldName = "tt_n64descr"
    Me.tt_n64descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n64descr.Name = "tt_n64descr"
    Me.tt_n64descr.NTSRepositoryComboBox = Nothing
    Me.tt_n64descr.NTSRepositoryItemCheck = Nothing
    Me.tt_n64descr.NTSRepositoryItemMemo = Nothing
    Me.tt_n64descr.NTSRepositoryItemText = Nothing
    Me.tt_n64descr.OptionsColumn.AllowEdit = False
    Me.tt_n64descr.OptionsColumn.AllowFocus = False
    Me.tt_n64descr.OptionsColumn.AllowMove = False
    Me.tt_n64descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n64descr.OptionsColumn.ReadOnly = True
    Me.tt_n64descr.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n64descr.UnboundType = DevExpress.Data.UnboundColumnType.String
    Me.tt_n64descr.Visible = True
    Me.tt_n64descr.VisibleIndex = 322
    '
    'tt_n64polrio
    '
    Me.tt_n64polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n64polrio.AppearanceCell.Options.UseBackColor = True
    Me.tt_n64polrio.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n64polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n64polrio.Caption = "Tipo Riass."
    Me.tt_n64polrio.Enabled = False
    Me.tt_n64polrio.FieldName = "tt_n64polrio"
    Me.tt_n64polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n64polrio.Name = "tt_n64polrio"
    Me.tt_n64polrio.NTSRepositoryComboBox = Nothing
    Me.tt_n64polrio.NTSRepositoryItemCheck = Nothing
    Me.tt_n64polrio.NTSRepositoryItemMemo = Nothing
    Me.tt_n64polrio.NTSRepositoryItemText = Nothing
    Me.tt_n64polrio.OptionsColumn.AllowEdit = False
    Me.tt_n64polrio.OptionsColumn.AllowFocus = False
    Me.tt_n64polrio.OptionsColumn.AllowMove = False
    Me.tt_n64polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n64polrio.OptionsColumn.ReadOnly = True
    Me.tt_n64polrio.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n64polrio.Visible = True
    Me.tt_n64polrio.VisibleIndex = 323
    '
    'tt_n64esist
    '
    Me.tt_n64esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n64esist.AppearanceCell.Options.UseBackColor = True
    Me.tt_n64esist.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n64esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n64esist.Caption = "Giacenza"
    Me.tt_n64esist.Enabled = False
    Me.tt_n64esist.FieldName = "tt_n64esist"
    Me.tt_n64esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n64esist.Name = "tt_n64esist"
    Me.tt_n64esist.NTSRepositoryComboBox = Nothing
    Me.tt_n64esist.NTSRepositoryItemCheck = Nothing
    Me.tt_n64esist.NTSRepositoryItemMemo = Nothing
    Me.tt_n64esist.NTSRepositoryItemText = Nothing
    Me.tt_n64esist.OptionsColumn.AllowEdit = False
    Me.tt_n64esist.OptionsColumn.AllowFocus = False
    Me.tt_n64esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n64esist.OptionsColumn.AllowMove = False
    Me.tt_n64esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n64esist.OptionsColumn.ReadOnly = True
    Me.tt_n64esist.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n64esist.Visible = True
    Me.tt_n64esist.VisibleIndex = 324
    '
    'tt_n64vend
    '
    Me.tt_n64vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n64vend.AppearanceCell.Options.UseBackColor = True
    Me.tt_n64vend.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n64vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n64vend.Caption = "Venduto"
    Me.tt_n64vend.Enabled = False
    Me.tt_n64vend.FieldName = "tt_n64vend"
    Me.tt_n64vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n64vend.Name = "tt_n64vend"
    Me.tt_n64vend.NTSRepositoryComboBox = Nothing
    Me.tt_n64vend.NTSRepositoryItemCheck = Nothing
    Me.tt_n64vend.NTSRepositoryItemMemo = Nothing
    Me.tt_n64vend.NTSRepositoryItemText = Nothing
    Me.tt_n64vend.OptionsColumn.AllowEdit = False
    Me.tt_n64vend.OptionsColumn.AllowFocus = False
    Me.tt_n64vend.OptionsColumn.AllowMove = False
    Me.tt_n64vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n64vend.OptionsColumn.ReadOnly = True
    Me.tt_n64vend.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n64vend.Visible = True
    Me.tt_n64vend.VisibleIndex = 325
    '
    'tt_n64quant
    '
    Me.tt_n64quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n64quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n64quant.AppearanceCell.Options.UseBackColor = True
    Me.tt_n64quant.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n64quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n64quant.Caption = "Qtà Riass."
    Me.tt_n64quant.Enabled = True
    Me.tt_n64quant.FieldName = "tt_n64quant"
    Me.tt_n64quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n64quant.Name = "tt_n64quant"
    Me.tt_n64quant.NTSRepositoryComboBox = Nothing
    Me.tt_n64quant.NTSRepositoryItemCheck = Nothing
    Me.tt_n64quant.NTSRepositoryItemMemo = Nothing
    Me.tt_n64quant.NTSRepositoryItemText = Nothing
    Me.tt_n64quant.OptionsColumn.AllowMove = False
    Me.tt_n64quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n64quant.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n64quant.Visible = True
    Me.tt_n64quant.VisibleIndex = 326
    '
    'tt_n65descr
    '
    Me.tt_n65descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n65descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n65descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n65descr.AppearanceCell.Options.UseBackColor = True
    Me.tt_n65descr.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n65descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n65descr.Caption = "tt_n65descr"
    Me.tt_n65descr.Enabled = False
    Me.tt_n65descr.FieldName = "tt_n65descr"
    Me.tt_n65descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n65descr.Name = "tt_n65descr"
    Me.tt_n65descr.NTSRepositoryComboBox = Nothing
    Me.tt_n65descr.NTSRepositoryItemCheck = Nothing
    Me.tt_n65descr.NTSRepositoryItemMemo = Nothing
    Me.tt_n65descr.NTSRepositoryItemText = Nothing
    Me.tt_n65descr.OptionsColumn.AllowEdit = False
    Me.tt_n65descr.OptionsColumn.AllowFocus = False
    Me.tt_n65descr.OptionsColumn.AllowMove = False
    Me.tt_n65descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n65descr.OptionsColumn.ReadOnly = True
    Me.tt_n65descr.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n65descr.UnboundType = DevExpress.Data.UnboundColumnType.String
    Me.tt_n65descr.Visible = True
    Me.tt_n65descr.VisibleIndex = 327
    '
    'tt_n65polrio
    '
    Me.tt_n65polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n65polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n65polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n65polrio.AppearanceCell.Options.UseBackColor = True
    Me.tt_n65polrio.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n65polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n65polrio.Caption = "Tipo Riass."
    Me.tt_n65polrio.Enabled = False
    Me.tt_n65polrio.FieldName = "tt_n65polrio"
    Me.tt_n65polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n65polrio.Name = "tt_n65polrio"
    Me.tt_n65polrio.NTSRepositoryComboBox = Nothing
    Me.tt_n65polrio.NTSRepositoryItemCheck = Nothing
    Me.tt_n65polrio.NTSRepositoryItemMemo = Nothing
    Me.tt_n65polrio.NTSRepositoryItemText = Nothing
    Me.tt_n65polrio.OptionsColumn.AllowEdit = False
    Me.tt_n65polrio.OptionsColumn.AllowFocus = False
    Me.tt_n65polrio.OptionsColumn.AllowMove = False
    Me.tt_n65polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n65polrio.OptionsColumn.ReadOnly = True
    Me.tt_n65polrio.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n65polrio.Visible = True
    Me.tt_n65polrio.VisibleIndex = 328
    '
    'tt_n65esist
    '
    Me.tt_n65esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n65esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n65esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n65esist.AppearanceCell.Options.UseBackColor = True
    Me.tt_n65esist.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n65esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n65esist.Caption = "Giacenza"
    Me.tt_n65esist.Enabled = False
    Me.tt_n65esist.FieldName = "tt_n65esist"
    Me.tt_n65esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n65esist.Name = "tt_n65esist"
    Me.tt_n65esist.NTSRepositoryComboBox = Nothing
    Me.tt_n65esist.NTSRepositoryItemCheck = Nothing
    Me.tt_n65esist.NTSRepositoryItemMemo = Nothing
    Me.tt_n65esist.NTSRepositoryItemText = Nothing
    Me.tt_n65esist.OptionsColumn.AllowEdit = False
    Me.tt_n65esist.OptionsColumn.AllowFocus = False
    Me.tt_n65esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n65esist.OptionsColumn.AllowMove = False
    Me.tt_n65esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n65esist.OptionsColumn.ReadOnly = True
    Me.tt_n65esist.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n65esist.Visible = True
    Me.tt_n65esist.VisibleIndex = 329
    '
    'tt_n65vend
    '
    Me.tt_n65vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n65vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.tt_n65vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    Me.tt_n65vend.AppearanceCell.Options.UseBackColor = True
    Me.tt_n65vend.AppearanceCell.Options.UseTextOptions = True
    Me.tt_n65vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
    Me.tt_n65vend.Caption = "Venduto"
    Me.tt_n65vend.Enabled = False
    Me.tt_n65vend.FieldName = "tt_n65vend"
    Me.tt_n65vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
    Me.tt_n65vend.Name = "tt_n65vend"
    Me.tt_n65vend.NTSRepositoryComboBox = Nothing
    Me.tt_n65vend.NTSRepositoryItemCheck = Nothing
    Me.tt_n65vend.NTSRepositoryItemMemo = Nothing
    Me.tt_n65vend.NTSRepositoryItemText = Nothing
    Me.tt_n65vend.OptionsColumn.AllowEdit = False
    Me.tt_n65vend.OptionsColumn.AllowFocus = False
    Me.tt_n65vend.OptionsColumn.AllowMove = False
    Me.tt_n65vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
    Me.tt_n65vend.OptionsColumn.ReadOnly = True
    Me.tt_n65vend.OptionsColumn.ShowInCustomizationForm = False
    Me.tt_n65vend.Visible = True
    Me.tt_n65vend.VisibleIndex = 330
    '
    'tt_n65quant
    '
    Me.tt_n65quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))

  End Sub

End Class
