Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

    Private Sub InitializeComponentPart5()
        '
        ' tt_n66esist
        '
        Me.tt_n66esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n66esist.OptionsColumn.ReadOnly = True
        Me.tt_n66esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n66esist.Visible = True
        Me.tt_n66esist.VisibleIndex = 67
        Me.tt_n66esist.Width = 150
        '
        ' tt_n67esist
        '
        Me.tt_n67esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n67esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n67esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n67esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n67esist.Caption = "Qta. Fatt."
        Me.tt_n67esist.Enabled = False
        Me.tt_n67esist.FieldName = "tt_n67esist"
        Me.tt_n67esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n67esist.Name = "tt_n67esist"
        Me.tt_n67esist.NTSRepositoryComboBox = Nothing
        Me.tt_n67esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n67esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n67esist.NTSRepositoryItemText = Nothing
        Me.tt_n67esist.OptionsColumn.AllowEdit = False
        Me.tt_n67esist.OptionsColumn.AllowFocus = False
        Me.tt_n67esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n67esist.OptionsColumn.AllowMove = False
        Me.tt_n67esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n67esist.OptionsColumn.ReadOnly = True
        Me.tt_n67esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n67esist.Visible = True
        Me.tt_n67esist.VisibleIndex = 68
        Me.tt_n67esist.Width = 150
        '
        ' tt_n68esist
        '
        Me.tt_n68esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n68esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n68esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n68esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n68esist.Caption = "Qta. Fatt."
        Me.tt_n68esist.Enabled = False
        Me.tt_n68esist.FieldName = "tt_n68esist"
        Me.tt_n68esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n68esist.Name = "tt_n68esist"
        Me.tt_n68esist.NTSRepositoryComboBox = Nothing
        Me.tt_n68esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n68esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n68esist.NTSRepositoryItemText = Nothing
        Me.tt_n68esist.OptionsColumn.AllowEdit = False
        Me.tt_n68esist.OptionsColumn.AllowFocus = False
        Me.tt_n68esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n68esist.OptionsColumn.AllowMove = False
        Me.tt_n68esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n68esist.OptionsColumn.ReadOnly = True
        Me.tt_n68esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n68esist.Visible = True
        Me.tt_n68esist.VisibleIndex = 69
        Me.tt_n68esist.Width = 150
        '
        ' tt_n69esist
        '
        Me.tt_n69esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n69esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n69esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n69esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n69esist.Caption = "Qta. Fatt."
        Me.tt_n69esist.Enabled = False
        Me.tt_n69esist.FieldName = "tt_n69esist"
        Me.tt_n69esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n69esist.Name = "tt_n69esist"
        Me.tt_n69esist.NTSRepositoryComboBox = Nothing
        Me.tt_n69esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n69esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n69esist.NTSRepositoryItemText = Nothing
        Me.tt_n69esist.OptionsColumn.AllowEdit = False
        Me.tt_n69esist.OptionsColumn.AllowFocus = False
        Me.tt_n69esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n69esist.OptionsColumn.AllowMove = False
        Me.tt_n69esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n69esist.OptionsColumn.ReadOnly = True
        Me.tt_n69esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n69esist.Visible = True
        Me.tt_n69esist.VisibleIndex = 70
        Me.tt_n69esist.Width = 150
        '
        ' tt_n70esist
        '
        Me.tt_n70esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n70esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n70esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n70esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n70esist.Caption = "Qta. Fatt."
        Me.tt_n70esist.Enabled = False
        Me.tt_n70esist.FieldName = "tt_n70esist"
        Me.tt_n70esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n70esist.Name = "tt_n70esist"
        Me.tt_n70esist.NTSRepositoryComboBox = Nothing
        Me.tt_n70esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n70esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n70esist.NTSRepositoryItemText = Nothing
        Me.tt_n70esist.OptionsColumn.AllowEdit = False
        Me.tt_n70esist.OptionsColumn.AllowFocus = False
        Me.tt_n70esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n70esist.OptionsColumn.AllowMove = False
        Me.tt_n70esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n70esist.OptionsColumn.ReadOnly = True
        Me.tt_n70esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n70esist.Visible = True
        Me.tt_n70esist.VisibleIndex = 71
        Me.tt_n70esist.Width = 150
        '
        ' tt_n71esist
        '
        Me.tt_n71esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n71esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n71esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n71esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n71esist.Caption = "Qta. Fatt."
        Me.tt_n71esist.Enabled = False
        Me.tt_n71esist.FieldName = "tt_n71esist"
        Me.tt_n71esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n71esist.Name = "tt_n71esist"
        Me.tt_n71esist.NTSRepositoryComboBox = Nothing
        Me.tt_n71esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n71esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n71esist.NTSRepositoryItemText = Nothing
        Me.tt_n71esist.OptionsColumn.AllowEdit = False
        Me.tt_n71esist.OptionsColumn.AllowFocus = False
        Me.tt_n71esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n71esist.OptionsColumn.AllowMove = False
        Me.tt_n71esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n71esist.OptionsColumn.ReadOnly = True
        Me.tt_n71esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n71esist.Visible = True
        Me.tt_n71esist.VisibleIndex = 72
        Me.tt_n71esist.Width = 150
        '
        ' tt_n72esist
        '
        Me.tt_n72esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n72esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n72esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n72esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n72esist.Caption = "Qta. Fatt."
        Me.tt_n72esist.Enabled = False
        Me.tt_n72esist.FieldName = "tt_n72esist"
        Me.tt_n72esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n72esist.Name = "tt_n72esist"
        Me.tt_n72esist.NTSRepositoryComboBox = Nothing
        Me.tt_n72esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n72esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n72esist.NTSRepositoryItemText = Nothing
        Me.tt_n72esist.OptionsColumn.AllowEdit = False
        Me.tt_n72esist.OptionsColumn.AllowFocus = False
        Me.tt_n72esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n72esist.OptionsColumn.AllowMove = False
        Me.tt_n72esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n72esist.OptionsColumn.ReadOnly = True
        Me.tt_n72esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n72esist.Visible = True
        Me.tt_n72esist.VisibleIndex = 73
        Me.tt_n72esist.Width = 150
        '
        ' tt_n73esist
        '
        Me.tt_n73esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n73esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n73esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n73esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n73esist.Caption = "Qta. Fatt."
        Me.tt_n73esist.Enabled = False
        Me.tt_n73esist.FieldName = "tt_n73esist"
        Me.tt_n73esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n73esist.Name = "tt_n73esist"
        Me.tt_n73esist.NTSRepositoryComboBox = Nothing
        Me.tt_n73esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n73esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n73esist.NTSRepositoryItemText = Nothing
        Me.tt_n73esist.OptionsColumn.AllowEdit = False
        Me.tt_n73esist.OptionsColumn.AllowFocus = False
        Me.tt_n73esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n73esist.OptionsColumn.AllowMove = False
        Me.tt_n73esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n73esist.OptionsColumn.ReadOnly = True
        Me.tt_n73esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n73esist.Visible = True
        Me.tt_n73esist.VisibleIndex = 74
        Me.tt_n73esist.Width = 150
        '
        ' tt_n74esist
        '
        Me.tt_n74esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n74esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n74esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n74esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n74esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n74esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n74esist.Caption = "Qta. Fatt."
        Me.tt_n74esist.Enabled = False
        Me.tt_n74esist.FieldName = "tt_n74esist"
        Me.tt_n74esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n74esist.Name = "tt_n74esist"
        Me.tt_n74esist.NTSRepositoryComboBox = Nothing
        Me.tt_n74esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n74esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n74esist.NTSRepositoryItemText = Nothing
        Me.tt_n74esist.OptionsColumn.AllowEdit = False
        Me.tt_n74esist.OptionsColumn.AllowFocus = False
        Me.tt_n74esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n74esist.OptionsColumn.AllowMove = False
        Me.tt_n74esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n74esist.OptionsColumn.ReadOnly = True
        Me.tt_n74esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n74esist.Visible = True
        Me.tt_n74esist.VisibleIndex = 75
        Me.tt_n74esist.Width = 150
        '
        ' tt_n75esist
        '
        Me.tt_n75esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n75esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n75esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n75esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n75esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n75esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n75esist.Caption = "Qta. Fatt."
        Me.tt_n75esist.Enabled = False
        Me.tt_n75esist.FieldName = "tt_n75esist"
        Me.tt_n75esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n75esist.Name = "tt_n75esist"
        Me.tt_n75esist.NTSRepositoryComboBox = Nothing
        Me.tt_n75esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n75esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n75esist.NTSRepositoryItemText = Nothing
        Me.tt_n75esist.OptionsColumn.AllowEdit = False
        Me.tt_n75esist.OptionsColumn.AllowFocus = False
        Me.tt_n75esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n75esist.OptionsColumn.AllowMove = False
        Me.tt_n75esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n75esist.OptionsColumn.ReadOnly = True
        Me.tt_n75esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n75esist.Visible = True
        Me.tt_n75esist.VisibleIndex = 76
        Me.tt_n75esist.Width = 150
        '
        ' tt_n76esist
        '
        Me.tt_n76esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n76esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n76esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n76esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n76esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n76esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n76esist.Caption = "Qta. Fatt."
        Me.tt_n76esist.Enabled = False
        Me.tt_n76esist.FieldName = "tt_n76esist"
        Me.tt_n76esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n76esist.Name = "tt_n76esist"
        Me.tt_n76esist.NTSRepositoryComboBox = Nothing
        Me.tt_n76esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n76esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n76esist.NTSRepositoryItemText = Nothing
        Me.tt_n76esist.OptionsColumn.AllowEdit = False
        Me.tt_n76esist.OptionsColumn.AllowFocus = False
        Me.tt_n76esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n76esist.OptionsColumn.AllowMove = False
        Me.tt_n76esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n76esist.OptionsColumn.ReadOnly = True
        Me.tt_n76esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n76esist.Visible = True
        Me.tt_n76esist.VisibleIndex = 77
        Me.tt_n76esist.Width = 150
        '
        ' tt_n77esist
        '
        Me.tt_n77esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n77esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n77esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n77esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n77esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n77esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n77esist.Caption = "Qta. Fatt."
        Me.tt_n77esist.Enabled = False
        Me.tt_n77esist.FieldName = "tt_n77esist"
        Me.tt_n77esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n77esist.Name = "tt_n77esist"
        Me.tt_n77esist.NTSRepositoryComboBox = Nothing
        Me.tt_n77esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n77esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n77esist.NTSRepositoryItemText = Nothing
        Me.tt_n77esist.OptionsColumn.AllowEdit = False
        Me.tt_n77esist.OptionsColumn.AllowFocus = False
        Me.tt_n77esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n77esist.OptionsColumn.AllowMove = False
        Me.tt_n77esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n77esist.OptionsColumn.ReadOnly = True
        Me.tt_n77esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n77esist.Visible = True
        Me.tt_n77esist.VisibleIndex = 78
        Me.tt_n77esist.Width = 150
        '
        ' tt_n78esist
        '
        Me.tt_n78esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n78esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n78esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n78esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n78esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n78esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n78esist.Caption = "Qta. Fatt."
        Me.tt_n78esist.Enabled = False
        Me.tt_n78esist.FieldName = "tt_n78esist"
        Me.tt_n78esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n78esist.Name = "tt_n78esist"
        Me.tt_n78esist.NTSRepositoryComboBox = Nothing
        Me.tt_n78esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n78esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n78esist.NTSRepositoryItemText = Nothing
        Me.tt_n78esist.OptionsColumn.AllowEdit = False
        Me.tt_n78esist.OptionsColumn.AllowFocus = False
        Me.tt_n78esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n78esist.OptionsColumn.AllowMove = False
        Me.tt_n78esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n78esist.OptionsColumn.ReadOnly = True
        Me.tt_n78esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n78esist.Visible = True
        Me.tt_n78esist.VisibleIndex = 79
        Me.tt_n78esist.Width = 150
        '
        ' tt_n79esist
        '
        Me.tt_n79esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n79esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n79esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n79esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n79esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n79esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n79esist.Caption = "Qta. Fatt."
        Me.tt_n79esist.Enabled = False
        Me.tt_n79esist.FieldName = "tt_n79esist"
        Me.tt_n79esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n79esist.Name = "tt_n79esist"
        Me.tt_n79esist.NTSRepositoryComboBox = Nothing
        Me.tt_n79esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n79esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n79esist.NTSRepositoryItemText = Nothing
        Me.tt_n79esist.OptionsColumn.AllowEdit = False
        Me.tt_n79esist.OptionsColumn.AllowFocus = False
        Me.tt_n79esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n79esist.OptionsColumn.AllowMove = False
        Me.tt_n79esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n79esist.OptionsColumn.ReadOnly = True
        Me.tt_n79esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n79esist.Visible = True
        Me.tt_n79esist.VisibleIndex = 80
        Me.tt_n79esist.Width = 150
        '
        ' tt_n80esist
        '
        Me.tt_n80esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n80esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n80esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n80esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n80esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n80esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n80esist.Caption = "Qta. Fatt."
        Me.tt_n80esist.Enabled = False
        Me.tt_n80esist.FieldName = "tt_n80esist"
        Me.tt_n80esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n80esist.Name = "tt_n80esist"
        Me.tt_n80esist.NTSRepositoryComboBox = Nothing
        Me.tt_n80esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n80esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n80esist.NTSRepositoryItemText = Nothing
        Me.tt_n80esist.OptionsColumn.AllowEdit = False
        Me.tt_n80esist.OptionsColumn.AllowFocus = False
        Me.tt_n80esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n80esist.OptionsColumn.AllowMove = False
        Me.tt_n80esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n80esist.OptionsColumn.ReadOnly = True
        Me.tt_n80esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n80esist.Visible = True
        Me.tt_n80esist.VisibleIndex = 81
        Me.tt_n80esist.Width = 150
        '
        ' tt_n81esist
        '
        Me.tt_n81esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n81esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n81esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n81esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n81esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n81esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n81esist.Caption = "Qta. Fatt."
        Me.tt_n81esist.Enabled = False
        Me.tt_n81esist.FieldName = "tt_n81esist"
        Me.tt_n81esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n81esist.Name = "tt_n81esist"
        Me.tt_n81esist.NTSRepositoryComboBox = Nothing
        Me.tt_n81esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n81esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n81esist.NTSRepositoryItemText = Nothing
        Me.tt_n81esist.OptionsColumn.AllowEdit = False
        Me.tt_n81esist.OptionsColumn.AllowFocus = False
        Me.tt_n81esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n81esist.OptionsColumn.AllowMove = False
        Me.tt_n81esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n81esist.OptionsColumn.ReadOnly = True
        Me.tt_n81esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n81esist.Visible = True
        Me.tt_n81esist.VisibleIndex = 82
        Me.tt_n81esist.Width = 150
        '
        ' tt_n82esist
        '
        Me.tt_n82esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n82esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n82esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n82esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n82esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n82esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n82esist.Caption = "Qta. Fatt."
        Me.tt_n82esist.Enabled = False
        Me.tt_n82esist.FieldName = "tt_n82esist"
        Me.tt_n82esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n82esist.Name = "tt_n82esist"
        Me.tt_n82esist.NTSRepositoryComboBox = Nothing
        Me.tt_n82esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n82esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n82esist.NTSRepositoryItemText = Nothing
        Me.tt_n82esist.OptionsColumn.AllowEdit = False
        Me.tt_n82esist.OptionsColumn.AllowFocus = False
        Me.tt_n82esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n82esist.OptionsColumn.AllowMove = False
        Me.tt_n82esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n82esist.OptionsColumn.ReadOnly = True
        Me.tt_n82esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n82esist.Visible = True
        Me.tt_n82esist.VisibleIndex = 83
        Me.tt_n82esist.Width = 150
        '
        ' tt_n83esist
        '
        Me.tt_n83esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n83esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n83esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n83esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n83esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n83esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n83esist.Caption = "Qta. Fatt."
        Me.tt_n83esist.Enabled = False
        Me.tt_n83esist.FieldName = "tt_n83esist"
        Me.tt_n83esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n83esist.Name = "tt_n83esist"
        Me.tt_n83esist.NTSRepositoryComboBox = Nothing
        Me.tt_n83esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n83esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n83esist.NTSRepositoryItemText = Nothing
        Me.tt_n83esist.OptionsColumn.AllowEdit = False
        Me.tt_n83esist.OptionsColumn.AllowFocus = False
        Me.tt_n83esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n83esist.OptionsColumn.AllowMove = False
        Me.tt_n83esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n83esist.OptionsColumn.ReadOnly = True
        Me.tt_n83esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n83esist.Visible = True
        Me.tt_n83esist.VisibleIndex = 84
        Me.tt_n83esist.Width = 150
        '
        ' tt_n84esist
        '
        Me.tt_n84esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n84esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n84esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n84esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n84esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n84esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n84esist.Caption = "Qta. Fatt."
        Me.tt_n84esist.Enabled = False
        Me.tt_n84esist.FieldName = "tt_n84esist"
        Me.tt_n84esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n84esist.Name = "tt_n84esist"
        Me.tt_n84esist.NTSRepositoryComboBox = Nothing
        Me.tt_n84esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n84esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n84esist.NTSRepositoryItemText = Nothing
        Me.tt_n84esist.OptionsColumn.AllowEdit = False
        Me.tt_n84esist.OptionsColumn.AllowFocus = False
        Me.tt_n84esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n84esist.OptionsColumn.AllowMove = False
        Me.tt_n84esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n84esist.OptionsColumn.ReadOnly = True
        Me.tt_n84esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n84esist.Visible = True
        Me.tt_n84esist.VisibleIndex = 85
        Me.tt_n84esist.Width = 150
        '
        ' tt_n85esist
        '
        Me.tt_n85esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n85esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n85esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n85esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n85esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n85esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n85esist.Caption = "Qta. Fatt."
        Me.tt_n85esist.Enabled = False
        Me.tt_n85esist.FieldName = "tt_n85esist"
        Me.tt_n85esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n85esist.Name = "tt_n85esist"
        Me.tt_n85esist.NTSRepositoryComboBox = Nothing
        Me.tt_n85esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n85esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n85esist.NTSRepositoryItemText = Nothing
        Me.tt_n85esist.OptionsColumn.AllowEdit = False
        Me.tt_n85esist.OptionsColumn.AllowFocus = False
        Me.tt_n85esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n85esist.OptionsColumn.AllowMove = False
        Me.tt_n85esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n85esist.OptionsColumn.ReadOnly = True
        Me.tt_n85esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n85esist.Visible = True
        Me.tt_n85esist.VisibleIndex = 86
        Me.tt_n85esist.Width = 150
        '
        ' tt_n86esist
        '
        Me.tt_n86esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n86esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n86esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n86esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n86esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n86esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n86esist.Caption = "Qta. Fatt."
        Me.tt_n86esist.Enabled = False
        Me.tt_n86esist.FieldName = "tt_n86esist"
        Me.tt_n86esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n86esist.Name = "tt_n86esist"
        Me.tt_n86esist.NTSRepositoryComboBox = Nothing
        Me.tt_n86esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n86esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n86esist.NTSRepositoryItemText = Nothing
        Me.tt_n86esist.OptionsColumn.AllowEdit = False
        Me.tt_n86esist.OptionsColumn.AllowFocus = False
        Me.tt_n86esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n86esist.OptionsColumn.AllowMove = False
    End Sub

End Class
