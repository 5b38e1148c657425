Imports SytaVan.CLN__STD
Imports SytaVan.CLS_STAMPA
Imports SytaVan.CLS_ADDIN_EXCEL
Imports System.Data.SqlClient
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing.Printing
Imports System.Drawing
Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

    Private Sub InitializeComponentPart19()
        '
        'tt_n70descr
        '
        Me.tt_n70descr.FieldName = "tt_n70descr"
        Me.tt_n70descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n70descr.Name = "tt_n70descr"
        Me.tt_n70descr.NTSRepositoryComboBox = Nothing
        Me.tt_n70descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n70descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n70descr.NTSRepositoryItemText = Nothing
        Me.tt_n70descr.OptionsColumn.AllowEdit = False
        Me.tt_n70descr.OptionsColumn.AllowFocus = False
        Me.tt_n70descr.OptionsColumn.AllowMove = False
        Me.tt_n70descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n70descr.OptionsColumn.ReadOnly = True
        Me.tt_n70descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n70descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n70descr.Visible = True
        Me.tt_n70descr.VisibleIndex = 352
        '
        'tt_n70polrio
        '
        Me.tt_n70polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n70polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n70polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n70polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n70polrio.Caption = "Tipo Riass."
        Me.tt_n70polrio.Enabled = False
        Me.tt_n70polrio.FieldName = "tt_n70polrio"
        Me.tt_n70polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n70polrio.Name = "tt_n70polrio"
        Me.tt_n70polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n70polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n70polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n70polrio.NTSRepositoryItemText = Nothing
        Me.tt_n70polrio.OptionsColumn.AllowEdit = False
        Me.tt_n70polrio.OptionsColumn.AllowFocus = False
        Me.tt_n70polrio.OptionsColumn.AllowMove = False
        Me.tt_n70polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n70polrio.OptionsColumn.ReadOnly = True
        Me.tt_n70polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n70polrio.Visible = True
        Me.tt_n70polrio.VisibleIndex = 353
        '
        'tt_n70esist
        '
        Me.tt_n70esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n70esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n70esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n70esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n70esist.Caption = "Giacenza"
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
        Me.tt_n70esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n70esist.OptionsColumn.AllowMove = False
        Me.tt_n70esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n70esist.OptionsColumn.ReadOnly = True
        Me.tt_n70esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n70esist.Visible = True
        Me.tt_n70esist.VisibleIndex = 354
        '
        'tt_n70vend
        '
        Me.tt_n70vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n70vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n70vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n70vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n70vend.Caption = "Venduto"
        Me.tt_n70vend.Enabled = False
        Me.tt_n70vend.FieldName = "tt_n70vend"
        Me.tt_n70vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n70vend.Name = "tt_n70vend"
        Me.tt_n70vend.NTSRepositoryComboBox = Nothing
        Me.tt_n70vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n70vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n70vend.NTSRepositoryItemText = Nothing
        Me.tt_n70vend.OptionsColumn.AllowEdit = False
        Me.tt_n70vend.OptionsColumn.AllowFocus = False
        Me.tt_n70vend.OptionsColumn.AllowMove = False
        Me.tt_n70vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n70vend.OptionsColumn.ReadOnly = True
        Me.tt_n70vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n70vend.Visible = True
        Me.tt_n70vend.VisibleIndex = 355
        '
        'tt_n70quant
        '
        Me.tt_n70quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n70quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n70quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n70quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n70quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n70quant.Caption = "Qtà Riass."
        Me.tt_n70quant.Enabled = True
        Me.tt_n70quant.FieldName = "tt_n70quant"
        Me.tt_n70quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n70quant.Name = "tt_n70quant"
        Me.tt_n70quant.NTSRepositoryComboBox = Nothing
        Me.tt_n70quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n70quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n70quant.NTSRepositoryItemText = Nothing
        Me.tt_n70quant.OptionsColumn.AllowMove = False
        Me.tt_n70quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n70quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n70quant.Visible = True
        Me.tt_n70quant.VisibleIndex = 356
        '
        'tt_n71descr
        '
        Me.tt_n71descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n71descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n71descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n71descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n71descr.Caption = "tt_n71descr"
        Me.tt_n71descr.Enabled = False
        Me.tt_n71descr.FieldName = "tt_n71descr"
        Me.tt_n71descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n71descr.Name = "tt_n71descr"
        Me.tt_n71descr.NTSRepositoryComboBox = Nothing
        Me.tt_n71descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n71descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n71descr.NTSRepositoryItemText = Nothing
        Me.tt_n71descr.OptionsColumn.AllowEdit = False
        Me.tt_n71descr.OptionsColumn.AllowFocus = False
        Me.tt_n71descr.OptionsColumn.AllowMove = False
        Me.tt_n71descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n71descr.OptionsColumn.ReadOnly = True
        Me.tt_n71descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n71descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n71descr.Visible = True
        Me.tt_n71descr.VisibleIndex = 357
        '
        'tt_n71polrio
        '
        Me.tt_n71polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n71polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n71polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n71polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n71polrio.Caption = "Tipo Riass."
        Me.tt_n71polrio.Enabled = False
        Me.tt_n71polrio.FieldName = "tt_n71polrio"
        Me.tt_n71polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n71polrio.Name = "tt_n71polrio"
        Me.tt_n71polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n71polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n71polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n71polrio.NTSRepositoryItemText = Nothing
        Me.tt_n71polrio.OptionsColumn.AllowEdit = False
        Me.tt_n71polrio.OptionsColumn.AllowFocus = False
        Me.tt_n71polrio.OptionsColumn.AllowMove = False
        Me.tt_n71polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n71polrio.OptionsColumn.ReadOnly = True
        Me.tt_n71polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n71polrio.Visible = True
        Me.tt_n71polrio.VisibleIndex = 358
        '
        'tt_n71esist
        '
        Me.tt_n71esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n71esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n71esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n71esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n71esist.Caption = "Giacenza"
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
        Me.tt_n71esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n71esist.OptionsColumn.AllowMove = False
        Me.tt_n71esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n71esist.OptionsColumn.ReadOnly = True
        Me.tt_n71esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n71esist.Visible = True
        Me.tt_n71esist.VisibleIndex = 359
        '
        'tt_n71vend
        '
        Me.tt_n71vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n71vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n71vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n71vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n71vend.Caption = "Venduto"
        Me.tt_n71vend.Enabled = False
        Me.tt_n71vend.FieldName = "tt_n71vend"
        Me.tt_n71vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n71vend.Name = "tt_n71vend"
        Me.tt_n71vend.NTSRepositoryComboBox = Nothing
        Me.tt_n71vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n71vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n71vend.NTSRepositoryItemText = Nothing
        Me.tt_n71vend.OptionsColumn.AllowEdit = False
        Me.tt_n71vend.OptionsColumn.AllowFocus = False
        Me.tt_n71vend.OptionsColumn.AllowMove = False
        Me.tt_n71vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n71vend.OptionsColumn.ReadOnly = True
        Me.tt_n71vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n71vend.Visible = True
        Me.tt_n71vend.VisibleIndex = 360
        '
        'tt_n71quant
        '
        Me.tt_n71quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n71quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n71quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n71quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n71quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n71quant.Caption = "Qtà Riass."
        Me.tt_n71quant.Enabled = True
        Me.tt_n71quant.FieldName = "tt_n71quant"
        Me.tt_n71quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n71quant.Name = "tt_n71quant"
        Me.tt_n71quant.NTSRepositoryComboBox = Nothing
        Me.tt_n71quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n71quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n71quant.NTSRepositoryItemText = Nothing
        Me.tt_n71quant.OptionsColumn.AllowMove = False
        Me.tt_n71quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n71quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n71quant.Visible = True
        Me.tt_n71quant.VisibleIndex = 361
        '
        'tt_n72descr
        '
        Me.tt_n72descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n72descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n72descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n72descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n72descr.Caption = "tt_n72descr"
        Me.tt_n72descr.Enabled = False
        Me.tt_n72descr.FieldName = "tt_n72descr"
        Me.tt_n72descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n72descr.Name = "tt_n72descr"
        Me.tt_n72descr.NTSRepositoryComboBox = Nothing
        Me.tt_n72descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n72descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n72descr.NTSRepositoryItemText = Nothing
        Me.tt_n72descr.OptionsColumn.AllowEdit = False
        Me.tt_n72descr.OptionsColumn.AllowFocus = False
        Me.tt_n72descr.OptionsColumn.AllowMove = False
        Me.tt_n72descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n72descr.OptionsColumn.ReadOnly = True
        Me.tt_n72descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n72descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n72descr.Visible = True
        Me.tt_n72descr.VisibleIndex = 362
        '
        'tt_n72polrio
        '
        Me.tt_n72polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n72polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n72polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n72polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n72polrio.Caption = "Tipo Riass."
        Me.tt_n72polrio.Enabled = False
        Me.tt_n72polrio.FieldName = "tt_n72polrio"
        Me.tt_n72polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n72polrio.Name = "tt_n72polrio"
        Me.tt_n72polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n72polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n72polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n72polrio.NTSRepositoryItemText = Nothing
        Me.tt_n72polrio.OptionsColumn.AllowEdit = False
        Me.tt_n72polrio.OptionsColumn.AllowFocus = False
        Me.tt_n72polrio.OptionsColumn.AllowMove = False
        Me.tt_n72polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n72polrio.OptionsColumn.ReadOnly = True
        Me.tt_n72polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n72polrio.Visible = True
        Me.tt_n72polrio.VisibleIndex = 363
        '
        'tt_n72esist
        '
        Me.tt_n72esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n72esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n72esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n72esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n72esist.Caption = "Giacenza"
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
        Me.tt_n72esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n72esist.OptionsColumn.AllowMove = False
        Me.tt_n72esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n72esist.OptionsColumn.ReadOnly = True
        Me.tt_n72esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n72esist.Visible = True
        Me.tt_n72esist.VisibleIndex = 364
        '
        'tt_n72vend
        '
        Me.tt_n72vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n72vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n72vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n72vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n72vend.Caption = "Venduto"
        Me.tt_n72vend.Enabled = False
        Me.tt_n72vend.FieldName = "tt_n72vend"
        Me.tt_n72vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n72vend.Name = "tt_n72vend"
        Me.tt_n72vend.NTSRepositoryComboBox = Nothing
        Me.tt_n72vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n72vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n72vend.NTSRepositoryItemText = Nothing
        Me.tt_n72vend.OptionsColumn.AllowEdit = False
        Me.tt_n72vend.OptionsColumn.AllowFocus = False
        Me.tt_n72vend.OptionsColumn.AllowMove = False
        Me.tt_n72vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n72vend.OptionsColumn.ReadOnly = True
        Me.tt_n72vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n72vend.Visible = True
        Me.tt_n72vend.VisibleIndex = 365
        '
        'tt_n72quant
        '
        Me.tt_n72quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n72quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n72quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n72quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n72quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n72quant.Caption = "Qtà Riass."
        Me.tt_n72quant.Enabled = True
        Me.tt_n72quant.FieldName = "tt_n72quant"
        Me.tt_n72quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n72quant.Name = "tt_n72quant"
        Me.tt_n72quant.NTSRepositoryComboBox = Nothing
        Me.tt_n72quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n72quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n72quant.NTSRepositoryItemText = Nothing
        Me.tt_n72quant.OptionsColumn.AllowMove = False
        Me.tt_n72quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n72quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n72quant.Visible = True
        Me.tt_n72quant.VisibleIndex = 366
        '
        'tt_n73descr
        '
        Me.tt_n73descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n73descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n73descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n73descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n73descr.Caption = "tt_n73descr"
        Me.tt_n73descr.Enabled = False
        Me.tt_n73descr.FieldName = "tt_n73descr"
        Me.tt_n73descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n73descr.Name = "tt_n73descr"
        Me.tt_n73descr.NTSRepositoryComboBox = Nothing
        Me.tt_n73descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n73descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n73descr.NTSRepositoryItemText = Nothing
        Me.tt_n73descr.OptionsColumn.AllowEdit = False
        Me.tt_n73descr.OptionsColumn.AllowFocus = False
        Me.tt_n73descr.OptionsColumn.AllowMove = False
        Me.tt_n73descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n73descr.OptionsColumn.ReadOnly = True
        Me.tt_n73descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n73descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n73descr.Visible = True
        Me.tt_n73descr.VisibleIndex = 367
        '
        'tt_n73polrio
        '
        Me.tt_n73polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n73polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n73polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n73polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n73polrio.Caption = "Tipo Riass."
        Me.tt_n73polrio.Enabled = False
        Me.tt_n73polrio.FieldName = "tt_n73polrio"
        Me.tt_n73polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n73polrio.Name = "tt_n73polrio"
        Me.tt_n73polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n73polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n73polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n73polrio.NTSRepositoryItemText = Nothing
        Me.tt_n73polrio.OptionsColumn.AllowEdit = False
        Me.tt_n73polrio.OptionsColumn.AllowFocus = False
        Me.tt_n73polrio.OptionsColumn.AllowMove = False
        Me.tt_n73polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n73polrio.OptionsColumn.ReadOnly = True
        Me.tt_n73polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n73polrio.Visible = True
        Me.tt_n73polrio.VisibleIndex = 368
        '
        'tt_n73esist
        '
        Me.tt_n73esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n73esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n73esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n73esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n73esist.Caption = "Giacenza"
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
        Me.tt_n73esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n73esist.OptionsColumn.AllowMove = False
        Me.tt_n73esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n73esist.OptionsColumn.ReadOnly = True
        Me.tt_n73esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n73esist.Visible = True
        Me.tt_n73esist.VisibleIndex = 369
        '
        'tt_n73vend
        '
        Me.tt_n73vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n73vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n73vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n73vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n73vend.Caption = "Venduto"
        Me.tt_n73vend.Enabled = False
        Me.tt_n73vend.FieldName = "tt_n73vend"
        Me.tt_n73vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n73vend.Name = "tt_n73vend"
        Me.tt_n73vend.NTSRepositoryComboBox = Nothing
        Me.tt_n73vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n73vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n73vend.NTSRepositoryItemText = Nothing
        Me.tt_n73vend.OptionsColumn.AllowEdit = False
        Me.tt_n73vend.OptionsColumn.AllowFocus = False
        Me.tt_n73vend.OptionsColumn.AllowMove = False
        Me.tt_n73vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n73vend.OptionsColumn.ReadOnly = True
        Me.tt_n73vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n73vend.Visible = True
        Me.tt_n73vend.VisibleIndex = 370
        '
        'tt_n73quant
        '
        Me.tt_n73quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n73quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n73quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n73quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n73quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n73quant.Caption = "Qtà Riass."
        Me.tt_n73quant.Enabled = True
        Me.tt_n73quant.FieldName = "tt_n73quant"
        Me.tt_n73quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n73quant.Name = "tt_n73quant"
        Me.tt_n73quant.NTSRepositoryComboBox = Nothing
        Me.tt_n73quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n73quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n73quant.NTSRepositoryItemText = Nothing
        Me.tt_n73quant.OptionsColumn.AllowMove = False
        Me.tt_n73quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n73quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n73quant.Visible = True
        Me.tt_n73quant.VisibleIndex = 371
        '
        'tt_n74descr
        '
        Me.tt_n74descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n74descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n74descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n74descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n74descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n74descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n74descr.Caption = "tt_n74descr"
        Me.tt_n74descr.Enabled = False
        Me.tt_n74descr.FieldName = "tt_n74descr"
        Me.tt_n74descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n74descr.Name = "tt_n74descr"
        Me.tt_n74descr.NTSRepositoryComboBox = Nothing
        Me.tt_n74descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n74descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n74descr.NTSRepositoryItemText = Nothing
        Me.tt_n74descr.OptionsColumn.AllowEdit = False
        Me.tt_n74descr.OptionsColumn.AllowFocus = False
        Me.tt_n74descr.OptionsColumn.AllowMove = False
        Me.tt_n74descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n74descr.OptionsColumn.ReadOnly = True
        Me.tt_n74descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n74descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n74descr.Visible = True
        Me.tt_n74descr.VisibleIndex = 372
        '
        'tt_n74polrio
        '
        Me.tt_n74polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n74polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n74polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n74polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n74polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n74polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n74polrio.Caption = "Tipo Riass."
        Me.tt_n74polrio.Enabled = False
        Me.tt_n74polrio.FieldName = "tt_n74polrio"
        Me.tt_n74polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n74polrio.Name = "tt_n74polrio"
        Me.tt_n74polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n74polrio.NTSRepositoryItemCheck = Nothing
    End Sub

End Class
