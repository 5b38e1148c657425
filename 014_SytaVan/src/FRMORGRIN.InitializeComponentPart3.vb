#Region "Imports"

Imports System.data.OleDb
Imports System.Windows.Forms

#End Region

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL


#Region "Codice Generato Automaticamente - Inizializzazione del Componente"

    Private Sub InitializeComponentPart3()


        '
        'tt_n46esist
        '
        Me.tt_n46esist.NTSRepositoryComboBox = Nothing
        Me.tt_n46esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n46esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n46esist.NTSRepositoryItemText = Nothing
        Me.tt_n46esist.OptionsColumn.AllowEdit = False
        Me.tt_n46esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n46esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n46esist.OptionsColumn.ReadOnly = True
        Me.tt_n46esist.Visible = True
        Me.tt_n46esist.VisibleIndex = 48
        '
        'tt_n47esist
        '
        Me.tt_n47esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n47esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n47esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n47esist.Caption = "tt_n47esist"
        Me.tt_n47esist.Enabled = False
        Me.tt_n47esist.FieldName = "tt_n47esist"
        Me.tt_n47esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n47esist.Name = "tt_n47esist"
        Me.tt_n47esist.NTSRepositoryComboBox = Nothing
        Me.tt_n47esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n47esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n47esist.NTSRepositoryItemText = Nothing
        Me.tt_n47esist.OptionsColumn.AllowEdit = False
        Me.tt_n47esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n47esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n47esist.OptionsColumn.ReadOnly = True
        Me.tt_n47esist.Visible = True
        Me.tt_n47esist.VisibleIndex = 49
        '
        'tt_n48esist
        '
        Me.tt_n48esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n48esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n48esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n48esist.Caption = "tt_n48esist"
        Me.tt_n48esist.Enabled = False
        Me.tt_n48esist.FieldName = "tt_n48esist"
        Me.tt_n48esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n48esist.Name = "tt_n48esist"
        Me.tt_n48esist.NTSRepositoryComboBox = Nothing
        Me.tt_n48esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n48esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n48esist.NTSRepositoryItemText = Nothing
        Me.tt_n48esist.OptionsColumn.AllowEdit = False
        Me.tt_n48esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n48esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n48esist.OptionsColumn.ReadOnly = True
        Me.tt_n48esist.Visible = True
        Me.tt_n48esist.VisibleIndex = 50
        '
        'tt_n49esist
        '
        Me.tt_n49esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n49esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n49esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n49esist.Caption = "tt_n49esist"
        Me.tt_n49esist.Enabled = False
        Me.tt_n49esist.FieldName = "tt_n49esist"
        Me.tt_n49esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n49esist.Name = "tt_n49esist"
        Me.tt_n49esist.NTSRepositoryComboBox = Nothing
        Me.tt_n49esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n49esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n49esist.NTSRepositoryItemText = Nothing
        Me.tt_n49esist.OptionsColumn.AllowEdit = False
        Me.tt_n49esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n49esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n49esist.OptionsColumn.ReadOnly = True
        Me.tt_n49esist.Visible = True
        Me.tt_n49esist.VisibleIndex = 51
        '
        'tt_n50esist
        '
        Me.tt_n50esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n50esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n50esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n50esist.Caption = "tt_n50esist"
        Me.tt_n50esist.Enabled = False
        Me.tt_n50esist.FieldName = "tt_n50esist"
        Me.tt_n50esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n50esist.Name = "tt_n50esist"
        Me.tt_n50esist.NTSRepositoryComboBox = Nothing
        Me.tt_n50esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n50esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n50esist.NTSRepositoryItemText = Nothing
        Me.tt_n50esist.OptionsColumn.AllowEdit = False
        Me.tt_n50esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n50esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n50esist.OptionsColumn.ReadOnly = True
        Me.tt_n50esist.Visible = True
        Me.tt_n50esist.VisibleIndex = 52
        '
        'tt_n51esist
        '
        Me.tt_n51esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n51esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n51esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n51esist.Caption = "tt_n51esist"
        Me.tt_n51esist.Enabled = False
        Me.tt_n51esist.FieldName = "tt_n51esist"
        Me.tt_n51esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n51esist.Name = "tt_n51esist"
        Me.tt_n51esist.NTSRepositoryComboBox = Nothing
        Me.tt_n51esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n51esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n51esist.NTSRepositoryItemText = Nothing
        Me.tt_n51esist.OptionsColumn.AllowEdit = False
        Me.tt_n51esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n51esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n51esist.OptionsColumn.ReadOnly = True
        Me.tt_n51esist.Visible = True
        Me.tt_n51esist.VisibleIndex = 53
        '
        'tt_n52esist
        '
        Me.tt_n52esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n52esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n52esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n52esist.Caption = "tt_n52esist"
        Me.tt_n52esist.Enabled = False
        Me.tt_n52esist.FieldName = "tt_n52esist"
        Me.tt_n52esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n52esist.Name = "tt_n52esist"
        Me.tt_n52esist.NTSRepositoryComboBox = Nothing
        Me.tt_n52esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n52esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n52esist.NTSRepositoryItemText = Nothing
        Me.tt_n52esist.OptionsColumn.AllowEdit = False
        Me.tt_n52esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n52esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n52esist.OptionsColumn.ReadOnly = True
        Me.tt_n52esist.Visible = True
        Me.tt_n52esist.VisibleIndex = 54
        '
        'tt_n53esist
        '
        Me.tt_n53esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n53esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n53esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n53esist.Caption = "tt_n53esist"
        Me.tt_n53esist.Enabled = False
        Me.tt_n53esist.FieldName = "tt_n53esist"
        Me.tt_n53esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n53esist.Name = "tt_n53esist"
        Me.tt_n53esist.NTSRepositoryComboBox = Nothing
        Me.tt_n53esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n53esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n53esist.NTSRepositoryItemText = Nothing
        Me.tt_n53esist.OptionsColumn.AllowEdit = False
        Me.tt_n53esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n53esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n53esist.OptionsColumn.ReadOnly = True
        Me.tt_n53esist.Visible = True
        Me.tt_n53esist.VisibleIndex = 55
        '
        'tt_n54esist
        '
        Me.tt_n54esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n54esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n54esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n54esist.Caption = "tt_n54esist"
        Me.tt_n54esist.Enabled = False
        Me.tt_n54esist.FieldName = "tt_n54esist"
        Me.tt_n54esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n54esist.Name = "tt_n54esist"
        Me.tt_n54esist.NTSRepositoryComboBox = Nothing
        Me.tt_n54esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n54esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n54esist.NTSRepositoryItemText = Nothing
        Me.tt_n54esist.OptionsColumn.AllowEdit = False
        Me.tt_n54esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n54esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n54esist.OptionsColumn.ReadOnly = True
        Me.tt_n54esist.Visible = True
        Me.tt_n54esist.VisibleIndex = 56
        '
        'tt_n55esist
        '
        Me.tt_n55esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n55esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n55esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n55esist.Caption = "tt_n55esist"
        Me.tt_n55esist.Enabled = False
        Me.tt_n55esist.FieldName = "tt_n55esist"
        Me.tt_n55esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n55esist.Name = "tt_n55esist"
        Me.tt_n55esist.NTSRepositoryComboBox = Nothing
        Me.tt_n55esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n55esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n55esist.NTSRepositoryItemText = Nothing
        Me.tt_n55esist.OptionsColumn.AllowEdit = False
        Me.tt_n55esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n55esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n55esist.OptionsColumn.ReadOnly = True
        Me.tt_n55esist.Visible = True
        Me.tt_n55esist.VisibleIndex = 57
        '
        'tt_n56esist
        '
        Me.tt_n56esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n56esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n56esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n56esist.Caption = "tt_n56esist"
        Me.tt_n56esist.Enabled = False
        Me.tt_n56esist.FieldName = "tt_n56esist"
        Me.tt_n56esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n56esist.Name = "tt_n56esist"
        Me.tt_n56esist.NTSRepositoryComboBox = Nothing
        Me.tt_n56esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n56esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n56esist.NTSRepositoryItemText = Nothing
        Me.tt_n56esist.OptionsColumn.AllowEdit = False
        Me.tt_n56esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n56esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n56esist.OptionsColumn.ReadOnly = True
        Me.tt_n56esist.Visible = True
        Me.tt_n56esist.VisibleIndex = 58
        '
        'tt_n57esist
        '
        Me.tt_n57esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n57esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n57esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n57esist.Caption = "tt_n57esist"
        Me.tt_n57esist.Enabled = False
        Me.tt_n57esist.FieldName = "tt_n57esist"
        Me.tt_n57esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n57esist.Name = "tt_n57esist"
        Me.tt_n57esist.NTSRepositoryComboBox = Nothing
        Me.tt_n57esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n57esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n57esist.NTSRepositoryItemText = Nothing
        Me.tt_n57esist.OptionsColumn.AllowEdit = False
        Me.tt_n57esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n57esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n57esist.OptionsColumn.ReadOnly = True
        Me.tt_n57esist.Visible = True
        Me.tt_n57esist.VisibleIndex = 59
        '
        'tt_n58esist
        '
        Me.tt_n58esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n58esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n58esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n58esist.Caption = "tt_n58esist"
        Me.tt_n58esist.Enabled = False
        Me.tt_n58esist.FieldName = "tt_n58esist"
        Me.tt_n58esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n58esist.Name = "tt_n58esist"
        Me.tt_n58esist.NTSRepositoryComboBox = Nothing
        Me.tt_n58esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n58esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n58esist.NTSRepositoryItemText = Nothing
        Me.tt_n58esist.OptionsColumn.AllowEdit = False
        Me.tt_n58esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n58esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n58esist.OptionsColumn.ReadOnly = True
        Me.tt_n58esist.Visible = True
        Me.tt_n58esist.VisibleIndex = 60
        '
        'tt_n59esist
        '
        Me.tt_n59esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n59esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n59esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n59esist.Caption = "tt_n59esist"
        Me.tt_n59esist.Enabled = False
        Me.tt_n59esist.FieldName = "tt_n59esist"
        Me.tt_n59esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n59esist.Name = "tt_n59esist"
        Me.tt_n59esist.NTSRepositoryComboBox = Nothing
        Me.tt_n59esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n59esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n59esist.NTSRepositoryItemText = Nothing
        Me.tt_n59esist.OptionsColumn.AllowEdit = False
        Me.tt_n59esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n59esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n59esist.OptionsColumn.ReadOnly = True
        Me.tt_n59esist.Visible = True
        Me.tt_n59esist.VisibleIndex = 61
        '
        'tt_n60esist
        '
        Me.tt_n60esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n60esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n60esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n60esist.Caption = "tt_n60esist"
        Me.tt_n60esist.Enabled = False
        Me.tt_n60esist.FieldName = "tt_n60esist"
        Me.tt_n60esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n60esist.Name = "tt_n60esist"
        Me.tt_n60esist.NTSRepositoryComboBox = Nothing
        Me.tt_n60esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n60esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n60esist.NTSRepositoryItemText = Nothing
        Me.tt_n60esist.OptionsColumn.AllowEdit = False
        Me.tt_n60esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n60esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n60esist.OptionsColumn.ReadOnly = True
        Me.tt_n60esist.Visible = True
        Me.tt_n60esist.VisibleIndex = 62
        '
        'tt_n61esist
        '
        Me.tt_n61esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n61esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n61esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n61esist.Caption = "tt_n61esist"
        Me.tt_n61esist.Enabled = False
        Me.tt_n61esist.FieldName = "tt_n61esist"
        Me.tt_n61esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n61esist.Name = "tt_n61esist"
        Me.tt_n61esist.NTSRepositoryComboBox = Nothing
        Me.tt_n61esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n61esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n61esist.NTSRepositoryItemText = Nothing
        Me.tt_n61esist.OptionsColumn.AllowEdit = False
        Me.tt_n61esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n61esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n61esist.OptionsColumn.ReadOnly = True
        Me.tt_n61esist.Visible = True
        Me.tt_n61esist.VisibleIndex = 63
        '
        'tt_n62esist
        '
        Me.tt_n62esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n62esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n62esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n62esist.Caption = "tt_n62esist"
        Me.tt_n62esist.Enabled = False
        Me.tt_n62esist.FieldName = "tt_n62esist"
        Me.tt_n62esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n62esist.Name = "tt_n62esist"
        Me.tt_n62esist.NTSRepositoryComboBox = Nothing
        Me.tt_n62esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n62esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n62esist.NTSRepositoryItemText = Nothing
        Me.tt_n62esist.OptionsColumn.AllowEdit = False
        Me.tt_n62esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n62esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n62esist.OptionsColumn.ReadOnly = True
        Me.tt_n62esist.Visible = True
        Me.tt_n62esist.VisibleIndex = 64
        '
        'tt_n63esist
        '
        Me.tt_n63esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n63esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n63esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n63esist.Caption = "tt_n63esist"
        Me.tt_n63esist.Enabled = False
        Me.tt_n63esist.FieldName = "tt_n63esist"
        Me.tt_n63esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n63esist.Name = "tt_n63esist"
        Me.tt_n63esist.NTSRepositoryComboBox = Nothing
        Me.tt_n63esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n63esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n63esist.NTSRepositoryItemText = Nothing
        Me.tt_n63esist.OptionsColumn.AllowEdit = False
        Me.tt_n63esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n63esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n63esist.OptionsColumn.ReadOnly = True
        Me.tt_n63esist.Visible = True
        Me.tt_n63esist.VisibleIndex = 65
        '
        'tt_n64esist
        '
        Me.tt_n64esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n64esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n64esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n64esist.Caption = "tt_n64esist"
        Me.tt_n64esist.Enabled = False
        Me.tt_n64esist.FieldName = "tt_n64esist"
        Me.tt_n64esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n64esist.Name = "tt_n64esist"
        Me.tt_n64esist.NTSRepositoryComboBox = Nothing
        Me.tt_n64esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n64esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n64esist.NTSRepositoryItemText = Nothing
        Me.tt_n64esist.OptionsColumn.AllowEdit = False
        Me.tt_n64esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n64esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n64esist.OptionsColumn.ReadOnly = True
        Me.tt_n64esist.Visible = True
        Me.tt_n64esist.VisibleIndex = 66
        '
        'tt_n65esist
        '
        Me.tt_n65esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n65esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n65esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n65esist.Caption = "tt_n65esist"
        Me.tt_n65esist.Enabled = False
        Me.tt_n65esist.FieldName = "tt_n65esist"
        Me.tt_n65esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n65esist.Name = "tt_n65esist"
        Me.tt_n65esist.NTSRepositoryComboBox = Nothing
        Me.tt_n65esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n65esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n65esist.NTSRepositoryItemText = Nothing
        Me.tt_n65esist.OptionsColumn.AllowEdit = False
        Me.tt_n65esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n65esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n65esist.OptionsColumn.ReadOnly = True
        Me.tt_n65esist.Visible = True
        Me.tt_n65esist.VisibleIndex = 67
        '
        'tt_n66esist
        '
        Me.tt_n66esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n66esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n66esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n66esist.Caption = "tt_n66esist"
        Me.tt_n66esist.Enabled = False
        Me.tt_n66esist.FieldName = "tt_n66esist"
        Me.tt_n66esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n66esist.Name = "tt_n66esist"
        Me.tt_n66esist.NTSRepositoryComboBox = Nothing
        Me.tt_n66esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n66esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n66esist.NTSRepositoryItemText = Nothing
        Me.tt_n66esist.OptionsColumn.AllowEdit = False
        Me.tt_n66esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n66esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n66esist.OptionsColumn.ReadOnly = True
        Me.tt_n66esist.Visible = True
        Me.tt_n66esist.VisibleIndex = 68
        '
        'tt_n67esist
        '
        Me.tt_n67esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n67esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n67esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n67esist.Caption = "tt_n67esist"
        Me.tt_n67esist.Enabled = False
        Me.tt_n67esist.FieldName = "tt_n67esist"
        Me.tt_n67esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n67esist.Name = "tt_n67esist"
        Me.tt_n67esist.NTSRepositoryComboBox = Nothing
        Me.tt_n67esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n67esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n67esist.NTSRepositoryItemText = Nothing
        Me.tt_n67esist.OptionsColumn.AllowEdit = False
        Me.tt_n67esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n67esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n67esist.OptionsColumn.ReadOnly = True
        Me.tt_n67esist.Visible = True
        Me.tt_n67esist.VisibleIndex = 69
        '
        'tt_n68esist
        '
        Me.tt_n68esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n68esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n68esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n68esist.Caption = "tt_n68esist"
        Me.tt_n68esist.Enabled = False
        Me.tt_n68esist.FieldName = "tt_n68esist"
        Me.tt_n68esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n68esist.Name = "tt_n68esist"
        Me.tt_n68esist.NTSRepositoryComboBox = Nothing
        Me.tt_n68esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n68esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n68esist.NTSRepositoryItemText = Nothing
        Me.tt_n68esist.OptionsColumn.AllowEdit = False
        Me.tt_n68esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n68esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n68esist.OptionsColumn.ReadOnly = True
        Me.tt_n68esist.Visible = True
        Me.tt_n68esist.VisibleIndex = 70
        '
        'tt_n69esist
        '
        Me.tt_n69esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n69esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n69esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n69esist.Caption = "tt_n69esist"
        Me.tt_n69esist.Enabled = False
        Me.tt_n69esist.FieldName = "tt_n69esist"
        Me.tt_n69esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n69esist.Name = "tt_n69esist"
        Me.tt_n69esist.NTSRepositoryComboBox = Nothing
        Me.tt_n69esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n69esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n69esist.NTSRepositoryItemText = Nothing
        Me.tt_n69esist.OptionsColumn.AllowEdit = False
        Me.tt_n69esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n69esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n69esist.OptionsColumn.ReadOnly = True
        Me.tt_n69esist.Visible = True
        Me.tt_n69esist.VisibleIndex = 71
        '
        'tt_n70esist
        '
        Me.tt_n70esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n70esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n70esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n70esist.Caption = "tt_n70esist"
        Me.tt_n70esist.Enabled = False
        Me.tt_n70esist.FieldName = "tt_n70esist"
        Me.tt_n70esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n70esist.Name = "tt_n70esist"
        Me.tt_n70esist.NTSRepositoryComboBox = Nothing
        Me.tt_n70esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n70esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n70esist.NTSRepositoryItemText = Nothing
        Me.tt_n70esist.OptionsColumn.AllowEdit = False
        Me.tt_n70esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n70esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n70esist.OptionsColumn.ReadOnly = True
        Me.tt_n70esist.Visible = True
        Me.tt_n70esist.VisibleIndex = 72
        '
        'tt_n71esist
        '
        Me.tt_n71esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n71esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n71esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n71esist.Caption = "tt_n71esist"
        Me.tt_n71esist.Enabled = False
        Me.tt_n71esist.FieldName = "tt_n71esist"
        Me.tt_n71esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n71esist.Name = "tt_n71esist"
        Me.tt_n71esist.NTSRepositoryComboBox = Nothing
        Me.tt_n71esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n71esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n71esist.NTSRepositoryItemText = Nothing
        Me.tt_n71esist.OptionsColumn.AllowEdit = False
        Me.tt_n71esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n71esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n71esist.OptionsColumn.ReadOnly = True
        Me.tt_n71esist.Visible = True
        Me.tt_n71esist.VisibleIndex = 73
        '
        'tt_n72esist
        '
        Me.tt_n72esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n72esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n72esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n72esist.Caption = "tt_n72esist"
        Me.tt_n72esist.Enabled = False
        Me.tt_n72esist.FieldName = "tt_n72esist"
        Me.tt_n72esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n72esist.Name = "tt_n72esist"
        Me.tt_n72esist.NTSRepositoryComboBox = Nothing
        Me.tt_n72esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n72esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n72esist.NTSRepositoryItemText = Nothing
        Me.tt_n72esist.OptionsColumn.AllowEdit = False
        Me.tt_n72esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n72esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n72esist.OptionsColumn.ReadOnly = True
        Me.tt_n72esist.Visible = True
        Me.tt_n72esist.VisibleIndex = 74
        '
        'tt_n73esist
        '
        Me.tt_n73esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n73esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n73esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n73esist.Caption = "tt_n73esist"
        Me.tt_n73esist.Enabled = False
        Me.tt_n73esist.FieldName = "tt_n73esist"
        Me.tt_n73esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n73esist.Name = "tt_n73esist"
        Me.tt_n73esist.NTSRepositoryComboBox = Nothing
        Me.tt_n73esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n73esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n73esist.NTSRepositoryItemText = Nothing
        Me.tt_n73esist.OptionsColumn.AllowEdit = False
        Me.tt_n73esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n73esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n73esist.OptionsColumn.ReadOnly = True
        Me.tt_n73esist.Visible = True
        Me.tt_n73esist.VisibleIndex = 75
        '
        'tt_n74esist
        '
        Me.tt_n74esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n74esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n74esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n74esist.Caption = "tt_n74esist"
        Me.tt_n74esist.Enabled = False
        Me.tt_n74esist.FieldName = "tt_n74esist"
        Me.tt_n74esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n74esist.Name = "tt_n74esist"
        Me.tt_n74esist.NTSRepositoryComboBox = Nothing
        Me.tt_n74esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n74esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n74esist.NTSRepositoryItemText = Nothing
        Me.tt_n74esist.OptionsColumn.AllowEdit = False
        Me.tt_n74esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n74esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n74esist.OptionsColumn.ReadOnly = True
        Me.tt_n74esist.Visible = True
        Me.tt_n74esist.VisibleIndex = 76
        '
        'tt_n75esist
        '
        Me.tt_n75esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n75esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n75esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n75esist.Caption = "tt_n75esist"
        Me.tt_n75esist.Enabled = False
        Me.tt_n75esist.FieldName = "tt_n75esist"
        Me.tt_n75esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n75esist.Name = "tt_n75esist"
        Me.tt_n75esist.NTSRepositoryComboBox = Nothing
        Me.tt_n75esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n75esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n75esist.NTSRepositoryItemText = Nothing
        Me.tt_n75esist.OptionsColumn.AllowEdit = False
        Me.tt_n75esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n75esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n75esist.OptionsColumn.ReadOnly = True
        Me.tt_n75esist.Visible = True
        Me.tt_n75esist.VisibleIndex = 77
        '
        'tt_n76esist
        '
        Me.tt_n76esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n76esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n76esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

    End Sub

#End Region

End Class
