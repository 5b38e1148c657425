#Region "Imports"

Imports System
Imports System.Data.SqlClient

Imports SytaVan.CErrorMng
Imports SytaVan.CStringUtil
Imports SytaVan.CFunzioniGrd
Imports SytaVan.CFunzioniDBGrd
Imports SytaVan.CReportPaginatoDatagrid

Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

#End Region

Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

#Region "Codice generato da Progettazione Windows Form"

    'Il codice sotto è stato generato da Progettazione Windows Form
#Region " Codice generato da Progettazione Windows Form "

    Private Sub InitializeComponentPart8()
        '
        'tt_n23polrio
        '
        Me.tt_n23polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n23polrio.NTSRepositoryItemText = Nothing
        Me.tt_n23polrio.OptionsColumn.AllowEdit = False
        Me.tt_n23polrio.OptionsColumn.AllowFocus = False
        Me.tt_n23polrio.OptionsColumn.AllowMove = False
        Me.tt_n23polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n23polrio.OptionsColumn.ReadOnly = True
        Me.tt_n23polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n23polrio.Visible = True
        Me.tt_n23polrio.VisibleIndex = 118
        '
        'tt_n23esist
        '
        Me.tt_n23esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n23esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n23esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n23esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n23esist.Caption = "Giacenza"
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
        Me.tt_n23esist.VisibleIndex = 119
        '
        'tt_n23vend
        '
        Me.tt_n23vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n23vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n23vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n23vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n23vend.Caption = "Venduto"
        Me.tt_n23vend.Enabled = False
        Me.tt_n23vend.FieldName = "tt_n23vend"
        Me.tt_n23vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n23vend.Name = "tt_n23vend"
        Me.tt_n23vend.NTSRepositoryComboBox = Nothing
        Me.tt_n23vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n23vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n23vend.NTSRepositoryItemText = Nothing
        Me.tt_n23vend.OptionsColumn.AllowEdit = False
        Me.tt_n23vend.OptionsColumn.AllowFocus = False
        Me.tt_n23vend.OptionsColumn.AllowMove = False
        Me.tt_n23vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n23vend.OptionsColumn.ReadOnly = True
        Me.tt_n23vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n23vend.Visible = True
        Me.tt_n23vend.VisibleIndex = 120
        '
        'tt_n23quant
        '
        Me.tt_n23quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n23quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n23quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n23quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n23quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n23quant.Caption = "Qtà Riass."
        Me.tt_n23quant.Enabled = True
        Me.tt_n23quant.FieldName = "tt_n23quant"
        Me.tt_n23quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n23quant.Name = "tt_n23quant"
        Me.tt_n23quant.NTSRepositoryComboBox = Nothing
        Me.tt_n23quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n23quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n23quant.NTSRepositoryItemText = Nothing
        Me.tt_n23quant.OptionsColumn.AllowMove = False
        Me.tt_n23quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n23quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n23quant.Visible = True
        Me.tt_n23quant.VisibleIndex = 121
        '
        'tt_n24descr
        '
        Me.tt_n24descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n24descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n24descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n24descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n24descr.Caption = "tt_n24descr"
        Me.tt_n24descr.Enabled = False
        Me.tt_n24descr.FieldName = "tt_n24descr"
        Me.tt_n24descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n24descr.Name = "tt_n24descr"
        Me.tt_n24descr.NTSRepositoryComboBox = Nothing
        Me.tt_n24descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n24descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n24descr.NTSRepositoryItemText = Nothing
        Me.tt_n24descr.OptionsColumn.AllowEdit = False
        Me.tt_n24descr.OptionsColumn.AllowFocus = False
        Me.tt_n24descr.OptionsColumn.AllowMove = False
        Me.tt_n24descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n24descr.OptionsColumn.ReadOnly = True
        Me.tt_n24descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n24descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n24descr.Visible = True
        Me.tt_n24descr.VisibleIndex = 122
        '
        'tt_n24polrio
        '
        Me.tt_n24polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n24polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n24polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n24polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n24polrio.Caption = "Tipo Riass."
        Me.tt_n24polrio.Enabled = False
        Me.tt_n24polrio.FieldName = "tt_n24polrio"
        Me.tt_n24polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n24polrio.Name = "tt_n24polrio"
        Me.tt_n24polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n24polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n24polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n24polrio.NTSRepositoryItemText = Nothing
        Me.tt_n24polrio.OptionsColumn.AllowEdit = False
        Me.tt_n24polrio.OptionsColumn.AllowFocus = False
        Me.tt_n24polrio.OptionsColumn.AllowMove = False
        Me.tt_n24polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n24polrio.OptionsColumn.ReadOnly = True
        Me.tt_n24polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n24polrio.Visible = True
        Me.tt_n24polrio.VisibleIndex = 123
        '
        'tt_n24esist
        '
        Me.tt_n24esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n24esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n24esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n24esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n24esist.Caption = "Giacenza"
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
        Me.tt_n24esist.VisibleIndex = 124
        '
        'tt_n24vend
        '
        Me.tt_n24vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n24vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n24vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n24vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n24vend.Caption = "Venduto"
        Me.tt_n24vend.Enabled = False
        Me.tt_n24vend.FieldName = "tt_n24vend"
        Me.tt_n24vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n24vend.Name = "tt_n24vend"
        Me.tt_n24vend.NTSRepositoryComboBox = Nothing
        Me.tt_n24vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n24vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n24vend.NTSRepositoryItemText = Nothing
        Me.tt_n24vend.OptionsColumn.AllowEdit = False
        Me.tt_n24vend.OptionsColumn.AllowFocus = False
        Me.tt_n24vend.OptionsColumn.AllowMove = False
        Me.tt_n24vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n24vend.OptionsColumn.ReadOnly = True
        Me.tt_n24vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n24vend.Visible = True
        Me.tt_n24vend.VisibleIndex = 125
        '
        'tt_n24quant
        '
        Me.tt_n24quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n24quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n24quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n24quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n24quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n24quant.Caption = "Qtà Riass."
        Me.tt_n24quant.Enabled = True
        Me.tt_n24quant.FieldName = "tt_n24quant"
        Me.tt_n24quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n24quant.Name = "tt_n24quant"
        Me.tt_n24quant.NTSRepositoryComboBox = Nothing
        Me.tt_n24quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n24quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n24quant.NTSRepositoryItemText = Nothing
        Me.tt_n24quant.OptionsColumn.AllowMove = False
        Me.tt_n24quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n24quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n24quant.Visible = True
        Me.tt_n24quant.VisibleIndex = 126
        '
        'tt_n25descr
        '
        Me.tt_n25descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n25descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n25descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n25descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n25descr.Caption = "tt_n25descr"
        Me.tt_n25descr.Enabled = False
        Me.tt_n25descr.FieldName = "tt_n25descr"
        Me.tt_n25descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n25descr.Name = "tt_n25descr"
        Me.tt_n25descr.NTSRepositoryComboBox = Nothing
        Me.tt_n25descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n25descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n25descr.NTSRepositoryItemText = Nothing
        Me.tt_n25descr.OptionsColumn.AllowEdit = False
        Me.tt_n25descr.OptionsColumn.AllowFocus = False
        Me.tt_n25descr.OptionsColumn.AllowMove = False
        Me.tt_n25descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n25descr.OptionsColumn.ReadOnly = True
        Me.tt_n25descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n25descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n25descr.Visible = True
        Me.tt_n25descr.VisibleIndex = 127
        '
        'tt_n25polrio
        '
        Me.tt_n25polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n25polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n25polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n25polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n25polrio.Caption = "Tipo Riass."
        Me.tt_n25polrio.Enabled = False
        Me.tt_n25polrio.FieldName = "tt_n25polrio"
        Me.tt_n25polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n25polrio.Name = "tt_n25polrio"
        Me.tt_n25polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n25polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n25polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n25polrio.NTSRepositoryItemText = Nothing
        Me.tt_n25polrio.OptionsColumn.AllowEdit = False
        Me.tt_n25polrio.OptionsColumn.AllowFocus = False
        Me.tt_n25polrio.OptionsColumn.AllowMove = False
        Me.tt_n25polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n25polrio.OptionsColumn.ReadOnly = True
        Me.tt_n25polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n25polrio.Visible = True
        Me.tt_n25polrio.VisibleIndex = 128
        '
        'tt_n25esist
        '
        Me.tt_n25esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n25esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n25esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n25esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n25esist.Caption = "Giacenza"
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
        Me.tt_n25esist.VisibleIndex = 129
        '
        'tt_n25vend
        '
        Me.tt_n25vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n25vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n25vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n25vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n25vend.Caption = "Venduto"
        Me.tt_n25vend.Enabled = False
        Me.tt_n25vend.FieldName = "tt_n25vend"
        Me.tt_n25vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n25vend.Name = "tt_n25vend"
        Me.tt_n25vend.NTSRepositoryComboBox = Nothing
        Me.tt_n25vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n25vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n25vend.NTSRepositoryItemText = Nothing
        Me.tt_n25vend.OptionsColumn.AllowEdit = False
        Me.tt_n25vend.OptionsColumn.AllowFocus = False
        Me.tt_n25vend.OptionsColumn.AllowMove = False
        Me.tt_n25vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n25vend.OptionsColumn.ReadOnly = True
        Me.tt_n25vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n25vend.Visible = True
        Me.tt_n25vend.VisibleIndex = 130
        '
        'tt_n25quant
        '
        Me.tt_n25quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n25quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n25quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n25quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n25quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n25quant.Caption = "Qtà Riass."
        Me.tt_n25quant.Enabled = True
        Me.tt_n25quant.FieldName = "tt_n25quant"
        Me.tt_n25quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n25quant.Name = "tt_n25quant"
        Me.tt_n25quant.NTSRepositoryComboBox = Nothing
        Me.tt_n25quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n25quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n25quant.NTSRepositoryItemText = Nothing
        Me.tt_n25quant.OptionsColumn.AllowMove = False
        Me.tt_n25quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n25quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n25quant.Visible = True
        Me.tt_n25quant.VisibleIndex = 131
        '
        'tt_n26descr
        '
        Me.tt_n26descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n26descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n26descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n26descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n26descr.Caption = "tt_n26descr"
        Me.tt_n26descr.Enabled = False
        Me.tt_n26descr.FieldName = "tt_n26descr"
        Me.tt_n26descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n26descr.Name = "tt_n26descr"
        Me.tt_n26descr.NTSRepositoryComboBox = Nothing
        Me.tt_n26descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n26descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n26descr.NTSRepositoryItemText = Nothing
        Me.tt_n26descr.OptionsColumn.AllowEdit = False
        Me.tt_n26descr.OptionsColumn.AllowFocus = False
        Me.tt_n26descr.OptionsColumn.AllowMove = False
        Me.tt_n26descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n26descr.OptionsColumn.ReadOnly = True
        Me.tt_n26descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n26descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n26descr.Visible = True
        Me.tt_n26descr.VisibleIndex = 132
        '
        'tt_n26polrio
        '
        Me.tt_n26polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n26polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n26polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n26polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n26polrio.Caption = "Tipo Riass."
        Me.tt_n26polrio.Enabled = False
        Me.tt_n26polrio.FieldName = "tt_n26polrio"
        Me.tt_n26polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n26polrio.Name = "tt_n26polrio"
        Me.tt_n26polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n26polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n26polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n26polrio.NTSRepositoryItemText = Nothing
        Me.tt_n26polrio.OptionsColumn.AllowEdit = False
        Me.tt_n26polrio.OptionsColumn.AllowFocus = False
        Me.tt_n26polrio.OptionsColumn.AllowMove = False
        Me.tt_n26polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n26polrio.OptionsColumn.ReadOnly = True
        Me.tt_n26polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n26polrio.Visible = True
        Me.tt_n26polrio.VisibleIndex = 133
        '
        'tt_n26esist
        '
        Me.tt_n26esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n26esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n26esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n26esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n26esist.Caption = "Giacenza"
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
        Me.tt_n26esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n26esist.OptionsColumn.ReadOnly = True
        Me.tt_n26esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n26esist.Visible = True
        Me.tt_n26esist.VisibleIndex = 134
        '
        'tt_n26vend
        '
        Me.tt_n26vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n26vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n26vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n26vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n26vend.Caption = "Venduto"
        Me.tt_n26vend.Enabled = False
        Me.tt_n26vend.FieldName = "tt_n26vend"
        Me.tt_n26vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n26vend.Name = "tt_n26vend"
        Me.tt_n26vend.NTSRepositoryComboBox = Nothing
        Me.tt_n26vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n26vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n26vend.NTSRepositoryItemText = Nothing
        Me.tt_n26vend.OptionsColumn.AllowEdit = False
        Me.tt_n26vend.OptionsColumn.AllowFocus = False
        Me.tt_n26vend.OptionsColumn.AllowMove = False
        Me.tt_n26vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n26vend.OptionsColumn.ReadOnly = True
        Me.tt_n26vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n26vend.Visible = True
        Me.tt_n26vend.VisibleIndex = 135
        '
        'tt_n26quant
        '
        Me.tt_n26quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n26quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n26quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n26quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n26quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n26quant.Caption = "Qtà Riass."
        Me.tt_n26quant.Enabled = True
        Me.tt_n26quant.FieldName = "tt_n26quant"
        Me.tt_n26quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n26quant.Name = "tt_n26quant"
        Me.tt_n26quant.NTSRepositoryComboBox = Nothing
        Me.tt_n26quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n26quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n26quant.NTSRepositoryItemText = Nothing
        Me.tt_n26quant.OptionsColumn.AllowMove = False
        Me.tt_n26quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n26quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n26quant.Visible = True
        Me.tt_n26quant.VisibleIndex = 136
        '
        'tt_n27descr
        '
        Me.tt_n27descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n27descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n27descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n27descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n27descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n27descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n27descr.Caption = "tt_n27descr"
        Me.tt_n27descr.Enabled = False
        Me.tt_n27descr.FieldName = "tt_n27descr"
        Me.tt_n27descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n27descr.Name = "tt_n27descr"
        Me.tt_n27descr.NTSRepositoryComboBox = Nothing
        Me.tt_n27descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n27descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n27descr.NTSRepositoryItemText = Nothing
        Me.tt_n27descr.OptionsColumn.AllowEdit = False
        Me.tt_n27descr.OptionsColumn.AllowFocus = False
        Me.tt_n27descr.OptionsColumn.AllowMove = False
        Me.tt_n27descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n27descr.OptionsColumn.ReadOnly = True
        Me.tt_n27descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n27descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n27descr.Visible = True
        Me.tt_n27descr.VisibleIndex = 137
        '
        'tt_n27polrio
        '
        Me.tt_n27polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n27polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n27polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n27polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n27polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n27polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n27polrio.Caption = "Tipo Riass."
        Me.tt_n27polrio.Enabled = False
        Me.tt_n27polrio.FieldName = "tt_n27polrio"
        Me.tt_n27polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n27polrio.Name = "tt_n27polrio"
        Me.tt_n27polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n27polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n27polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n27polrio.NTSRepositoryItemText = Nothing
        Me.tt_n27polrio.OptionsColumn.AllowEdit = False
        Me.tt_n27polrio.OptionsColumn.AllowFocus = False
        Me.tt_n27polrio.OptionsColumn.AllowMove = False
        Me.tt_n27polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n27polrio.OptionsColumn.ReadOnly = True
        Me.tt_n27polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n27polrio.Visible = True
        Me.tt_n27polrio.VisibleIndex = 138
        '
        'tt_n27esist
        '
        Me.tt_n27esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n27esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n27esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n27esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n27esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n27esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n27esist.Caption = "Giacenza"
        Me.tt_n27esist.Enabled = False
        Me.tt_n27esist.FieldName = "tt_n27esist"
        Me.tt_n27esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n27esist.Name = "tt_n27esist"
        Me.tt_n27esist.NTSRepositoryComboBox = Nothing
        Me.tt_n27esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n27esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n27esist.NTSRepositoryItemText = Nothing
        Me.tt_n27esist.OptionsColumn.AllowEdit = False
        Me.tt_n27esist.OptionsColumn.AllowFocus = False
        Me.tt_n27esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n27esist.OptionsColumn.AllowMove = False

    End Sub

#End Region

#End Region

End Class
