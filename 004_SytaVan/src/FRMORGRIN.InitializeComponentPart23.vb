Partial Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart23()
        Me.tt_n87descr.FieldName = "tt_n87descr"
        Me.tt_n87descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n87descr.Name = "tt_n87descr"
        Me.tt_n87descr.NTSRepositoryComboBox = Nothing
        Me.tt_n87descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n87descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n87descr.NTSRepositoryItemText = Nothing
        Me.tt_n87descr.OptionsColumn.AllowEdit = False
        Me.tt_n87descr.OptionsColumn.AllowFocus = False
        Me.tt_n87descr.OptionsColumn.AllowMove = False
        Me.tt_n87descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n87descr.OptionsColumn.ReadOnly = True
        Me.tt_n87descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n87descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n87descr.Visible = True
        Me.tt_n87descr.VisibleIndex = 436
        '
        'tt_n87polrio
        '
        Me.tt_n87polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n87polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n87polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n87polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n87polrio.Caption = "Tipo Riass."
        Me.tt_n87polrio.Enabled = False
        Me.tt_n87polrio.FieldName = "tt_n87polrio"
        Me.tt_n87polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n87polrio.Name = "tt_n87polrio"
        Me.tt_n87polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n87polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n87polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n87polrio.NTSRepositoryItemText = Nothing
        Me.tt_n87polrio.OptionsColumn.AllowEdit = False
        Me.tt_n87polrio.OptionsColumn.AllowFocus = False
        Me.tt_n87polrio.OptionsColumn.AllowMove = False
        Me.tt_n87polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n87polrio.OptionsColumn.ReadOnly = True
        Me.tt_n87polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n87polrio.Visible = True
        Me.tt_n87polrio.VisibleIndex = 437
        '
        'tt_n87esist
        '
        Me.tt_n87esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n87esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n87esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n87esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n87esist.Caption = "Giacenza"
        Me.tt_n87esist.Enabled = False
        Me.tt_n87esist.FieldName = "tt_n87esist"
        Me.tt_n87esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n87esist.Name = "tt_n87esist"
        Me.tt_n87esist.NTSRepositoryComboBox = Nothing
        Me.tt_n87esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n87esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n87esist.NTSRepositoryItemText = Nothing
        Me.tt_n87esist.OptionsColumn.AllowEdit = False
        Me.tt_n87esist.OptionsColumn.AllowFocus = False
        Me.tt_n87esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n87esist.OptionsColumn.AllowMove = False
        Me.tt_n87esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n87esist.OptionsColumn.ReadOnly = True
        Me.tt_n87esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n87esist.Visible = True
        Me.tt_n87esist.VisibleIndex = 438
        '
        'tt_n87vend
        '
        Me.tt_n87vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n87vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n87vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n87vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n87vend.Caption = "Venduto"
        Me.tt_n87vend.Enabled = False
        Me.tt_n87vend.FieldName = "tt_n87vend"
        Me.tt_n87vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n87vend.Name = "tt_n87vend"
        Me.tt_n87vend.NTSRepositoryComboBox = Nothing
        Me.tt_n87vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n87vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n87vend.NTSRepositoryItemText = Nothing
        Me.tt_n87vend.OptionsColumn.AllowEdit = False
        Me.tt_n87vend.OptionsColumn.AllowFocus = False
        Me.tt_n87vend.OptionsColumn.AllowMove = False
        Me.tt_n87vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n87vend.OptionsColumn.ReadOnly = True
        Me.tt_n87vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n87vend.Visible = True
        Me.tt_n87vend.VisibleIndex = 439
        '
        'tt_n87quant
        '
        Me.tt_n87quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n87quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n87quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n87quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n87quant.Caption = "Qtà Riass."
        Me.tt_n87quant.Enabled = True
        Me.tt_n87quant.FieldName = "tt_n87quant"
        Me.tt_n87quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n87quant.Name = "tt_n87quant"
        Me.tt_n87quant.NTSRepositoryComboBox = Nothing
        Me.tt_n87quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n87quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n87quant.NTSRepositoryItemText = Nothing
        Me.tt_n87quant.OptionsColumn.AllowMove = False
        Me.tt_n87quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n87quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n87quant.Visible = True
        Me.tt_n87quant.VisibleIndex = 440
        '
        'tt_n88descr
        '
        Me.tt_n88descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n88descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n88descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n88descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n88descr.Caption = "tt_n88descr"
        Me.tt_n88descr.Enabled = False
        Me.tt_n88descr.FieldName = "tt_n88descr"
        Me.tt_n88descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n88descr.Name = "tt_n88descr"
        Me.tt_n88descr.NTSRepositoryComboBox = Nothing
        Me.tt_n88descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n88descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n88descr.NTSRepositoryItemText = Nothing
        Me.tt_n88descr.OptionsColumn.AllowEdit = False
        Me.tt_n88descr.OptionsColumn.AllowFocus = False
        Me.tt_n88descr.OptionsColumn.AllowMove = False
        Me.tt_n88descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n88descr.OptionsColumn.ReadOnly = True
        Me.tt_n88descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n88descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n88descr.Visible = True
        Me.tt_n88descr.VisibleIndex = 441
        '
        'tt_n88polrio
        '
        Me.tt_n88polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n88polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n88polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n88polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n88polrio.Caption = "Tipo Riass."
        Me.tt_n88polrio.Enabled = False
        Me.tt_n88polrio.FieldName = "tt_n88polrio"
        Me.tt_n88polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n88polrio.Name = "tt_n88polrio"
        Me.tt_n88polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n88polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n88polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n88polrio.NTSRepositoryItemText = Nothing
        Me.tt_n88polrio.OptionsColumn.AllowEdit = False
        Me.tt_n88polrio.OptionsColumn.AllowFocus = False
        Me.tt_n88polrio.OptionsColumn.AllowMove = False
        Me.tt_n88polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n88polrio.OptionsColumn.ReadOnly = True
        Me.tt_n88polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n88polrio.Visible = True
        Me.tt_n88polrio.VisibleIndex = 442
        '
        'tt_n88esist
        '
        Me.tt_n88esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n88esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n88esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n88esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n88esist.Caption = "Giacenza"
        Me.tt_n88esist.Enabled = False
        Me.tt_n88esist.FieldName = "tt_n88esist"
        Me.tt_n88esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n88esist.Name = "tt_n88esist"
        Me.tt_n88esist.NTSRepositoryComboBox = Nothing
        Me.tt_n88esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n88esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n88esist.NTSRepositoryItemText = Nothing
        Me.tt_n88esist.OptionsColumn.AllowEdit = False
        Me.tt_n88esist.OptionsColumn.AllowFocus = False
        Me.tt_n88esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n88esist.OptionsColumn.AllowMove = False
        Me.tt_n88esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n88esist.OptionsColumn.ReadOnly = True
        Me.tt_n88esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n88esist.Visible = True
        Me.tt_n88esist.VisibleIndex = 443
        '
        'tt_n88vend
        '
        Me.tt_n88vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n88vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n88vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n88vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n88vend.Caption = "Venduto"
        Me.tt_n88vend.Enabled = False
        Me.tt_n88vend.FieldName = "tt_n88vend"
        Me.tt_n88vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n88vend.Name = "tt_n88vend"
        Me.tt_n88vend.NTSRepositoryComboBox = Nothing
        Me.tt_n88vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n88vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n88vend.NTSRepositoryItemText = Nothing
        Me.tt_n88vend.OptionsColumn.AllowEdit = False
        Me.tt_n88vend.OptionsColumn.AllowFocus = False
        Me.tt_n88vend.OptionsColumn.AllowMove = False
        Me.tt_n88vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n88vend.OptionsColumn.ReadOnly = True
        Me.tt_n88vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n88vend.Visible = True
        Me.tt_n88vend.VisibleIndex = 444
        '
        'tt_n88quant
        '
        Me.tt_n88quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n88quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n88quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n88quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n88quant.Caption = "Qtà Riass."
        Me.tt_n88quant.Enabled = True
        Me.tt_n88quant.FieldName = "tt_n88quant"
        Me.tt_n88quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n88quant.Name = "tt_n88quant"
        Me.tt_n88quant.NTSRepositoryComboBox = Nothing
        Me.tt_n88quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n88quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n88quant.NTSRepositoryItemText = Nothing
        Me.tt_n88quant.OptionsColumn.AllowMove = False
        Me.tt_n88quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n88quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n88quant.Visible = True
        Me.tt_n88quant.VisibleIndex = 445
        '
        'tt_n89descr
        '
        Me.tt_n89descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n89descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n89descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n89descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n89descr.Caption = "tt_n89descr"
        Me.tt_n89descr.Enabled = False
        Me.tt_n89descr.FieldName = "tt_n89descr"
        Me.tt_n89descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n89descr.Name = "tt_n89descr"
        Me.tt_n89descr.NTSRepositoryComboBox = Nothing
        Me.tt_n89descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n89descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n89descr.NTSRepositoryItemText = Nothing
        Me.tt_n89descr.OptionsColumn.AllowEdit = False
        Me.tt_n89descr.OptionsColumn.AllowFocus = False
        Me.tt_n89descr.OptionsColumn.AllowMove = False
        Me.tt_n89descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n89descr.OptionsColumn.ReadOnly = True
        Me.tt_n89descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n89descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n89descr.Visible = True
        Me.tt_n89descr.VisibleIndex = 446
        '
        'tt_n89polrio
        '
        Me.tt_n89polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n89polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n89polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n89polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n89polrio.Caption = "Tipo Riass."
        Me.tt_n89polrio.Enabled = False
        Me.tt_n89polrio.FieldName = "tt_n89polrio"
        Me.tt_n89polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n89polrio.Name = "tt_n89polrio"
        Me.tt_n89polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n89polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n89polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n89polrio.NTSRepositoryItemText = Nothing
        Me.tt_n89polrio.OptionsColumn.AllowEdit = False
        Me.tt_n89polrio.OptionsColumn.AllowFocus = False
        Me.tt_n89polrio.OptionsColumn.AllowMove = False
        Me.tt_n89polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n89polrio.OptionsColumn.ReadOnly = True
        Me.tt_n89polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n89polrio.Visible = True
        Me.tt_n89polrio.VisibleIndex = 447
        '
        'tt_n89esist
        '
        Me.tt_n89esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n89esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n89esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n89esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n89esist.Caption = "Giacenza"
        Me.tt_n89esist.Enabled = False
        Me.tt_n89esist.FieldName = "tt_n89esist"
        Me.tt_n89esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n89esist.Name = "tt_n89esist"
        Me.tt_n89esist.NTSRepositoryComboBox = Nothing
        Me.tt_n89esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n89esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n89esist.NTSRepositoryItemText = Nothing
        Me.tt_n89esist.OptionsColumn.AllowEdit = False
        Me.tt_n89esist.OptionsColumn.AllowFocus = False
        Me.tt_n89esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n89esist.OptionsColumn.AllowMove = False
        Me.tt_n89esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n89esist.OptionsColumn.ReadOnly = True
        Me.tt_n89esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n89esist.Visible = True
        Me.tt_n89esist.VisibleIndex = 448
        '
        'tt_n89vend
        '
        Me.tt_n89vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n89vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n89vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n89vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n89vend.Caption = "Venduto"
        Me.tt_n89vend.Enabled = False
        Me.tt_n89vend.FieldName = "tt_n89vend"
        Me.tt_n89vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n89vend.Name = "tt_n89vend"
        Me.tt_n89vend.NTSRepositoryComboBox = Nothing
        Me.tt_n89vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n89vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n89vend.NTSRepositoryItemText = Nothing
        Me.tt_n89vend.OptionsColumn.AllowEdit = False
        Me.tt_n89vend.OptionsColumn.AllowFocus = False
        Me.tt_n89vend.OptionsColumn.AllowMove = False
        Me.tt_n89vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n89vend.OptionsColumn.ReadOnly = True
        Me.tt_n89vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n89vend.Visible = True
        Me.tt_n89vend.VisibleIndex = 449
        '
        'tt_n89quant
        '
        Me.tt_n89quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n89quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n89quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n89quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n89quant.Caption = "Qtà Riass."
        Me.tt_n89quant.Enabled = True
        Me.tt_n89quant.FieldName = "tt_n89quant"
        Me.tt_n89quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n89quant.Name = "tt_n89quant"
        Me.tt_n89quant.NTSRepositoryComboBox = Nothing
        Me.tt_n89quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n89quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n89quant.NTSRepositoryItemText = Nothing
        Me.tt_n89quant.OptionsColumn.AllowMove = False
        Me.tt_n89quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n89quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n89quant.Visible = True
        Me.tt_n89quant.VisibleIndex = 450
        '
        'tt_n90descr
        '
        Me.tt_n90descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n90descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n90descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n90descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n90descr.Caption = "tt_n90descr"
        Me.tt_n90descr.Enabled = False
        Me.tt_n90descr.FieldName = "tt_n90descr"
        Me.tt_n90descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n90descr.Name = "tt_n90descr"
        Me.tt_n90descr.NTSRepositoryComboBox = Nothing
        Me.tt_n90descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n90descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n90descr.NTSRepositoryItemText = Nothing
        Me.tt_n90descr.OptionsColumn.AllowEdit = False
        Me.tt_n90descr.OptionsColumn.AllowFocus = False
        Me.tt_n90descr.OptionsColumn.AllowMove = False
        Me.tt_n90descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n90descr.OptionsColumn.ReadOnly = True
        Me.tt_n90descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n90descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n90descr.Visible = True
        Me.tt_n90descr.VisibleIndex = 451
        '
        'tt_n90polrio
        '
        Me.tt_n90polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n90polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n90polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n90polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n90polrio.Caption = "Tipo Riass."
        Me.tt_n90polrio.Enabled = False
        Me.tt_n90polrio.FieldName = "tt_n90polrio"
        Me.tt_n90polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n90polrio.Name = "tt_n90polrio"
        Me.tt_n90polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n90polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n90polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n90polrio.NTSRepositoryItemText = Nothing
        Me.tt_n90polrio.OptionsColumn.AllowEdit = False
        Me.tt_n90polrio.OptionsColumn.AllowFocus = False
        Me.tt_n90polrio.OptionsColumn.AllowMove = False
        Me.tt_n90polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n90polrio.OptionsColumn.ReadOnly = True
        Me.tt_n90polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n90polrio.Visible = True
        Me.tt_n90polrio.VisibleIndex = 452
        '
        'tt_n90esist
        '
        Me.tt_n90esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n90esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n90esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n90esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n90esist.Caption = "Giacenza"
        Me.tt_n90esist.Enabled = False
        Me.tt_n90esist.FieldName = "tt_n90esist"
        Me.tt_n90esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n90esist.Name = "tt_n90esist"
        Me.tt_n90esist.NTSRepositoryComboBox = Nothing
        Me.tt_n90esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n90esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n90esist.NTSRepositoryItemText = Nothing
        Me.tt_n90esist.OptionsColumn.AllowEdit = False
        Me.tt_n90esist.OptionsColumn.AllowFocus = False
        Me.tt_n90esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n90esist.OptionsColumn.AllowMove = False
        Me.tt_n90esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n90esist.OptionsColumn.ReadOnly = True
        Me.tt_n90esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n90esist.Visible = True
        Me.tt_n90esist.VisibleIndex = 453
        '
        'tt_n90vend
        '
        Me.tt_n90vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n90vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n90vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n90vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n90vend.Caption = "Venduto"
        Me.tt_n90vend.Enabled = False
        Me.tt_n90vend.FieldName = "tt_n90vend"
        Me.tt_n90vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n90vend.Name = "tt_n90vend"
        Me.tt_n90vend.NTSRepositoryComboBox = Nothing
        Me.tt_n90vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n90vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n90vend.NTSRepositoryItemText = Nothing
        Me.tt_n90vend.OptionsColumn.AllowEdit = False
        Me.tt_n90vend.OptionsColumn.AllowFocus = False
        Me.tt_n90vend.OptionsColumn.AllowMove = False
        Me.tt_n90vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n90vend.OptionsColumn.ReadOnly = True
        Me.tt_n90vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n90vend.Visible = True
        Me.tt_n90vend.VisibleIndex = 454
        '
        'tt_n90quant
        '
        Me.tt_n90quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n90quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n90quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n90quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n90quant.Caption = "Qtà Riass."
        Me.tt_n90quant.Enabled = True
        Me.tt_n90quant.FieldName = "tt_n90quant"
        Me.tt_n90quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n90quant.Name = "tt_n90quant"
        Me.tt_n90quant.NTSRepositoryComboBox = Nothing
        Me.tt_n90quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n90quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n90quant.NTSRepositoryItemText = Nothing
        Me.tt_n90quant.OptionsColumn.AllowMove = False
        Me.tt_n90quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n90quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n90quant.Visible = True
        Me.tt_n90quant.VisibleIndex = 455
        '
        'tt_n91descr
        '
        Me.tt_n91descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n91descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n91descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n91descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n91descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n91descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n91descr.Caption = "tt_n91descr"
        Me.tt_n91descr.Enabled = False
        Me.tt_n91descr.FieldName = "tt_n91descr"
        Me.tt_n91descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n91descr.Name = "tt_n91descr"
        Me.tt_n91descr.NTSRepositoryComboBox = Nothing
        Me.tt_n91descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n91descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n91descr.NTSRepositoryItemText = Nothing
        Me.tt_n91descr.OptionsColumn.AllowEdit = False
        Me.tt_n91descr.OptionsColumn.AllowFocus = False
        Me.tt_n91descr.OptionsColumn.AllowMove = False
        Me.tt_n91descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n91descr.OptionsColumn.ReadOnly = True
        Me.tt_n91descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n91descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n91descr.Visible = True
        Me.tt_n91descr.VisibleIndex = 456
        '
        'tt_n91polrio
        '
        Me.tt_n91polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n91polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n91polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n91polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n91polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n91polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n91polrio.Caption = "Tipo Riass."
        Me.tt_n91polrio.Enabled = False
        Me.tt_n91polrio.FieldName = "tt_n91polrio"
        Me.tt_n91polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n91polrio.Name = "tt_n91polrio"
        Me.tt_n91polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n91polrio.NTSRepositoryItemCheck = Nothing
    End Sub

End Class
