Partial Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

#Region "Component Designer generated code"

    Private Sub InitializeComponentPart2()
        Me.tt_n6esist.OptionsColumn.AllowMove = False
        Me.tt_n6esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n6esist.OptionsColumn.ReadOnly = True
        Me.tt_n6esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n6esist.Visible = True
        Me.tt_n6esist.VisibleIndex = 7
        Me.tt_n6esist.Width = 150
        '
        'tt_n7esist
        '
        Me.tt_n7esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n7esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n7esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n7esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n7esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n7esist.Caption = "Qta. Fatt."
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
        Me.tt_n7esist.VisibleIndex = 8
        Me.tt_n7esist.Width = 150
        '
        'tt_n8esist
        '
        Me.tt_n8esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n8esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n8esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n8esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n8esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n8esist.Caption = "Qta. Fatt."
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
        Me.tt_n8esist.VisibleIndex = 9
        Me.tt_n8esist.Width = 150
        '
        'tt_n9esist
        '
        Me.tt_n9esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n9esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n9esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n9esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n9esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n9esist.Caption = "Qta. Fatt."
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
        Me.tt_n9esist.VisibleIndex = 10
        Me.tt_n9esist.Width = 150
        '
        'tt_n10esist
        '
        Me.tt_n10esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n10esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n10esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n10esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n10esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n10esist.Caption = "Qta. Fatt."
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
        Me.tt_n10esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n10esist.OptionsColumn.ReadOnly = True
        Me.tt_n10esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n10esist.Visible = True
        Me.tt_n10esist.VisibleIndex = 11
        Me.tt_n10esist.Width = 150
        '
        'tt_n11esist
        '
        Me.tt_n11esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n11esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n11esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n11esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n11esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n11esist.Caption = "Qta. Fatt."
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
        Me.tt_n11esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n11esist.OptionsColumn.AllowMove = False
        Me.tt_n11esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n11esist.OptionsColumn.ReadOnly = True
        Me.tt_n11esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n11esist.Visible = True
        Me.tt_n11esist.VisibleIndex = 12
        Me.tt_n11esist.Width = 150
        '
        'tt_n12esist
        '
        Me.tt_n12esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n12esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n12esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n12esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n12esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n12esist.Caption = "Qta. Fatt."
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
        Me.tt_n12esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n12esist.OptionsColumn.AllowMove = False
        Me.tt_n12esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n12esist.OptionsColumn.ReadOnly = True
        Me.tt_n12esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n12esist.Visible = True
        Me.tt_n12esist.VisibleIndex = 13
        Me.tt_n12esist.Width = 150
        '
        'tt_n13esist
        '
        Me.tt_n13esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n13esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n13esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n13esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n13esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n13esist.Caption = "Qta. Fatt."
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
        Me.tt_n13esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n13esist.OptionsColumn.AllowMove = False
        Me.tt_n13esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n13esist.OptionsColumn.ReadOnly = True
        Me.tt_n13esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n13esist.Visible = True
        Me.tt_n13esist.VisibleIndex = 14
        Me.tt_n13esist.Width = 150
        '
        'tt_n14esist
        '
        Me.tt_n14esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n14esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n14esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n14esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n14esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n14esist.Caption = "Qta. Fatt."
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
        Me.tt_n14esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n14esist.OptionsColumn.AllowMove = False
        Me.tt_n14esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n14esist.OptionsColumn.ReadOnly = True
        Me.tt_n14esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n14esist.Visible = True
        Me.tt_n14esist.VisibleIndex = 15
        Me.tt_n14esist.Width = 150
        '
        'tt_n15esist
        '
        Me.tt_n15esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n15esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n15esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n15esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n15esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n15esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n15esist.Caption = "Qta. Fatt."
        Me.tt_n15esist.Enabled = False
        Me.tt_n15esist.FieldName = "tt_n15esist"
        Me.tt_n15esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n15esist.Name = "tt_n15esist"
        Me.tt_n15esist.NTSRepositoryComboBox = Nothing
        Me.tt_n15esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n15esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n15esist.NTSRepositoryItemText = Nothing
        Me.tt_n15esist.OptionsColumn.AllowEdit = False
        Me.tt_n15esist.OptionsColumn.AllowFocus = False
        Me.tt_n15esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n15esist.OptionsColumn.AllowMove = False
        Me.tt_n15esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n15esist.OptionsColumn.ReadOnly = True
        Me.tt_n15esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n15esist.Visible = True
        Me.tt_n15esist.VisibleIndex = 16
        Me.tt_n15esist.Width = 150
        '
        'tt_n16esist
        '
        Me.tt_n16esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n16esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n16esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n16esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n16esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n16esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n16esist.Caption = "Qta. Fatt."
        Me.tt_n16esist.Enabled = False
        Me.tt_n16esist.FieldName = "tt_n16esist"
        Me.tt_n16esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n16esist.Name = "tt_n16esist"
        Me.tt_n16esist.NTSRepositoryComboBox = Nothing
        Me.tt_n16esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n16esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n16esist.NTSRepositoryItemText = Nothing
        Me.tt_n16esist.OptionsColumn.AllowEdit = False
        Me.tt_n16esist.OptionsColumn.AllowFocus = False
        Me.tt_n16esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n16esist.OptionsColumn.AllowMove = False
        Me.tt_n16esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n16esist.OptionsColumn.ReadOnly = True
        Me.tt_n16esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n16esist.Visible = True
        Me.tt_n16esist.VisibleIndex = 17
        Me.tt_n16esist.Width = 150
        '
        'tt_n17esist
        '
        Me.tt_n17esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n17esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n17esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n17esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n17esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n17esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n17esist.Caption = "Qta. Fatt."
        Me.tt_n17esist.Enabled = False
        Me.tt_n17esist.FieldName = "tt_n17esist"
        Me.tt_n17esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n17esist.Name = "tt_n17esist"
        Me.tt_n17esist.NTSRepositoryComboBox = Nothing
        Me.tt_n17esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n17esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n17esist.NTSRepositoryItemText = Nothing
        Me.tt_n17esist.OptionsColumn.AllowEdit = False
        Me.tt_n17esist.OptionsColumn.AllowFocus = False
        Me.tt_n17esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n17esist.OptionsColumn.AllowMove = False
        Me.tt_n17esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n17esist.OptionsColumn.ReadOnly = True
        Me.tt_n17esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n17esist.Visible = True
        Me.tt_n17esist.VisibleIndex = 18
        Me.tt_n17esist.Width = 150
        '
        'tt_n18esist
        '
        Me.tt_n18esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n18esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n18esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n18esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n18esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n18esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n18esist.Caption = "Qta. Fatt."
        Me.tt_n18esist.Enabled = False
        Me.tt_n18esist.FieldName = "tt_n18esist"
        Me.tt_n18esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n18esist.Name = "tt_n18esist"
        Me.tt_n18esist.NTSRepositoryComboBox = Nothing
        Me.tt_n18esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n18esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n18esist.NTSRepositoryItemText = Nothing
        Me.tt_n18esist.OptionsColumn.AllowEdit = False
        Me.tt_n18esist.OptionsColumn.AllowFocus = False
        Me.tt_n18esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n18esist.OptionsColumn.AllowMove = False
        Me.tt_n18esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n18esist.OptionsColumn.ReadOnly = True
        Me.tt_n18esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n18esist.Visible = True
        Me.tt_n18esist.VisibleIndex = 19
        Me.tt_n18esist.Width = 150
        '
        'tt_n19esist
        '
        Me.tt_n19esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n19esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n19esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n19esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n19esist.Caption = "Qta. Fatt."
        Me.tt_n19esist.Enabled = False
        Me.tt_n19esist.FieldName = "tt_n19esist"
        Me.tt_n19esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n19esist.Name = "tt_n19esist"
        Me.tt_n19esist.NTSRepositoryComboBox = Nothing
        Me.tt_n19esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n19esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n19esist.NTSRepositoryItemText = Nothing
        Me.tt_n19esist.OptionsColumn.AllowEdit = False
        Me.tt_n19esist.OptionsColumn.AllowFocus = False
        Me.tt_n19esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n19esist.OptionsColumn.AllowMove = False
        Me.tt_n19esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n19esist.OptionsColumn.ReadOnly = True
        Me.tt_n19esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n19esist.Visible = True
        Me.tt_n19esist.VisibleIndex = 20
        Me.tt_n19esist.Width = 150
        '
        'tt_n20esist
        '
        Me.tt_n20esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n20esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n20esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n20esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n20esist.Caption = "Qta. Fatt."
        Me.tt_n20esist.Enabled = False
        Me.tt_n20esist.FieldName = "tt_n20esist"
        Me.tt_n20esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n20esist.Name = "tt_n20esist"
        Me.tt_n20esist.NTSRepositoryComboBox = Nothing
        Me.tt_n20esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n20esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n20esist.NTSRepositoryItemText = Nothing
        Me.tt_n20esist.OptionsColumn.AllowEdit = False
        Me.tt_n20esist.OptionsColumn.AllowFocus = False
        Me.tt_n20esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n20esist.OptionsColumn.AllowMove = False
        Me.tt_n20esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n20esist.OptionsColumn.ReadOnly = True
        Me.tt_n20esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n20esist.Visible = True
        Me.tt_n20esist.VisibleIndex = 21
        Me.tt_n20esist.Width = 150
        '
        'tt_n21esist
        '
        Me.tt_n21esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n21esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n21esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n21esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n21esist.Caption = "Qta. Fatt."
        Me.tt_n21esist.Enabled = False
        Me.tt_n21esist.FieldName = "tt_n21esist"
        Me.tt_n21esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n21esist.Name = "tt_n21esist"
        Me.tt_n21esist.NTSRepositoryComboBox = Nothing
        Me.tt_n21esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n21esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n21esist.NTSRepositoryItemText = Nothing
        Me.tt_n21esist.OptionsColumn.AllowEdit = False
        Me.tt_n21esist.OptionsColumn.AllowFocus = False
        Me.tt_n21esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n21esist.OptionsColumn.AllowMove = False
        Me.tt_n21esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n21esist.OptionsColumn.ReadOnly = True
        Me.tt_n21esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n21esist.Visible = True
        Me.tt_n21esist.VisibleIndex = 22
        Me.tt_n21esist.Width = 150
        '
        'tt_n22esist
        '
        Me.tt_n22esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n22esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n22esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n22esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n22esist.Caption = "Qta. Fatt."
        Me.tt_n22esist.Enabled = False
        Me.tt_n22esist.FieldName = "tt_n22esist"
        Me.tt_n22esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n22esist.Name = "tt_n22esist"
        Me.tt_n22esist.NTSRepositoryComboBox = Nothing
        Me.tt_n22esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n22esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n22esist.NTSRepositoryItemText = Nothing
        Me.tt_n22esist.OptionsColumn.AllowEdit = False
        Me.tt_n22esist.OptionsColumn.AllowFocus = False
        Me.tt_n22esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n22esist.OptionsColumn.AllowMove = False
        Me.tt_n22esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n22esist.OptionsColumn.ReadOnly = True
        Me.tt_n22esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n22esist.Visible = True
        Me.tt_n22esist.VisibleIndex = 23
        Me.tt_n22esist.Width = 150
        '
        'tt_n23esist
        '
        Me.tt_n23esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n23esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n23esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n23esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n23esist.Caption = "Qta. Fatt."
        Me.tt_n23esist.Enabled = False
        Me.tt_n23esist.FieldName = "tt_n23esist"
        Me.tt_n23esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n23esist.Name = "tt_n23esist"
        Me.tt_n23esist.NTSRepositoryComboBox = Nothing
        Me.tt_n23esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n23esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n23esist.NTSRepositoryItemText = Nothing
        Me.tt_n23esist.OptionsColumn.AllowEdit = False
        Me.tt_n23esist.OptionsColumn.AllowFocus = False
        Me.tt_n23esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n23esist.OptionsColumn.AllowMove = False
        Me.tt_n23esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n23esist.OptionsColumn.ReadOnly = True
        Me.tt_n23esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n23esist.Visible = True
        Me.tt_n23esist.VisibleIndex = 24
        Me.tt_n23esist.Width = 150
        '
        'tt_n24esist
        '
        Me.tt_n24esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n24esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n24esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n24esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n24esist.Caption = "Qta. Fatt."
        Me.tt_n24esist.Enabled = False
        Me.tt_n24esist.FieldName = "tt_n24esist"
        Me.tt_n24esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n24esist.Name = "tt_n24esist"
        Me.tt_n24esist.NTSRepositoryComboBox = Nothing
        Me.tt_n24esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n24esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n24esist.NTSRepositoryItemText = Nothing
        Me.tt_n24esist.OptionsColumn.AllowEdit = False
        Me.tt_n24esist.OptionsColumn.AllowFocus = False
        Me.tt_n24esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n24esist.OptionsColumn.AllowMove = False
        Me.tt_n24esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n24esist.OptionsColumn.ReadOnly = True
        Me.tt_n24esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n24esist.Visible = True
        Me.tt_n24esist.VisibleIndex = 25
        Me.tt_n24esist.Width = 150
        '
        'tt_n25esist
        '
        Me.tt_n25esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n25esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n25esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n25esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n25esist.Caption = "Qta. Fatt."
        Me.tt_n25esist.Enabled = False
        Me.tt_n25esist.FieldName = "tt_n25esist"
        Me.tt_n25esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n25esist.Name = "tt_n25esist"
        Me.tt_n25esist.NTSRepositoryComboBox = Nothing
        Me.tt_n25esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n25esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n25esist.NTSRepositoryItemText = Nothing
        Me.tt_n25esist.OptionsColumn.AllowEdit = False
        Me.tt_n25esist.OptionsColumn.AllowFocus = False
        Me.tt_n25esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n25esist.OptionsColumn.AllowMove = False
        Me.tt_n25esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n25esist.OptionsColumn.ReadOnly = True
        Me.tt_n25esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n25esist.Visible = True
        Me.tt_n25esist.VisibleIndex = 26
        Me.tt_n25esist.Width = 150
        '
        'tt_n26esist
        '
        Me.tt_n26esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n26esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n26esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n26esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n26esist.Caption = "Qta. Fatt."
        Me.tt_n26esist.Enabled = False
        Me.tt_n26esist.FieldName = "tt_n26esist"
        Me.tt_n26esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n26esist.Name = "tt_n26esist"
        Me.tt_n26esist.NTSRepositoryComboBox = Nothing
        Me.tt_n26esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n26esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n26esist.NTSRepositoryItemText = Nothing
        Me.tt_n26esist.OptionsColumn.AllowEdit = False
        Me.tt_n26esist.OptionsColumn.AllowFocus = False
        Me.tt_n26esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n26esist.OptionsColumn.AllowMove = False
    End Sub

#End Region

End Class
