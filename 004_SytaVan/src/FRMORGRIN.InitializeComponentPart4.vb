Partial Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart4()
        '
        'tt_n6polrio
        '
        Me.tt_n6polrio.Enabled = False
        Me.tt_n6polrio.FieldName = "tt_n6polrio"
        Me.tt_n6polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n6polrio.Name = "tt_n6polrio"
        Me.tt_n6polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n6polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n6polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n6polrio.NTSRepositoryItemText = Nothing
        Me.tt_n6polrio.OptionsColumn.AllowEdit = False
        Me.tt_n6polrio.OptionsColumn.AllowFocus = False
        Me.tt_n6polrio.OptionsColumn.AllowMove = False
        Me.tt_n6polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n6polrio.OptionsColumn.ReadOnly = True
        Me.tt_n6polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n6polrio.Visible = True
        Me.tt_n6polrio.VisibleIndex = 33
        '
        'tt_n6esist
        '
        Me.tt_n6esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n6esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n6esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n6esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n6esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n6esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n6esist.Caption = "Giacenza"
        Me.tt_n6esist.Enabled = False
        Me.tt_n6esist.FieldName = "tt_n6esist"
        Me.tt_n6esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n6esist.Name = "tt_n6esist"
        Me.tt_n6esist.NTSRepositoryComboBox = Nothing
        Me.tt_n6esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n6esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n6esist.NTSRepositoryItemText = Nothing
        Me.tt_n6esist.OptionsColumn.AllowEdit = False
        Me.tt_n6esist.OptionsColumn.AllowFocus = False
        Me.tt_n6esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n6esist.OptionsColumn.AllowMove = False
        Me.tt_n6esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n6esist.OptionsColumn.ReadOnly = True
        Me.tt_n6esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n6esist.Visible = True
        Me.tt_n6esist.VisibleIndex = 34
        '
        'tt_n6vend
        '
        Me.tt_n6vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n6vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n6vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n6vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n6vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n6vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n6vend.Caption = "Venduto"
        Me.tt_n6vend.Enabled = False
        Me.tt_n6vend.FieldName = "tt_n6vend"
        Me.tt_n6vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n6vend.Name = "tt_n6vend"
        Me.tt_n6vend.NTSRepositoryComboBox = Nothing
        Me.tt_n6vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n6vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n6vend.NTSRepositoryItemText = Nothing
        Me.tt_n6vend.OptionsColumn.AllowEdit = False
        Me.tt_n6vend.OptionsColumn.AllowFocus = False
        Me.tt_n6vend.OptionsColumn.AllowMove = False
        Me.tt_n6vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n6vend.OptionsColumn.ReadOnly = True
        Me.tt_n6vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n6vend.Visible = True
        Me.tt_n6vend.VisibleIndex = 35
        '
        'tt_n6quant
        '
        Me.tt_n6quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n6quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n6quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n6quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n6quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n6quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n6quant.Caption = "Qtà Riass."
        Me.tt_n6quant.Enabled = True
        Me.tt_n6quant.FieldName = "tt_n6quant"
        Me.tt_n6quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n6quant.Name = "tt_n6quant"
        Me.tt_n6quant.NTSRepositoryComboBox = Nothing
        Me.tt_n6quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n6quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n6quant.NTSRepositoryItemText = Nothing
        Me.tt_n6quant.OptionsColumn.AllowMove = False
        Me.tt_n6quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n6quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n6quant.Visible = True
        Me.tt_n6quant.VisibleIndex = 36
        '
        'tt_n7descr
        '
        Me.tt_n7descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n7descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n7descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n7descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n7descr.Caption = "tt_n7descr"
        Me.tt_n7descr.Enabled = False
        Me.tt_n7descr.FieldName = "tt_n7descr"
        Me.tt_n7descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n7descr.Name = "tt_n7descr"
        Me.tt_n7descr.NTSRepositoryComboBox = Nothing
        Me.tt_n7descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n7descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n7descr.NTSRepositoryItemText = Nothing
        Me.tt_n7descr.OptionsColumn.AllowEdit = False
        Me.tt_n7descr.OptionsColumn.AllowFocus = False
        Me.tt_n7descr.OptionsColumn.AllowMove = False
        Me.tt_n7descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n7descr.OptionsColumn.ReadOnly = True
        Me.tt_n7descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n7descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n7descr.Visible = True
        Me.tt_n7descr.VisibleIndex = 37
        '
        'tt_n7polrio
        '
        Me.tt_n7polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n7polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n7polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n7polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n7polrio.Caption = "Tipo Riass."
        Me.tt_n7polrio.Enabled = False
        Me.tt_n7polrio.FieldName = "tt_n7polrio"
        Me.tt_n7polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n7polrio.Name = "tt_n7polrio"
        Me.tt_n7polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n7polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n7polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n7polrio.NTSRepositoryItemText = Nothing
        Me.tt_n7polrio.OptionsColumn.AllowEdit = False
        Me.tt_n7polrio.OptionsColumn.AllowFocus = False
        Me.tt_n7polrio.OptionsColumn.AllowMove = False
        Me.tt_n7polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n7polrio.OptionsColumn.ReadOnly = True
        Me.tt_n7polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n7polrio.Visible = True
        Me.tt_n7polrio.VisibleIndex = 38
        '
        'tt_n7esist
        '
        Me.tt_n7esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n7esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n7esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n7esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n7esist.Caption = "Giacenza"
        Me.tt_n7esist.Enabled = False
        Me.tt_n7esist.FieldName = "tt_n7esist"
        Me.tt_n7esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n7esist.Name = "tt_n7esist"
        Me.tt_n7esist.NTSRepositoryComboBox = Nothing
        Me.tt_n7esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n7esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n7esist.NTSRepositoryItemText = Nothing
        Me.tt_n7esist.OptionsColumn.AllowEdit = False
        Me.tt_n7esist.OptionsColumn.AllowFocus = False
        Me.tt_n7esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n7esist.OptionsColumn.AllowMove = False
        Me.tt_n7esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n7esist.OptionsColumn.ReadOnly = True
        Me.tt_n7esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n7esist.Visible = True
        Me.tt_n7esist.VisibleIndex = 39
        '
        'tt_n7vend
        '
        Me.tt_n7vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n7vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n7vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n7vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n7vend.Caption = "Venduto"
        Me.tt_n7vend.Enabled = False
        Me.tt_n7vend.FieldName = "tt_n7vend"
        Me.tt_n7vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n7vend.Name = "tt_n7vend"
        Me.tt_n7vend.NTSRepositoryComboBox = Nothing
        Me.tt_n7vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n7vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n7vend.NTSRepositoryItemText = Nothing
        Me.tt_n7vend.OptionsColumn.AllowEdit = False
        Me.tt_n7vend.OptionsColumn.AllowFocus = False
        Me.tt_n7vend.OptionsColumn.AllowMove = False
        Me.tt_n7vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n7vend.OptionsColumn.ReadOnly = True
        Me.tt_n7vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n7vend.Visible = True
        Me.tt_n7vend.VisibleIndex = 40
        '
        'tt_n7quant
        '
        Me.tt_n7quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n7quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n7quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n7quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n7quant.Caption = "Qtà Riass."
        Me.tt_n7quant.Enabled = True
        Me.tt_n7quant.FieldName = "tt_n7quant"
        Me.tt_n7quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n7quant.Name = "tt_n7quant"
        Me.tt_n7quant.NTSRepositoryComboBox = Nothing
        Me.tt_n7quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n7quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n7quant.NTSRepositoryItemText = Nothing
        Me.tt_n7quant.OptionsColumn.AllowMove = False
        Me.tt_n7quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n7quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n7quant.Visible = True
        Me.tt_n7quant.VisibleIndex = 41
        '
        'tt_n8descr
        '
        Me.tt_n8descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n8descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n8descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n8descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n8descr.Caption = "tt_n8descr"
        Me.tt_n8descr.Enabled = False
        Me.tt_n8descr.FieldName = "tt_n8descr"
        Me.tt_n8descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n8descr.Name = "tt_n8descr"
        Me.tt_n8descr.NTSRepositoryComboBox = Nothing
        Me.tt_n8descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n8descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n8descr.NTSRepositoryItemText = Nothing
        Me.tt_n8descr.OptionsColumn.AllowEdit = False
        Me.tt_n8descr.OptionsColumn.AllowFocus = False
        Me.tt_n8descr.OptionsColumn.AllowMove = False
        Me.tt_n8descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n8descr.OptionsColumn.ReadOnly = True
        Me.tt_n8descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n8descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n8descr.Visible = True
        Me.tt_n8descr.VisibleIndex = 42
        '
        'tt_n8polrio
        '
        Me.tt_n8polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n8polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n8polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n8polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n8polrio.Caption = "Tipo Riass."
        Me.tt_n8polrio.Enabled = False
        Me.tt_n8polrio.FieldName = "tt_n8polrio"
        Me.tt_n8polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n8polrio.Name = "tt_n8polrio"
        Me.tt_n8polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n8polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n8polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n8polrio.NTSRepositoryItemText = Nothing
        Me.tt_n8polrio.OptionsColumn.AllowEdit = False
        Me.tt_n8polrio.OptionsColumn.AllowFocus = False
        Me.tt_n8polrio.OptionsColumn.AllowMove = False
        Me.tt_n8polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n8polrio.OptionsColumn.ReadOnly = True
        Me.tt_n8polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n8polrio.Visible = True
        Me.tt_n8polrio.VisibleIndex = 43
        '
        'tt_n8esist
        '
        Me.tt_n8esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n8esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n8esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n8esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n8esist.Caption = "Giacenza"
        Me.tt_n8esist.Enabled = False
        Me.tt_n8esist.FieldName = "tt_n8esist"
        Me.tt_n8esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n8esist.Name = "tt_n8esist"
        Me.tt_n8esist.NTSRepositoryComboBox = Nothing
        Me.tt_n8esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n8esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n8esist.NTSRepositoryItemText = Nothing
        Me.tt_n8esist.OptionsColumn.AllowEdit = False
        Me.tt_n8esist.OptionsColumn.AllowFocus = False
        Me.tt_n8esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n8esist.OptionsColumn.AllowMove = False
        Me.tt_n8esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n8esist.OptionsColumn.ReadOnly = True
        Me.tt_n8esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n8esist.Visible = True
        Me.tt_n8esist.VisibleIndex = 44
        '
        'tt_n8vend
        '
        Me.tt_n8vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n8vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n8vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n8vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n8vend.Caption = "Venduto"
        Me.tt_n8vend.Enabled = False
        Me.tt_n8vend.FieldName = "tt_n8vend"
        Me.tt_n8vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n8vend.Name = "tt_n8vend"
        Me.tt_n8vend.NTSRepositoryComboBox = Nothing
        Me.tt_n8vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n8vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n8vend.NTSRepositoryItemText = Nothing
        Me.tt_n8vend.OptionsColumn.AllowEdit = False
        Me.tt_n8vend.OptionsColumn.AllowFocus = False
        Me.tt_n8vend.OptionsColumn.AllowMove = False
        Me.tt_n8vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n8vend.OptionsColumn.ReadOnly = True
        Me.tt_n8vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n8vend.Visible = True
        Me.tt_n8vend.VisibleIndex = 45
        '
        'tt_n8quant
        '
        Me.tt_n8quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n8quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n8quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n8quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n8quant.Caption = "Qtà Riass."
        Me.tt_n8quant.Enabled = True
        Me.tt_n8quant.FieldName = "tt_n8quant"
        Me.tt_n8quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n8quant.Name = "tt_n8quant"
        Me.tt_n8quant.NTSRepositoryComboBox = Nothing
        Me.tt_n8quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n8quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n8quant.NTSRepositoryItemText = Nothing
        Me.tt_n8quant.OptionsColumn.AllowMove = False
        Me.tt_n8quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n8quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n8quant.Visible = True
        Me.tt_n8quant.VisibleIndex = 46
        '
        'tt_n9descr
        '
        Me.tt_n9descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n9descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n9descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n9descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n9descr.Caption = "tt_n9descr"
        Me.tt_n9descr.Enabled = False
        Me.tt_n9descr.FieldName = "tt_n9descr"
        Me.tt_n9descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n9descr.Name = "tt_n9descr"
        Me.tt_n9descr.NTSRepositoryComboBox = Nothing
        Me.tt_n9descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n9descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n9descr.NTSRepositoryItemText = Nothing
        Me.tt_n9descr.OptionsColumn.AllowEdit = False
        Me.tt_n9descr.OptionsColumn.AllowFocus = False
        Me.tt_n9descr.OptionsColumn.AllowMove = False
        Me.tt_n9descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n9descr.OptionsColumn.ReadOnly = True
        Me.tt_n9descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n9descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n9descr.Visible = True
        Me.tt_n9descr.VisibleIndex = 47
        '
        'tt_n9polrio
        '
        Me.tt_n9polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n9polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n9polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n9polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n9polrio.Caption = "Tipo Riass."
        Me.tt_n9polrio.Enabled = False
        Me.tt_n9polrio.FieldName = "tt_n9polrio"
        Me.tt_n9polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n9polrio.Name = "tt_n9polrio"
        Me.tt_n9polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n9polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n9polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n9polrio.NTSRepositoryItemText = Nothing
        Me.tt_n9polrio.OptionsColumn.AllowEdit = False
        Me.tt_n9polrio.OptionsColumn.AllowFocus = False
        Me.tt_n9polrio.OptionsColumn.AllowMove = False
        Me.tt_n9polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n9polrio.OptionsColumn.ReadOnly = True
        Me.tt_n9polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n9polrio.Visible = True
        Me.tt_n9polrio.VisibleIndex = 48
        '
        'tt_n9esist
        '
        Me.tt_n9esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n9esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n9esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n9esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n9esist.Caption = "Giacenza"
        Me.tt_n9esist.Enabled = False
        Me.tt_n9esist.FieldName = "tt_n9esist"
        Me.tt_n9esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n9esist.Name = "tt_n9esist"
        Me.tt_n9esist.NTSRepositoryComboBox = Nothing
        Me.tt_n9esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n9esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n9esist.NTSRepositoryItemText = Nothing
        Me.tt_n9esist.OptionsColumn.AllowEdit = False
        Me.tt_n9esist.OptionsColumn.AllowFocus = False
        Me.tt_n9esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n9esist.OptionsColumn.AllowMove = False
        Me.tt_n9esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n9esist.OptionsColumn.ReadOnly = True
        Me.tt_n9esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n9esist.Visible = True
        Me.tt_n9esist.VisibleIndex = 49
        '
        'tt_n9vend
        '
        Me.tt_n9vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n9vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n9vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n9vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n9vend.Caption = "Venduto"
        Me.tt_n9vend.Enabled = False
        Me.tt_n9vend.FieldName = "tt_n9vend"
        Me.tt_n9vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n9vend.Name = "tt_n9vend"
        Me.tt_n9vend.NTSRepositoryComboBox = Nothing
        Me.tt_n9vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n9vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n9vend.NTSRepositoryItemText = Nothing
        Me.tt_n9vend.OptionsColumn.AllowEdit = False
        Me.tt_n9vend.OptionsColumn.AllowFocus = False
        Me.tt_n9vend.OptionsColumn.AllowMove = False
        Me.tt_n9vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n9vend.OptionsColumn.ReadOnly = True
        Me.tt_n9vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n9vend.Visible = True
        Me.tt_n9vend.VisibleIndex = 50
        '
        'tt_n9quant
        '
        Me.tt_n9quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n9quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n9quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n9quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n9quant.Caption = "Qtà Riass."
        Me.tt_n9quant.Enabled = True
        Me.tt_n9quant.FieldName = "tt_n9quant"
        Me.tt_n9quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n9quant.Name = "tt_n9quant"
        Me.tt_n9quant.NTSRepositoryComboBox = Nothing
        Me.tt_n9quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n9quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n9quant.NTSRepositoryItemText = Nothing
        Me.tt_n9quant.OptionsColumn.AllowMove = False
        Me.tt_n9quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n9quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n9quant.Visible = True
        Me.tt_n9quant.VisibleIndex = 51
        '
        'tt_n10descr
        '
        Me.tt_n10descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n10descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n10descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n10descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n10descr.Caption = "tt_n10descr"
        Me.tt_n10descr.Enabled = False
        Me.tt_n10descr.FieldName = "tt_n10descr"
        Me.tt_n10descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n10descr.Name = "tt_n10descr"
        Me.tt_n10descr.NTSRepositoryComboBox = Nothing
        Me.tt_n10descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n10descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n10descr.NTSRepositoryItemText = Nothing
        Me.tt_n10descr.OptionsColumn.AllowEdit = False
        Me.tt_n10descr.OptionsColumn.AllowFocus = False
        Me.tt_n10descr.OptionsColumn.AllowMove = False
        Me.tt_n10descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n10descr.OptionsColumn.ReadOnly = True
        Me.tt_n10descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n10descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n10descr.Visible = True
        Me.tt_n10descr.VisibleIndex = 52
        '
        'tt_n10polrio
        '
        Me.tt_n10polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n10polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n10polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n10polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n10polrio.Caption = "Tipo Riass."
        Me.tt_n10polrio.Enabled = False
        Me.tt_n10polrio.FieldName = "tt_n10polrio"
        Me.tt_n10polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n10polrio.Name = "tt_n10polrio"
        Me.tt_n10polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n10polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n10polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n10polrio.NTSRepositoryItemText = Nothing
        Me.tt_n10polrio.OptionsColumn.AllowEdit = False
        Me.tt_n10polrio.OptionsColumn.AllowFocus = False
        Me.tt_n10polrio.OptionsColumn.AllowMove = False
        Me.tt_n10polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n10polrio.OptionsColumn.ReadOnly = True
        Me.tt_n10polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n10polrio.Visible = True
        Me.tt_n10polrio.VisibleIndex = 53
        '
        'tt_n10esist
        '
        Me.tt_n10esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n10esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n10esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n10esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n10esist.Caption = "Giacenza"
        Me.tt_n10esist.Enabled = False
        Me.tt_n10esist.FieldName = "tt_n10esist"
        Me.tt_n10esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n10esist.Name = "tt_n10esist"
        Me.tt_n10esist.NTSRepositoryComboBox = Nothing
        Me.tt_n10esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n10esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n10esist.NTSRepositoryItemText = Nothing
        Me.tt_n10esist.OptionsColumn.AllowEdit = False
        Me.tt_n10esist.OptionsColumn.AllowFocus = False
        Me.tt_n10esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n10esist.OptionsColumn.AllowMove = False
    End Sub

End Class
