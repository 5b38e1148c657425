Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region " Codice generato da Progettazione Windows Form "

    Private Sub InitializeComponentPart13()

        Me.tt_n44esist.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n44esist.OptionsColumn.ReadOnly = True
        Me.tt_n44esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n44esist.Visible = True
        Me.tt_n44esist.VisibleIndex = 224
        '
        'tt_n44vend
        '
        Me.tt_n44vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n44vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n44vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n44vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n44vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n44vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n44vend.Caption = "Venduto"
        Me.tt_n44vend.Enabled = False
        Me.tt_n44vend.FieldName = "tt_n44vend"
        Me.tt_n44vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n44vend.Name = "tt_n44vend"
        Me.tt_n44vend.NTSRepositoryComboBox = Nothing
        Me.tt_n44vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n44vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n44vend.NTSRepositoryItemText = Nothing
        Me.tt_n44vend.OptionsColumn.AllowEdit = False
        Me.tt_n44vend.OptionsColumn.AllowFocus = False
        Me.tt_n44vend.OptionsColumn.AllowMove = False
        Me.tt_n44vend.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n44vend.OptionsColumn.ReadOnly = True
        Me.tt_n44vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n44vend.Visible = True
        Me.tt_n44vend.VisibleIndex = 225
        '
        'tt_n44quant
        '
        Me.tt_n44quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n44quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n44quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n44quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n44quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n44quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n44quant.Caption = "Qtà Riass."
        Me.tt_n44quant.Enabled = True
        Me.tt_n44quant.FieldName = "tt_n44quant"
        Me.tt_n44quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n44quant.Name = "tt_n44quant"
        Me.tt_n44quant.NTSRepositoryComboBox = Nothing
        Me.tt_n44quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n44quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n44quant.NTSRepositoryItemText = Nothing
        Me.tt_n44quant.OptionsColumn.AllowMove = False
        Me.tt_n44quant.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n44quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n44quant.Visible = True
        Me.tt_n44quant.VisibleIndex = 226
        '
        'tt_n45descr
        '
        Me.tt_n45descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n45descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n45descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n45descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n45descr.Caption = "tt_n45descr"
        Me.tt_n45descr.Enabled = False
        Me.tt_n45descr.FieldName = "tt_n45descr"
        Me.tt_n45descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n45descr.Name = "tt_n45descr"
        Me.tt_n45descr.NTSRepositoryComboBox = Nothing
        Me.tt_n45descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n45descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n45descr.NTSRepositoryItemText = Nothing
        Me.tt_n45descr.OptionsColumn.AllowEdit = False
        Me.tt_n45descr.OptionsColumn.AllowFocus = False
        Me.tt_n45descr.OptionsColumn.AllowMove = False
        Me.tt_n45descr.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n45descr.OptionsColumn.ReadOnly = True
        Me.tt_n45descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n45descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n45descr.Visible = True
        Me.tt_n45descr.VisibleIndex = 227
        '
        'tt_n45polrio
        '
        Me.tt_n45polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n45polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n45polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n45polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n45polrio.Caption = "Tipo Riass."
        Me.tt_n45polrio.Enabled = False
        Me.tt_n45polrio.FieldName = "tt_n45polrio"
        Me.tt_n45polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n45polrio.Name = "tt_n45polrio"
        Me.tt_n45polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n45polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n45polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n45polrio.NTSRepositoryItemText = Nothing
        Me.tt_n45polrio.OptionsColumn.AllowEdit = False
        Me.tt_n45polrio.OptionsColumn.AllowFocus = False
        Me.tt_n45polrio.OptionsColumn.AllowMove = False
        Me.tt_n45polrio.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n45polrio.OptionsColumn.ReadOnly = True
        Me.tt_n45polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n45polrio.Visible = True
        Me.tt_n45polrio.VisibleIndex = 228
        '
        'tt_n45esist
        '
        Me.tt_n45esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n45esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n45esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n45esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n45esist.Caption = "Giacenza"
        Me.tt_n45esist.Enabled = False
        Me.tt_n45esist.FieldName = "tt_n45esist"
        Me.tt_n45esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n45esist.Name = "tt_n45esist"
        Me.tt_n45esist.NTSRepositoryComboBox = Nothing
        Me.tt_n45esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n45esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n45esist.NTSRepositoryItemText = Nothing
        Me.tt_n45esist.OptionsColumn.AllowEdit = False
        Me.tt_n45esist.OptionsColumn.AllowFocus = False
        Me.tt_n45esist.OptionsColumn.AllowGroup = DefaultBoolean.[True]
        Me.tt_n45esist.OptionsColumn.AllowMove = False
        Me.tt_n45esist.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n45esist.OptionsColumn.ReadOnly = True
        Me.tt_n45esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n45esist.Visible = True
        Me.tt_n45esist.VisibleIndex = 229
        '
        'tt_n45vend
        '
        Me.tt_n45vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n45vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n45vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n45vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n45vend.Caption = "Venduto"
        Me.tt_n45vend.Enabled = False
        Me.tt_n45vend.FieldName = "tt_n45vend"
        Me.tt_n45vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n45vend.Name = "tt_n45vend"
        Me.tt_n45vend.NTSRepositoryComboBox = Nothing
        Me.tt_n45vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n45vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n45vend.NTSRepositoryItemText = Nothing
        Me.tt_n45vend.OptionsColumn.AllowEdit = False
        Me.tt_n45vend.OptionsColumn.AllowFocus = False
        Me.tt_n45vend.OptionsColumn.AllowMove = False
        Me.tt_n45vend.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n45vend.OptionsColumn.ReadOnly = True
        Me.tt_n45vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n45vend.Visible = True
        Me.tt_n45vend.VisibleIndex = 230
        '
        'tt_n45quant
        '
        Me.tt_n45quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n45quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n45quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n45quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n45quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n45quant.Caption = "Qtà Riass."
        Me.tt_n45quant.Enabled = True
        Me.tt_n45quant.FieldName = "tt_n45quant"
        Me.tt_n45quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n45quant.Name = "tt_n45quant"
        Me.tt_n45quant.NTSRepositoryComboBox = Nothing
        Me.tt_n45quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n45quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n45quant.NTSRepositoryItemText = Nothing
        Me.tt_n45quant.OptionsColumn.AllowMove = False
        Me.tt_n45quant.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n45quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n45quant.Visible = True
        Me.tt_n45quant.VisibleIndex = 231
        '
        'tt_n46descr
        '
        Me.tt_n46descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n46descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n46descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n46descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n46descr.Caption = "tt_n46descr"
        Me.tt_n46descr.Enabled = False
        Me.tt_n46descr.FieldName = "tt_n46descr"
        Me.tt_n46descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n46descr.Name = "tt_n46descr"
        Me.tt_n46descr.NTSRepositoryComboBox = Nothing
        Me.tt_n46descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n46descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n46descr.NTSRepositoryItemText = Nothing
        Me.tt_n46descr.OptionsColumn.AllowEdit = False
        Me.tt_n46descr.OptionsColumn.AllowFocus = False
        Me.tt_n46descr.OptionsColumn.AllowMove = False
        Me.tt_n46descr.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n46descr.OptionsColumn.ReadOnly = True
        Me.tt_n46descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n46descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n46descr.Visible = True
        Me.tt_n46descr.VisibleIndex = 232
        '
        'tt_n46polrio
        '
        Me.tt_n46polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n46polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n46polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n46polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n46polrio.Caption = "Tipo Riass."
        Me.tt_n46polrio.Enabled = False
        Me.tt_n46polrio.FieldName = "tt_n46polrio"
        Me.tt_n46polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n46polrio.Name = "tt_n46polrio"
        Me.tt_n46polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n46polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n46polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n46polrio.NTSRepositoryItemText = Nothing
        Me.tt_n46polrio.OptionsColumn.AllowEdit = False
        Me.tt_n46polrio.OptionsColumn.AllowFocus = False
        Me.tt_n46polrio.OptionsColumn.AllowMove = False
        Me.tt_n46polrio.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n46polrio.OptionsColumn.ReadOnly = True
        Me.tt_n46polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n46polrio.Visible = True
        Me.tt_n46polrio.VisibleIndex = 233
        '
        'tt_n46esist
        '
        Me.tt_n46esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n46esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n46esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n46esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n46esist.Caption = "Giacenza"
        Me.tt_n46esist.Enabled = False
        Me.tt_n46esist.FieldName = "tt_n46esist"
        Me.tt_n46esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n46esist.Name = "tt_n46esist"
        Me.tt_n46esist.NTSRepositoryComboBox = Nothing
        Me.tt_n46esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n46esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n46esist.NTSRepositoryItemText = Nothing
        Me.tt_n46esist.OptionsColumn.AllowEdit = False
        Me.tt_n46esist.OptionsColumn.AllowFocus = False
        Me.tt_n46esist.OptionsColumn.AllowGroup = DefaultBoolean.[True]
        Me.tt_n46esist.OptionsColumn.AllowMove = False
        Me.tt_n46esist.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n46esist.OptionsColumn.ReadOnly = True
        Me.tt_n46esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n46esist.Visible = True
        Me.tt_n46esist.VisibleIndex = 234
        '
        'tt_n46vend
        '
        Me.tt_n46vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n46vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n46vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n46vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n46vend.Caption = "Venduto"
        Me.tt_n46vend.Enabled = False
        Me.tt_n46vend.FieldName = "tt_n46vend"
        Me.tt_n46vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n46vend.Name = "tt_n46vend"
        Me.tt_n46vend.NTSRepositoryComboBox = Nothing
        Me.tt_n46vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n46vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n46vend.NTSRepositoryItemText = Nothing
        Me.tt_n46vend.OptionsColumn.AllowEdit = False
        Me.tt_n46vend.OptionsColumn.AllowFocus = False
        Me.tt_n46vend.OptionsColumn.AllowMove = False
        Me.tt_n46vend.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n46vend.OptionsColumn.ReadOnly = True
        Me.tt_n46vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n46vend.Visible = True
        Me.tt_n46vend.VisibleIndex = 235
        '
        'tt_n46quant
        '
        Me.tt_n46quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n46quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n46quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n46quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n46quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n46quant.Caption = "Qtà Riass."
        Me.tt_n46quant.Enabled = True
        Me.tt_n46quant.FieldName = "tt_n46quant"
        Me.tt_n46quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n46quant.Name = "tt_n46quant"
        Me.tt_n46quant.NTSRepositoryComboBox = Nothing
        Me.tt_n46quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n46quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n46quant.NTSRepositoryItemText = Nothing
        Me.tt_n46quant.OptionsColumn.AllowMove = False
        Me.tt_n46quant.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n46quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n46quant.Visible = True
        Me.tt_n46quant.VisibleIndex = 236
        '
        'tt_n47descr
        '
        Me.tt_n47descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n47descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n47descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n47descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n47descr.Caption = "tt_n47descr"
        Me.tt_n47descr.Enabled = False
        Me.tt_n47descr.FieldName = "tt_n47descr"
        Me.tt_n47descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n47descr.Name = "tt_n47descr"
        Me.tt_n47descr.NTSRepositoryComboBox = Nothing
        Me.tt_n47descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n47descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n47descr.NTSRepositoryItemText = Nothing
        Me.tt_n47descr.OptionsColumn.AllowEdit = False
        Me.tt_n47descr.OptionsColumn.AllowFocus = False
        Me.tt_n47descr.OptionsColumn.AllowMove = False
        Me.tt_n47descr.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n47descr.OptionsColumn.ReadOnly = True
        Me.tt_n47descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n47descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n47descr.Visible = True
        Me.tt_n47descr.VisibleIndex = 237
        '
        'tt_n47polrio
        '
        Me.tt_n47polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n47polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n47polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n47polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n47polrio.Caption = "Tipo Riass."
        Me.tt_n47polrio.Enabled = False
        Me.tt_n47polrio.FieldName = "tt_n47polrio"
        Me.tt_n47polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n47polrio.Name = "tt_n47polrio"
        Me.tt_n47polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n47polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n47polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n47polrio.NTSRepositoryItemText = Nothing
        Me.tt_n47polrio.OptionsColumn.AllowEdit = False
        Me.tt_n47polrio.OptionsColumn.AllowFocus = False
        Me.tt_n47polrio.OptionsColumn.AllowMove = False
        Me.tt_n47polrio.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n47polrio.OptionsColumn.ReadOnly = True
        Me.tt_n47polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n47polrio.Visible = True
        Me.tt_n47polrio.VisibleIndex = 238
        '
        'tt_n47esist
        '
        Me.tt_n47esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n47esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n47esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n47esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n47esist.Caption = "Giacenza"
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
        Me.tt_n47esist.OptionsColumn.AllowGroup = DefaultBoolean.[True]
        Me.tt_n47esist.OptionsColumn.AllowMove = False
        Me.tt_n47esist.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n47esist.OptionsColumn.ReadOnly = True
        Me.tt_n47esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n47esist.Visible = True
        Me.tt_n47esist.VisibleIndex = 239
        '
        'tt_n47vend
        '
        Me.tt_n47vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n47vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n47vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n47vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n47vend.Caption = "Venduto"
        Me.tt_n47vend.Enabled = False
        Me.tt_n47vend.FieldName = "tt_n47vend"
        Me.tt_n47vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n47vend.Name = "tt_n47vend"
        Me.tt_n47vend.NTSRepositoryComboBox = Nothing
        Me.tt_n47vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n47vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n47vend.NTSRepositoryItemText = Nothing
        Me.tt_n47vend.OptionsColumn.AllowEdit = False
        Me.tt_n47vend.OptionsColumn.AllowFocus = False
        Me.tt_n47vend.OptionsColumn.AllowMove = False
        Me.tt_n47vend.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n47vend.OptionsColumn.ReadOnly = True
        Me.tt_n47vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n47vend.Visible = True
        Me.tt_n47vend.VisibleIndex = 240
        '
        'tt_n47quant
        '
        Me.tt_n47quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n47quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n47quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n47quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n47quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n47quant.Caption = "Qtà Riass."
        Me.tt_n47quant.Enabled = True
        Me.tt_n47quant.FieldName = "tt_n47quant"
        Me.tt_n47quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n47quant.Name = "tt_n47quant"
        Me.tt_n47quant.NTSRepositoryComboBox = Nothing
        Me.tt_n47quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n47quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n47quant.NTSRepositoryItemText = Nothing
        Me.tt_n47quant.OptionsColumn.AllowMove = False
        Me.tt_n47quant.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n47quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n47quant.Visible = True
        Me.tt_n47quant.VisibleIndex = 241
        '
        'tt_n48descr
        '
        Me.tt_n48descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n48descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n48descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n48descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n48descr.Caption = "tt_n48descr"
        Me.tt_n48descr.Enabled = False
        Me.tt_n48descr.FieldName = "tt_n48descr"
        Me.tt_n48descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n48descr.Name = "tt_n48descr"
        Me.tt_n48descr.NTSRepositoryComboBox = Nothing
        Me.tt_n48descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n48descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n48descr.NTSRepositoryItemText = Nothing
        Me.tt_n48descr.OptionsColumn.AllowEdit = False
        Me.tt_n48descr.OptionsColumn.AllowFocus = False
        Me.tt_n48descr.OptionsColumn.AllowMove = False
        Me.tt_n48descr.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n48descr.OptionsColumn.ReadOnly = True
        Me.tt_n48descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n48descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n48descr.Visible = True
        Me.tt_n48descr.VisibleIndex = 242
        '
        'tt_n48polrio
        '
        Me.tt_n48polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n48polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n48polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n48polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n48polrio.Caption = "Tipo Riass."
        Me.tt_n48polrio.Enabled = False
        Me.tt_n48polrio.FieldName = "tt_n48polrio"
        Me.tt_n48polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n48polrio.Name = "tt_n48polrio"
        Me.tt_n48polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n48polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n48polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n48polrio.NTSRepositoryItemText = Nothing
        Me.tt_n48polrio.OptionsColumn.AllowEdit = False
        Me.tt_n48polrio.OptionsColumn.AllowFocus = False
        Me.tt_n48polrio.OptionsColumn.AllowMove = False
        Me.tt_n48polrio.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n48polrio.OptionsColumn.ReadOnly = True
        Me.tt_n48polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n48polrio.Visible = True
        Me.tt_n48polrio.VisibleIndex = 243
        '
        'tt_n48esist
        '
        Me.tt_n48esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n48esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n48esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n48esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n48esist.Caption = "Giacenza"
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
        Me.tt_n48esist.OptionsColumn.AllowGroup = DefaultBoolean.[True]
        Me.tt_n48esist.OptionsColumn.AllowMove = False
        Me.tt_n48esist.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n48esist.OptionsColumn.ReadOnly = True
        Me.tt_n48esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n48esist.Visible = True
        Me.tt_n48esist.VisibleIndex = 244
        '
        'tt_n48vend
        '
        Me.tt_n48vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n48vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n48vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n48vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n48vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n48vend.Caption = "Venduto"
        Me.tt_n48vend.Enabled = False
        Me.tt_n48vend.FieldName = "tt_n48vend"
        Me.tt_n48vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n48vend.Name = "tt_n48vend"
        Me.tt_n48vend.NTSRepositoryComboBox = Nothing
        Me.tt_n48vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n48vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n48vend.NTSRepositoryItemText = Nothing
        Me.tt_n48vend.OptionsColumn.AllowEdit = False
        Me.tt_n48vend.OptionsColumn.AllowFocus = False
        Me.tt_n48vend.OptionsColumn.AllowMove = False
        Me.tt_n48vend.OptionsColumn.AllowSort = DefaultBoolean.[True]
        Me.tt_n48vend.OptionsColumn.ReadOnly = True
        Me.tt_n48vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n48vend.Visible = True
        Me.tt_n48vend.VisibleIndex = 245
        '
        'tt_n48quant
        '
        Me.tt_n48quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    End Sub

#End Region

End Class
