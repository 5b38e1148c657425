Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region " Windows Form Designer generated code "

    Private Sub InitializeComponentPart5()
        'tt_n10esist
        '
        Me.tt_n10esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n10esist.OptionsColumn.ReadOnly = True
        Me.tt_n10esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n10esist.Visible = True
        Me.tt_n10esist.VisibleIndex = 54
        '
        'tt_n10vend
        '
        Me.tt_n10vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n10vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n10vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n10vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n10vend.Caption = "Venduto"
        Me.tt_n10vend.Enabled = False
        Me.tt_n10vend.FieldName = "tt_n10vend"
        Me.tt_n10vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n10vend.Name = "tt_n10vend"
        Me.tt_n10vend.NTSRepositoryComboBox = Nothing
        Me.tt_n10vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n10vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n10vend.NTSRepositoryItemText = Nothing
        Me.tt_n10vend.OptionsColumn.AllowEdit = False
        Me.tt_n10vend.OptionsColumn.AllowFocus = False
        Me.tt_n10vend.OptionsColumn.AllowMove = False
        Me.tt_n10vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n10vend.OptionsColumn.ReadOnly = True
        Me.tt_n10vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n10vend.Visible = True
        Me.tt_n10vend.VisibleIndex = 55
        '
        'tt_n10quant
        '
        Me.tt_n10quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n10quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n10quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n10quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n10quant.Caption = "Qtà Riass."
        Me.tt_n10quant.Enabled = True
        Me.tt_n10quant.FieldName = "tt_n10quant"
        Me.tt_n10quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n10quant.Name = "tt_n10quant"
        Me.tt_n10quant.NTSRepositoryComboBox = Nothing
        Me.tt_n10quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n10quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n10quant.NTSRepositoryItemText = Nothing
        Me.tt_n10quant.OptionsColumn.AllowMove = False
        Me.tt_n10quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n10quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n10quant.Visible = True
        Me.tt_n10quant.VisibleIndex = 56
        '
        'tt_n11descr
        '
        Me.tt_n11descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n11descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n11descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n11descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n11descr.Caption = "tt_n11descr"
        Me.tt_n11descr.Enabled = False
        Me.tt_n11descr.FieldName = "tt_n11descr"
        Me.tt_n11descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n11descr.Name = "tt_n11descr"
        Me.tt_n11descr.NTSRepositoryComboBox = Nothing
        Me.tt_n11descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n11descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n11descr.NTSRepositoryItemText = Nothing
        Me.tt_n11descr.OptionsColumn.AllowEdit = False
        Me.tt_n11descr.OptionsColumn.AllowFocus = False
        Me.tt_n11descr.OptionsColumn.AllowMove = False
        Me.tt_n11descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n11descr.OptionsColumn.ReadOnly = True
        Me.tt_n11descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n11descr.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.tt_n11descr.Visible = True
        Me.tt_n11descr.VisibleIndex = 57
        '
        'tt_n11polrio
        '
        Me.tt_n11polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n11polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n11polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n11polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n11polrio.Caption = "Tipo Riass."
        Me.tt_n11polrio.Enabled = False
        Me.tt_n11polrio.FieldName = "tt_n11polrio"
        Me.tt_n11polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n11polrio.Name = "tt_n11polrio"
        Me.tt_n11polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n11polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n11polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n11polrio.NTSRepositoryItemText = Nothing
        Me.tt_n11polrio.OptionsColumn.AllowEdit = False
        Me.tt_n11polrio.OptionsColumn.AllowFocus = False
        Me.tt_n11polrio.OptionsColumn.AllowMove = False
        Me.tt_n11polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n11polrio.OptionsColumn.ReadOnly = True
        Me.tt_n11polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n11polrio.Visible = True
        Me.tt_n11polrio.VisibleIndex = 58
        '
        'tt_n11esist
        '
        Me.tt_n11esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n11esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n11esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n11esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n11esist.Caption = "Giacenza"
        Me.tt_n11esist.Enabled = False
        Me.tt_n11esist.FieldName = "tt_n11esist"
        Me.tt_n11esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n11esist.Name = "tt_n11esist"
        Me.tt_n11esist.NTSRepositoryComboBox = Nothing
        Me.tt_n11esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n11esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n11esist.NTSRepositoryItemText = Nothing
        Me.tt_n11esist.OptionsColumn.AllowEdit = False
        Me.tt_n11esist.OptionsColumn.AllowFocus = False
        Me.tt_n11esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n11esist.OptionsColumn.AllowMove = False
        Me.tt_n11esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n11esist.OptionsColumn.ReadOnly = True
        Me.tt_n11esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n11esist.Visible = True
        Me.tt_n11esist.VisibleIndex = 59
        '
        'tt_n11vend
        '
        Me.tt_n11vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n11vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n11vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n11vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n11vend.Caption = "Venduto"
        Me.tt_n11vend.Enabled = False
        Me.tt_n11vend.FieldName = "tt_n11vend"
        Me.tt_n11vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n11vend.Name = "tt_n11vend"
        Me.tt_n11vend.NTSRepositoryComboBox = Nothing
        Me.tt_n11vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n11vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n11vend.NTSRepositoryItemText = Nothing
        Me.tt_n11vend.OptionsColumn.AllowEdit = False
        Me.tt_n11vend.OptionsColumn.AllowFocus = False
        Me.tt_n11vend.OptionsColumn.AllowMove = False
        Me.tt_n11vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n11vend.OptionsColumn.ReadOnly = True
        Me.tt_n11vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n11vend.Visible = True
        Me.tt_n11vend.VisibleIndex = 60
        '
        'tt_n11quant
        '
        Me.tt_n11quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n11quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n11quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n11quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n11quant.Caption = "Qtà Riass."
        Me.tt_n11quant.Enabled = True
        Me.tt_n11quant.FieldName = "tt_n11quant"
        Me.tt_n11quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n11quant.Name = "tt_n11quant"
        Me.tt_n11quant.NTSRepositoryComboBox = Nothing
        Me.tt_n11quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n11quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n11quant.NTSRepositoryItemText = Nothing
        Me.tt_n11quant.OptionsColumn.AllowMove = False
        Me.tt_n11quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n11quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n11quant.Visible = True
        Me.tt_n11quant.VisibleIndex = 61
        '
        'tt_n12descr
        '
        Me.tt_n12descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n12descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n12descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n12descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n12descr.Caption = "tt_n12descr"
        Me.tt_n12descr.Enabled = False
        Me.tt_n12descr.FieldName = "tt_n12descr"
        Me.tt_n12descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n12descr.Name = "tt_n12descr"
        Me.tt_n12descr.NTSRepositoryComboBox = Nothing
        Me.tt_n12descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n12descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n12descr.NTSRepositoryItemText = Nothing
        Me.tt_n12descr.OptionsColumn.AllowEdit = False
        Me.tt_n12descr.OptionsColumn.AllowFocus = False
        Me.tt_n12descr.OptionsColumn.AllowMove = False
        Me.tt_n12descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n12descr.OptionsColumn.ReadOnly = True
        Me.tt_n12descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n12descr.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.tt_n12descr.Visible = True
        Me.tt_n12descr.VisibleIndex = 62
        '
        'tt_n12polrio
        '
        Me.tt_n12polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n12polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n12polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n12polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n12polrio.Caption = "Tipo Riass."
        Me.tt_n12polrio.Enabled = False
        Me.tt_n12polrio.FieldName = "tt_n12polrio"
        Me.tt_n12polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n12polrio.Name = "tt_n12polrio"
        Me.tt_n12polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n12polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n12polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n12polrio.NTSRepositoryItemText = Nothing
        Me.tt_n12polrio.OptionsColumn.AllowEdit = False
        Me.tt_n12polrio.OptionsColumn.AllowFocus = False
        Me.tt_n12polrio.OptionsColumn.AllowMove = False
        Me.tt_n12polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n12polrio.OptionsColumn.ReadOnly = True
        Me.tt_n12polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n12polrio.Visible = True
        Me.tt_n12polrio.VisibleIndex = 63
        '
        'tt_n12esist
        '
        Me.tt_n12esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n12esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n12esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n12esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n12esist.Caption = "Giacenza"
        Me.tt_n12esist.Enabled = False
        Me.tt_n12esist.FieldName = "tt_n12esist"
        Me.tt_n12esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n12esist.Name = "tt_n12esist"
        Me.tt_n12esist.NTSRepositoryComboBox = Nothing
        Me.tt_n12esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n12esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n12esist.NTSRepositoryItemText = Nothing
        Me.tt_n12esist.OptionsColumn.AllowEdit = False
        Me.tt_n12esist.OptionsColumn.AllowFocus = False
        Me.tt_n12esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n12esist.OptionsColumn.AllowMove = False
        Me.tt_n12esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n12esist.OptionsColumn.ReadOnly = True
        Me.tt_n12esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n12esist.Visible = True
        Me.tt_n12esist.VisibleIndex = 64
        '
        'tt_n12vend
        '
        Me.tt_n12vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n12vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n12vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n12vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n12vend.Caption = "Venduto"
        Me.tt_n12vend.Enabled = False
        Me.tt_n12vend.FieldName = "tt_n12vend"
        Me.tt_n12vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n12vend.Name = "tt_n12vend"
        Me.tt_n12vend.NTSRepositoryComboBox = Nothing
        Me.tt_n12vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n12vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n12vend.NTSRepositoryItemText = Nothing
        Me.tt_n12vend.OptionsColumn.AllowEdit = False
        Me.tt_n12vend.OptionsColumn.AllowFocus = False
        Me.tt_n12vend.OptionsColumn.AllowMove = False
        Me.tt_n12vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n12vend.OptionsColumn.ReadOnly = True
        Me.tt_n12vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n12vend.Visible = True
        Me.tt_n12vend.VisibleIndex = 65
        '
        'tt_n12quant
        '
        Me.tt_n12quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n12quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n12quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n12quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n12quant.Caption = "Qtà Riass."
        Me.tt_n12quant.Enabled = True
        Me.tt_n12quant.FieldName = "tt_n12quant"
        Me.tt_n12quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n12quant.Name = "tt_n12quant"
        Me.tt_n12quant.NTSRepositoryComboBox = Nothing
        Me.tt_n12quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n12quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n12quant.NTSRepositoryItemText = Nothing
        Me.tt_n12quant.OptionsColumn.AllowMove = False
        Me.tt_n12quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n12quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n12quant.Visible = True
        Me.tt_n12quant.VisibleIndex = 66
        '
        'tt_n13descr
        '
        Me.tt_n13descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n13descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n13descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n13descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n13descr.Caption = "tt_n13descr"
        Me.tt_n13descr.Enabled = False
        Me.tt_n13descr.FieldName = "tt_n13descr"
        Me.tt_n13descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n13descr.Name = "tt_n13descr"
        Me.tt_n13descr.NTSRepositoryComboBox = Nothing
        Me.tt_n13descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n13descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n13descr.NTSRepositoryItemText = Nothing
        Me.tt_n13descr.OptionsColumn.AllowEdit = False
        Me.tt_n13descr.OptionsColumn.AllowFocus = False
        Me.tt_n13descr.OptionsColumn.AllowMove = False
        Me.tt_n13descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n13descr.OptionsColumn.ReadOnly = True
        Me.tt_n13descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n13descr.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.tt_n13descr.Visible = True
        Me.tt_n13descr.VisibleIndex = 67
        '
        'tt_n13polrio
        '
        Me.tt_n13polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n13polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n13polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n13polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n13polrio.Caption = "Tipo Riass."
        Me.tt_n13polrio.Enabled = False
        Me.tt_n13polrio.FieldName = "tt_n13polrio"
        Me.tt_n13polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n13polrio.Name = "tt_n13polrio"
        Me.tt_n13polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n13polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n13polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n13polrio.NTSRepositoryItemText = Nothing
        Me.tt_n13polrio.OptionsColumn.AllowEdit = False
        Me.tt_n13polrio.OptionsColumn.AllowFocus = False
        Me.tt_n13polrio.OptionsColumn.AllowMove = False
        Me.tt_n13polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n13polrio.OptionsColumn.ReadOnly = True
        Me.tt_n13polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n13polrio.Visible = True
        Me.tt_n13polrio.VisibleIndex = 68
        '
        'tt_n13esist
        '
        Me.tt_n13esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n13esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n13esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n13esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n13esist.Caption = "Giacenza"
        Me.tt_n13esist.Enabled = False
        Me.tt_n13esist.FieldName = "tt_n13esist"
        Me.tt_n13esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n13esist.Name = "tt_n13esist"
        Me.tt_n13esist.NTSRepositoryComboBox = Nothing
        Me.tt_n13esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n13esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n13esist.NTSRepositoryItemText = Nothing
        Me.tt_n13esist.OptionsColumn.AllowEdit = False
        Me.tt_n13esist.OptionsColumn.AllowFocus = False
        Me.tt_n13esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n13esist.OptionsColumn.AllowMove = False
        Me.tt_n13esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n13esist.OptionsColumn.ReadOnly = True
        Me.tt_n13esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n13esist.Visible = True
        Me.tt_n13esist.VisibleIndex = 69
        '
        'tt_n13vend
        '
        Me.tt_n13vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n13vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n13vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n13vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n13vend.Caption = "Venduto"
        Me.tt_n13vend.Enabled = False
        Me.tt_n13vend.FieldName = "tt_n13vend"
        Me.tt_n13vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n13vend.Name = "tt_n13vend"
        Me.tt_n13vend.NTSRepositoryComboBox = Nothing
        Me.tt_n13vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n13vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n13vend.NTSRepositoryItemText = Nothing
        Me.tt_n13vend.OptionsColumn.AllowEdit = False
        Me.tt_n13vend.OptionsColumn.AllowFocus = False
        Me.tt_n13vend.OptionsColumn.AllowMove = False
        Me.tt_n13vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n13vend.OptionsColumn.ReadOnly = True
        Me.tt_n13vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n13vend.Visible = True
        Me.tt_n13vend.VisibleIndex = 70
        '
        'tt_n13quant
        '
        Me.tt_n13quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n13quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n13quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n13quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n13quant.Caption = "Qtà Riass."
        Me.tt_n13quant.Enabled = True
        Me.tt_n13quant.FieldName = "tt_n13quant"
        Me.tt_n13quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n13quant.Name = "tt_n13quant"
        Me.tt_n13quant.NTSRepositoryComboBox = Nothing
        Me.tt_n13quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n13quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n13quant.NTSRepositoryItemText = Nothing
        Me.tt_n13quant.OptionsColumn.AllowMove = False
        Me.tt_n13quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n13quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n13quant.Visible = True
        Me.tt_n13quant.VisibleIndex = 71
        '
        'tt_n14descr
        '
        Me.tt_n14descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n14descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n14descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n14descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n14descr.Caption = "tt_n14descr"
        Me.tt_n14descr.Enabled = False
        Me.tt_n14descr.FieldName = "tt_n14descr"
        Me.tt_n14descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n14descr.Name = "tt_n14descr"
        Me.tt_n14descr.NTSRepositoryComboBox = Nothing
        Me.tt_n14descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n14descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n14descr.NTSRepositoryItemText = Nothing
        Me.tt_n14descr.OptionsColumn.AllowEdit = False
        Me.tt_n14descr.OptionsColumn.AllowFocus = False
        Me.tt_n14descr.OptionsColumn.AllowMove = False
        Me.tt_n14descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n14descr.OptionsColumn.ReadOnly = True
        Me.tt_n14descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n14descr.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.tt_n14descr.Visible = True
        Me.tt_n14descr.VisibleIndex = 72
        '
        'tt_n14polrio
        '
        Me.tt_n14polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n14polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n14polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n14polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n14polrio.Caption = "Tipo Riass."
        Me.tt_n14polrio.Enabled = False
        Me.tt_n14polrio.FieldName = "tt_n14polrio"
        Me.tt_n14polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n14polrio.Name = "tt_n14polrio"
        Me.tt_n14polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n14polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n14polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n14polrio.NTSRepositoryItemText = Nothing
        Me.tt_n14polrio.OptionsColumn.AllowEdit = False
        Me.tt_n14polrio.OptionsColumn.AllowFocus = False
        Me.tt_n14polrio.OptionsColumn.AllowMove = False
        Me.tt_n14polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n14polrio.OptionsColumn.ReadOnly = True
        Me.tt_n14polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n14polrio.Visible = True
        Me.tt_n14polrio.VisibleIndex = 73
        '
        'tt_n14esist
        '
        Me.tt_n14esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n14esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n14esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n14esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n14esist.Caption = "Giacenza"
        Me.tt_n14esist.Enabled = False
        Me.tt_n14esist.FieldName = "tt_n14esist"
        Me.tt_n14esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n14esist.Name = "tt_n14esist"
        Me.tt_n14esist.NTSRepositoryComboBox = Nothing
        Me.tt_n14esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n14esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n14esist.NTSRepositoryItemText = Nothing
        Me.tt_n14esist.OptionsColumn.AllowEdit = False
        Me.tt_n14esist.OptionsColumn.AllowFocus = False
        Me.tt_n14esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n14esist.OptionsColumn.AllowMove = False
        Me.tt_n14esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n14esist.OptionsColumn.ReadOnly = True
        Me.tt_n14esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n14esist.Visible = True
        Me.tt_n14esist.VisibleIndex = 74
        '
        'tt_n14vend
        '
        Me.tt_n14vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n14vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n14vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n14vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n14vend.Caption = "Venduto"
        Me.tt_n14vend.Enabled = False
        Me.tt_n14vend.FieldName = "tt_n14vend"
        Me.tt_n14vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n14vend.Name = "tt_n14vend"
        Me.tt_n14vend.NTSRepositoryComboBox = Nothing
        Me.tt_n14vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n14vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n14vend.NTSRepositoryItemText = Nothing
        Me.tt_n14vend.OptionsColumn.AllowEdit = False
        Me.tt_n14vend.OptionsColumn.AllowFocus = False
        Me.tt_n14vend.OptionsColumn.AllowMove = False
        Me.tt_n14vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n14vend.OptionsColumn.ReadOnly = True
        Me.tt_n14vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n14vend.Visible = True
        Me.tt_n14vend.VisibleIndex = 75
        '
        'tt_n14quant
        '
        Me.tt_n14quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

#End Region

End Class
