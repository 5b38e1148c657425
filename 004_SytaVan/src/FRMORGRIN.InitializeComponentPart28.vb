Imports SytaVan.CLN__STD
Imports SytaVan.CLN_LOGIN
Imports SytaVan.CLN_LANG_LOGIN
Imports SytaVan.CLN_CFG
Imports SytaVan.CLN__SIC
Imports SytaVan.CLN_VBS
Imports SytaVan.CLN_VBS_STD
Imports SytaVan.CLN__CL
Imports SytaVan.CLN_LANG_PRINT
Imports SytaVan.CLN__FRWK


Partial Public Class FRMORGRIN
    Inherits FRM__CHIL


    Private Sub InitializeComponentPart28()
        '
        'tt_n45quantgruppo
        '
        Me.tt_n45quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n45quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n45quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n45quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n45quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n46quantgruppo
        '
        Me.tt_n46quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n46quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n46quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n46quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n46quantgruppo.Enabled = False
        Me.tt_n46quantgruppo.FieldName = "tt_n46quantgruppo"
        Me.tt_n46quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n46quantgruppo.Name = "tt_n46quantgruppo"
        Me.tt_n46quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n46quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n46quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n46quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n46quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n46quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n46quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n46quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n46quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n46quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n47quantgruppo
        '
        Me.tt_n47quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n47quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n47quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n47quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n47quantgruppo.Enabled = False
        Me.tt_n47quantgruppo.FieldName = "tt_n47quantgruppo"
        Me.tt_n47quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n47quantgruppo.Name = "tt_n47quantgruppo"
        Me.tt_n47quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n47quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n47quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n47quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n47quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n47quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n47quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n47quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n47quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n47quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n48quantgruppo
        '
        Me.tt_n48quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n48quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n48quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n48quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n48quantgruppo.Enabled = False
        Me.tt_n48quantgruppo.FieldName = "tt_n48quantgruppo"
        Me.tt_n48quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n48quantgruppo.Name = "tt_n48quantgruppo"
        Me.tt_n48quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n48quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n48quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n48quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n48quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n48quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n48quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n48quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n48quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n48quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n49quantgruppo
        '
        Me.tt_n49quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n49quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n49quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n49quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n49quantgruppo.Enabled = False
        Me.tt_n49quantgruppo.FieldName = "tt_n49quantgruppo"
        Me.tt_n49quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n49quantgruppo.Name = "tt_n49quantgruppo"
        Me.tt_n49quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n49quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n49quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n49quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n49quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n49quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n49quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n49quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n49quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n49quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n50quantgruppo
        '
        Me.tt_n50quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n50quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n50quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n50quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n50quantgruppo.Enabled = False
        Me.tt_n50quantgruppo.FieldName = "tt_n50quantgruppo"
        Me.tt_n50quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n50quantgruppo.Name = "tt_n50quantgruppo"
        Me.tt_n50quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n50quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n50quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n50quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n50quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n50quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n50quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n50quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n50quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n50quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n51quantgruppo
        '
        Me.tt_n51quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n51quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n51quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n51quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n51quantgruppo.Enabled = False
        Me.tt_n51quantgruppo.FieldName = "tt_n51quantgruppo"
        Me.tt_n51quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n51quantgruppo.Name = "tt_n51quantgruppo"
        Me.tt_n51quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n51quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n51quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n51quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n51quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n51quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n51quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n51quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n51quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n51quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n52quantgruppo
        '
        Me.tt_n52quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n52quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n52quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n52quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n52quantgruppo.Enabled = False
        Me.tt_n52quantgruppo.FieldName = "tt_n52quantgruppo"
        Me.tt_n52quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n52quantgruppo.Name = "tt_n52quantgruppo"
        Me.tt_n52quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n52quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n52quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n52quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n52quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n52quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n52quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n52quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n52quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n52quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n53quantgruppo
        '
        Me.tt_n53quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n53quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n53quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n53quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n53quantgruppo.Enabled = False
        Me.tt_n53quantgruppo.FieldName = "tt_n53quantgruppo"
        Me.tt_n53quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n53quantgruppo.Name = "tt_n53quantgruppo"
        Me.tt_n53quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n53quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n53quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n53quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n53quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n53quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n53quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n53quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n53quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n53quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n54quantgruppo
        '
        Me.tt_n54quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n54quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n54quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n54quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n54quantgruppo.Enabled = False
        Me.tt_n54quantgruppo.FieldName = "tt_n54quantgruppo"
        Me.tt_n54quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n54quantgruppo.Name = "tt_n54quantgruppo"
        Me.tt_n54quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n54quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n54quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n54quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n54quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n54quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n54quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n54quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n54quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n54quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n55quantgruppo
        '
        Me.tt_n55quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n55quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n55quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n55quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n55quantgruppo.Enabled = False
        Me.tt_n55quantgruppo.FieldName = "tt_n55quantgruppo"
        Me.tt_n55quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n55quantgruppo.Name = "tt_n55quantgruppo"
        Me.tt_n55quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n55quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n55quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n55quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n55quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n55quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n55quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n55quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n55quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n55quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n56quantgruppo
        '
        Me.tt_n56quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n56quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n56quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n56quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n56quantgruppo.Enabled = False
        Me.tt_n56quantgruppo.FieldName = "tt_n56quantgruppo"
        Me.tt_n56quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n56quantgruppo.Name = "tt_n56quantgruppo"
        Me.tt_n56quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n56quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n56quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n56quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n56quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n56quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n56quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n56quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n56quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n56quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n57quantgruppo
        '
        Me.tt_n57quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n57quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n57quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n57quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n57quantgruppo.Enabled = False
        Me.tt_n57quantgruppo.FieldName = "tt_n57quantgruppo"
        Me.tt_n57quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n57quantgruppo.Name = "tt_n57quantgruppo"
        Me.tt_n57quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n57quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n57quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n57quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n57quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n57quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n57quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n57quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n57quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n57quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n58quantgruppo
        '
        Me.tt_n58quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n58quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n58quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n58quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n58quantgruppo.Enabled = False
        Me.tt_n58quantgruppo.FieldName = "tt_n58quantgruppo"
        Me.tt_n58quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n58quantgruppo.Name = "tt_n58quantgruppo"
        Me.tt_n58quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n58quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n58quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n58quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n58quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n58quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n58quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n58quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n58quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n58quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n59quantgruppo
        '
        Me.tt_n59quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n59quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n59quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n59quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n59quantgruppo.Enabled = False
        Me.tt_n59quantgruppo.FieldName = "tt_n59quantgruppo"
        Me.tt_n59quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n59quantgruppo.Name = "tt_n59quantgruppo"
        Me.tt_n59quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n59quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n59quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n59quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n59quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n59quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n59quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n59quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n59quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n59quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n60quantgruppo
        '
        Me.tt_n60quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n60quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n60quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n60quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n60quantgruppo.Enabled = False
        Me.tt_n60quantgruppo.FieldName = "tt_n60quantgruppo"
        Me.tt_n60quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n60quantgruppo.Name = "tt_n60quantgruppo"
        Me.tt_n60quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n60quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n60quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n60quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n60quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n60quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n60quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n60quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n60quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n60quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n61quantgruppo
        '
        Me.tt_n61quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n61quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n61quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n61quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n61quantgruppo.Enabled = False
        Me.tt_n61quantgruppo.FieldName = "tt_n61quantgruppo"
        Me.tt_n61quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n61quantgruppo.Name = "tt_n61quantgruppo"
        Me.tt_n61quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n61quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n61quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n61quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n61quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n61quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n61quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n61quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n61quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n61quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n62quantgruppo
        '
        Me.tt_n62quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n62quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n62quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n62quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n62quantgruppo.Enabled = False
        Me.tt_n62quantgruppo.FieldName = "tt_n62quantgruppo"
        Me.tt_n62quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n62quantgruppo.Name = "tt_n62quantgruppo"
        Me.tt_n62quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n62quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n62quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n62quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n62quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n62quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n62quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n62quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n62quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n62quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n63quantgruppo
        '
        Me.tt_n63quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n63quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n63quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n63quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n63quantgruppo.Enabled = False
        Me.tt_n63quantgruppo.FieldName = "tt_n63quantgruppo"
        Me.tt_n63quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n63quantgruppo.Name = "tt_n63quantgruppo"
        Me.tt_n63quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n63quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n63quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n63quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n63quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n63quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n63quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n63quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n63quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n63quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n64quantgruppo
        '
        Me.tt_n64quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n64quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n64quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n64quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n64quantgruppo.Enabled = False
        Me.tt_n64quantgruppo.FieldName = "tt_n64quantgruppo"
        Me.tt_n64quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n64quantgruppo.Name = "tt_n64quantgruppo"
        Me.tt_n64quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n64quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n64quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n64quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n64quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n64quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n64quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n64quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n64quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n64quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n65quantgruppo
        '
        Me.tt_n65quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n65quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n65quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n65quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n65quantgruppo.Enabled = False
        Me.tt_n65quantgruppo.FieldName = "tt_n65quantgruppo"
        Me.tt_n65quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n65quantgruppo.Name = "tt_n65quantgruppo"
        Me.tt_n65quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n65quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n65quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n65quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n65quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n65quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n65quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n65quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n65quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n65quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n66quantgruppo
        '
        Me.tt_n66quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n66quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n66quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n66quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n66quantgruppo.Enabled = False
        Me.tt_n66quantgruppo.FieldName = "tt_n66quantgruppo"
        Me.tt_n66quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n66quantgruppo.Name = "tt_n66quantgruppo"
        Me.tt_n66quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n66quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n66quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n66quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n66quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n66quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n66quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n66quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n66quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n66quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n67quantgruppo
        '
        Me.tt_n67quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n67quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n67quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n67quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n67quantgruppo.Enabled = False
        Me.tt_n67quantgruppo.FieldName = "tt_n67quantgruppo"
        Me.tt_n67quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n67quantgruppo.Name = "tt_n67quantgruppo"
        Me.tt_n67quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n67quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n67quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n67quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n67quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n67quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n67quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n67quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n67quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n67quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n68quantgruppo
        '
        Me.tt_n68quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n68quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n68quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n68quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n68quantgruppo.Enabled = False
        Me.tt_n68quantgruppo.FieldName = "tt_n68quantgruppo"
        Me.tt_n68quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n68quantgruppo.Name = "tt_n68quantgruppo"
        Me.tt_n68quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n68quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n68quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n68quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n68quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n68quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n68quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n68quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n68quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n68quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n69quantgruppo
        '
        Me.tt_n69quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n69quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n69quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n69quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n69quantgruppo.Enabled = False
        Me.tt_n69quantgruppo.FieldName = "tt_n69quantgruppo"
        Me.tt_n69quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n69quantgruppo.Name = "tt_n69quantgruppo"
        Me.tt_n69quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n69quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n69quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n69quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n69quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n69quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n69quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n69quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n69quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n69quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n70quantgruppo
        '
        Me.tt_n70quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n70quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n70quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n70quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n70quantgruppo.Enabled = False
        Me.tt_n70quantgruppo.FieldName = "tt_n70quantgruppo"
        Me.tt_n70quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n70quantgruppo.Name = "tt_n70quantgruppo"
        Me.tt_n70quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n70quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n70quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n70quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n70quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n70quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n70quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n70quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n70quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n70quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n71quantgruppo
        '
        Me.tt_n71quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n71quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n71quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n71quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n71quantgruppo.Enabled = False
        Me.tt_n71quantgruppo.FieldName = "tt_n71quantgruppo"
        Me.tt_n71quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n71quantgruppo.Name = "tt_n71quantgruppo"
        Me.tt_n71quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n71quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n71quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n71quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n71quantgruppo.OptionsColumn.AllowEdit = False
        Me.tt_n71quantgruppo.OptionsColumn.AllowFocus = False
        Me.tt_n71quantgruppo.OptionsColumn.AllowMove = False
        Me.tt_n71quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        Me.tt_n71quantgruppo.OptionsColumn.ReadOnly = True
        Me.tt_n71quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n72quantgruppo
        '
        Me.tt_n72quantgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_n72quantgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n72quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n72quantgruppo.Caption = "Qua Gruppo"
        Me.tt_n72quantgruppo.Enabled = False
        Me.tt_n72quantgruppo.FieldName = "tt_n72quantgruppo"
        Me.tt_n72quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n72quantgruppo.Name = "tt_n72quantgruppo"
        Me.tt_n72quantgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_n72quantgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_n72quantgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_n72quantgruppo.NTSRepositoryItemText = Nothing
        Me.tt_n72quantgruppo.OptionsColumn.AllowEdit = False
    End Sub

End Class
