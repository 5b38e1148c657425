Partial Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

    'Nota: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Private Sub InitializeComponentPart7()
        Me.tt_n19descr.FieldName = "tt_n19descr"
        Me.tt_n19descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n19descr.Name = "tt_n19descr"
        Me.tt_n19descr.NTSRepositoryComboBox = Nothing
        Me.tt_n19descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n19descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n19descr.NTSRepositoryItemText = Nothing
        Me.tt_n19descr.OptionsColumn.AllowEdit = False
        Me.tt_n19descr.OptionsColumn.AllowFocus = False
        Me.tt_n19descr.OptionsColumn.AllowMove = False
        Me.tt_n19descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n19descr.OptionsColumn.ReadOnly = True
        Me.tt_n19descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n19descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n19descr.Visible = True
        Me.tt_n19descr.VisibleIndex = 97
        '
        'tt_n19polrio
        '
        Me.tt_n19polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n19polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n19polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n19polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n19polrio.Caption = "Tipo Riass."
        Me.tt_n19polrio.Enabled = False
        Me.tt_n19polrio.FieldName = "tt_n19polrio"
        Me.tt_n19polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n19polrio.Name = "tt_n19polrio"
        Me.tt_n19polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n19polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n19polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n19polrio.NTSRepositoryItemText = Nothing
        Me.tt_n19polrio.OptionsColumn.AllowEdit = False
        Me.tt_n19polrio.OptionsColumn.AllowFocus = False
        Me.tt_n19polrio.OptionsColumn.AllowMove = False
        Me.tt_n19polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n19polrio.OptionsColumn.ReadOnly = True
        Me.tt_n19polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n19polrio.Visible = True
        Me.tt_n19polrio.VisibleIndex = 98
        '
        'tt_n19esist
        '
        Me.tt_n19esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n19esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n19esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n19esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n19esist.Caption = "Giacenza"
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
        Me.tt_n19esist.VisibleIndex = 99
        '
        'tt_n19vend
        '
        Me.tt_n19vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n19vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n19vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n19vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n19vend.Caption = "Venduto"
        Me.tt_n19vend.Enabled = False
        Me.tt_n19vend.FieldName = "tt_n19vend"
        Me.tt_n19vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n19vend.Name = "tt_n19vend"
        Me.tt_n19vend.NTSRepositoryComboBox = Nothing
        Me.tt_n19vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n19vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n19vend.NTSRepositoryItemText = Nothing
        Me.tt_n19vend.OptionsColumn.AllowEdit = False
        Me.tt_n19vend.OptionsColumn.AllowFocus = False
        Me.tt_n19vend.OptionsColumn.AllowMove = False
        Me.tt_n19vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n19vend.OptionsColumn.ReadOnly = True
        Me.tt_n19vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n19vend.Visible = True
        Me.tt_n19vend.VisibleIndex = 100
        '
        'tt_n19quant
        '
        Me.tt_n19quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n19quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n19quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n19quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n19quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n19quant.Caption = "Qtà Riass."
        Me.tt_n19quant.Enabled = True
        Me.tt_n19quant.FieldName = "tt_n19quant"
        Me.tt_n19quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n19quant.Name = "tt_n19quant"
        Me.tt_n19quant.NTSRepositoryComboBox = Nothing
        Me.tt_n19quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n19quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n19quant.NTSRepositoryItemText = Nothing
        Me.tt_n19quant.OptionsColumn.AllowMove = False
        Me.tt_n19quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n19quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n19quant.Visible = True
        Me.tt_n19quant.VisibleIndex = 101
        '
        'tt_n20descr
        '
        Me.tt_n20descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n20descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n20descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n20descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n20descr.Caption = "tt_n20descr"
        Me.tt_n20descr.Enabled = False
        Me.tt_n20descr.FieldName = "tt_n20descr"
        Me.tt_n20descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n20descr.Name = "tt_n20descr"
        Me.tt_n20descr.NTSRepositoryComboBox = Nothing
        Me.tt_n20descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n20descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n20descr.NTSRepositoryItemText = Nothing
        Me.tt_n20descr.OptionsColumn.AllowEdit = False
        Me.tt_n20descr.OptionsColumn.AllowFocus = False
        Me.tt_n20descr.OptionsColumn.AllowMove = False
        Me.tt_n20descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n20descr.OptionsColumn.ReadOnly = True
        Me.tt_n20descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n20descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n20descr.Visible = True
        Me.tt_n20descr.VisibleIndex = 102
        '
        'tt_n20polrio
        '
        Me.tt_n20polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n20polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n20polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n20polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n20polrio.Caption = "Tipo Riass."
        Me.tt_n20polrio.Enabled = False
        Me.tt_n20polrio.FieldName = "tt_n20polrio"
        Me.tt_n20polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n20polrio.Name = "tt_n20polrio"
        Me.tt_n20polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n20polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n20polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n20polrio.NTSRepositoryItemText = Nothing
        Me.tt_n20polrio.OptionsColumn.AllowEdit = False
        Me.tt_n20polrio.OptionsColumn.AllowFocus = False
        Me.tt_n20polrio.OptionsColumn.AllowMove = False
        Me.tt_n20polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n20polrio.OptionsColumn.ReadOnly = True
        Me.tt_n20polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n20polrio.Visible = True
        Me.tt_n20polrio.VisibleIndex = 103
        '
        'tt_n20esist
        '
        Me.tt_n20esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n20esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n20esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n20esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n20esist.Caption = "Giacenza"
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
        Me.tt_n20esist.VisibleIndex = 104
        '
        'tt_n20vend
        '
        Me.tt_n20vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n20vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n20vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n20vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n20vend.Caption = "Venduto"
        Me.tt_n20vend.Enabled = False
        Me.tt_n20vend.FieldName = "tt_n20vend"
        Me.tt_n20vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n20vend.Name = "tt_n20vend"
        Me.tt_n20vend.NTSRepositoryComboBox = Nothing
        Me.tt_n20vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n20vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n20vend.NTSRepositoryItemText = Nothing
        Me.tt_n20vend.OptionsColumn.AllowEdit = False
        Me.tt_n20vend.OptionsColumn.AllowFocus = False
        Me.tt_n20vend.OptionsColumn.AllowMove = False
        Me.tt_n20vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n20vend.OptionsColumn.ReadOnly = True
        Me.tt_n20vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n20vend.Visible = True
        Me.tt_n20vend.VisibleIndex = 105
        '
        'tt_n20quant
        '
        Me.tt_n20quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n20quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n20quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n20quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n20quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n20quant.Caption = "Qtà Riass."
        Me.tt_n20quant.Enabled = True
        Me.tt_n20quant.FieldName = "tt_n20quant"
        Me.tt_n20quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n20quant.Name = "tt_n20quant"
        Me.tt_n20quant.NTSRepositoryComboBox = Nothing
        Me.tt_n20quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n20quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n20quant.NTSRepositoryItemText = Nothing
        Me.tt_n20quant.OptionsColumn.AllowMove = False
        Me.tt_n20quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n20quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n20quant.Visible = True
        Me.tt_n20quant.VisibleIndex = 106
        '
        'tt_n21descr
        '
        Me.tt_n21descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n21descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n21descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n21descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n21descr.Caption = "tt_n21descr"
        Me.tt_n21descr.Enabled = False
        Me.tt_n21descr.FieldName = "tt_n21descr"
        Me.tt_n21descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n21descr.Name = "tt_n21descr"
        Me.tt_n21descr.NTSRepositoryComboBox = Nothing
        Me.tt_n21descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n21descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n21descr.NTSRepositoryItemText = Nothing
        Me.tt_n21descr.OptionsColumn.AllowEdit = False
        Me.tt_n21descr.OptionsColumn.AllowFocus = False
        Me.tt_n21descr.OptionsColumn.AllowMove = False
        Me.tt_n21descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n21descr.OptionsColumn.ReadOnly = True
        Me.tt_n21descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n21descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n21descr.Visible = True
        Me.tt_n21descr.VisibleIndex = 107
        '
        'tt_n21polrio
        '
        Me.tt_n21polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n21polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n21polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n21polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n21polrio.Caption = "Tipo Riass."
        Me.tt_n21polrio.Enabled = False
        Me.tt_n21polrio.FieldName = "tt_n21polrio"
        Me.tt_n21polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n21polrio.Name = "tt_n21polrio"
        Me.tt_n21polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n21polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n21polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n21polrio.NTSRepositoryItemText = Nothing
        Me.tt_n21polrio.OptionsColumn.AllowEdit = False
        Me.tt_n21polrio.OptionsColumn.AllowFocus = False
        Me.tt_n21polrio.OptionsColumn.AllowMove = False
        Me.tt_n21polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n21polrio.OptionsColumn.ReadOnly = True
        Me.tt_n21polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n21polrio.Visible = True
        Me.tt_n21polrio.VisibleIndex = 108
        '
        'tt_n21esist
        '
        Me.tt_n21esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n21esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n21esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n21esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n21esist.Caption = "Giacenza"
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
        Me.tt_n21esist.VisibleIndex = 109
        '
        'tt_n21vend
        '
        Me.tt_n21vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n21vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n21vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n21vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n21vend.Caption = "Venduto"
        Me.tt_n21vend.Enabled = False
        Me.tt_n21vend.FieldName = "tt_n21vend"
        Me.tt_n21vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n21vend.Name = "tt_n21vend"
        Me.tt_n21vend.NTSRepositoryComboBox = Nothing
        Me.tt_n21vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n21vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n21vend.NTSRepositoryItemText = Nothing
        Me.tt_n21vend.OptionsColumn.AllowEdit = False
        Me.tt_n21vend.OptionsColumn.AllowFocus = False
        Me.tt_n21vend.OptionsColumn.AllowMove = False
        Me.tt_n21vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n21vend.OptionsColumn.ReadOnly = True
        Me.tt_n21vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n21vend.Visible = True
        Me.tt_n21vend.VisibleIndex = 110
        '
        'tt_n21quant
        '
        Me.tt_n21quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n21quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n21quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n21quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n21quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n21quant.Caption = "Qtà Riass."
        Me.tt_n21quant.Enabled = True
        Me.tt_n21quant.FieldName = "tt_n21quant"
        Me.tt_n21quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n21quant.Name = "tt_n21quant"
        Me.tt_n21quant.NTSRepositoryComboBox = Nothing
        Me.tt_n21quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n21quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n21quant.NTSRepositoryItemText = Nothing
        Me.tt_n21quant.OptionsColumn.AllowMove = False
        Me.tt_n21quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n21quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n21quant.Visible = True
        Me.tt_n21quant.VisibleIndex = 111
        '
        'tt_n22descr
        '
        Me.tt_n22descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n22descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n22descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n22descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n22descr.Caption = "tt_n22descr"
        Me.tt_n22descr.Enabled = False
        Me.tt_n22descr.FieldName = "tt_n22descr"
        Me.tt_n22descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n22descr.Name = "tt_n22descr"
        Me.tt_n22descr.NTSRepositoryComboBox = Nothing
        Me.tt_n22descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n22descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n22descr.NTSRepositoryItemText = Nothing
        Me.tt_n22descr.OptionsColumn.AllowEdit = False
        Me.tt_n22descr.OptionsColumn.AllowFocus = False
        Me.tt_n22descr.OptionsColumn.AllowMove = False
        Me.tt_n22descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n22descr.OptionsColumn.ReadOnly = True
        Me.tt_n22descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n22descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n22descr.Visible = True
        Me.tt_n22descr.VisibleIndex = 112
        '
        'tt_n22polrio
        '
        Me.tt_n22polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n22polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n22polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n22polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n22polrio.Caption = "Tipo Riass."
        Me.tt_n22polrio.Enabled = False
        Me.tt_n22polrio.FieldName = "tt_n22polrio"
        Me.tt_n22polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n22polrio.Name = "tt_n22polrio"
        Me.tt_n22polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n22polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n22polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n22polrio.NTSRepositoryItemText = Nothing
        Me.tt_n22polrio.OptionsColumn.AllowEdit = False
        Me.tt_n22polrio.OptionsColumn.AllowFocus = False
        Me.tt_n22polrio.OptionsColumn.AllowMove = False
        Me.tt_n22polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n22polrio.OptionsColumn.ReadOnly = True
        Me.tt_n22polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n22polrio.Visible = True
        Me.tt_n22polrio.VisibleIndex = 113
        '
        'tt_n22esist
        '
        Me.tt_n22esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n22esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n22esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n22esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n22esist.Caption = "Giacenza"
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
        Me.tt_n22esist.VisibleIndex = 114
        '
        'tt_n22vend
        '
        Me.tt_n22vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n22vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n22vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n22vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n22vend.Caption = "Venduto"
        Me.tt_n22vend.Enabled = False
        Me.tt_n22vend.FieldName = "tt_n22vend"
        Me.tt_n22vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n22vend.Name = "tt_n22vend"
        Me.tt_n22vend.NTSRepositoryComboBox = Nothing
        Me.tt_n22vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n22vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n22vend.NTSRepositoryItemText = Nothing
        Me.tt_n22vend.OptionsColumn.AllowEdit = False
        Me.tt_n22vend.OptionsColumn.AllowFocus = False
        Me.tt_n22vend.OptionsColumn.AllowMove = False
        Me.tt_n22vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n22vend.OptionsColumn.ReadOnly = True
        Me.tt_n22vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n22vend.Visible = True
        Me.tt_n22vend.VisibleIndex = 115
        '
        'tt_n22quant
        '
        Me.tt_n22quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n22quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n22quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n22quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n22quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n22quant.Caption = "Qtà Riass."
        Me.tt_n22quant.Enabled = True
        Me.tt_n22quant.FieldName = "tt_n22quant"
        Me.tt_n22quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n22quant.Name = "tt_n22quant"
        Me.tt_n22quant.NTSRepositoryComboBox = Nothing
        Me.tt_n22quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n22quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n22quant.NTSRepositoryItemText = Nothing
        Me.tt_n22quant.OptionsColumn.AllowMove = False
        Me.tt_n22quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n22quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n22quant.Visible = True
        Me.tt_n22quant.VisibleIndex = 116
        '
        'tt_n23descr
        '
        Me.tt_n23descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n23descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n23descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n23descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n23descr.Caption = "tt_n23descr"
        Me.tt_n23descr.Enabled = False
        Me.tt_n23descr.FieldName = "tt_n23descr"
        Me.tt_n23descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n23descr.Name = "tt_n23descr"
        Me.tt_n23descr.NTSRepositoryComboBox = Nothing
        Me.tt_n23descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n23descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n23descr.NTSRepositoryItemText = Nothing
        Me.tt_n23descr.OptionsColumn.AllowEdit = False
        Me.tt_n23descr.OptionsColumn.AllowFocus = False
        Me.tt_n23descr.OptionsColumn.AllowMove = False
        Me.tt_n23descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n23descr.OptionsColumn.ReadOnly = True
        Me.tt_n23descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n23descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n23descr.Visible = True
        Me.tt_n23descr.VisibleIndex = 117
        '
        'tt_n23polrio
        '
        Me.tt_n23polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n23polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n23polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n23polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n23polrio.Caption = "Tipo Riass."
        Me.tt_n23polrio.Enabled = False
        Me.tt_n23polrio.FieldName = "tt_n23polrio"
        Me.tt_n23polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n23polrio.Name = "tt_n23polrio"
        Me.tt_n23polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n23polrio.NTSRepositoryItemCheck = Nothing
    End Sub

End Class
