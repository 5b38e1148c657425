Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart3()
        '
        'tt_n2descr
        '
        tt_n2descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n2descr.AppearanceCell.Options.UseBackColor = True
        tt_n2descr.AppearanceCell.Options.UseTextOptions = True
        tt_n2descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n2descr.Caption = "tt_n2descr"
        tt_n2descr.Enabled = False
        tt_n2descr.FieldName = "tt_n2descr"
        tt_n2descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n2descr.Name = "tt_n2descr"
        tt_n2descr.NTSRepositoryComboBox = Nothing
        tt_n2descr.NTSRepositoryItemCheck = Nothing
        tt_n2descr.NTSRepositoryItemMemo = Nothing
        tt_n2descr.NTSRepositoryItemText = Nothing
        tt_n2descr.OptionsColumn.AllowEdit = False
        tt_n2descr.OptionsColumn.AllowFocus = False
        tt_n2descr.OptionsColumn.AllowMove = False
        tt_n2descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n2descr.OptionsColumn.ReadOnly = True
        tt_n2descr.OptionsColumn.ShowInCustomizationForm = False
        tt_n2descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        tt_n2descr.Visible = True
        tt_n2descr.VisibleIndex = 12
        '
        'tt_n2polrio
        '
        tt_n2polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n2polrio.AppearanceCell.Options.UseBackColor = True
        tt_n2polrio.AppearanceCell.Options.UseTextOptions = True
        tt_n2polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n2polrio.Caption = "Tipo Riass."
        tt_n2polrio.Enabled = False
        tt_n2polrio.FieldName = "tt_n2polrio"
        tt_n2polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n2polrio.Name = "tt_n2polrio"
        tt_n2polrio.NTSRepositoryComboBox = Nothing
        tt_n2polrio.NTSRepositoryItemCheck = Nothing
        tt_n2polrio.NTSRepositoryItemMemo = Nothing
        tt_n2polrio.NTSRepositoryItemText = Nothing
        tt_n2polrio.OptionsColumn.AllowEdit = False
        tt_n2polrio.OptionsColumn.AllowFocus = False
        tt_n2polrio.OptionsColumn.AllowMove = False
        tt_n2polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n2polrio.OptionsColumn.ReadOnly = True
        tt_n2polrio.OptionsColumn.ShowInCustomizationForm = False
        tt_n2polrio.Visible = True
        tt_n2polrio.VisibleIndex = 13
        '
        'tt_n2esist
        '
        tt_n2esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n2esist.AppearanceCell.Options.UseBackColor = True
        tt_n2esist.AppearanceCell.Options.UseTextOptions = True
        tt_n2esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n2esist.Caption = "Giacenza"
        tt_n2esist.Enabled = False
        tt_n2esist.FieldName = "tt_n2esist"
        tt_n2esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n2esist.Name = "tt_n2esist"
        tt_n2esist.NTSRepositoryComboBox = Nothing
        tt_n2esist.NTSRepositoryItemCheck = Nothing
        tt_n2esist.NTSRepositoryItemMemo = Nothing
        tt_n2esist.NTSRepositoryItemText = Nothing
        tt_n2esist.OptionsColumn.AllowEdit = False
        tt_n2esist.OptionsColumn.AllowFocus = False
        tt_n2esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        tt_n2esist.OptionsColumn.AllowMove = False
        tt_n2esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n2esist.OptionsColumn.ReadOnly = True
        tt_n2esist.OptionsColumn.ShowInCustomizationForm = False
        tt_n2esist.Visible = True
        tt_n2esist.VisibleIndex = 14
        '
        'tt_n2vend
        '
        tt_n2vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n2vend.AppearanceCell.Options.UseBackColor = True
        tt_n2vend.AppearanceCell.Options.UseTextOptions = True
        tt_n2vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n2vend.Caption = "Venduto"
        tt_n2vend.Enabled = False
        tt_n2vend.FieldName = "tt_n2vend"
        tt_n2vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n2vend.Name = "tt_n2vend"
        tt_n2vend.NTSRepositoryComboBox = Nothing
        tt_n2vend.NTSRepositoryItemCheck = Nothing
        tt_n2vend.NTSRepositoryItemMemo = Nothing
        tt_n2vend.NTSRepositoryItemText = Nothing
        tt_n2vend.OptionsColumn.AllowEdit = False
        tt_n2vend.OptionsColumn.AllowFocus = False
        tt_n2vend.OptionsColumn.AllowMove = False
        tt_n2vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n2vend.OptionsColumn.ReadOnly = True
        tt_n2vend.OptionsColumn.ShowInCustomizationForm = False
        tt_n2vend.Visible = True
        tt_n2vend.VisibleIndex = 15
        '
        'tt_n2quant
        '
        tt_n2quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n2quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n2quant.AppearanceCell.Options.UseBackColor = True
        tt_n2quant.AppearanceCell.Options.UseTextOptions = True
        tt_n2quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n2quant.Caption = "Qtà Riass."
        tt_n2quant.Enabled = True
        tt_n2quant.FieldName = "tt_n2quant"
        tt_n2quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n2quant.Name = "tt_n2quant"
        tt_n2quant.NTSRepositoryComboBox = Nothing
        tt_n2quant.NTSRepositoryItemCheck = Nothing
        tt_n2quant.NTSRepositoryItemMemo = Nothing
        tt_n2quant.NTSRepositoryItemText = Nothing
        tt_n2quant.OptionsColumn.AllowMove = False
        tt_n2quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n2quant.OptionsColumn.ShowInCustomizationForm = False
        tt_n2quant.Visible = True
        tt_n2quant.VisibleIndex = 16
        '
        'tt_n3descr
        '
        tt_n3descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n3descr.AppearanceCell.Options.UseBackColor = True
        tt_n3descr.AppearanceCell.Options.UseTextOptions = True
        tt_n3descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n3descr.Caption = "tt_n3descr"
        tt_n3descr.Enabled = False
        tt_n3descr.FieldName = "tt_n3descr"
        tt_n3descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n3descr.Name = "tt_n3descr"
        tt_n3descr.NTSRepositoryComboBox = Nothing
        tt_n3descr.NTSRepositoryItemCheck = Nothing
        tt_n3descr.NTSRepositoryItemMemo = Nothing
        tt_n3descr.NTSRepositoryItemText = Nothing
        tt_n3descr.OptionsColumn.AllowEdit = False
        tt_n3descr.OptionsColumn.AllowFocus = False
        tt_n3descr.OptionsColumn.AllowMove = False
        tt_n3descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n3descr.OptionsColumn.ReadOnly = True
        tt_n3descr.OptionsColumn.ShowInCustomizationForm = False
        tt_n3descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        tt_n3descr.Visible = True
        tt_n3descr.VisibleIndex = 17
        '
        'tt_n3polrio
        '
        tt_n3polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n3polrio.AppearanceCell.Options.UseBackColor = True
        tt_n3polrio.AppearanceCell.Options.UseTextOptions = True
        tt_n3polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n3polrio.Caption = "Tipo Riass."
        tt_n3polrio.Enabled = False
        tt_n3polrio.FieldName = "tt_n3polrio"
        tt_n3polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n3polrio.Name = "tt_n3polrio"
        tt_n3polrio.NTSRepositoryComboBox = Nothing
        tt_n3polrio.NTSRepositoryItemCheck = Nothing
        tt_n3polrio.NTSRepositoryItemMemo = Nothing
        tt_n3polrio.NTSRepositoryItemText = Nothing
        tt_n3polrio.OptionsColumn.AllowEdit = False
        tt_n3polrio.OptionsColumn.AllowFocus = False
        tt_n3polrio.OptionsColumn.AllowMove = False
        tt_n3polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n3polrio.OptionsColumn.ReadOnly = True
        tt_n3polrio.OptionsColumn.ShowInCustomizationForm = False
        tt_n3polrio.Visible = True
        tt_n3polrio.VisibleIndex = 18
        '
        'tt_n3esist
        '
        tt_n3esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n3esist.AppearanceCell.Options.UseBackColor = True
        tt_n3esist.AppearanceCell.Options.UseTextOptions = True
        tt_n3esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n3esist.Caption = "Giacenza"
        tt_n3esist.Enabled = False
        tt_n3esist.FieldName = "tt_n3esist"
        tt_n3esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n3esist.Name = "tt_n3esist"
        tt_n3esist.NTSRepositoryComboBox = Nothing
        tt_n3esist.NTSRepositoryItemCheck = Nothing
        tt_n3esist.NTSRepositoryItemMemo = Nothing
        tt_n3esist.NTSRepositoryItemText = Nothing
        tt_n3esist.OptionsColumn.AllowEdit = False
        tt_n3esist.OptionsColumn.AllowFocus = False
        tt_n3esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        tt_n3esist.OptionsColumn.AllowMove = False
        tt_n3esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n3esist.OptionsColumn.ReadOnly = True
        tt_n3esist.OptionsColumn.ShowInCustomizationForm = False
        tt_n3esist.Visible = True
        tt_n3esist.VisibleIndex = 19
        '
        'tt_n3vend
        '
        tt_n3vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n3vend.AppearanceCell.Options.UseBackColor = True
        tt_n3vend.AppearanceCell.Options.UseTextOptions = True
        tt_n3vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n3vend.Caption = "Venduto"
        tt_n3vend.Enabled = False
        tt_n3vend.FieldName = "tt_n3vend"
        tt_n3vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n3vend.Name = "tt_n3vend"
        tt_n3vend.NTSRepositoryComboBox = Nothing
        tt_n3vend.NTSRepositoryItemCheck = Nothing
        tt_n3vend.NTSRepositoryItemMemo = Nothing
        tt_n3vend.NTSRepositoryItemText = Nothing
        tt_n3vend.OptionsColumn.AllowEdit = False
        tt_n3vend.OptionsColumn.AllowFocus = False
        tt_n3vend.OptionsColumn.AllowMove = False
        tt_n3vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n3vend.OptionsColumn.ReadOnly = True
        tt_n3vend.OptionsColumn.ShowInCustomizationForm = False
        tt_n3vend.Visible = True
        tt_n3vend.VisibleIndex = 20
        '
        'tt_n3quant
        '
        tt_n3quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n3quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n3quant.AppearanceCell.Options.UseBackColor = True
        tt_n3quant.AppearanceCell.Options.UseTextOptions = True
        tt_n3quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n3quant.Caption = "Qtà Riass."
        tt_n3quant.Enabled = True
        tt_n3quant.FieldName = "tt_n3quant"
        tt_n3quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n3quant.Name = "tt_n3quant"
        tt_n3quant.NTSRepositoryComboBox = Nothing
        tt_n3quant.NTSRepositoryItemCheck = Nothing
        tt_n3quant.NTSRepositoryItemMemo = Nothing
        tt_n3quant.NTSRepositoryItemText = Nothing
        tt_n3quant.OptionsColumn.AllowMove = False
        tt_n3quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n3quant.OptionsColumn.ShowInCustomizationForm = False
        tt_n3quant.Visible = True
        tt_n3quant.VisibleIndex = 21
        '
        'tt_n4descr
        '
        tt_n4descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n4descr.AppearanceCell.Options.UseBackColor = True
        tt_n4descr.AppearanceCell.Options.UseTextOptions = True
        tt_n4descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n4descr.Caption = "tt_n4descr"
        tt_n4descr.Enabled = False
        tt_n4descr.FieldName = "tt_n4descr"
        tt_n4descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n4descr.Name = "tt_n4descr"
        tt_n4descr.NTSRepositoryComboBox = Nothing
        tt_n4descr.NTSRepositoryItemCheck = Nothing
        tt_n4descr.NTSRepositoryItemMemo = Nothing
        tt_n4descr.NTSRepositoryItemText = Nothing
        tt_n4descr.OptionsColumn.AllowEdit = False
        tt_n4descr.OptionsColumn.AllowFocus = False
        tt_n4descr.OptionsColumn.AllowMove = False
        tt_n4descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n4descr.OptionsColumn.ReadOnly = True
        tt_n4descr.OptionsColumn.ShowInCustomizationForm = False
        tt_n4descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        tt_n4descr.Visible = True
        tt_n4descr.VisibleIndex = 22
        '
        'tt_n4polrio
        '
        tt_n4polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n4polrio.AppearanceCell.Options.UseBackColor = True
        tt_n4polrio.AppearanceCell.Options.UseTextOptions = True
        tt_n4polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n4polrio.Caption = "Tipo Riass."
        tt_n4polrio.Enabled = False
        tt_n4polrio.FieldName = "tt_n4polrio"
        tt_n4polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n4polrio.Name = "tt_n4polrio"
        tt_n4polrio.NTSRepositoryComboBox = Nothing
        tt_n4polrio.NTSRepositoryItemCheck = Nothing
        tt_n4polrio.NTSRepositoryItemMemo = Nothing
        tt_n4polrio.NTSRepositoryItemText = Nothing
        tt_n4polrio.OptionsColumn.AllowEdit = False
        tt_n4polrio.OptionsColumn.AllowFocus = False
        tt_n4polrio.OptionsColumn.AllowMove = False
        tt_n4polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n4polrio.OptionsColumn.ReadOnly = True
        tt_n4polrio.OptionsColumn.ShowInCustomizationForm = False
        tt_n4polrio.Visible = True
        tt_n4polrio.VisibleIndex = 23
        '
        'tt_n4esist
        '
        tt_n4esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n4esist.AppearanceCell.Options.UseBackColor = True
        tt_n4esist.AppearanceCell.Options.UseTextOptions = True
        tt_n4esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n4esist.Caption = "Giacenza"
        tt_n4esist.Enabled = False
        tt_n4esist.FieldName = "tt_n4esist"
        tt_n4esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n4esist.Name = "tt_n4esist"
        tt_n4esist.NTSRepositoryComboBox = Nothing
        tt_n4esist.NTSRepositoryItemCheck = Nothing
        tt_n4esist.NTSRepositoryItemMemo = Nothing
        tt_n4esist.NTSRepositoryItemText = Nothing
        tt_n4esist.OptionsColumn.AllowEdit = False
        tt_n4esist.OptionsColumn.AllowFocus = False
        tt_n4esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        tt_n4esist.OptionsColumn.AllowMove = False
        tt_n4esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n4esist.OptionsColumn.ReadOnly = True
        tt_n4esist.OptionsColumn.ShowInCustomizationForm = False
        tt_n4esist.Visible = True
        tt_n4esist.VisibleIndex = 24
        '
        'tt_n4vend
        '
        tt_n4vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n4vend.AppearanceCell.Options.UseBackColor = True
        tt_n4vend.AppearanceCell.Options.UseTextOptions = True
        tt_n4vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n4vend.Caption = "Venduto"
        tt_n4vend.Enabled = False
        tt_n4vend.FieldName = "tt_n4vend"
        tt_n4vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n4vend.Name = "tt_n4vend"
        tt_n4vend.NTSRepositoryComboBox = Nothing
        tt_n4vend.NTSRepositoryItemCheck = Nothing
        tt_n4vend.NTSRepositoryItemMemo = Nothing
        tt_n4vend.NTSRepositoryItemText = Nothing
        tt_n4vend.OptionsColumn.AllowEdit = False
        tt_n4vend.OptionsColumn.AllowFocus = False
        tt_n4vend.OptionsColumn.AllowMove = False
        tt_n4vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n4vend.OptionsColumn.ReadOnly = True
        tt_n4vend.OptionsColumn.ShowInCustomizationForm = False
        tt_n4vend.Visible = True
        tt_n4vend.VisibleIndex = 25
        '
        'tt_n4quant
        '
        tt_n4quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n4quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n4quant.AppearanceCell.Options.UseBackColor = True
        tt_n4quant.AppearanceCell.Options.UseTextOptions = True
        tt_n4quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n4quant.Caption = "Qtà Riass."
        tt_n4quant.Enabled = True
        tt_n4quant.FieldName = "tt_n4quant"
        tt_n4quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n4quant.Name = "tt_n4quant"
        tt_n4quant.NTSRepositoryComboBox = Nothing
        tt_n4quant.NTSRepositoryItemCheck = Nothing
        tt_n4quant.NTSRepositoryItemMemo = Nothing
        tt_n4quant.NTSRepositoryItemText = Nothing
        tt_n4quant.OptionsColumn.AllowMove = False
        tt_n4quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n4quant.OptionsColumn.ShowInCustomizationForm = False
        tt_n4quant.Visible = True
        tt_n4quant.VisibleIndex = 26
        '
        'tt_n5descr
        '
        tt_n5descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n5descr.AppearanceCell.Options.UseBackColor = True
        tt_n5descr.AppearanceCell.Options.UseTextOptions = True
        tt_n5descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n5descr.Caption = "tt_n5descr"
        tt_n5descr.Enabled = False
        tt_n5descr.FieldName = "tt_n5descr"
        tt_n5descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n5descr.Name = "tt_n5descr"
        tt_n5descr.NTSRepositoryComboBox = Nothing
        tt_n5descr.NTSRepositoryItemCheck = Nothing
        tt_n5descr.NTSRepositoryItemMemo = Nothing
        tt_n5descr.NTSRepositoryItemText = Nothing
        tt_n5descr.OptionsColumn.AllowEdit = False
        tt_n5descr.OptionsColumn.AllowFocus = False
        tt_n5descr.OptionsColumn.AllowMove = False
        tt_n5descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n5descr.OptionsColumn.ReadOnly = True
        tt_n5descr.OptionsColumn.ShowInCustomizationForm = False
        tt_n5descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        tt_n5descr.Visible = True
        tt_n5descr.VisibleIndex = 27
        '
        'tt_n5polrio
        '
        tt_n5polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n5polrio.AppearanceCell.Options.UseBackColor = True
        tt_n5polrio.AppearanceCell.Options.UseTextOptions = True
        tt_n5polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n5polrio.Caption = "Tipo Riass."
        tt_n5polrio.Enabled = False
        tt_n5polrio.FieldName = "tt_n5polrio"
        tt_n5polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n5polrio.Name = "tt_n5polrio"
        tt_n5polrio.NTSRepositoryComboBox = Nothing
        tt_n5polrio.NTSRepositoryItemCheck = Nothing
        tt_n5polrio.NTSRepositoryItemMemo = Nothing
        tt_n5polrio.NTSRepositoryItemText = Nothing
        tt_n5polrio.OptionsColumn.AllowEdit = False
        tt_n5polrio.OptionsColumn.AllowFocus = False
        tt_n5polrio.OptionsColumn.AllowMove = False
        tt_n5polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n5polrio.OptionsColumn.ReadOnly = True
        tt_n5polrio.OptionsColumn.ShowInCustomizationForm = False
        tt_n5polrio.Visible = True
        tt_n5polrio.VisibleIndex = 28
        '
        'tt_n5esist
        '
        tt_n5esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n5esist.AppearanceCell.Options.UseBackColor = True
        tt_n5esist.AppearanceCell.Options.UseTextOptions = True
        tt_n5esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n5esist.Caption = "Giacenza"
        tt_n5esist.Enabled = False
        tt_n5esist.FieldName = "tt_n5esist"
        tt_n5esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n5esist.Name = "tt_n5esist"
        tt_n5esist.NTSRepositoryComboBox = Nothing
        tt_n5esist.NTSRepositoryItemCheck = Nothing
        tt_n5esist.NTSRepositoryItemMemo = Nothing
        tt_n5esist.NTSRepositoryItemText = Nothing
        tt_n5esist.OptionsColumn.AllowEdit = False
        tt_n5esist.OptionsColumn.AllowFocus = False
        tt_n5esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        tt_n5esist.OptionsColumn.AllowMove = False
        tt_n5esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n5esist.OptionsColumn.ReadOnly = True
        tt_n5esist.OptionsColumn.ShowInCustomizationForm = False
        tt_n5esist.Visible = True
        tt_n5esist.VisibleIndex = 29
        '
        'tt_n5vend
        '
        tt_n5vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n5vend.AppearanceCell.Options.UseBackColor = True
        tt_n5vend.AppearanceCell.Options.UseTextOptions = True
        tt_n5vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n5vend.Caption = "Venduto"
        tt_n5vend.Enabled = False
        tt_n5vend.FieldName = "tt_n5vend"
        tt_n5vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n5vend.Name = "tt_n5vend"
        tt_n5vend.NTSRepositoryComboBox = Nothing
        tt_n5vend.NTSRepositoryItemCheck = Nothing
        tt_n5vend.NTSRepositoryItemMemo = Nothing
        tt_n5vend.NTSRepositoryItemText = Nothing
        tt_n5vend.OptionsColumn.AllowEdit = False
        tt_n5vend.OptionsColumn.AllowFocus = False
        tt_n5vend.OptionsColumn.AllowMove = False
        tt_n5vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n5vend.OptionsColumn.ReadOnly = True
        tt_n5vend.OptionsColumn.ShowInCustomizationForm = False
        tt_n5vend.Visible = True
        tt_n5vend.VisibleIndex = 30
        '
        'tt_n5quant
        '
        tt_n5quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n5quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n5quant.AppearanceCell.Options.UseBackColor = True
        tt_n5quant.AppearanceCell.Options.UseTextOptions = True
        tt_n5quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n5quant.Caption = "Qtà Riass."
        tt_n5quant.Enabled = True
        tt_n5quant.FieldName = "tt_n5quant"
        tt_n5quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n5quant.Name = "tt_n5quant"
        tt_n5quant.NTSRepositoryComboBox = Nothing
        tt_n5quant.NTSRepositoryItemCheck = Nothing
        tt_n5quant.NTSRepositoryItemMemo = Nothing
        tt_n5quant.NTSRepositoryItemText = Nothing
        tt_n5quant.OptionsColumn.AllowMove = False
        tt_n5quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n5quant.OptionsColumn.ShowInCustomizationForm = False
        tt_n5quant.Visible = True
        tt_n5quant.VisibleIndex = 31
        '
        'tt_n6descr
        '
        tt_n6descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n6descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n6descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n6descr.AppearanceCell.Options.UseBackColor = True
        tt_n6descr.AppearanceCell.Options.UseTextOptions = True
        tt_n6descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n6descr.Caption = "tt_n6descr"
        tt_n6descr.Enabled = False
        tt_n6descr.FieldName = "tt_n6descr"
        tt_n6descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n6descr.Name = "tt_n6descr"
        tt_n6descr.NTSRepositoryComboBox = Nothing
        tt_n6descr.NTSRepositoryItemCheck = Nothing
        tt_n6descr.NTSRepositoryItemMemo = Nothing
        tt_n6descr.NTSRepositoryItemText = Nothing
        tt_n6descr.OptionsColumn.AllowEdit = False
        tt_n6descr.OptionsColumn.AllowFocus = False
        tt_n6descr.OptionsColumn.AllowMove = False
        tt_n6descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        tt_n6descr.OptionsColumn.ReadOnly = True
        tt_n6descr.OptionsColumn.ShowInCustomizationForm = False
        tt_n6descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        tt_n6descr.Visible = True
        tt_n6descr.VisibleIndex = 32
        '
        'tt_n6polrio
        '
        tt_n6polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n6polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        tt_n6polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        tt_n6polrio.AppearanceCell.Options.UseBackColor = True
        tt_n6polrio.AppearanceCell.Options.UseTextOptions = True
        tt_n6polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        tt_n6polrio.Caption = "Tipo Riass."
    End Sub

End Class
