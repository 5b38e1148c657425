Imports System.Data.OleDb
Imports System.Data.SqlClient


Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

#Region "Our UI Item"


#End Region


    Private Sub InitializeComponentPart4()


        Me.tt_n79esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n79esist.NTSRepositoryItemText = Nothing
        Me.tt_n79esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n79esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n79esist.Visible = True
        Me.tt_n79esist.VisibleIndex = 83

        Me.tt_n80esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n80esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n80esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n80esist.Caption = "tt_n80esist"
        Me.tt_n80esist.Enabled = True
        Me.tt_n80esist.FieldName = "tt_n80esist"
        Me.tt_n80esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n80esist.Name = "tt_n80esist"
        Me.tt_n80esist.NTSRepositoryComboBox = Nothing
        Me.tt_n80esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n80esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n80esist.NTSRepositoryItemText = Nothing
        Me.tt_n80esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n80esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n80esist.Visible = True
        Me.tt_n80esist.VisibleIndex = 84

        Me.tt_n81esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n81esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n81esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n81esist.Caption = "tt_n81esist"
        Me.tt_n81esist.Enabled = True
        Me.tt_n81esist.FieldName = "tt_n81esist"
        Me.tt_n81esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n81esist.Name = "tt_n81esist"
        Me.tt_n81esist.NTSRepositoryComboBox = Nothing
        Me.tt_n81esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n81esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n81esist.NTSRepositoryItemText = Nothing
        Me.tt_n81esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n81esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n81esist.Visible = True
        Me.tt_n81esist.VisibleIndex = 85

        Me.tt_n82esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n82esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n82esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n82esist.Caption = "tt_n82esist"
        Me.tt_n82esist.Enabled = True
        Me.tt_n82esist.FieldName = "tt_n82esist"
        Me.tt_n82esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n82esist.Name = "tt_n82esist"
        Me.tt_n82esist.NTSRepositoryComboBox = Nothing
        Me.tt_n82esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n82esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n82esist.NTSRepositoryItemText = Nothing
        Me.tt_n82esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n82esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n82esist.Visible = True
        Me.tt_n82esist.VisibleIndex = 86

        Me.tt_n83esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n83esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n83esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n83esist.Caption = "tt_n83esist"
        Me.tt_n83esist.Enabled = True
        Me.tt_n83esist.FieldName = "tt_n83esist"
        Me.tt_n83esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n83esist.Name = "tt_n83esist"
        Me.tt_n83esist.NTSRepositoryComboBox = Nothing
        Me.tt_n83esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n83esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n83esist.NTSRepositoryItemText = Nothing
        Me.tt_n83esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n83esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n83esist.Visible = True
        Me.tt_n83esist.VisibleIndex = 87

        Me.tt_n84esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n84esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n84esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n84esist.Caption = "tt_n84esist"
        Me.tt_n84esist.Enabled = True
        Me.tt_n84esist.FieldName = "tt_n84esist"
        Me.tt_n84esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n84esist.Name = "tt_n84esist"
        Me.tt_n84esist.NTSRepositoryComboBox = Nothing
        Me.tt_n84esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n84esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n84esist.NTSRepositoryItemText = Nothing
        Me.tt_n84esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n84esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n84esist.Visible = True
        Me.tt_n84esist.VisibleIndex = 88

        Me.tt_n85esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n85esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n85esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n85esist.Caption = "tt_n85esist"
        Me.tt_n85esist.Enabled = True
        Me.tt_n85esist.FieldName = "tt_n85esist"
        Me.tt_n85esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n85esist.Name = "tt_n85esist"
        Me.tt_n85esist.NTSRepositoryComboBox = Nothing
        Me.tt_n85esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n85esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n85esist.NTSRepositoryItemText = Nothing
        Me.tt_n85esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n85esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n85esist.Visible = True
        Me.tt_n85esist.VisibleIndex = 89

        Me.tt_n86esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n86esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n86esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n86esist.Caption = "tt_n86esist"
        Me.tt_n86esist.Enabled = True
        Me.tt_n86esist.FieldName = "tt_n86esist"
        Me.tt_n86esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n86esist.Name = "tt_n86esist"
        Me.tt_n86esist.NTSRepositoryComboBox = Nothing
        Me.tt_n86esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n86esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n86esist.NTSRepositoryItemText = Nothing
        Me.tt_n86esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n86esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n86esist.Visible = True
        Me.tt_n86esist.VisibleIndex = 90

        Me.tt_n87esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n87esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n87esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n87esist.Caption = "tt_n87esist"
        Me.tt_n87esist.Enabled = True
        Me.tt_n87esist.FieldName = "tt_n87esist"
        Me.tt_n87esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n87esist.Name = "tt_n87esist"
        Me.tt_n87esist.NTSRepositoryComboBox = Nothing
        Me.tt_n87esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n87esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n87esist.NTSRepositoryItemText = Nothing
        Me.tt_n87esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n87esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n87esist.Visible = True
        Me.tt_n87esist.VisibleIndex = 91

        Me.tt_n88esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n88esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n88esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n88esist.Caption = "tt_n88esist"
        Me.tt_n88esist.Enabled = True
        Me.tt_n88esist.FieldName = "tt_n88esist"
        Me.tt_n88esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n88esist.Name = "tt_n88esist"
        Me.tt_n88esist.NTSRepositoryComboBox = Nothing
        Me.tt_n88esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n88esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n88esist.NTSRepositoryItemText = Nothing
        Me.tt_n88esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n88esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n88esist.Visible = True
        Me.tt_n88esist.VisibleIndex = 92

        Me.tt_n89esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n89esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n89esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n89esist.Caption = "tt_n89esist"
        Me.tt_n89esist.Enabled = True
        Me.tt_n89esist.FieldName = "tt_n89esist"
        Me.tt_n89esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n89esist.Name = "tt_n89esist"
        Me.tt_n89esist.NTSRepositoryComboBox = Nothing
        Me.tt_n89esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n89esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n89esist.NTSRepositoryItemText = Nothing
        Me.tt_n89esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n89esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n89esist.Visible = True
        Me.tt_n89esist.VisibleIndex = 93

        Me.tt_n90esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n90esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n90esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n90esist.Caption = "tt_n90esist"
        Me.tt_n90esist.Enabled = True
        Me.tt_n90esist.FieldName = "tt_n90esist"
        Me.tt_n90esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n90esist.Name = "tt_n90esist"
        Me.tt_n90esist.NTSRepositoryComboBox = Nothing
        Me.tt_n90esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n90esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n90esist.NTSRepositoryItemText = Nothing
        Me.tt_n90esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n90esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n90esist.Visible = True
        Me.tt_n90esist.VisibleIndex = 94

        Me.tt_n91esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n91esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n91esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n91esist.Caption = "tt_n91esist"
        Me.tt_n91esist.Enabled = True
        Me.tt_n91esist.FieldName = "tt_n91esist"
        Me.tt_n91esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n91esist.Name = "tt_n91esist"
        Me.tt_n91esist.NTSRepositoryComboBox = Nothing
        Me.tt_n91esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n91esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n91esist.NTSRepositoryItemText = Nothing
        Me.tt_n91esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n91esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n91esist.Visible = True
        Me.tt_n91esist.VisibleIndex = 95

        Me.tt_n92esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n92esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n92esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n92esist.Caption = "tt_n92esist"
        Me.tt_n92esist.Enabled = True
        Me.tt_n92esist.FieldName = "tt_n92esist"
        Me.tt_n92esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n92esist.Name = "tt_n92esist"
        Me.tt_n92esist.NTSRepositoryComboBox = Nothing
        Me.tt_n92esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n92esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n92esist.NTSRepositoryItemText = Nothing
        Me.tt_n92esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n92esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n92esist.Visible = True
        Me.tt_n92esist.VisibleIndex = 96

        Me.tt_n93esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n93esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n93esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n93esist.Caption = "tt_n93esist"
        Me.tt_n93esist.Enabled = True
        Me.tt_n93esist.FieldName = "tt_n93esist"
        Me.tt_n93esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n93esist.Name = "tt_n93esist"
        Me.tt_n93esist.NTSRepositoryComboBox = Nothing
        Me.tt_n93esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n93esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n93esist.NTSRepositoryItemText = Nothing
        Me.tt_n93esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n93esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n93esist.Visible = True
        Me.tt_n93esist.VisibleIndex = 97

        Me.tt_n94esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n94esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n94esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n94esist.Caption = "tt_n94esist"
        Me.tt_n94esist.Enabled = True
        Me.tt_n94esist.FieldName = "tt_n94esist"
        Me.tt_n94esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n94esist.Name = "tt_n94esist"
        Me.tt_n94esist.NTSRepositoryComboBox = Nothing
        Me.tt_n94esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n94esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n94esist.NTSRepositoryItemText = Nothing
        Me.tt_n94esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n94esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n94esist.Visible = True
        Me.tt_n94esist.VisibleIndex = 98

        Me.tt_n95esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n95esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n95esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n95esist.Caption = "tt_n95esist"
        Me.tt_n95esist.Enabled = True
        Me.tt_n95esist.FieldName = "tt_n95esist"
        Me.tt_n95esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n95esist.Name = "tt_n95esist"
        Me.tt_n95esist.NTSRepositoryComboBox = Nothing
        Me.tt_n95esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n95esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n95esist.NTSRepositoryItemText = Nothing
        Me.tt_n95esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n95esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n95esist.Visible = True
        Me.tt_n95esist.VisibleIndex = 99

        Me.tt_n96esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n96esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n96esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n96esist.Caption = "tt_n96esist"
        Me.tt_n96esist.Enabled = True
        Me.tt_n96esist.FieldName = "tt_n96esist"
        Me.tt_n96esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n96esist.Name = "tt_n96esist"
        Me.tt_n96esist.NTSRepositoryComboBox = Nothing
        Me.tt_n96esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n96esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n96esist.NTSRepositoryItemText = Nothing
        Me.tt_n96esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n96esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n96esist.Visible = True
        Me.tt_n96esist.VisibleIndex = 100

        Me.tt_n97esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n97esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n97esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n97esist.Caption = "tt_n97esist"
        Me.tt_n97esist.Enabled = True
        Me.tt_n97esist.FieldName = "tt_n97esist"
        Me.tt_n97esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n97esist.Name = "tt_n97esist"
        Me.tt_n97esist.NTSRepositoryComboBox = Nothing
        Me.tt_n97esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n97esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n97esist.NTSRepositoryItemText = Nothing
        Me.tt_n97esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n97esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n97esist.Visible = True
        Me.tt_n97esist.VisibleIndex = 101

        Me.tt_n98esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n98esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n98esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n98esist.Caption = "tt_n98esist"
        Me.tt_n98esist.Enabled = True
        Me.tt_n98esist.FieldName = "tt_n98esist"
        Me.tt_n98esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n98esist.Name = "tt_n98esist"
        Me.tt_n98esist.NTSRepositoryComboBox = Nothing
        Me.tt_n98esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n98esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n98esist.NTSRepositoryItemText = Nothing
        Me.tt_n98esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n98esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n98esist.Visible = True
        Me.tt_n98esist.VisibleIndex = 102

        Me.tt_n99esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n99esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n99esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n99esist.Caption = "tt_n99esist"
        Me.tt_n99esist.Enabled = True
        Me.tt_n99esist.FieldName = "tt_n99esist"
        Me.tt_n99esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n99esist.Name = "tt_n99esist"
        Me.tt_n99esist.NTSRepositoryComboBox = Nothing
        Me.tt_n99esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n99esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n99esist.NTSRepositoryItemText = Nothing
        Me.tt_n99esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n99esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n99esist.Visible = True
        Me.tt_n99esist.VisibleIndex = 103

        Me.tt_n100esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n100esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n100esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n100esist.Caption = "tt_n100esist"
        Me.tt_n100esist.Enabled = True
        Me.tt_n100esist.FieldName = "tt_n100esist"
        Me.tt_n100esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n100esist.Name = "tt_n100esist"
        Me.tt_n100esist.NTSRepositoryComboBox = Nothing
        Me.tt_n100esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n100esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n100esist.NTSRepositoryItemText = Nothing
        Me.tt_n100esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n100esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n100esist.Visible = True
        Me.tt_n100esist.VisibleIndex = 104

        Me.tt_totale.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tt_totale.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tt_totale.AppearanceCell.Options.UseBackColor = True
        Me.tt_totale.AppearanceCell.Options.UseTextOptions = True
        Me.tt_totale.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_totale.Caption = "Totale"
        Me.tt_totale.Enabled = False
        Me.tt_totale.FieldName = "tt_totale"
        Me.tt_totale.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_totale.Name = "tt_totale"
        Me.tt_totale.NTSRepositoryComboBox = Nothing
        Me.tt_totale.NTSRepositoryItemCheck = Nothing
        Me.tt_totale.NTSRepositoryItemMemo = Nothing
        Me.tt_totale.NTSRepositoryItemText = Nothing
        Me.tt_totale.OptionsColumn.AllowEdit = False
        Me.tt_totale.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_totale.OptionsColumn.ReadOnly = True
        Me.tt_totale.Visible = True
        Me.tt_totale.VisibleIndex = 105
        ' 
        ' lbDesMagaz
        ' 
        Me.lbDesMagaz.BackColor = System.Drawing.Color.Transparent
        Me.lbDesMagaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbDesMagaz.Location = New System.Drawing.Point(160, 9)
        Me.lbDesMagaz.Name = "lbDesMagaz"
        Me.lbDesMagaz.NTSDbField = ""
        Me.lbDesMagaz.Size = New System.Drawing.Size(236, 20)
        Me.lbDesMagaz.TabIndex = 52
        Me.lbDesMagaz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbDesMagaz.Tooltip = ""
        Me.lbDesMagaz.UseMnemonic = False
        ' 
        ' lbArticoliValue
        ' 
        Me.lbArticoliValue.BackColor = System.Drawing.Color.Transparent
        Me.lbArticoliValue.Location = New System.Drawing.Point(0, 0)
        Me.lbArticoliValue.Name = "lbArticoliValue"
        Me.lbArticoliValue.NTSDbField = ""
        Me.lbArticoliValue.Size = New System.Drawing.Size(100, 23)
        Me.lbArticoliValue.TabIndex = 54
        Me.lbArticoliValue.Tooltip = ""
        Me.lbArticoliValue.UseMnemonic = False
        ' 
        ' FRMORGRIN
        ' 
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6F, 13F)
        Me.ClientSize = New System.Drawing.Size(694, 411)
        Me.Controls.Add(Me.pnGrmo)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FRMORGRIN"
        Me.Text = "RI-APPROVVIGIONAMENTO  NEGOZI"
        DirectCast(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.pnGrmo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnGrmo.ResumeLayout(False)
        Me.pnGrmo.PerformLayout()
        DirectCast(Me.grGrin, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.grvGrin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub


End Class
