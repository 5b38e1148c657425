Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

#Region " Codice gestito dal Windows Form Designer "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    Private Sub InitializeComponentPart15()
        '
        'tt_n53descr
        '
        Me.tt_n53descr.FieldName = "tt_n53descr"
        Me.tt_n53descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n53descr.Name = "tt_n53descr"
        Me.tt_n53descr.NTSRepositoryComboBox = Nothing
        Me.tt_n53descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n53descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n53descr.NTSRepositoryItemText = Nothing
        Me.tt_n53descr.OptionsColumn.AllowEdit = False
        Me.tt_n53descr.OptionsColumn.AllowFocus = False
        Me.tt_n53descr.OptionsColumn.AllowMove = False
        Me.tt_n53descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n53descr.OptionsColumn.ReadOnly = True
        Me.tt_n53descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n53descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n53descr.Visible = True
        Me.tt_n53descr.VisibleIndex = 267
        '
        'tt_n53polrio
        '
        Me.tt_n53polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n53polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n53polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n53polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n53polrio.Caption = "Tipo Riass."
        Me.tt_n53polrio.Enabled = False
        Me.tt_n53polrio.FieldName = "tt_n53polrio"
        Me.tt_n53polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n53polrio.Name = "tt_n53polrio"
        Me.tt_n53polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n53polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n53polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n53polrio.NTSRepositoryItemText = Nothing
        Me.tt_n53polrio.OptionsColumn.AllowEdit = False
        Me.tt_n53polrio.OptionsColumn.AllowFocus = False
        Me.tt_n53polrio.OptionsColumn.AllowMove = False
        Me.tt_n53polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n53polrio.OptionsColumn.ReadOnly = True
        Me.tt_n53polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n53polrio.Visible = True
        Me.tt_n53polrio.VisibleIndex = 268
        '
        'tt_n53esist
        '
        Me.tt_n53esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n53esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n53esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n53esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n53esist.Caption = "Giacenza"
        Me.tt_n53esist.Enabled = False
        Me.tt_n53esist.FieldName = "tt_n53esist"
        Me.tt_n53esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n53esist.Name = "tt_n53esist"
        Me.tt_n53esist.NTSRepositoryComboBox = Nothing
        Me.tt_n53esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n53esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n53esist.NTSRepositoryItemText = Nothing
        Me.tt_n53esist.OptionsColumn.AllowEdit = False
        Me.tt_n53esist.OptionsColumn.AllowFocus = False
        Me.tt_n53esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n53esist.OptionsColumn.AllowMove = False
        Me.tt_n53esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n53esist.OptionsColumn.ReadOnly = True
        Me.tt_n53esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n53esist.Visible = True
        Me.tt_n53esist.VisibleIndex = 269
        '
        'tt_n53vend
        '
        Me.tt_n53vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n53vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n53vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n53vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n53vend.Caption = "Venduto"
        Me.tt_n53vend.Enabled = False
        Me.tt_n53vend.FieldName = "tt_n53vend"
        Me.tt_n53vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n53vend.Name = "tt_n53vend"
        Me.tt_n53vend.NTSRepositoryComboBox = Nothing
        Me.tt_n53vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n53vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n53vend.NTSRepositoryItemText = Nothing
        Me.tt_n53vend.OptionsColumn.AllowEdit = False
        Me.tt_n53vend.OptionsColumn.AllowFocus = False
        Me.tt_n53vend.OptionsColumn.AllowMove = False
        Me.tt_n53vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n53vend.OptionsColumn.ReadOnly = True
        Me.tt_n53vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n53vend.Visible = True
        Me.tt_n53vend.VisibleIndex = 270
        '
        'tt_n53quant
        '
        Me.tt_n53quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n53quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n53quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n53quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n53quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n53quant.Caption = "Qtà Riass."
        Me.tt_n53quant.Enabled = True
        Me.tt_n53quant.FieldName = "tt_n53quant"
        Me.tt_n53quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n53quant.Name = "tt_n53quant"
        Me.tt_n53quant.NTSRepositoryComboBox = Nothing
        Me.tt_n53quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n53quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n53quant.NTSRepositoryItemText = Nothing
        Me.tt_n53quant.OptionsColumn.AllowMove = False
        Me.tt_n53quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n53quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n53quant.Visible = True
        Me.tt_n53quant.VisibleIndex = 271
        '
        'tt_n54descr
        '
        Me.tt_n54descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n54descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n54descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n54descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n54descr.Caption = "tt_n54descr"
        Me.tt_n54descr.Enabled = False
        Me.tt_n54descr.FieldName = "tt_n54descr"
        Me.tt_n54descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n54descr.Name = "tt_n54descr"
        Me.tt_n54descr.NTSRepositoryComboBox = Nothing
        Me.tt_n54descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n54descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n54descr.NTSRepositoryItemText = Nothing
        Me.tt_n54descr.OptionsColumn.AllowEdit = False
        Me.tt_n54descr.OptionsColumn.AllowFocus = False
        Me.tt_n54descr.OptionsColumn.AllowMove = False
        Me.tt_n54descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n54descr.OptionsColumn.ReadOnly = True
        Me.tt_n54descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n54descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n54descr.Visible = True
        Me.tt_n54descr.VisibleIndex = 272
        '
        'tt_n54polrio
        '
        Me.tt_n54polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n54polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n54polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n54polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n54polrio.Caption = "Tipo Riass."
        Me.tt_n54polrio.Enabled = False
        Me.tt_n54polrio.FieldName = "tt_n54polrio"
        Me.tt_n54polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n54polrio.Name = "tt_n54polrio"
        Me.tt_n54polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n54polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n54polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n54polrio.NTSRepositoryItemText = Nothing
        Me.tt_n54polrio.OptionsColumn.AllowEdit = False
        Me.tt_n54polrio.OptionsColumn.AllowFocus = False
        Me.tt_n54polrio.OptionsColumn.AllowMove = False
        Me.tt_n54polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n54polrio.OptionsColumn.ReadOnly = True
        Me.tt_n54polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n54polrio.Visible = True
        Me.tt_n54polrio.VisibleIndex = 273
        '
        'tt_n54esist
        '
        Me.tt_n54esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n54esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n54esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n54esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n54esist.Caption = "Giacenza"
        Me.tt_n54esist.Enabled = False
        Me.tt_n54esist.FieldName = "tt_n54esist"
        Me.tt_n54esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n54esist.Name = "tt_n54esist"
        Me.tt_n54esist.NTSRepositoryComboBox = Nothing
        Me.tt_n54esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n54esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n54esist.NTSRepositoryItemText = Nothing
        Me.tt_n54esist.OptionsColumn.AllowEdit = False
        Me.tt_n54esist.OptionsColumn.AllowFocus = False
        Me.tt_n54esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n54esist.OptionsColumn.AllowMove = False
        Me.tt_n54esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n54esist.OptionsColumn.ReadOnly = True
        Me.tt_n54esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n54esist.Visible = True
        Me.tt_n54esist.VisibleIndex = 274
        '
        'tt_n54vend
        '
        Me.tt_n54vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n54vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n54vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n54vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n54vend.Caption = "Venduto"
        Me.tt_n54vend.Enabled = False
        Me.tt_n54vend.FieldName = "tt_n54vend"
        Me.tt_n54vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n54vend.Name = "tt_n54vend"
        Me.tt_n54vend.NTSRepositoryComboBox = Nothing
        Me.tt_n54vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n54vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n54vend.NTSRepositoryItemText = Nothing
        Me.tt_n54vend.OptionsColumn.AllowEdit = False
        Me.tt_n54vend.OptionsColumn.AllowFocus = False
        Me.tt_n54vend.OptionsColumn.AllowMove = False
        Me.tt_n54vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n54vend.OptionsColumn.ReadOnly = True
        Me.tt_n54vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n54vend.Visible = True
        Me.tt_n54vend.VisibleIndex = 275
        '
        'tt_n54quant
        '
        Me.tt_n54quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n54quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n54quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n54quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n54quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n54quant.Caption = "Qtà Riass."
        Me.tt_n54quant.Enabled = True
        Me.tt_n54quant.FieldName = "tt_n54quant"
        Me.tt_n54quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n54quant.Name = "tt_n54quant"
        Me.tt_n54quant.NTSRepositoryComboBox = Nothing
        Me.tt_n54quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n54quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n54quant.NTSRepositoryItemText = Nothing
        Me.tt_n54quant.OptionsColumn.AllowMove = False
        Me.tt_n54quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n54quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n54quant.Visible = True
        Me.tt_n54quant.VisibleIndex = 276
        '
        'tt_n55descr
        '
        Me.tt_n55descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n55descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n55descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n55descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n55descr.Caption = "tt_n55descr"
        Me.tt_n55descr.Enabled = False
        Me.tt_n55descr.FieldName = "tt_n55descr"
        Me.tt_n55descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n55descr.Name = "tt_n55descr"
        Me.tt_n55descr.NTSRepositoryComboBox = Nothing
        Me.tt_n55descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n55descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n55descr.NTSRepositoryItemText = Nothing
        Me.tt_n55descr.OptionsColumn.AllowEdit = False
        Me.tt_n55descr.OptionsColumn.AllowFocus = False
        Me.tt_n55descr.OptionsColumn.AllowMove = False
        Me.tt_n55descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n55descr.OptionsColumn.ReadOnly = True
        Me.tt_n55descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n55descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n55descr.Visible = True
        Me.tt_n55descr.VisibleIndex = 277
        '
        'tt_n55polrio
        '
        Me.tt_n55polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n55polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n55polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n55polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n55polrio.Caption = "Tipo Riass."
        Me.tt_n55polrio.Enabled = False
        Me.tt_n55polrio.FieldName = "tt_n55polrio"
        Me.tt_n55polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n55polrio.Name = "tt_n55polrio"
        Me.tt_n55polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n55polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n55polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n55polrio.NTSRepositoryItemText = Nothing
        Me.tt_n55polrio.OptionsColumn.AllowEdit = False
        Me.tt_n55polrio.OptionsColumn.AllowFocus = False
        Me.tt_n55polrio.OptionsColumn.AllowMove = False
        Me.tt_n55polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n55polrio.OptionsColumn.ReadOnly = True
        Me.tt_n55polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n55polrio.Visible = True
        Me.tt_n55polrio.VisibleIndex = 278
        '
        'tt_n55esist
        '
        Me.tt_n55esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n55esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n55esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n55esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n55esist.Caption = "Giacenza"
        Me.tt_n55esist.Enabled = False
        Me.tt_n55esist.FieldName = "tt_n55esist"
        Me.tt_n55esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n55esist.Name = "tt_n55esist"
        Me.tt_n55esist.NTSRepositoryComboBox = Nothing
        Me.tt_n55esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n55esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n55esist.NTSRepositoryItemText = Nothing
        Me.tt_n55esist.OptionsColumn.AllowEdit = False
        Me.tt_n55esist.OptionsColumn.AllowFocus = False
        Me.tt_n55esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n55esist.OptionsColumn.AllowMove = False
        Me.tt_n55esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n55esist.OptionsColumn.ReadOnly = True
        Me.tt_n55esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n55esist.Visible = True
        Me.tt_n55esist.VisibleIndex = 279
        '
        'tt_n55vend
        '
        Me.tt_n55vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n55vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n55vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n55vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n55vend.Caption = "Venduto"
        Me.tt_n55vend.Enabled = False
        Me.tt_n55vend.FieldName = "tt_n55vend"
        Me.tt_n55vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n55vend.Name = "tt_n55vend"
        Me.tt_n55vend.NTSRepositoryComboBox = Nothing
        Me.tt_n55vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n55vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n55vend.NTSRepositoryItemText = Nothing
        Me.tt_n55vend.OptionsColumn.AllowEdit = False
        Me.tt_n55vend.OptionsColumn.AllowFocus = False
        Me.tt_n55vend.OptionsColumn.AllowMove = False
        Me.tt_n55vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n55vend.OptionsColumn.ReadOnly = True
        Me.tt_n55vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n55vend.Visible = True
        Me.tt_n55vend.VisibleIndex = 280
        '
        'tt_n55quant
        '
        Me.tt_n55quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n55quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n55quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n55quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n55quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n55quant.Caption = "Qtà Riass."
        Me.tt_n55quant.Enabled = True
        Me.tt_n55quant.FieldName = "tt_n55quant"
        Me.tt_n55quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n55quant.Name = "tt_n55quant"
        Me.tt_n55quant.NTSRepositoryComboBox = Nothing
        Me.tt_n55quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n55quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n55quant.NTSRepositoryItemText = Nothing
        Me.tt_n55quant.OptionsColumn.AllowMove = False
        Me.tt_n55quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n55quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n55quant.Visible = True
        Me.tt_n55quant.VisibleIndex = 281
        '
        'tt_n56descr
        '
        Me.tt_n56descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n56descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n56descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n56descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n56descr.Caption = "tt_n56descr"
        Me.tt_n56descr.Enabled = False
        Me.tt_n56descr.FieldName = "tt_n56descr"
        Me.tt_n56descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n56descr.Name = "tt_n56descr"
        Me.tt_n56descr.NTSRepositoryComboBox = Nothing
        Me.tt_n56descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n56descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n56descr.NTSRepositoryItemText = Nothing
        Me.tt_n56descr.OptionsColumn.AllowEdit = False
        Me.tt_n56descr.OptionsColumn.AllowFocus = False
        Me.tt_n56descr.OptionsColumn.AllowMove = False
        Me.tt_n56descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n56descr.OptionsColumn.ReadOnly = True
        Me.tt_n56descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n56descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n56descr.Visible = True
        Me.tt_n56descr.VisibleIndex = 282
        '
        'tt_n56polrio
        '
        Me.tt_n56polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n56polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n56polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n56polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n56polrio.Caption = "Tipo Riass."
        Me.tt_n56polrio.Enabled = False
        Me.tt_n56polrio.FieldName = "tt_n56polrio"
        Me.tt_n56polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n56polrio.Name = "tt_n56polrio"
        Me.tt_n56polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n56polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n56polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n56polrio.NTSRepositoryItemText = Nothing
        Me.tt_n56polrio.OptionsColumn.AllowEdit = False
        Me.tt_n56polrio.OptionsColumn.AllowFocus = False
        Me.tt_n56polrio.OptionsColumn.AllowMove = False
        Me.tt_n56polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n56polrio.OptionsColumn.ReadOnly = True
        Me.tt_n56polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n56polrio.Visible = True
        Me.tt_n56polrio.VisibleIndex = 283
        '
        'tt_n56esist
        '
        Me.tt_n56esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n56esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n56esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n56esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n56esist.Caption = "Giacenza"
        Me.tt_n56esist.Enabled = False
        Me.tt_n56esist.FieldName = "tt_n56esist"
        Me.tt_n56esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n56esist.Name = "tt_n56esist"
        Me.tt_n56esist.NTSRepositoryComboBox = Nothing
        Me.tt_n56esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n56esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n56esist.NTSRepositoryItemText = Nothing
        Me.tt_n56esist.OptionsColumn.AllowEdit = False
        Me.tt_n56esist.OptionsColumn.AllowFocus = False
        Me.tt_n56esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n56esist.OptionsColumn.AllowMove = False
        Me.tt_n56esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n56esist.OptionsColumn.ReadOnly = True
        Me.tt_n56esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n56esist.Visible = True
        Me.tt_n56esist.VisibleIndex = 284
        '
        'tt_n56vend
        '
        Me.tt_n56vend.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56vend.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56vend.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n56vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n56vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n56vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n56vend.Caption = "Venduto"
        Me.tt_n56vend.Enabled = False
        Me.tt_n56vend.FieldName = "tt_n56vend"
        Me.tt_n56vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n56vend.Name = "tt_n56vend"
        Me.tt_n56vend.NTSRepositoryComboBox = Nothing
        Me.tt_n56vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n56vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n56vend.NTSRepositoryItemText = Nothing
        Me.tt_n56vend.OptionsColumn.AllowEdit = False
        Me.tt_n56vend.OptionsColumn.AllowFocus = False
        Me.tt_n56vend.OptionsColumn.AllowMove = False
        Me.tt_n56vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n56vend.OptionsColumn.ReadOnly = True
        Me.tt_n56vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n56vend.Visible = True
        Me.tt_n56vend.VisibleIndex = 285
        '
        'tt_n56quant
        '
        Me.tt_n56quant.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56quant.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n56quant.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n56quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n56quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n56quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n56quant.Caption = "Qtà Riass."
        Me.tt_n56quant.Enabled = True
        Me.tt_n56quant.FieldName = "tt_n56quant"
        Me.tt_n56quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n56quant.Name = "tt_n56quant"
        Me.tt_n56quant.NTSRepositoryComboBox = Nothing
        Me.tt_n56quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n56quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n56quant.NTSRepositoryItemText = Nothing
        Me.tt_n56quant.OptionsColumn.AllowMove = False
        Me.tt_n56quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n56quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n56quant.Visible = True
        Me.tt_n56quant.VisibleIndex = 286
        '
        'tt_n57descr
        '
        Me.tt_n57descr.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57descr.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57descr.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n57descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n57descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n57descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n57descr.Caption = "tt_n57descr"
        Me.tt_n57descr.Enabled = False
        Me.tt_n57descr.FieldName = "tt_n57descr"
        Me.tt_n57descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n57descr.Name = "tt_n57descr"
        Me.tt_n57descr.NTSRepositoryComboBox = Nothing
        Me.tt_n57descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n57descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n57descr.NTSRepositoryItemText = Nothing
        Me.tt_n57descr.OptionsColumn.AllowEdit = False
        Me.tt_n57descr.OptionsColumn.AllowFocus = False
        Me.tt_n57descr.OptionsColumn.AllowMove = False
        Me.tt_n57descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n57descr.OptionsColumn.ReadOnly = True
        Me.tt_n57descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n57descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n57descr.Visible = True
        Me.tt_n57descr.VisibleIndex = 287
        '
        'tt_n57polrio
        '
        Me.tt_n57polrio.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57polrio.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n57polrio.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n57polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n57polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n57polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n57polrio.Caption = "Tipo Riass."
        Me.tt_n57polrio.Enabled = False
        Me.tt_n57polrio.FieldName = "tt_n57polrio"
        Me.tt_n57polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n57polrio.Name = "tt_n57polrio"
        Me.tt_n57polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n57polrio.NTSRepositoryItemCheck = Nothing
    End Sub

#End Region

End Class
