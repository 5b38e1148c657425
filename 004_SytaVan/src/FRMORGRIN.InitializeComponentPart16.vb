Imports SytaVan.CLN__STD
Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

#Region " Form Generated Code "

    Private Sub InitializeComponentPart16()

        tt_n57polrio.NTSRepositoryItemMemo = Nothing
        tt_n57polrio.NTSRepositoryItemText = Nothing
        Me.tt_n57polrio.OptionsColumn.AllowEdit = False
        Me.tt_n57polrio.OptionsColumn.AllowFocus = False
        Me.tt_n57polrio.OptionsColumn.AllowMove = False
        Me.tt_n57polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n57polrio.OptionsColumn.ReadOnly = True
        Me.tt_n57polrio.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n57polrio.Visible = True
        Me.tt_n57polrio.VisibleIndex = 288

        Me.tt_n57esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n57esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n57esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n57esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n57esist.Caption = "Giacenza"
        ' Disable field
        Me.tt_n57esist.Enabled = False
        Me.tt_n57esist.FieldName = "tt_n57esist"
        Me.tt_n57esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n57esist.Name = "tt_n57esist"
        Me.tt_n57esist.NTSRepositoryComboBox = Nothing
        Me.tt_n57esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n57esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n57esist.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n57esist.OptionsColumn.AllowEdit = False
        Me.tt_n57esist.OptionsColumn.AllowFocus = False
        Me.tt_n57esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n57esist.OptionsColumn.AllowMove = False
        Me.tt_n57esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n57esist.OptionsColumn.ReadOnly = True
        Me.tt_n57esist.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n57esist.Visible = True
        Me.tt_n57esist.VisibleIndex = 289

        Me.tt_n57vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n57vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n57vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n57vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n57vend.Caption = "Venduto"
        ' Disable field
        Me.tt_n57vend.Enabled = False
        Me.tt_n57vend.FieldName = "tt_n57vend"
        Me.tt_n57vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n57vend.Name = "tt_n57vend"
        Me.tt_n57vend.NTSRepositoryComboBox = Nothing
        Me.tt_n57vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n57vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n57vend.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n57vend.OptionsColumn.AllowEdit = False
        Me.tt_n57vend.OptionsColumn.AllowFocus = False
        Me.tt_n57vend.OptionsColumn.AllowMove = False
        Me.tt_n57vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n57vend.OptionsColumn.ReadOnly = True
        Me.tt_n57vend.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n57vend.Visible = True
        Me.tt_n57vend.VisibleIndex = 290

        Me.tt_n57quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n57quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n57quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n57quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n57quant.Caption = "Qtà Riass."
        ' Enable field
        Me.tt_n57quant.Enabled = True
        Me.tt_n57quant.FieldName = "tt_n57quant"
        Me.tt_n57quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n57quant.Name = "tt_n57quant"
        Me.tt_n57quant.NTSRepositoryComboBox = Nothing
        Me.tt_n57quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n57quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n57quant.NTSRepositoryItemText = Nothing

        Me.tt_n57quant.OptionsColumn.AllowMove = False
        Me.tt_n57quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n57quant.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n57quant.Visible = True
        Me.tt_n57quant.VisibleIndex = 291

        Me.tt_n58descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n58descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n58descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n58descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n58descr.Caption = "tt_n58descr"
        ' Disable field
        Me.tt_n58descr.Enabled = False
        Me.tt_n58descr.FieldName = "tt_n58descr"
        Me.tt_n58descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n58descr.Name = "tt_n58descr"
        Me.tt_n58descr.NTSRepositoryComboBox = Nothing
        Me.tt_n58descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n58descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n58descr.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n58descr.OptionsColumn.AllowEdit = False
        Me.tt_n58descr.OptionsColumn.AllowFocus = False
        Me.tt_n58descr.OptionsColumn.AllowMove = False
        Me.tt_n58descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n58descr.OptionsColumn.ReadOnly = True
        Me.tt_n58descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n58descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]

        Me.tt_n58descr.Visible = True
        Me.tt_n58descr.VisibleIndex = 292

        Me.tt_n58polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n58polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n58polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n58polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n58polrio.Caption = "Tipo Riass."
        ' Disable field
        Me.tt_n58polrio.Enabled = False
        Me.tt_n58polrio.FieldName = "tt_n58polrio"
        Me.tt_n58polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n58polrio.Name = "tt_n58polrio"
        Me.tt_n58polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n58polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n58polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n58polrio.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n58polrio.OptionsColumn.AllowEdit = False
        Me.tt_n58polrio.OptionsColumn.AllowFocus = False
        Me.tt_n58polrio.OptionsColumn.AllowMove = False
        Me.tt_n58polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n58polrio.OptionsColumn.ReadOnly = True
        Me.tt_n58polrio.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n58polrio.Visible = True
        Me.tt_n58polrio.VisibleIndex = 293

        Me.tt_n58esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n58esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n58esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n58esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n58esist.Caption = "Giacenza"
        ' Disable field
        Me.tt_n58esist.Enabled = False
        Me.tt_n58esist.FieldName = "tt_n58esist"
        Me.tt_n58esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n58esist.Name = "tt_n58esist"
        Me.tt_n58esist.NTSRepositoryComboBox = Nothing
        Me.tt_n58esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n58esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n58esist.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n58esist.OptionsColumn.AllowEdit = False
        Me.tt_n58esist.OptionsColumn.AllowFocus = False
        Me.tt_n58esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n58esist.OptionsColumn.AllowMove = False
        Me.tt_n58esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n58esist.OptionsColumn.ReadOnly = True
        Me.tt_n58esist.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n58esist.Visible = True
        Me.tt_n58esist.VisibleIndex = 294

        Me.tt_n58vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n58vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n58vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n58vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n58vend.Caption = "Venduto"
        ' Disable field
        Me.tt_n58vend.Enabled = False
        Me.tt_n58vend.FieldName = "tt_n58vend"
        Me.tt_n58vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n58vend.Name = "tt_n58vend"
        Me.tt_n58vend.NTSRepositoryComboBox = Nothing
        Me.tt_n58vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n58vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n58vend.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n58vend.OptionsColumn.AllowEdit = False
        Me.tt_n58vend.OptionsColumn.AllowFocus = False
        Me.tt_n58vend.OptionsColumn.AllowMove = False
        Me.tt_n58vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n58vend.OptionsColumn.ReadOnly = True
        Me.tt_n58vend.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n58vend.Visible = True
        Me.tt_n58vend.VisibleIndex = 295

        Me.tt_n58quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n58quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n58quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n58quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n58quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n58quant.Caption = "Qtà Riass."
        ' Enable field
        Me.tt_n58quant.Enabled = True
        Me.tt_n58quant.FieldName = "tt_n58quant"
        Me.tt_n58quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n58quant.Name = "tt_n58quant"
        Me.tt_n58quant.NTSRepositoryComboBox = Nothing
        Me.tt_n58quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n58quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n58quant.NTSRepositoryItemText = Nothing

        Me.tt_n58quant.OptionsColumn.AllowMove = False
        Me.tt_n58quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n58quant.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n58quant.Visible = True
        Me.tt_n58quant.VisibleIndex = 296

        Me.tt_n59descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n59descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n59descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n59descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n59descr.Caption = "tt_n59descr"
        ' Disable field
        Me.tt_n59descr.Enabled = False
        Me.tt_n59descr.FieldName = "tt_n59descr"
        Me.tt_n59descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n59descr.Name = "tt_n59descr"
        Me.tt_n59descr.NTSRepositoryComboBox = Nothing
        Me.tt_n59descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n59descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n59descr.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n59descr.OptionsColumn.AllowEdit = False
        Me.tt_n59descr.OptionsColumn.AllowFocus = False
        Me.tt_n59descr.OptionsColumn.AllowMove = False
        Me.tt_n59descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n59descr.OptionsColumn.ReadOnly = True
        Me.tt_n59descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n59descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]

        Me.tt_n59descr.Visible = True
        Me.tt_n59descr.VisibleIndex = 297

        Me.tt_n59polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n59polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n59polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n59polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n59polrio.Caption = "Tipo Riass."
        ' Disable field
        Me.tt_n59polrio.Enabled = False
        Me.tt_n59polrio.FieldName = "tt_n59polrio"
        Me.tt_n59polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n59polrio.Name = "tt_n59polrio"
        Me.tt_n59polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n59polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n59polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n59polrio.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n59polrio.OptionsColumn.AllowEdit = False
        Me.tt_n59polrio.OptionsColumn.AllowFocus = False
        Me.tt_n59polrio.OptionsColumn.AllowMove = False
        Me.tt_n59polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n59polrio.OptionsColumn.ReadOnly = True
        Me.tt_n59polrio.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n59polrio.Visible = True
        Me.tt_n59polrio.VisibleIndex = 298

        Me.tt_n59esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n59esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n59esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n59esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n59esist.Caption = "Giacenza"
        ' Disable field
        Me.tt_n59esist.Enabled = False
        Me.tt_n59esist.FieldName = "tt_n59esist"
        Me.tt_n59esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n59esist.Name = "tt_n59esist"
        Me.tt_n59esist.NTSRepositoryComboBox = Nothing
        Me.tt_n59esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n59esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n59esist.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n59esist.OptionsColumn.AllowEdit = False
        Me.tt_n59esist.OptionsColumn.AllowFocus = False
        Me.tt_n59esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n59esist.OptionsColumn.AllowMove = False
        Me.tt_n59esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n59esist.OptionsColumn.ReadOnly = True
        Me.tt_n59esist.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n59esist.Visible = True
        Me.tt_n59esist.VisibleIndex = 299

        Me.tt_n59vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n59vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n59vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n59vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n59vend.Caption = "Venduto"
        ' Disable field
        Me.tt_n59vend.Enabled = False
        Me.tt_n59vend.FieldName = "tt_n59vend"
        Me.tt_n59vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n59vend.Name = "tt_n59vend"
        Me.tt_n59vend.NTSRepositoryComboBox = Nothing
        Me.tt_n59vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n59vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n59vend.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n59vend.OptionsColumn.AllowEdit = False
        Me.tt_n59vend.OptionsColumn.AllowFocus = False
        Me.tt_n59vend.OptionsColumn.AllowMove = False
        Me.tt_n59vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n59vend.OptionsColumn.ReadOnly = True
        Me.tt_n59vend.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n59vend.Visible = True
        Me.tt_n59vend.VisibleIndex = 300

        Me.tt_n59quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n59quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n59quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n59quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n59quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n59quant.Caption = "Qtà Riass."
        ' Enable field
        Me.tt_n59quant.Enabled = True
        Me.tt_n59quant.FieldName = "tt_n59quant"
        Me.tt_n59quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n59quant.Name = "tt_n59quant"
        Me.tt_n59quant.NTSRepositoryComboBox = Nothing
        Me.tt_n59quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n59quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n59quant.NTSRepositoryItemText = Nothing

        Me.tt_n59quant.OptionsColumn.AllowMove = False
        Me.tt_n59quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n59quant.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n59quant.Visible = True
        Me.tt_n59quant.VisibleIndex = 301

        Me.tt_n60descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n60descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n60descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n60descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n60descr.Caption = "tt_n60descr"
        ' Disable field
        Me.tt_n60descr.Enabled = False
        Me.tt_n60descr.FieldName = "tt_n60descr"
        Me.tt_n60descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n60descr.Name = "tt_n60descr"
        Me.tt_n60descr.NTSRepositoryComboBox = Nothing
        Me.tt_n60descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n60descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n60descr.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n60descr.OptionsColumn.AllowEdit = False
        Me.tt_n60descr.OptionsColumn.AllowFocus = False
        Me.tt_n60descr.OptionsColumn.AllowMove = False
        Me.tt_n60descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n60descr.OptionsColumn.ReadOnly = True
        Me.tt_n60descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n60descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]

        Me.tt_n60descr.Visible = True
        Me.tt_n60descr.VisibleIndex = 302

        Me.tt_n60polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n60polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n60polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n60polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n60polrio.Caption = "Tipo Riass."
        ' Disable field
        Me.tt_n60polrio.Enabled = False
        Me.tt_n60polrio.FieldName = "tt_n60polrio"
        Me.tt_n60polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n60polrio.Name = "tt_n60polrio"
        Me.tt_n60polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n60polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n60polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n60polrio.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n60polrio.OptionsColumn.AllowEdit = False
        Me.tt_n60polrio.OptionsColumn.AllowFocus = False
        Me.tt_n60polrio.OptionsColumn.AllowMove = False
        Me.tt_n60polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n60polrio.OptionsColumn.ReadOnly = True
        Me.tt_n60polrio.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n60polrio.Visible = True
        Me.tt_n60polrio.VisibleIndex = 303

        Me.tt_n60esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n60esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n60esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n60esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n60esist.Caption = "Giacenza"
        ' Disable field
        Me.tt_n60esist.Enabled = False
        Me.tt_n60esist.FieldName = "tt_n60esist"
        Me.tt_n60esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n60esist.Name = "tt_n60esist"
        Me.tt_n60esist.NTSRepositoryComboBox = Nothing
        Me.tt_n60esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n60esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n60esist.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n60esist.OptionsColumn.AllowEdit = False
        Me.tt_n60esist.OptionsColumn.AllowFocus = False
        Me.tt_n60esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n60esist.OptionsColumn.AllowMove = False
        Me.tt_n60esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n60esist.OptionsColumn.ReadOnly = True
        Me.tt_n60esist.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n60esist.Visible = True
        Me.tt_n60esist.VisibleIndex = 304

        Me.tt_n60vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n60vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n60vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n60vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n60vend.Caption = "Venduto"
        ' Disable field
        Me.tt_n60vend.Enabled = False
        Me.tt_n60vend.FieldName = "tt_n60vend"
        Me.tt_n60vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n60vend.Name = "tt_n60vend"
        Me.tt_n60vend.NTSRepositoryComboBox = Nothing
        Me.tt_n60vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n60vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n60vend.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n60vend.OptionsColumn.AllowEdit = False
        Me.tt_n60vend.OptionsColumn.AllowFocus = False
        Me.tt_n60vend.OptionsColumn.AllowMove = False
        Me.tt_n60vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n60vend.OptionsColumn.ReadOnly = True
        Me.tt_n60vend.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n60vend.Visible = True
        Me.tt_n60vend.VisibleIndex = 305

        Me.tt_n60quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n60quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n60quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n60quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n60quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n60quant.Caption = "Qtà Riass."
        ' Enable field
        Me.tt_n60quant.Enabled = True
        Me.tt_n60quant.FieldName = "tt_n60quant"
        Me.tt_n60quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n60quant.Name = "tt_n60quant"
        Me.tt_n60quant.NTSRepositoryComboBox = Nothing
        Me.tt_n60quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n60quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n60quant.NTSRepositoryItemText = Nothing

        Me.tt_n60quant.OptionsColumn.AllowMove = False
        Me.tt_n60quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n60quant.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n60quant.Visible = True
        Me.tt_n60quant.VisibleIndex = 306

        Me.tt_n61descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n61descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n61descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n61descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n61descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n61descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n61descr.Caption = "tt_n61descr"
        ' Disable field
        Me.tt_n61descr.Enabled = False
        Me.tt_n61descr.FieldName = "tt_n61descr"
        Me.tt_n61descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n61descr.Name = "tt_n61descr"
        Me.tt_n61descr.NTSRepositoryComboBox = Nothing
        Me.tt_n61descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n61descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n61descr.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n61descr.OptionsColumn.AllowEdit = False
        Me.tt_n61descr.OptionsColumn.AllowFocus = False
        Me.tt_n61descr.OptionsColumn.AllowMove = False
        Me.tt_n61descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n61descr.OptionsColumn.ReadOnly = True
        Me.tt_n61descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n61descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]

        Me.tt_n61descr.Visible = True
        Me.tt_n61descr.VisibleIndex = 307

        Me.tt_n61polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n61polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n61polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n61polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n61polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n61polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n61polrio.Caption = "Tipo Riass."
        ' Disable field
        Me.tt_n61polrio.Enabled = False
        Me.tt_n61polrio.FieldName = "tt_n61polrio"
        Me.tt_n61polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n61polrio.Name = "tt_n61polrio"
        Me.tt_n61polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n61polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n61polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n61polrio.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n61polrio.OptionsColumn.AllowEdit = False
        Me.tt_n61polrio.OptionsColumn.AllowFocus = False
        Me.tt_n61polrio.OptionsColumn.AllowMove = False
        Me.tt_n61polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n61polrio.OptionsColumn.ReadOnly = True
        Me.tt_n61polrio.OptionsColumn.ShowInCustomizationForm = False

        Me.tt_n61polrio.Visible = True
        Me.tt_n61polrio.VisibleIndex = 308

        Me.tt_n61esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n61esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n61esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n61esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n61esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n61esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n61esist.Caption = "Giacenza"
        ' Disable field
        Me.tt_n61esist.Enabled = False
        Me.tt_n61esist.FieldName = "tt_n61esist"
        Me.tt_n61esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n61esist.Name = "tt_n61esist"
        Me.tt_n61esist.NTSRepositoryComboBox = Nothing
        Me.tt_n61esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n61esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n61esist.NTSRepositoryItemText = Nothing

        ' Disable column
        Me.tt_n61esist.OptionsColumn.AllowEdit = False
        Me.tt_n61esist.OptionsColumn.AllowFocus = False
        Me.tt_n61esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n61esist.OptionsColumn.AllowMove = False

End Sub

#End Region

End Class
