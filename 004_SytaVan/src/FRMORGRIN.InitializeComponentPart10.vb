Imports System.Data.SqlClient
Imports SytaVan.CLN__STD
Imports SytaVan.CLN_CDC

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region "Controls"

    Private Sub InitializeComponentPart10()


        '
        'n31quant
        '
        Me.tt_n31quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n31quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n31quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n31quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n31quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n31quant.Caption = "Qtà Riass."
        Me.tt_n31quant.Enabled = True
        Me.tt_n31quant.FieldName = "tt_n31quant"
        Me.tt_n31quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n31quant.Name = "tt_n31quant"
        Me.tt_n31quant.NTSRepositoryComboBox = Nothing
        Me.tt_n31quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n31quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n31quant.NTSRepositoryItemText = Nothing
        Me.tt_n31quant.OptionsColumn.AllowMove = False
        Me.tt_n31quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n31quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n31quant.Visible = True
        Me.tt_n31quant.VisibleIndex = 161
        '
        'n32descr
        '
        Me.tt_n32descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n32descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n32descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n32descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n32descr.Caption = "tt_n32descr"
        Me.tt_n32descr.Enabled = False
        Me.tt_n32descr.FieldName = "tt_n32descr"
        Me.tt_n32descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n32descr.Name = "tt_n32descr"
        Me.tt_n32descr.NTSRepositoryComboBox = Nothing
        Me.tt_n32descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n32descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n32descr.NTSRepositoryItemText = Nothing
        Me.tt_n32descr.OptionsColumn.AllowEdit = False
        Me.tt_n32descr.OptionsColumn.AllowFocus = False
        Me.tt_n32descr.OptionsColumn.AllowMove = False
        Me.tt_n32descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n32descr.OptionsColumn.ReadOnly = True
        Me.tt_n32descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n32descr.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.tt_n32descr.Visible = True
        Me.tt_n32descr.VisibleIndex = 162
        '
        'n32polrio
        '
        Me.tt_n32polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n32polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n32polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n32polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n32polrio.Caption = "Tipo Riass."
        Me.tt_n32polrio.Enabled = False
        Me.tt_n32polrio.FieldName = "tt_n32polrio"
        Me.tt_n32polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n32polrio.Name = "tt_n32polrio"
        Me.tt_n32polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n32polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n32polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n32polrio.NTSRepositoryItemText = Nothing
        Me.tt_n32polrio.OptionsColumn.AllowEdit = False
        Me.tt_n32polrio.OptionsColumn.AllowFocus = False
        Me.tt_n32polrio.OptionsColumn.AllowMove = False
        Me.tt_n32polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n32polrio.OptionsColumn.ReadOnly = True
        Me.tt_n32polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n32polrio.Visible = True
        Me.tt_n32polrio.VisibleIndex = 163
        '
        'n32esist
        '
        Me.tt_n32esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n32esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n32esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n32esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n32esist.Caption = "Giacenza"
        Me.tt_n32esist.Enabled = False
        Me.tt_n32esist.FieldName = "tt_n32esist"
        Me.tt_n32esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n32esist.Name = "tt_n32esist"
        Me.tt_n32esist.NTSRepositoryComboBox = Nothing
        Me.tt_n32esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n32esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n32esist.NTSRepositoryItemText = Nothing
        Me.tt_n32esist.OptionsColumn.AllowEdit = False
        Me.tt_n32esist.OptionsColumn.AllowFocus = False
        Me.tt_n32esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n32esist.OptionsColumn.AllowMove = False
        Me.tt_n32esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n32esist.OptionsColumn.ReadOnly = True
        Me.tt_n32esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n32esist.Visible = True
        Me.tt_n32esist.VisibleIndex = 164
        '
        'n32vend
        '
        Me.tt_n32vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n32vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n32vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n32vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n32vend.Caption = "Venduto"
        Me.tt_n32vend.Enabled = False
        Me.tt_n32vend.FieldName = "tt_n32vend"
        Me.tt_n32vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n32vend.Name = "tt_n32vend"
        Me.tt_n32vend.NTSRepositoryComboBox = Nothing
        Me.tt_n32vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n32vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n32vend.NTSRepositoryItemText = Nothing
        Me.tt_n32vend.OptionsColumn.AllowEdit = False
        Me.tt_n32vend.OptionsColumn.AllowFocus = False
        Me.tt_n32vend.OptionsColumn.AllowMove = False
        Me.tt_n32vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n32vend.OptionsColumn.ReadOnly = True
        Me.tt_n32vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n32vend.Visible = True
        Me.tt_n32vend.VisibleIndex = 165
        '
        'n32quant
        '
        Me.tt_n32quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n32quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n32quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n32quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n32quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n32quant.Caption = "Qtà Riass."
        Me.tt_n32quant.Enabled = True
        Me.tt_n32quant.FieldName = "tt_n32quant"
        Me.tt_n32quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n32quant.Name = "tt_n32quant"
        Me.tt_n32quant.NTSRepositoryComboBox = Nothing
        Me.tt_n32quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n32quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n32quant.NTSRepositoryItemText = Nothing
        Me.tt_n32quant.OptionsColumn.AllowMove = False
        Me.tt_n32quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n32quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n32quant.Visible = True
        Me.tt_n32quant.VisibleIndex = 166
        '
        'n33descr
        '
        Me.tt_n33descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n33descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n33descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n33descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n33descr.Caption = "tt_n33descr"
        Me.tt_n33descr.Enabled = False
        Me.tt_n33descr.FieldName = "tt_n33descr"
        Me.tt_n33descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n33descr.Name = "tt_n33descr"
        Me.tt_n33descr.NTSRepositoryComboBox = Nothing
        Me.tt_n33descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n33descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n33descr.NTSRepositoryItemText = Nothing
        Me.tt_n33descr.OptionsColumn.AllowEdit = False
        Me.tt_n33descr.OptionsColumn.AllowFocus = False
        Me.tt_n33descr.OptionsColumn.AllowMove = False
        Me.tt_n33descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n33descr.OptionsColumn.ReadOnly = True
        Me.tt_n33descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n33descr.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.tt_n33descr.Visible = True
        Me.tt_n33descr.VisibleIndex = 167
        '
        'n33polrio
        '
        Me.tt_n33polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n33polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n33polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n33polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n33polrio.Caption = "Tipo Riass."
        Me.tt_n33polrio.Enabled = False
        Me.tt_n33polrio.FieldName = "tt_n33polrio"
        Me.tt_n33polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n33polrio.Name = "tt_n33polrio"
        Me.tt_n33polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n33polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n33polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n33polrio.NTSRepositoryItemText = Nothing
        Me.tt_n33polrio.OptionsColumn.AllowEdit = False
        Me.tt_n33polrio.OptionsColumn.AllowFocus = False
        Me.tt_n33polrio.OptionsColumn.AllowMove = False
        Me.tt_n33polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n33polrio.OptionsColumn.ReadOnly = True
        Me.tt_n33polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n33polrio.Visible = True
        Me.tt_n33polrio.VisibleIndex = 168
        '
        'n33esist
        '
        Me.tt_n33esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n33esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n33esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n33esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n33esist.Caption = "Giacenza"
        Me.tt_n33esist.Enabled = False
        Me.tt_n33esist.FieldName = "tt_n33esist"
        Me.tt_n33esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n33esist.Name = "tt_n33esist"
        Me.tt_n33esist.NTSRepositoryComboBox = Nothing
        Me.tt_n33esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n33esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n33esist.NTSRepositoryItemText = Nothing
        Me.tt_n33esist.OptionsColumn.AllowEdit = False
        Me.tt_n33esist.OptionsColumn.AllowFocus = False
        Me.tt_n33esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n33esist.OptionsColumn.AllowMove = False
        Me.tt_n33esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n33esist.OptionsColumn.ReadOnly = True
        Me.tt_n33esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n33esist.Visible = True
        Me.tt_n33esist.VisibleIndex = 169
        '
        'n33vend
        '
        Me.tt_n33vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n33vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n33vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n33vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n33vend.Caption = "Venduto"
        Me.tt_n33vend.Enabled = False
        Me.tt_n33vend.FieldName = "tt_n33vend"
        Me.tt_n33vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n33vend.Name = "tt_n33vend"
        Me.tt_n33vend.NTSRepositoryComboBox = Nothing
        Me.tt_n33vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n33vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n33vend.NTSRepositoryItemText = Nothing
        Me.tt_n33vend.OptionsColumn.AllowEdit = False
        Me.tt_n33vend.OptionsColumn.AllowFocus = False
        Me.tt_n33vend.OptionsColumn.AllowMove = False
        Me.tt_n33vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n33vend.OptionsColumn.ReadOnly = True
        Me.tt_n33vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n33vend.Visible = True
        Me.tt_n33vend.VisibleIndex = 170
        '
        'n33quant
        '
        Me.tt_n33quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n33quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n33quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n33quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n33quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n33quant.Caption = "Qtà Riass."
        Me.tt_n33quant.Enabled = True
        Me.tt_n33quant.FieldName = "tt_n33quant"
        Me.tt_n33quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n33quant.Name = "tt_n33quant"
        Me.tt_n33quant.NTSRepositoryComboBox = Nothing
        Me.tt_n33quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n33quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n33quant.NTSRepositoryItemText = Nothing
        Me.tt_n33quant.OptionsColumn.AllowMove = False
        Me.tt_n33quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n33quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n33quant.Visible = True
        Me.tt_n33quant.VisibleIndex = 171
        '
        'n34descr
        '
        Me.tt_n34descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n34descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n34descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n34descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n34descr.Caption = "tt_n34descr"
        Me.tt_n34descr.Enabled = False
        Me.tt_n34descr.FieldName = "tt_n34descr"
        Me.tt_n34descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n34descr.Name = "tt_n34descr"
        Me.tt_n34descr.NTSRepositoryComboBox = Nothing
        Me.tt_n34descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n34descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n34descr.NTSRepositoryItemText = Nothing
        Me.tt_n34descr.OptionsColumn.AllowEdit = False
        Me.tt_n34descr.OptionsColumn.AllowFocus = False
        Me.tt_n34descr.OptionsColumn.AllowMove = False
        Me.tt_n34descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n34descr.OptionsColumn.ReadOnly = True
        Me.tt_n34descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n34descr.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.tt_n34descr.Visible = True
        Me.tt_n34descr.VisibleIndex = 172
        '
        'n34polrio
        '
        Me.tt_n34polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n34polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n34polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n34polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n34polrio.Caption = "Tipo Riass."
        Me.tt_n34polrio.Enabled = False
        Me.tt_n34polrio.FieldName = "tt_n34polrio"
        Me.tt_n34polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n34polrio.Name = "tt_n34polrio"
        Me.tt_n34polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n34polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n34polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n34polrio.NTSRepositoryItemText = Nothing
        Me.tt_n34polrio.OptionsColumn.AllowEdit = False
        Me.tt_n34polrio.OptionsColumn.AllowFocus = False
        Me.tt_n34polrio.OptionsColumn.AllowMove = False
        Me.tt_n34polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n34polrio.OptionsColumn.ReadOnly = True
        Me.tt_n34polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n34polrio.Visible = True
        Me.tt_n34polrio.VisibleIndex = 173
        '
        'n34esist
        '
        Me.tt_n34esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n34esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n34esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n34esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n34esist.Caption = "Giacenza"
        Me.tt_n34esist.Enabled = False
        Me.tt_n34esist.FieldName = "tt_n34esist"
        Me.tt_n34esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n34esist.Name = "tt_n34esist"
        Me.tt_n34esist.NTSRepositoryComboBox = Nothing
        Me.tt_n34esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n34esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n34esist.NTSRepositoryItemText = Nothing
        Me.tt_n34esist.OptionsColumn.AllowEdit = False
        Me.tt_n34esist.OptionsColumn.AllowFocus = False
        Me.tt_n34esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n34esist.OptionsColumn.AllowMove = False
        Me.tt_n34esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n34esist.OptionsColumn.ReadOnly = True
        Me.tt_n34esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n34esist.Visible = True
        Me.tt_n34esist.VisibleIndex = 174
        '
        'n34vend
        '
        Me.tt_n34vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n34vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n34vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n34vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n34vend.Caption = "Venduto"
        Me.tt_n34vend.Enabled = False
        Me.tt_n34vend.FieldName = "tt_n34vend"
        Me.tt_n34vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n34vend.Name = "tt_n34vend"
        Me.tt_n34vend.NTSRepositoryComboBox = Nothing
        Me.tt_n34vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n34vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n34vend.NTSRepositoryItemText = Nothing
        Me.tt_n34vend.OptionsColumn.AllowEdit = False
        Me.tt_n34vend.OptionsColumn.AllowFocus = False
        Me.tt_n34vend.OptionsColumn.AllowMove = False
        Me.tt_n34vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n34vend.OptionsColumn.ReadOnly = True
        Me.tt_n34vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n34vend.Visible = True
        Me.tt_n34vend.VisibleIndex = 175
        '
        'n34quant
        '
        Me.tt_n34quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n34quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n34quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n34quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n34quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n34quant.Caption = "Qtà Riass."
        Me.tt_n34quant.Enabled = True
        Me.tt_n34quant.FieldName = "tt_n34quant"
        Me.tt_n34quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n34quant.Name = "tt_n34quant"
        Me.tt_n34quant.NTSRepositoryComboBox = Nothing
        Me.tt_n34quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n34quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n34quant.NTSRepositoryItemText = Nothing
        Me.tt_n34quant.OptionsColumn.AllowMove = False
        Me.tt_n34quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n34quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n34quant.Visible = True
        Me.tt_n34quant.VisibleIndex = 176
        '
        'n35descr
        '
        Me.tt_n35descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n35descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n35descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n35descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n35descr.Caption = "tt_n35descr"
        Me.tt_n35descr.Enabled = False
        Me.tt_n35descr.FieldName = "tt_n35descr"
        Me.tt_n35descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n35descr.Name = "tt_n35descr"
        Me.tt_n35descr.NTSRepositoryComboBox = Nothing
        Me.tt_n35descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n35descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n35descr.NTSRepositoryItemText = Nothing
        Me.tt_n35descr.OptionsColumn.AllowEdit = False
        Me.tt_n35descr.OptionsColumn.AllowFocus = False
        Me.tt_n35descr.OptionsColumn.AllowMove = False
        Me.tt_n35descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n35descr.OptionsColumn.ReadOnly = True
        Me.tt_n35descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n35descr.UnboundType = DevExpress.Data.UnboundColumnType.String
        Me.tt_n35descr.Visible = True
        Me.tt_n35descr.VisibleIndex = 177
        '
        'n35polrio
        '
        Me.tt_n35polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n35polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n35polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n35polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n35polrio.Caption = "Tipo Riass."
        Me.tt_n35polrio.Enabled = False
        Me.tt_n35polrio.FieldName = "tt_n35polrio"
        Me.tt_n35polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n35polrio.Name = "tt_n35polrio"
        Me.tt_n35polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n35polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n35polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n35polrio.NTSRepositoryItemText = Nothing
        Me.tt_n35polrio.OptionsColumn.AllowEdit = False
        Me.tt_n35polrio.OptionsColumn.AllowFocus = False
        Me.tt_n35polrio.OptionsColumn.AllowMove = False
        Me.tt_n35polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n35polrio.OptionsColumn.ReadOnly = True
        Me.tt_n35polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n35polrio.Visible = True
        Me.tt_n35polrio.VisibleIndex = 178
        '
        'n35esist
        '
        Me.tt_n35esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n35esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n35esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n35esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n35esist.Caption = "Giacenza"
        Me.tt_n35esist.Enabled = False
        Me.tt_n35esist.FieldName = "tt_n35esist"
        Me.tt_n35esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n35esist.Name = "tt_n35esist"
        Me.tt_n35esist.NTSRepositoryComboBox = Nothing
        Me.tt_n35esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n35esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n35esist.NTSRepositoryItemText = Nothing
        Me.tt_n35esist.OptionsColumn.AllowEdit = False
        Me.tt_n35esist.OptionsColumn.AllowFocus = False
        Me.tt_n35esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n35esist.OptionsColumn.AllowMove = False
        Me.tt_n35esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n35esist.OptionsColumn.ReadOnly = True
        Me.tt_n35esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n35esist.Visible = True
        Me.tt_n35esist.VisibleIndex = 179
        '
        'n35vend
        '
        Me.tt_n35vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n35vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n35vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n35vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n35vend.Caption = "Venduto"
        Me.tt_n35vend.Enabled = False
        Me.tt_n35vend.FieldName = "tt_n35vend"
        Me.tt_n35vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n35vend.Name = "tt_n35vend"
        Me.tt_n35vend.NTSRepositoryComboBox = Nothing
        Me.tt_n35vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n35vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n35vend.NTSRepositoryItemText = Nothing
        Me.tt_n35vend.OptionsColumn.AllowEdit = False
        Me.tt_n35vend.OptionsColumn.AllowFocus = False
        Me.tt_n35vend.OptionsColumn.AllowMove = False
        Me.tt_n35vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n35vend.OptionsColumn.ReadOnly = True
        Me.tt_n35vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n35vend.Visible = True
        Me.tt_n35vend.VisibleIndex = 180
        '
        'n35quant
        '
        Me.tt_n35quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n35quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n35quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n35quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n35quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n35quant.Caption = "Qtà Riass."
        Me.tt_n35quant.Enabled = True
        Me.tt_n35quant.FieldName = "tt_n35quant"
        Me.tt_n35quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n35quant.Name = "tt_n35quant"
        Me.tt_n35quant.NTSRepositoryComboBox = Nothing
        Me.tt_n35quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n35quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n35quant.NTSRepositoryItemText = Nothing
        Me.tt_n35quant.OptionsColumn.AllowMove = False
        Me.tt_n35quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n35quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n35quant.Visible = True
        Me.tt_n35quant.VisibleIndex = 181
        '
        'n36descr
        '
        Me.tt_n36descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n36descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n36descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n36descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n36descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n36descr.Caption = "tt_n36descr"
        Me.tt_n36descr.Enabled = False
    End Sub

#End Region

End Class
