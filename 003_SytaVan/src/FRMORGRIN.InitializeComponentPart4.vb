Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart4()
        '
        'tt_n46esist
        '
        Me.tt_n46esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n46esist.OptionsColumn.ReadOnly = True
        Me.tt_n46esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n46esist.Visible = True
        Me.tt_n46esist.VisibleIndex = 47
        Me.tt_n46esist.Width = 150
        '
        'tt_n47esist
        '
        Me.tt_n47esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n47esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n47esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n47esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n47esist.Caption = "Qta. Fatt."
        Me.tt_n47esist.Enabled = False
        Me.tt_n47esist.FieldName = "tt_n47esist"
        Me.tt_n47esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n47esist.Name = "tt_n47esist"
        Me.tt_n47esist.NTSRepositoryComboBox = Nothing
        Me.tt_n47esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n47esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n47esist.NTSRepositoryItemText = Nothing
        Me.tt_n47esist.OptionsColumn.AllowEdit = False
        Me.tt_n47esist.OptionsColumn.AllowFocus = False
        Me.tt_n47esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n47esist.OptionsColumn.AllowMove = False
        Me.tt_n47esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n47esist.OptionsColumn.ReadOnly = True
        Me.tt_n47esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n47esist.Visible = True
        Me.tt_n47esist.VisibleIndex = 48
        Me.tt_n47esist.Width = 150
        '
        'tt_n48esist
        '
        Me.tt_n48esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n48esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n48esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n48esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n48esist.Caption = "Qta. Fatt."
        Me.tt_n48esist.Enabled = False
        Me.tt_n48esist.FieldName = "tt_n48esist"
        Me.tt_n48esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n48esist.Name = "tt_n48esist"
        Me.tt_n48esist.NTSRepositoryComboBox = Nothing
        Me.tt_n48esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n48esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n48esist.NTSRepositoryItemText = Nothing
        Me.tt_n48esist.OptionsColumn.AllowEdit = False
        Me.tt_n48esist.OptionsColumn.AllowFocus = False
        Me.tt_n48esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n48esist.OptionsColumn.AllowMove = False
        Me.tt_n48esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n48esist.OptionsColumn.ReadOnly = True
        Me.tt_n48esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n48esist.Visible = True
        Me.tt_n48esist.VisibleIndex = 49
        Me.tt_n48esist.Width = 150
        '
        'tt_n49esist
        '
        Me.tt_n49esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n49esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n49esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n49esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n49esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n49esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n49esist.Caption = "Qta. Fatt."
        Me.tt_n49esist.Enabled = False
        Me.tt_n49esist.FieldName = "tt_n49esist"
        Me.tt_n49esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n49esist.Name = "tt_n49esist"
        Me.tt_n49esist.NTSRepositoryComboBox = Nothing
        Me.tt_n49esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n49esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n49esist.NTSRepositoryItemText = Nothing
        Me.tt_n49esist.OptionsColumn.AllowEdit = False
        Me.tt_n49esist.OptionsColumn.AllowFocus = False
        Me.tt_n49esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n49esist.OptionsColumn.AllowMove = False
        Me.tt_n49esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n49esist.OptionsColumn.ReadOnly = True
        Me.tt_n49esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n49esist.Visible = True
        Me.tt_n49esist.VisibleIndex = 50
        Me.tt_n49esist.Width = 150
        '
        'tt_n50esist
        '
        Me.tt_n50esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n50esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n50esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n50esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n50esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n50esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n50esist.Caption = "Qta. Fatt."
        Me.tt_n50esist.Enabled = False
        Me.tt_n50esist.FieldName = "tt_n50esist"
        Me.tt_n50esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n50esist.Name = "tt_n50esist"
        Me.tt_n50esist.NTSRepositoryComboBox = Nothing
        Me.tt_n50esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n50esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n50esist.NTSRepositoryItemText = Nothing
        Me.tt_n50esist.OptionsColumn.AllowEdit = False
        Me.tt_n50esist.OptionsColumn.AllowFocus = False
        Me.tt_n50esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n50esist.OptionsColumn.AllowMove = False
        Me.tt_n50esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n50esist.OptionsColumn.ReadOnly = True
        Me.tt_n50esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n50esist.Visible = True
        Me.tt_n50esist.VisibleIndex = 51
        Me.tt_n50esist.Width = 150
        '
        'tt_n51esist
        '
        Me.tt_n51esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n51esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n51esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n51esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n51esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n51esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n51esist.Caption = "Qta. Fatt."
        Me.tt_n51esist.Enabled = False
        Me.tt_n51esist.FieldName = "tt_n51esist"
        Me.tt_n51esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n51esist.Name = "tt_n51esist"
        Me.tt_n51esist.NTSRepositoryComboBox = Nothing
        Me.tt_n51esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n51esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n51esist.NTSRepositoryItemText = Nothing
        Me.tt_n51esist.OptionsColumn.AllowEdit = False
        Me.tt_n51esist.OptionsColumn.AllowFocus = False
        Me.tt_n51esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n51esist.OptionsColumn.AllowMove = False
        Me.tt_n51esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n51esist.OptionsColumn.ReadOnly = True
        Me.tt_n51esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n51esist.Visible = True
        Me.tt_n51esist.VisibleIndex = 52
        Me.tt_n51esist.Width = 150
        '
        'tt_n52esist
        '
        Me.tt_n52esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n52esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n52esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n52esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n52esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n52esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n52esist.Caption = "Qta. Fatt."
        Me.tt_n52esist.Enabled = False
        Me.tt_n52esist.FieldName = "tt_n52esist"
        Me.tt_n52esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n52esist.Name = "tt_n52esist"
        Me.tt_n52esist.NTSRepositoryComboBox = Nothing
        Me.tt_n52esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n52esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n52esist.NTSRepositoryItemText = Nothing
        Me.tt_n52esist.OptionsColumn.AllowEdit = False
        Me.tt_n52esist.OptionsColumn.AllowFocus = False
        Me.tt_n52esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n52esist.OptionsColumn.AllowMove = False
        Me.tt_n52esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n52esist.OptionsColumn.ReadOnly = True
        Me.tt_n52esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n52esist.Visible = True
        Me.tt_n52esist.VisibleIndex = 53
        Me.tt_n52esist.Width = 150
        '
        'tt_n53esist
        '
        Me.tt_n53esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n53esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n53esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n53esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n53esist.Caption = "Qta. Fatt."
        Me.tt_n53esist.Enabled = False
        Me.tt_n53esist.FieldName = "tt_n53esist"
        Me.tt_n53esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n53esist.Name = "tt_n53esist"
        Me.tt_n53esist.NTSRepositoryComboBox = Nothing
        Me.tt_n53esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n53esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n53esist.NTSRepositoryItemText = Nothing
        Me.tt_n53esist.OptionsColumn.AllowEdit = False
        Me.tt_n53esist.OptionsColumn.AllowFocus = False
        Me.tt_n53esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n53esist.OptionsColumn.AllowMove = False
        Me.tt_n53esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n53esist.OptionsColumn.ReadOnly = True
        Me.tt_n53esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n53esist.Visible = True
        Me.tt_n53esist.VisibleIndex = 54
        Me.tt_n53esist.Width = 150
        '
        'tt_n54esist
        '
        Me.tt_n54esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n54esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n54esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n54esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n54esist.Caption = "Qta. Fatt."
        Me.tt_n54esist.Enabled = False
        Me.tt_n54esist.FieldName = "tt_n54esist"
        Me.tt_n54esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n54esist.Name = "tt_n54esist"
        Me.tt_n54esist.NTSRepositoryComboBox = Nothing
        Me.tt_n54esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n54esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n54esist.NTSRepositoryItemText = Nothing
        Me.tt_n54esist.OptionsColumn.AllowEdit = False
        Me.tt_n54esist.OptionsColumn.AllowFocus = False
        Me.tt_n54esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n54esist.OptionsColumn.AllowMove = False
        Me.tt_n54esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n54esist.OptionsColumn.ReadOnly = True
        Me.tt_n54esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n54esist.Visible = True
        Me.tt_n54esist.VisibleIndex = 55
        Me.tt_n54esist.Width = 150
        '
        'tt_n55esist
        '
        Me.tt_n55esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n55esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n55esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n55esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n55esist.Caption = "Qta. Fatt."
        Me.tt_n55esist.Enabled = False
        Me.tt_n55esist.FieldName = "tt_n55esist"
        Me.tt_n55esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n55esist.Name = "tt_n55esist"
        Me.tt_n55esist.NTSRepositoryComboBox = Nothing
        Me.tt_n55esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n55esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n55esist.NTSRepositoryItemText = Nothing
        Me.tt_n55esist.OptionsColumn.AllowEdit = False
        Me.tt_n55esist.OptionsColumn.AllowFocus = False
        Me.tt_n55esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n55esist.OptionsColumn.AllowMove = False
        Me.tt_n55esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n55esist.OptionsColumn.ReadOnly = True
        Me.tt_n55esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n55esist.Visible = True
        Me.tt_n55esist.VisibleIndex = 56
        Me.tt_n55esist.Width = 150
        '
        'tt_n56esist
        '
        Me.tt_n56esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n56esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n56esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n56esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n56esist.Caption = "Qta. Fatt."
        Me.tt_n56esist.Enabled = False
        Me.tt_n56esist.FieldName = "tt_n56esist"
        Me.tt_n56esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n56esist.Name = "tt_n56esist"
        Me.tt_n56esist.NTSRepositoryComboBox = Nothing
        Me.tt_n56esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n56esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n56esist.NTSRepositoryItemText = Nothing
        Me.tt_n56esist.OptionsColumn.AllowEdit = False
        Me.tt_n56esist.OptionsColumn.AllowFocus = False
        Me.tt_n56esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n56esist.OptionsColumn.AllowMove = False
        Me.tt_n56esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n56esist.OptionsColumn.ReadOnly = True
        Me.tt_n56esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n56esist.Visible = True
        Me.tt_n56esist.VisibleIndex = 57
        Me.tt_n56esist.Width = 150
        '
        'tt_n57esist
        '
        Me.tt_n57esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n57esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n57esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n57esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n57esist.Caption = "Qta. Fatt."
        Me.tt_n57esist.Enabled = False
        Me.tt_n57esist.FieldName = "tt_n57esist"
        Me.tt_n57esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n57esist.Name = "tt_n57esist"
        Me.tt_n57esist.NTSRepositoryComboBox = Nothing
        Me.tt_n57esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n57esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n57esist.NTSRepositoryItemText = Nothing
        Me.tt_n57esist.OptionsColumn.AllowEdit = False
        Me.tt_n57esist.OptionsColumn.AllowFocus = False
        Me.tt_n57esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n57esist.OptionsColumn.AllowMove = False
        Me.tt_n57esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n57esist.OptionsColumn.ReadOnly = True
        Me.tt_n57esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n57esist.Visible = True
        Me.tt_n57esist.VisibleIndex = 58
        Me.tt_n57esist.Width = 150
        '
        'tt_n58esist
        '
        Me.tt_n58esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n58esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n58esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n58esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n58esist.Caption = "Qta. Fatt."
        Me.tt_n58esist.Enabled = False
        Me.tt_n58esist.FieldName = "tt_n58esist"
        Me.tt_n58esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n58esist.Name = "tt_n58esist"
        Me.tt_n58esist.NTSRepositoryComboBox = Nothing
        Me.tt_n58esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n58esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n58esist.NTSRepositoryItemText = Nothing
        Me.tt_n58esist.OptionsColumn.AllowEdit = False
        Me.tt_n58esist.OptionsColumn.AllowFocus = False
        Me.tt_n58esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n58esist.OptionsColumn.AllowMove = False
        Me.tt_n58esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n58esist.OptionsColumn.ReadOnly = True
        Me.tt_n58esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n58esist.Visible = True
        Me.tt_n58esist.VisibleIndex = 59
        Me.tt_n58esist.Width = 150
        '
        'tt_n59esist
        '
        Me.tt_n59esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n59esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n59esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n59esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n59esist.Caption = "Qta. Fatt."
        Me.tt_n59esist.Enabled = False
        Me.tt_n59esist.FieldName = "tt_n59esist"
        Me.tt_n59esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n59esist.Name = "tt_n59esist"
        Me.tt_n59esist.NTSRepositoryComboBox = Nothing
        Me.tt_n59esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n59esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n59esist.NTSRepositoryItemText = Nothing
        Me.tt_n59esist.OptionsColumn.AllowEdit = False
        Me.tt_n59esist.OptionsColumn.AllowFocus = False
        Me.tt_n59esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n59esist.OptionsColumn.AllowMove = False
        Me.tt_n59esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n59esist.OptionsColumn.ReadOnly = True
        Me.tt_n59esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n59esist.Visible = True
        Me.tt_n59esist.VisibleIndex = 60
        Me.tt_n59esist.Width = 150
        '
        'tt_n60esist
        '
        Me.tt_n60esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n60esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n60esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n60esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n60esist.Caption = "Qta. Fatt."
        Me.tt_n60esist.Enabled = False
        Me.tt_n60esist.FieldName = "tt_n60esist"
        Me.tt_n60esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n60esist.Name = "tt_n60esist"
        Me.tt_n60esist.NTSRepositoryComboBox = Nothing
        Me.tt_n60esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n60esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n60esist.NTSRepositoryItemText = Nothing
        Me.tt_n60esist.OptionsColumn.AllowEdit = False
        Me.tt_n60esist.OptionsColumn.AllowFocus = False
        Me.tt_n60esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n60esist.OptionsColumn.AllowMove = False
        Me.tt_n60esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n60esist.OptionsColumn.ReadOnly = True
        Me.tt_n60esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n60esist.Visible = True
        Me.tt_n60esist.VisibleIndex = 61
        Me.tt_n60esist.Width = 150
        '
        'tt_n61esist
        '
        Me.tt_n61esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n61esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n61esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n61esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n61esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n61esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n61esist.Caption = "Qta. Fatt."
        Me.tt_n61esist.Enabled = False
        Me.tt_n61esist.FieldName = "tt_n61esist"
        Me.tt_n61esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n61esist.Name = "tt_n61esist"
        Me.tt_n61esist.NTSRepositoryComboBox = Nothing
        Me.tt_n61esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n61esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n61esist.NTSRepositoryItemText = Nothing
        Me.tt_n61esist.OptionsColumn.AllowEdit = False
        Me.tt_n61esist.OptionsColumn.AllowFocus = False
        Me.tt_n61esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n61esist.OptionsColumn.AllowMove = False
        Me.tt_n61esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n61esist.OptionsColumn.ReadOnly = True
        Me.tt_n61esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n61esist.Visible = True
        Me.tt_n61esist.VisibleIndex = 62
        Me.tt_n61esist.Width = 150
        '
        'tt_n62esist
        '
        Me.tt_n62esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n62esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n62esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n62esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n62esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n62esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n62esist.Caption = "Qta. Fatt."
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
        Me.tt_n62esist.VisibleIndex = 63
        Me.tt_n62esist.Width = 150
        '
        'tt_n63esist
        '
        Me.tt_n63esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n63esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n63esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n63esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n63esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n63esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n63esist.Caption = "Qta. Fatt."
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
        Me.tt_n63esist.VisibleIndex = 64
        Me.tt_n63esist.Width = 150
        '
        'tt_n64esist
        '
        Me.tt_n64esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n64esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n64esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n64esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n64esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n64esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n64esist.Caption = "Qta. Fatt."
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
        Me.tt_n64esist.VisibleIndex = 65
        Me.tt_n64esist.Width = 150
        '
        'tt_n65esist
        '
        Me.tt_n65esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n65esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n65esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n65esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n65esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n65esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n65esist.Caption = "Qta. Fatt."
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
        Me.tt_n65esist.VisibleIndex = 66
        Me.tt_n65esist.Width = 150
        '
        'tt_n66esist
        '
        Me.tt_n66esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n66esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n66esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n66esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n66esist.Caption = "Qta. Fatt."
        Me.tt_n66esist.Enabled = False
        Me.tt_n66esist.FieldName = "tt_n66esist"
        Me.tt_n66esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n66esist.Name = "tt_n66esist"
        Me.tt_n66esist.NTSRepositoryComboBox = Nothing
        Me.tt_n66esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n66esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n66esist.NTSRepositoryItemText = Nothing
        Me.tt_n66esist.OptionsColumn.AllowEdit = False
        Me.tt_n66esist.OptionsColumn.AllowFocus = False
        Me.tt_n66esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n66esist.OptionsColumn.AllowMove = False
    End Sub

End Class
