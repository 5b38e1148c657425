Imports System.Windows.Forms
Imports SytaVan.CLN__STD
Imports BaseEnum
Imports System.Math

Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

#Region "Codice mio"
    Private Sub InitializeComponentPart6()
        '
        'tt_n86esist
        '
        Me.tt_n86esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n86esist.OptionsColumn.ReadOnly = True
        Me.tt_n86esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n86esist.Visible = True
        Me.tt_n86esist.VisibleIndex = 87
        Me.tt_n86esist.Width = 150
        '
        'tt_n87esist
        '
        Me.tt_n87esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n87esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n87esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n87esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n87esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n87esist.Caption = "Qta. Fatt."
        Me.tt_n87esist.Enabled = False
        Me.tt_n87esist.FieldName = "tt_n87esist"
        Me.tt_n87esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n87esist.Name = "tt_n87esist"
        Me.tt_n87esist.NTSRepositoryComboBox = Nothing
        Me.tt_n87esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n87esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n87esist.NTSRepositoryItemText = Nothing
        Me.tt_n87esist.OptionsColumn.AllowEdit = False
        Me.tt_n87esist.OptionsColumn.AllowFocus = False
        Me.tt_n87esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n87esist.OptionsColumn.AllowMove = False
        Me.tt_n87esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n87esist.OptionsColumn.ReadOnly = True
        Me.tt_n87esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n87esist.Visible = True
        Me.tt_n87esist.VisibleIndex = 88
        Me.tt_n87esist.Width = 150
        '
        'tt_n88esist
        '
        Me.tt_n88esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n88esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n88esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n88esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n88esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n88esist.Caption = "Qta. Fatt."
        Me.tt_n88esist.Enabled = False
        Me.tt_n88esist.FieldName = "tt_n88esist"
        Me.tt_n88esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n88esist.Name = "tt_n88esist"
        Me.tt_n88esist.NTSRepositoryComboBox = Nothing
        Me.tt_n88esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n88esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n88esist.NTSRepositoryItemText = Nothing
        Me.tt_n88esist.OptionsColumn.AllowEdit = False
        Me.tt_n88esist.OptionsColumn.AllowFocus = False
        Me.tt_n88esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n88esist.OptionsColumn.AllowMove = False
        Me.tt_n88esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n88esist.OptionsColumn.ReadOnly = True
        Me.tt_n88esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n88esist.Visible = True
        Me.tt_n88esist.VisibleIndex = 89
        Me.tt_n88esist.Width = 150
        '
        'tt_n89esist
        '
        Me.tt_n89esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n89esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n89esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n89esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n89esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n89esist.Caption = "Qta. Fatt."
        Me.tt_n89esist.Enabled = False
        Me.tt_n89esist.FieldName = "tt_n89esist"
        Me.tt_n89esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n89esist.Name = "tt_n89esist"
        Me.tt_n89esist.NTSRepositoryComboBox = Nothing
        Me.tt_n89esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n89esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n89esist.NTSRepositoryItemText = Nothing
        Me.tt_n89esist.OptionsColumn.AllowEdit = False
        Me.tt_n89esist.OptionsColumn.AllowFocus = False
        Me.tt_n89esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n89esist.OptionsColumn.AllowMove = False
        Me.tt_n89esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n89esist.OptionsColumn.ReadOnly = True
        Me.tt_n89esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n89esist.Visible = True
        Me.tt_n89esist.VisibleIndex = 90
        Me.tt_n89esist.Width = 150
        '
        'tt_n90esist
        '
        Me.tt_n90esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n90esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n90esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n90esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n90esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n90esist.Caption = "Qta. Fatt."
        Me.tt_n90esist.Enabled = False
        Me.tt_n90esist.FieldName = "tt_n90esist"
        Me.tt_n90esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n90esist.Name = "tt_n90esist"
        Me.tt_n90esist.NTSRepositoryComboBox = Nothing
        Me.tt_n90esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n90esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n90esist.NTSRepositoryItemText = Nothing
        Me.tt_n90esist.OptionsColumn.AllowEdit = False
        Me.tt_n90esist.OptionsColumn.AllowFocus = False
        Me.tt_n90esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n90esist.OptionsColumn.AllowMove = False
        Me.tt_n90esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n90esist.OptionsColumn.ReadOnly = True
        Me.tt_n90esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n90esist.Visible = True
        Me.tt_n90esist.VisibleIndex = 91
        Me.tt_n90esist.Width = 150
        '
        'tt_n91esist
        '
        Me.tt_n91esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n91esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n91esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n91esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n91esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n91esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n91esist.Caption = "Qta. Fatt."
        Me.tt_n91esist.Enabled = False
        Me.tt_n91esist.FieldName = "tt_n91esist"
        Me.tt_n91esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n91esist.Name = "tt_n91esist"
        Me.tt_n91esist.NTSRepositoryComboBox = Nothing
        Me.tt_n91esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n91esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n91esist.NTSRepositoryItemText = Nothing
        Me.tt_n91esist.OptionsColumn.AllowEdit = False
        Me.tt_n91esist.OptionsColumn.AllowFocus = False
        Me.tt_n91esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n91esist.OptionsColumn.AllowMove = False
        Me.tt_n91esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n91esist.OptionsColumn.ReadOnly = True
        Me.tt_n91esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n91esist.Visible = True
        Me.tt_n91esist.VisibleIndex = 92
        Me.tt_n91esist.Width = 150
        '
        'tt_n92esist
        '
        Me.tt_n92esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n92esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n92esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n92esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n92esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n92esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n92esist.Caption = "Qta. Fatt."
        Me.tt_n92esist.Enabled = False
        Me.tt_n92esist.FieldName = "tt_n92esist"
        Me.tt_n92esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n92esist.Name = "tt_n92esist"
        Me.tt_n92esist.NTSRepositoryComboBox = Nothing
        Me.tt_n92esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n92esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n92esist.NTSRepositoryItemText = Nothing
        Me.tt_n92esist.OptionsColumn.AllowEdit = False
        Me.tt_n92esist.OptionsColumn.AllowFocus = False
        Me.tt_n92esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n92esist.OptionsColumn.AllowMove = False
        Me.tt_n92esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n92esist.OptionsColumn.ReadOnly = True
        Me.tt_n92esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n92esist.Visible = True
        Me.tt_n92esist.VisibleIndex = 93
        Me.tt_n92esist.Width = 150
        '
        'tt_n93esist
        '
        Me.tt_n93esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n93esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n93esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n93esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n93esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n93esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n93esist.Caption = "Qta. Fatt."
        Me.tt_n93esist.Enabled = False
        Me.tt_n93esist.FieldName = "tt_n93esist"
        Me.tt_n93esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n93esist.Name = "tt_n93esist"
        Me.tt_n93esist.NTSRepositoryComboBox = Nothing
        Me.tt_n93esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n93esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n93esist.NTSRepositoryItemText = Nothing
        Me.tt_n93esist.OptionsColumn.AllowEdit = False
        Me.tt_n93esist.OptionsColumn.AllowFocus = False
        Me.tt_n93esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n93esist.OptionsColumn.AllowMove = False
        Me.tt_n93esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n93esist.OptionsColumn.ReadOnly = True
        Me.tt_n93esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n93esist.Visible = True
        Me.tt_n93esist.VisibleIndex = 94
        Me.tt_n93esist.Width = 150
        '
        'tt_n94esist
        '
        Me.tt_n94esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n94esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n94esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n94esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n94esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n94esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n94esist.Caption = "Qta. Fatt."
        Me.tt_n94esist.Enabled = False
        Me.tt_n94esist.FieldName = "tt_n94esist"
        Me.tt_n94esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n94esist.Name = "tt_n94esist"
        Me.tt_n94esist.NTSRepositoryComboBox = Nothing
        Me.tt_n94esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n94esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n94esist.NTSRepositoryItemText = Nothing
        Me.tt_n94esist.OptionsColumn.AllowEdit = False
        Me.tt_n94esist.OptionsColumn.AllowFocus = False
        Me.tt_n94esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n94esist.OptionsColumn.AllowMove = False
        Me.tt_n94esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n94esist.OptionsColumn.ReadOnly = True
        Me.tt_n94esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n94esist.Visible = True
        Me.tt_n94esist.VisibleIndex = 95
        Me.tt_n94esist.Width = 150
        '
        'tt_n95esist
        '
        Me.tt_n95esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n95esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n95esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n95esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n95esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n95esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n95esist.Caption = "Qta. Fatt."
        Me.tt_n95esist.Enabled = False
        Me.tt_n95esist.FieldName = "tt_n95esist"
        Me.tt_n95esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n95esist.Name = "tt_n95esist"
        Me.tt_n95esist.NTSRepositoryComboBox = Nothing
        Me.tt_n95esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n95esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n95esist.NTSRepositoryItemText = Nothing
        Me.tt_n95esist.OptionsColumn.AllowEdit = False
        Me.tt_n95esist.OptionsColumn.AllowFocus = False
        Me.tt_n95esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n95esist.OptionsColumn.AllowMove = False
        Me.tt_n95esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n95esist.OptionsColumn.ReadOnly = True
        Me.tt_n95esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n95esist.Visible = True
        Me.tt_n95esist.VisibleIndex = 96
        Me.tt_n95esist.Width = 150
        '
        'tt_n96esist
        '
        Me.tt_n96esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n96esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n96esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n96esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n96esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n96esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n96esist.Caption = "Qta. Fatt."
        Me.tt_n96esist.Enabled = False
        Me.tt_n96esist.FieldName = "tt_n96esist"
        Me.tt_n96esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n96esist.Name = "tt_n96esist"
        Me.tt_n96esist.NTSRepositoryComboBox = Nothing
        Me.tt_n96esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n96esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n96esist.NTSRepositoryItemText = Nothing
        Me.tt_n96esist.OptionsColumn.AllowEdit = False
        Me.tt_n96esist.OptionsColumn.AllowFocus = False
        Me.tt_n96esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n96esist.OptionsColumn.AllowMove = False
        Me.tt_n96esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n96esist.OptionsColumn.ReadOnly = True
        Me.tt_n96esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n96esist.Visible = True
        Me.tt_n96esist.VisibleIndex = 97
        Me.tt_n96esist.Width = 150
        '
        'tt_n97esist
        '
        Me.tt_n97esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n97esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n97esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n97esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n97esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n97esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n97esist.Caption = "Qta. Fatt."
        Me.tt_n97esist.Enabled = False
        Me.tt_n97esist.FieldName = "tt_n97esist"
        Me.tt_n97esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n97esist.Name = "tt_n97esist"
        Me.tt_n97esist.NTSRepositoryComboBox = Nothing
        Me.tt_n97esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n97esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n97esist.NTSRepositoryItemText = Nothing
        Me.tt_n97esist.OptionsColumn.AllowEdit = False
        Me.tt_n97esist.OptionsColumn.AllowFocus = False
        Me.tt_n97esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n97esist.OptionsColumn.AllowMove = False
        Me.tt_n97esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n97esist.OptionsColumn.ReadOnly = True
        Me.tt_n97esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n97esist.Visible = True
        Me.tt_n97esist.VisibleIndex = 98
        Me.tt_n97esist.Width = 150
        '
        'tt_n98esist
        '
        Me.tt_n98esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n98esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n98esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n98esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n98esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n98esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n98esist.Caption = "Qta. Fatt."
        Me.tt_n98esist.Enabled = False
        Me.tt_n98esist.FieldName = "tt_n98esist"
        Me.tt_n98esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n98esist.Name = "tt_n98esist"
        Me.tt_n98esist.NTSRepositoryComboBox = Nothing
        Me.tt_n98esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n98esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n98esist.NTSRepositoryItemText = Nothing
        Me.tt_n98esist.OptionsColumn.AllowEdit = False
        Me.tt_n98esist.OptionsColumn.AllowFocus = False
        Me.tt_n98esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n98esist.OptionsColumn.AllowMove = False
        Me.tt_n98esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n98esist.OptionsColumn.ReadOnly = True
        Me.tt_n98esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n98esist.Visible = True
        Me.tt_n98esist.VisibleIndex = 99
        Me.tt_n98esist.Width = 150
        '
        'tt_n99esist
        '
        Me.tt_n99esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n99esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n99esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n99esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n99esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n99esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n99esist.Caption = "Qta. Fatt."
        Me.tt_n99esist.Enabled = False
        Me.tt_n99esist.FieldName = "tt_n99esist"
        Me.tt_n99esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n99esist.Name = "tt_n99esist"
        Me.tt_n99esist.NTSRepositoryComboBox = Nothing
        Me.tt_n99esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n99esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n99esist.NTSRepositoryItemText = Nothing
        Me.tt_n99esist.OptionsColumn.AllowEdit = False
        Me.tt_n99esist.OptionsColumn.AllowFocus = False
        Me.tt_n99esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n99esist.OptionsColumn.AllowMove = False
        Me.tt_n99esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n99esist.OptionsColumn.ReadOnly = True
        Me.tt_n99esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n99esist.Visible = True
        Me.tt_n99esist.VisibleIndex = 100
        Me.tt_n99esist.Width = 150
        '
        'tt_n100esist
        '
        Me.tt_n100esist.AppearanceCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n100esist.AppearanceCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tt_n100esist.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.tt_n100esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n100esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n100esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_n100esist.Caption = "Qta. Fatt."
        Me.tt_n100esist.Enabled = False
        Me.tt_n100esist.FieldName = "tt_n100esist"
        Me.tt_n100esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n100esist.Name = "tt_n100esist"
        Me.tt_n100esist.NTSRepositoryComboBox = Nothing
        Me.tt_n100esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n100esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n100esist.NTSRepositoryItemText = Nothing
        Me.tt_n100esist.OptionsColumn.AllowEdit = False
        Me.tt_n100esist.OptionsColumn.AllowFocus = False
        Me.tt_n100esist.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n100esist.OptionsColumn.AllowMove = False
        Me.tt_n100esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.True
        Me.tt_n100esist.OptionsColumn.ReadOnly = True
        Me.tt_n100esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n100esist.Visible = True
        Me.tt_n100esist.VisibleIndex = 101
        Me.tt_n100esist.Width = 150
        '
        'FRMORGRIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1263, 557)
        Me.Controls.Add(Me.pnGrmo)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "FRMORGRIN"
        Me.Text = "FATTURAZIONE A PUNTI VENDITA"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnGrmo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnGrmo.ResumeLayout(False)
        Me.pnGrmo.PerformLayout()
        CType(Me.grGrin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvGrin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
