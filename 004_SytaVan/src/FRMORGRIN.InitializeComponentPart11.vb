Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Services
Imports DevExpress.XtraTreeList


Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region "Inizializzazione Controlli"

    Private Sub InitializeComponentPart11()
        '
        'tt_n36descr
        '
        Me.tt_n36descr.FieldName = "tt_n36descr"
        Me.tt_n36descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n36descr.Name = "tt_n36descr"
        Me.tt_n36descr.NTSRepositoryComboBox = Nothing
        Me.tt_n36descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n36descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n36descr.NTSRepositoryItemText = Nothing
        Me.tt_n36descr.OptionsColumn.AllowEdit = False
        Me.tt_n36descr.OptionsColumn.AllowFocus = False
        Me.tt_n36descr.OptionsColumn.AllowMove = False
        Me.tt_n36descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n36descr.OptionsColumn.ReadOnly = True
        Me.tt_n36descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n36descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n36descr.Visible = True
        Me.tt_n36descr.VisibleIndex = 182
        '
        'tt_n36polrio
        '
        Me.tt_n36polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n36polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n36polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n36polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n36polrio.Caption = "Tipo Riass."
        Me.tt_n36polrio.Enabled = False
        Me.tt_n36polrio.FieldName = "tt_n36polrio"
        Me.tt_n36polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n36polrio.Name = "tt_n36polrio"
        Me.tt_n36polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n36polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n36polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n36polrio.NTSRepositoryItemText = Nothing
        Me.tt_n36polrio.OptionsColumn.AllowEdit = False
        Me.tt_n36polrio.OptionsColumn.AllowFocus = False
        Me.tt_n36polrio.OptionsColumn.AllowMove = False
        Me.tt_n36polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n36polrio.OptionsColumn.ReadOnly = True
        Me.tt_n36polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n36polrio.Visible = True
        Me.tt_n36polrio.VisibleIndex = 183
        '
        'tt_n36esist
        '
        Me.tt_n36esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n36esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n36esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n36esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n36esist.Caption = "Giacenza"
        Me.tt_n36esist.Enabled = False
        Me.tt_n36esist.FieldName = "tt_n36esist"
        Me.tt_n36esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n36esist.Name = "tt_n36esist"
        Me.tt_n36esist.NTSRepositoryComboBox = Nothing
        Me.tt_n36esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n36esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n36esist.NTSRepositoryItemText = Nothing
        Me.tt_n36esist.OptionsColumn.AllowEdit = False
        Me.tt_n36esist.OptionsColumn.AllowFocus = False
        Me.tt_n36esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n36esist.OptionsColumn.AllowMove = False
        Me.tt_n36esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n36esist.OptionsColumn.ReadOnly = True
        Me.tt_n36esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n36esist.Visible = True
        Me.tt_n36esist.VisibleIndex = 184
        '
        'tt_n36vend
        '
        Me.tt_n36vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n36vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n36vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n36vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n36vend.Caption = "Venduto"
        Me.tt_n36vend.Enabled = False
        Me.tt_n36vend.FieldName = "tt_n36vend"
        Me.tt_n36vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n36vend.Name = "tt_n36vend"
        Me.tt_n36vend.NTSRepositoryComboBox = Nothing
        Me.tt_n36vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n36vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n36vend.NTSRepositoryItemText = Nothing
        Me.tt_n36vend.OptionsColumn.AllowEdit = False
        Me.tt_n36vend.OptionsColumn.AllowFocus = False
        Me.tt_n36vend.OptionsColumn.AllowMove = False
        Me.tt_n36vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n36vend.OptionsColumn.ReadOnly = True
        Me.tt_n36vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n36vend.Visible = True
        Me.tt_n36vend.VisibleIndex = 185
        '
        'tt_n36quant
        '
        Me.tt_n36quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n36quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n36quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n36quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n36quant.Caption = "Qtà Riass."
        Me.tt_n36quant.Enabled = True
        Me.tt_n36quant.FieldName = "tt_n36quant"
        Me.tt_n36quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n36quant.Name = "tt_n36quant"
        Me.tt_n36quant.NTSRepositoryComboBox = Nothing
        Me.tt_n36quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n36quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n36quant.NTSRepositoryItemText = Nothing
        Me.tt_n36quant.OptionsColumn.AllowMove = False
        Me.tt_n36quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n36quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n36quant.Visible = True
        Me.tt_n36quant.VisibleIndex = 186
        '
        'tt_n37descr
        '
        Me.tt_n37descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n37descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n37descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n37descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n37descr.Caption = "tt_n37descr"
        Me.tt_n37descr.Enabled = False
        Me.tt_n37descr.FieldName = "tt_n37descr"
        Me.tt_n37descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n37descr.Name = "tt_n37descr"
        Me.tt_n37descr.NTSRepositoryComboBox = Nothing
        Me.tt_n37descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n37descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n37descr.NTSRepositoryItemText = Nothing
        Me.tt_n37descr.OptionsColumn.AllowEdit = False
        Me.tt_n37descr.OptionsColumn.AllowFocus = False
        Me.tt_n37descr.OptionsColumn.AllowMove = False
        Me.tt_n37descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n37descr.OptionsColumn.ReadOnly = True
        Me.tt_n37descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n37descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n37descr.Visible = True
        Me.tt_n37descr.VisibleIndex = 187
        '
        'tt_n37polrio
        '
        Me.tt_n37polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n37polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n37polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n37polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n37polrio.Caption = "Tipo Riass."
        Me.tt_n37polrio.Enabled = False
        Me.tt_n37polrio.FieldName = "tt_n37polrio"
        Me.tt_n37polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n37polrio.Name = "tt_n37polrio"
        Me.tt_n37polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n37polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n37polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n37polrio.NTSRepositoryItemText = Nothing
        Me.tt_n37polrio.OptionsColumn.AllowEdit = False
        Me.tt_n37polrio.OptionsColumn.AllowFocus = False
        Me.tt_n37polrio.OptionsColumn.AllowMove = False
        Me.tt_n37polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n37polrio.OptionsColumn.ReadOnly = True
        Me.tt_n37polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n37polrio.Visible = True
        Me.tt_n37polrio.VisibleIndex = 188
        '
        'tt_n37esist
        '
        Me.tt_n37esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n37esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n37esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n37esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n37esist.Caption = "Giacenza"
        Me.tt_n37esist.Enabled = False
        Me.tt_n37esist.FieldName = "tt_n37esist"
        Me.tt_n37esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n37esist.Name = "tt_n37esist"
        Me.tt_n37esist.NTSRepositoryComboBox = Nothing
        Me.tt_n37esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n37esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n37esist.NTSRepositoryItemText = Nothing
        Me.tt_n37esist.OptionsColumn.AllowEdit = False
        Me.tt_n37esist.OptionsColumn.AllowFocus = False
        Me.tt_n37esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n37esist.OptionsColumn.AllowMove = False
        Me.tt_n37esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n37esist.OptionsColumn.ReadOnly = True
        Me.tt_n37esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n37esist.Visible = True
        Me.tt_n37esist.VisibleIndex = 189
        '
        'tt_n37vend
        '
        Me.tt_n37vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n37vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n37vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n37vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n37vend.Caption = "Venduto"
        Me.tt_n37vend.Enabled = False
        Me.tt_n37vend.FieldName = "tt_n37vend"
        Me.tt_n37vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n37vend.Name = "tt_n37vend"
        Me.tt_n37vend.NTSRepositoryComboBox = Nothing
        Me.tt_n37vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n37vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n37vend.NTSRepositoryItemText = Nothing
        Me.tt_n37vend.OptionsColumn.AllowEdit = False
        Me.tt_n37vend.OptionsColumn.AllowFocus = False
        Me.tt_n37vend.OptionsColumn.AllowMove = False
        Me.tt_n37vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n37vend.OptionsColumn.ReadOnly = True
        Me.tt_n37vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n37vend.Visible = True
        Me.tt_n37vend.VisibleIndex = 190
        '
        'tt_n37quant
        '
        Me.tt_n37quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n37quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n37quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n37quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n37quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n37quant.Caption = "Qtà Riass."
        Me.tt_n37quant.Enabled = True
        Me.tt_n37quant.FieldName = "tt_n37quant"
        Me.tt_n37quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n37quant.Name = "tt_n37quant"
        Me.tt_n37quant.NTSRepositoryComboBox = Nothing
        Me.tt_n37quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n37quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n37quant.NTSRepositoryItemText = Nothing
        Me.tt_n37quant.OptionsColumn.AllowMove = False
        Me.tt_n37quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n37quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n37quant.Visible = True
        Me.tt_n37quant.VisibleIndex = 191
        '
        'tt_n38descr
        '
        Me.tt_n38descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n38descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n38descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n38descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n38descr.Caption = "tt_n38descr"
        Me.tt_n38descr.Enabled = False
        Me.tt_n38descr.FieldName = "tt_n38descr"
        Me.tt_n38descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n38descr.Name = "tt_n38descr"
        Me.tt_n38descr.NTSRepositoryComboBox = Nothing
        Me.tt_n38descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n38descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n38descr.NTSRepositoryItemText = Nothing
        Me.tt_n38descr.OptionsColumn.AllowEdit = False
        Me.tt_n38descr.OptionsColumn.AllowFocus = False
        Me.tt_n38descr.OptionsColumn.AllowMove = False
        Me.tt_n38descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n38descr.OptionsColumn.ReadOnly = True
        Me.tt_n38descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n38descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n38descr.Visible = True
        Me.tt_n38descr.VisibleIndex = 192
        '
        'tt_n38polrio
        '
        Me.tt_n38polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n38polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n38polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n38polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n38polrio.Caption = "Tipo Riass."
        Me.tt_n38polrio.Enabled = False
        Me.tt_n38polrio.FieldName = "tt_n38polrio"
        Me.tt_n38polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n38polrio.Name = "tt_n38polrio"
        Me.tt_n38polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n38polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n38polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n38polrio.NTSRepositoryItemText = Nothing
        Me.tt_n38polrio.OptionsColumn.AllowEdit = False
        Me.tt_n38polrio.OptionsColumn.AllowFocus = False
        Me.tt_n38polrio.OptionsColumn.AllowMove = False
        Me.tt_n38polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n38polrio.OptionsColumn.ReadOnly = True
        Me.tt_n38polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n38polrio.Visible = True
        Me.tt_n38polrio.VisibleIndex = 193
        '
        'tt_n38esist
        '
        Me.tt_n38esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n38esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n38esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n38esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n38esist.Caption = "Giacenza"
        Me.tt_n38esist.Enabled = False
        Me.tt_n38esist.FieldName = "tt_n38esist"
        Me.tt_n38esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n38esist.Name = "tt_n38esist"
        Me.tt_n38esist.NTSRepositoryComboBox = Nothing
        Me.tt_n38esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n38esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n38esist.NTSRepositoryItemText = Nothing
        Me.tt_n38esist.OptionsColumn.AllowEdit = False
        Me.tt_n38esist.OptionsColumn.AllowFocus = False
        Me.tt_n38esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n38esist.OptionsColumn.AllowMove = False
        Me.tt_n38esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n38esist.OptionsColumn.ReadOnly = True
        Me.tt_n38esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n38esist.Visible = True
        Me.tt_n38esist.VisibleIndex = 194
        '
        'tt_n38vend
        '
        Me.tt_n38vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n38vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n38vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n38vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n38vend.Caption = "Venduto"
        Me.tt_n38vend.Enabled = False
        Me.tt_n38vend.FieldName = "tt_n38vend"
        Me.tt_n38vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n38vend.Name = "tt_n38vend"
        Me.tt_n38vend.NTSRepositoryComboBox = Nothing
        Me.tt_n38vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n38vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n38vend.NTSRepositoryItemText = Nothing
        Me.tt_n38vend.OptionsColumn.AllowEdit = False
        Me.tt_n38vend.OptionsColumn.AllowFocus = False
        Me.tt_n38vend.OptionsColumn.AllowMove = False
        Me.tt_n38vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n38vend.OptionsColumn.ReadOnly = True
        Me.tt_n38vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n38vend.Visible = True
        Me.tt_n38vend.VisibleIndex = 195
        '
        'tt_n38quant
        '
        Me.tt_n38quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n38quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n38quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n38quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n38quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n38quant.Caption = "Qtà Riass."
        Me.tt_n38quant.Enabled = True
        Me.tt_n38quant.FieldName = "tt_n38quant"
        Me.tt_n38quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n38quant.Name = "tt_n38quant"
        Me.tt_n38quant.NTSRepositoryComboBox = Nothing
        Me.tt_n38quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n38quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n38quant.NTSRepositoryItemText = Nothing
        Me.tt_n38quant.OptionsColumn.AllowMove = False
        Me.tt_n38quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n38quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n38quant.Visible = True
        Me.tt_n38quant.VisibleIndex = 196
        '
        'tt_n39descr
        '
        Me.tt_n39descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n39descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n39descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n39descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n39descr.Caption = "tt_n39descr"
        Me.tt_n39descr.Enabled = False
        Me.tt_n39descr.FieldName = "tt_n39descr"
        Me.tt_n39descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n39descr.Name = "tt_n39descr"
        Me.tt_n39descr.NTSRepositoryComboBox = Nothing
        Me.tt_n39descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n39descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n39descr.NTSRepositoryItemText = Nothing
        Me.tt_n39descr.OptionsColumn.AllowEdit = False
        Me.tt_n39descr.OptionsColumn.AllowFocus = False
        Me.tt_n39descr.OptionsColumn.AllowMove = False
        Me.tt_n39descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n39descr.OptionsColumn.ReadOnly = True
        Me.tt_n39descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n39descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n39descr.Visible = True
        Me.tt_n39descr.VisibleIndex = 197
        '
        'tt_n39polrio
        '
        Me.tt_n39polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n39polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n39polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n39polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n39polrio.Caption = "Tipo Riass."
        Me.tt_n39polrio.Enabled = False
        Me.tt_n39polrio.FieldName = "tt_n39polrio"
        Me.tt_n39polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n39polrio.Name = "tt_n39polrio"
        Me.tt_n39polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n39polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n39polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n39polrio.NTSRepositoryItemText = Nothing
        Me.tt_n39polrio.OptionsColumn.AllowEdit = False
        Me.tt_n39polrio.OptionsColumn.AllowFocus = False
        Me.tt_n39polrio.OptionsColumn.AllowMove = False
        Me.tt_n39polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n39polrio.OptionsColumn.ReadOnly = True
        Me.tt_n39polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n39polrio.Visible = True
        Me.tt_n39polrio.VisibleIndex = 198
        '
        'tt_n39esist
        '
        Me.tt_n39esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n39esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n39esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n39esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n39esist.Caption = "Giacenza"
        Me.tt_n39esist.Enabled = False
        Me.tt_n39esist.FieldName = "tt_n39esist"
        Me.tt_n39esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n39esist.Name = "tt_n39esist"
        Me.tt_n39esist.NTSRepositoryComboBox = Nothing
        Me.tt_n39esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n39esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n39esist.NTSRepositoryItemText = Nothing
        Me.tt_n39esist.OptionsColumn.AllowEdit = False
        Me.tt_n39esist.OptionsColumn.AllowFocus = False
        Me.tt_n39esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n39esist.OptionsColumn.AllowMove = False
        Me.tt_n39esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n39esist.OptionsColumn.ReadOnly = True
        Me.tt_n39esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n39esist.Visible = True
        Me.tt_n39esist.VisibleIndex = 199
        '
        'tt_n39vend
        '
        Me.tt_n39vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n39vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n39vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n39vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n39vend.Caption = "Venduto"
        Me.tt_n39vend.Enabled = False
        Me.tt_n39vend.FieldName = "tt_n39vend"
        Me.tt_n39vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n39vend.Name = "tt_n39vend"
        Me.tt_n39vend.NTSRepositoryComboBox = Nothing
        Me.tt_n39vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n39vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n39vend.NTSRepositoryItemText = Nothing
        Me.tt_n39vend.OptionsColumn.AllowEdit = False
        Me.tt_n39vend.OptionsColumn.AllowFocus = False
        Me.tt_n39vend.OptionsColumn.AllowMove = False
        Me.tt_n39vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n39vend.OptionsColumn.ReadOnly = True
        Me.tt_n39vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n39vend.Visible = True
        Me.tt_n39vend.VisibleIndex = 200
        '
        'tt_n39quant
        '
        Me.tt_n39quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n39quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n39quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n39quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n39quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n39quant.Caption = "Qtà Riass."
        Me.tt_n39quant.Enabled = True
        Me.tt_n39quant.FieldName = "tt_n39quant"
        Me.tt_n39quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n39quant.Name = "tt_n39quant"
        Me.tt_n39quant.NTSRepositoryComboBox = Nothing
        Me.tt_n39quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n39quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n39quant.NTSRepositoryItemText = Nothing
        Me.tt_n39quant.OptionsColumn.AllowMove = False
        Me.tt_n39quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n39quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n39quant.Visible = True
        Me.tt_n39quant.VisibleIndex = 201
        '
        'tt_n40descr
        '
        Me.tt_n40descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n40descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n40descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n40descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n40descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n40descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n40descr.Caption = "tt_n40descr"
        Me.tt_n40descr.Enabled = False
        Me.tt_n40descr.FieldName = "tt_n40descr"
        Me.tt_n40descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n40descr.Name = "tt_n40descr"
        Me.tt_n40descr.NTSRepositoryComboBox = Nothing
        Me.tt_n40descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n40descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n40descr.NTSRepositoryItemText = Nothing
        Me.tt_n40descr.OptionsColumn.AllowEdit = False
        Me.tt_n40descr.OptionsColumn.AllowFocus = False
        Me.tt_n40descr.OptionsColumn.AllowMove = False
        Me.tt_n40descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n40descr.OptionsColumn.ReadOnly = True
        Me.tt_n40descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n40descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n40descr.Visible = True
        Me.tt_n40descr.VisibleIndex = 202
        '
        'tt_n40polrio
        '
        Me.tt_n40polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n40polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n40polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n40polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n40polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n40polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n40polrio.Caption = "Tipo Riass."
        Me.tt_n40polrio.Enabled = False
        Me.tt_n40polrio.FieldName = "tt_n40polrio"
        Me.tt_n40polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n40polrio.Name = "tt_n40polrio"
        Me.tt_n40polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n40polrio.NTSRepositoryItemCheck = Nothing

    End Sub

#End Region

End Class
