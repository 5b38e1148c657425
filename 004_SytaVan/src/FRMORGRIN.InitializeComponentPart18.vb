Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository

Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponentPart18()
        '
        'tt_n65quant
        '
        Me.tt_n65quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n65quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n65quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n65quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n65quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n65quant.Caption = "Qtà Riass."
        Me.tt_n65quant.Enabled = True
        Me.tt_n65quant.FieldName = "tt_n65quant"
        Me.tt_n65quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n65quant.Name = "tt_n65quant"
        Me.tt_n65quant.NTSRepositoryComboBox = Nothing
        Me.tt_n65quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n65quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n65quant.NTSRepositoryItemText = Nothing
        Me.tt_n65quant.OptionsColumn.AllowMove = False
        Me.tt_n65quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n65quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n65quant.Visible = True
        Me.tt_n65quant.VisibleIndex = 331
        '
        'tt_n66descr
        '
        Me.tt_n66descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n66descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n66descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n66descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n66descr.Caption = "tt_n66descr"
        Me.tt_n66descr.Enabled = False
        Me.tt_n66descr.FieldName = "tt_n66descr"
        Me.tt_n66descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n66descr.Name = "tt_n66descr"
        Me.tt_n66descr.NTSRepositoryComboBox = Nothing
        Me.tt_n66descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n66descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n66descr.NTSRepositoryItemText = Nothing
        Me.tt_n66descr.OptionsColumn.AllowEdit = False
        Me.tt_n66descr.OptionsColumn.AllowFocus = False
        Me.tt_n66descr.OptionsColumn.AllowMove = False
        Me.tt_n66descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n66descr.OptionsColumn.ReadOnly = True
        Me.tt_n66descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n66descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n66descr.Visible = True
        Me.tt_n66descr.VisibleIndex = 332
        '
        'tt_n66polrio
        '
        Me.tt_n66polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n66polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n66polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n66polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n66polrio.Caption = "Tipo Riass."
        Me.tt_n66polrio.Enabled = False
        Me.tt_n66polrio.FieldName = "tt_n66polrio"
        Me.tt_n66polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n66polrio.Name = "tt_n66polrio"
        Me.tt_n66polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n66polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n66polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n66polrio.NTSRepositoryItemText = Nothing
        Me.tt_n66polrio.OptionsColumn.AllowEdit = False
        Me.tt_n66polrio.OptionsColumn.AllowFocus = False
        Me.tt_n66polrio.OptionsColumn.AllowMove = False
        Me.tt_n66polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n66polrio.OptionsColumn.ReadOnly = True
        Me.tt_n66polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n66polrio.Visible = True
        Me.tt_n66polrio.VisibleIndex = 333
        '
        'tt_n66esist
        '
        Me.tt_n66esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n66esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n66esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n66esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n66esist.Caption = "Giacenza"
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
        Me.tt_n66esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n66esist.OptionsColumn.AllowMove = False
        Me.tt_n66esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n66esist.OptionsColumn.ReadOnly = True
        Me.tt_n66esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n66esist.Visible = True
        Me.tt_n66esist.VisibleIndex = 334
        '
        'tt_n66vend
        '
        Me.tt_n66vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n66vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n66vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n66vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n66vend.Caption = "Venduto"
        Me.tt_n66vend.Enabled = False
        Me.tt_n66vend.FieldName = "tt_n66vend"
        Me.tt_n66vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n66vend.Name = "tt_n66vend"
        Me.tt_n66vend.NTSRepositoryComboBox = Nothing
        Me.tt_n66vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n66vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n66vend.NTSRepositoryItemText = Nothing
        Me.tt_n66vend.OptionsColumn.AllowEdit = False
        Me.tt_n66vend.OptionsColumn.AllowFocus = False
        Me.tt_n66vend.OptionsColumn.AllowMove = False
        Me.tt_n66vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n66vend.OptionsColumn.ReadOnly = True
        Me.tt_n66vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n66vend.Visible = True
        Me.tt_n66vend.VisibleIndex = 335
        '
        'tt_n66quant
        '
        Me.tt_n66quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n66quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n66quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n66quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n66quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n66quant.Caption = "Qtà Riass."
        Me.tt_n66quant.Enabled = True
        Me.tt_n66quant.FieldName = "tt_n66quant"
        Me.tt_n66quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n66quant.Name = "tt_n66quant"
        Me.tt_n66quant.NTSRepositoryComboBox = Nothing
        Me.tt_n66quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n66quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n66quant.NTSRepositoryItemText = Nothing
        Me.tt_n66quant.OptionsColumn.AllowMove = False
        Me.tt_n66quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n66quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n66quant.Visible = True
        Me.tt_n66quant.VisibleIndex = 336
        '
        'tt_n67descr
        '
        Me.tt_n67descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n67descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n67descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n67descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n67descr.Caption = "tt_n67descr"
        Me.tt_n67descr.Enabled = False
        Me.tt_n67descr.FieldName = "tt_n67descr"
        Me.tt_n67descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n67descr.Name = "tt_n67descr"
        Me.tt_n67descr.NTSRepositoryComboBox = Nothing
        Me.tt_n67descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n67descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n67descr.NTSRepositoryItemText = Nothing
        Me.tt_n67descr.OptionsColumn.AllowEdit = False
        Me.tt_n67descr.OptionsColumn.AllowFocus = False
        Me.tt_n67descr.OptionsColumn.AllowMove = False
        Me.tt_n67descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n67descr.OptionsColumn.ReadOnly = True
        Me.tt_n67descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n67descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n67descr.Visible = True
        Me.tt_n67descr.VisibleIndex = 337
        '
        'tt_n67polrio
        '
        Me.tt_n67polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n67polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n67polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n67polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n67polrio.Caption = "Tipo Riass."
        Me.tt_n67polrio.Enabled = False
        Me.tt_n67polrio.FieldName = "tt_n67polrio"
        Me.tt_n67polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n67polrio.Name = "tt_n67polrio"
        Me.tt_n67polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n67polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n67polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n67polrio.NTSRepositoryItemText = Nothing
        Me.tt_n67polrio.OptionsColumn.AllowEdit = False
        Me.tt_n67polrio.OptionsColumn.AllowFocus = False
        Me.tt_n67polrio.OptionsColumn.AllowMove = False
        Me.tt_n67polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n67polrio.OptionsColumn.ReadOnly = True
        Me.tt_n67polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n67polrio.Visible = True
        Me.tt_n67polrio.VisibleIndex = 338
        '
        'tt_n67esist
        '
        Me.tt_n67esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n67esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n67esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n67esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n67esist.Caption = "Giacenza"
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
        Me.tt_n67esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n67esist.OptionsColumn.AllowMove = False
        Me.tt_n67esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n67esist.OptionsColumn.ReadOnly = True
        Me.tt_n67esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n67esist.Visible = True
        Me.tt_n67esist.VisibleIndex = 339
        '
        'tt_n67vend
        '
        Me.tt_n67vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n67vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n67vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n67vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n67vend.Caption = "Venduto"
        Me.tt_n67vend.Enabled = False
        Me.tt_n67vend.FieldName = "tt_n67vend"
        Me.tt_n67vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n67vend.Name = "tt_n67vend"
        Me.tt_n67vend.NTSRepositoryComboBox = Nothing
        Me.tt_n67vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n67vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n67vend.NTSRepositoryItemText = Nothing
        Me.tt_n67vend.OptionsColumn.AllowEdit = False
        Me.tt_n67vend.OptionsColumn.AllowFocus = False
        Me.tt_n67vend.OptionsColumn.AllowMove = False
        Me.tt_n67vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n67vend.OptionsColumn.ReadOnly = True
        Me.tt_n67vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n67vend.Visible = True
        Me.tt_n67vend.VisibleIndex = 340
        '
        'tt_n67quant
        '
        Me.tt_n67quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n67quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n67quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n67quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n67quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n67quant.Caption = "Qtà Riass."
        Me.tt_n67quant.Enabled = True
        Me.tt_n67quant.FieldName = "tt_n67quant"
        Me.tt_n67quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n67quant.Name = "tt_n67quant"
        Me.tt_n67quant.NTSRepositoryComboBox = Nothing
        Me.tt_n67quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n67quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n67quant.NTSRepositoryItemText = Nothing
        Me.tt_n67quant.OptionsColumn.AllowMove = False
        Me.tt_n67quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n67quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n67quant.Visible = True
        Me.tt_n67quant.VisibleIndex = 341
        '
        'tt_n68descr
        '
        Me.tt_n68descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n68descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n68descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n68descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n68descr.Caption = "tt_n68descr"
        Me.tt_n68descr.Enabled = False
        Me.tt_n68descr.FieldName = "tt_n68descr"
        Me.tt_n68descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n68descr.Name = "tt_n68descr"
        Me.tt_n68descr.NTSRepositoryComboBox = Nothing
        Me.tt_n68descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n68descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n68descr.NTSRepositoryItemText = Nothing
        Me.tt_n68descr.OptionsColumn.AllowEdit = False
        Me.tt_n68descr.OptionsColumn.AllowFocus = False
        Me.tt_n68descr.OptionsColumn.AllowMove = False
        Me.tt_n68descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n68descr.OptionsColumn.ReadOnly = True
        Me.tt_n68descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n68descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n68descr.Visible = True
        Me.tt_n68descr.VisibleIndex = 342
        '
        'tt_n68polrio
        '
        Me.tt_n68polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n68polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n68polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n68polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n68polrio.Caption = "Tipo Riass."
        Me.tt_n68polrio.Enabled = False
        Me.tt_n68polrio.FieldName = "tt_n68polrio"
        Me.tt_n68polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n68polrio.Name = "tt_n68polrio"
        Me.tt_n68polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n68polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n68polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n68polrio.NTSRepositoryItemText = Nothing
        Me.tt_n68polrio.OptionsColumn.AllowEdit = False
        Me.tt_n68polrio.OptionsColumn.AllowFocus = False
        Me.tt_n68polrio.OptionsColumn.AllowMove = False
        Me.tt_n68polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n68polrio.OptionsColumn.ReadOnly = True
        Me.tt_n68polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n68polrio.Visible = True
        Me.tt_n68polrio.VisibleIndex = 343
        '
        'tt_n68esist
        '
        Me.tt_n68esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n68esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n68esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n68esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n68esist.Caption = "Giacenza"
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
        Me.tt_n68esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n68esist.OptionsColumn.AllowMove = False
        Me.tt_n68esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n68esist.OptionsColumn.ReadOnly = True
        Me.tt_n68esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n68esist.Visible = True
        Me.tt_n68esist.VisibleIndex = 344
        '
        'tt_n68vend
        '
        Me.tt_n68vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n68vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n68vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n68vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n68vend.Caption = "Venduto"
        Me.tt_n68vend.Enabled = False
        Me.tt_n68vend.FieldName = "tt_n68vend"
        Me.tt_n68vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n68vend.Name = "tt_n68vend"
        Me.tt_n68vend.NTSRepositoryComboBox = Nothing
        Me.tt_n68vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n68vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n68vend.NTSRepositoryItemText = Nothing
        Me.tt_n68vend.OptionsColumn.AllowEdit = False
        Me.tt_n68vend.OptionsColumn.AllowFocus = False
        Me.tt_n68vend.OptionsColumn.AllowMove = False
        Me.tt_n68vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n68vend.OptionsColumn.ReadOnly = True
        Me.tt_n68vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n68vend.Visible = True
        Me.tt_n68vend.VisibleIndex = 345
        '
        'tt_n68quant
        '
        Me.tt_n68quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n68quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n68quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n68quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n68quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n68quant.Caption = "Qtà Riass."
        Me.tt_n68quant.Enabled = True
        Me.tt_n68quant.FieldName = "tt_n68quant"
        Me.tt_n68quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n68quant.Name = "tt_n68quant"
        Me.tt_n68quant.NTSRepositoryComboBox = Nothing
        Me.tt_n68quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n68quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n68quant.NTSRepositoryItemText = Nothing
        Me.tt_n68quant.OptionsColumn.AllowMove = False
        Me.tt_n68quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n68quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n68quant.Visible = True
        Me.tt_n68quant.VisibleIndex = 346
        '
        'tt_n69descr
        '
        Me.tt_n69descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n69descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n69descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n69descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n69descr.Caption = "tt_n69descr"
        Me.tt_n69descr.Enabled = False
        Me.tt_n69descr.FieldName = "tt_n69descr"
        Me.tt_n69descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n69descr.Name = "tt_n69descr"
        Me.tt_n69descr.NTSRepositoryComboBox = Nothing
        Me.tt_n69descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n69descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n69descr.NTSRepositoryItemText = Nothing
        Me.tt_n69descr.OptionsColumn.AllowEdit = False
        Me.tt_n69descr.OptionsColumn.AllowFocus = False
        Me.tt_n69descr.OptionsColumn.AllowMove = False
        Me.tt_n69descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n69descr.OptionsColumn.ReadOnly = True
        Me.tt_n69descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n69descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n69descr.Visible = True
        Me.tt_n69descr.VisibleIndex = 347
        '
        'tt_n69polrio
        '
        Me.tt_n69polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n69polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n69polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n69polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n69polrio.Caption = "Tipo Riass."
        Me.tt_n69polrio.Enabled = False
        Me.tt_n69polrio.FieldName = "tt_n69polrio"
        Me.tt_n69polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n69polrio.Name = "tt_n69polrio"
        Me.tt_n69polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n69polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n69polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n69polrio.NTSRepositoryItemText = Nothing
        Me.tt_n69polrio.OptionsColumn.AllowEdit = False
        Me.tt_n69polrio.OptionsColumn.AllowFocus = False
        Me.tt_n69polrio.OptionsColumn.AllowMove = False
        Me.tt_n69polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n69polrio.OptionsColumn.ReadOnly = True
        Me.tt_n69polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n69polrio.Visible = True
        Me.tt_n69polrio.VisibleIndex = 348
        '
        'tt_n69esist
        '
        Me.tt_n69esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n69esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n69esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n69esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n69esist.Caption = "Giacenza"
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
        Me.tt_n69esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n69esist.OptionsColumn.AllowMove = False
        Me.tt_n69esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n69esist.OptionsColumn.ReadOnly = True
        Me.tt_n69esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n69esist.Visible = True
        Me.tt_n69esist.VisibleIndex = 349
        '
        'tt_n69vend
        '
        Me.tt_n69vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n69vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n69vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n69vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n69vend.Caption = "Venduto"
        Me.tt_n69vend.Enabled = False
        Me.tt_n69vend.FieldName = "tt_n69vend"
        Me.tt_n69vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n69vend.Name = "tt_n69vend"
        Me.tt_n69vend.NTSRepositoryComboBox = Nothing
        Me.tt_n69vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n69vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n69vend.NTSRepositoryItemText = Nothing
        Me.tt_n69vend.OptionsColumn.AllowEdit = False
        Me.tt_n69vend.OptionsColumn.AllowFocus = False
        Me.tt_n69vend.OptionsColumn.AllowMove = False
        Me.tt_n69vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n69vend.OptionsColumn.ReadOnly = True
        Me.tt_n69vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n69vend.Visible = True
        Me.tt_n69vend.VisibleIndex = 350
        '
        'tt_n69quant
        '
        Me.tt_n69quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n69quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n69quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n69quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n69quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n69quant.Caption = "Qtà Riass."
        Me.tt_n69quant.Enabled = True
        Me.tt_n69quant.FieldName = "tt_n69quant"
        Me.tt_n69quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n69quant.Name = "tt_n69quant"
        Me.tt_n69quant.NTSRepositoryComboBox = Nothing
        Me.tt_n69quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n69quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n69quant.NTSRepositoryItemText = Nothing
        Me.tt_n69quant.OptionsColumn.AllowMove = False
        Me.tt_n69quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n69quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n69quant.Visible = True
        Me.tt_n69quant.VisibleIndex = 351
        '
        'tt_n70descr
        '
        Me.tt_n70descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n70descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n70descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n70descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n70descr.Caption = "tt_n70descr"
        Me.tt_n70descr.Enabled = False
    End Sub
End Class
