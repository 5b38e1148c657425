Partial Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

    Private Sub InitializeComponentPart30()

        'tt_n95quantgruppo
        '
        tt_n95quantgruppo.OptionsColumn.AllowEdit = False
        tt_n95quantgruppo.OptionsColumn.AllowFocus = False
        tt_n95quantgruppo.OptionsColumn.AllowMove = False
        tt_n95quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        tt_n95quantgruppo.OptionsColumn.ReadOnly = True
        tt_n95quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n96quantgruppo
        '
        tt_n96quantgruppo.AppearanceCell.Options.UseBackColor = True
        tt_n96quantgruppo.AppearanceCell.Options.UseTextOptions = True
        tt_n96quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        tt_n96quantgruppo.Caption = "Qua Gruppo"
        tt_n96quantgruppo.Enabled = False
        tt_n96quantgruppo.FieldName = "tt_n96quantgruppo"
        tt_n96quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n96quantgruppo.Name = "tt_n96quantgruppo"
        tt_n96quantgruppo.NTSRepositoryComboBox = Nothing
        tt_n96quantgruppo.NTSRepositoryItemCheck = Nothing
        tt_n96quantgruppo.NTSRepositoryItemMemo = Nothing
        tt_n96quantgruppo.NTSRepositoryItemText = Nothing
        tt_n96quantgruppo.OptionsColumn.AllowEdit = False
        tt_n96quantgruppo.OptionsColumn.AllowFocus = False
        tt_n96quantgruppo.OptionsColumn.AllowMove = False
        tt_n96quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        tt_n96quantgruppo.OptionsColumn.ReadOnly = True
        tt_n96quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n97quantgruppo
        '
        tt_n97quantgruppo.AppearanceCell.Options.UseBackColor = True
        tt_n97quantgruppo.AppearanceCell.Options.UseTextOptions = True
        tt_n97quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        tt_n97quantgruppo.Caption = "Qua Gruppo"
        tt_n97quantgruppo.Enabled = False
        tt_n97quantgruppo.FieldName = "tt_n97quantgruppo"
        tt_n97quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n97quantgruppo.Name = "tt_n97quantgruppo"
        tt_n97quantgruppo.NTSRepositoryComboBox = Nothing
        tt_n97quantgruppo.NTSRepositoryItemCheck = Nothing
        tt_n97quantgruppo.NTSRepositoryItemMemo = Nothing
        tt_n97quantgruppo.NTSRepositoryItemText = Nothing
        tt_n97quantgruppo.OptionsColumn.AllowEdit = False
        tt_n97quantgruppo.OptionsColumn.AllowFocus = False
        tt_n97quantgruppo.OptionsColumn.AllowMove = False
        tt_n97quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        tt_n97quantgruppo.OptionsColumn.ReadOnly = True
        tt_n97quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n98quantgruppo
        '
        tt_n98quantgruppo.AppearanceCell.Options.UseBackColor = True
        tt_n98quantgruppo.AppearanceCell.Options.UseTextOptions = True
        tt_n98quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        tt_n98quantgruppo.Caption = "Qua Gruppo"
        tt_n98quantgruppo.Enabled = False
        tt_n98quantgruppo.FieldName = "tt_n98quantgruppo"
        tt_n98quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n98quantgruppo.Name = "tt_n98quantgruppo"
        tt_n98quantgruppo.NTSRepositoryComboBox = Nothing
        tt_n98quantgruppo.NTSRepositoryItemCheck = Nothing
        tt_n98quantgruppo.NTSRepositoryItemMemo = Nothing
        tt_n98quantgruppo.NTSRepositoryItemText = Nothing
        tt_n98quantgruppo.OptionsColumn.AllowEdit = False
        tt_n98quantgruppo.OptionsColumn.AllowFocus = False
        tt_n98quantgruppo.OptionsColumn.AllowMove = False
        tt_n98quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        tt_n98quantgruppo.OptionsColumn.ReadOnly = True
        tt_n98quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n99quantgruppo
        '
        tt_n99quantgruppo.AppearanceCell.Options.UseBackColor = True
        tt_n99quantgruppo.AppearanceCell.Options.UseTextOptions = True
        tt_n99quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        tt_n99quantgruppo.Caption = "Qua Gruppo"
        tt_n99quantgruppo.Enabled = False
        tt_n99quantgruppo.FieldName = "tt_n99quantgruppo"
        tt_n99quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n99quantgruppo.Name = "tt_n99quantgruppo"
        tt_n99quantgruppo.NTSRepositoryComboBox = Nothing
        tt_n99quantgruppo.NTSRepositoryItemCheck = Nothing
        tt_n99quantgruppo.NTSRepositoryItemMemo = Nothing
        tt_n99quantgruppo.NTSRepositoryItemText = Nothing
        tt_n99quantgruppo.OptionsColumn.AllowEdit = False
        tt_n99quantgruppo.OptionsColumn.AllowFocus = False
        tt_n99quantgruppo.OptionsColumn.AllowMove = False
        tt_n99quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        tt_n99quantgruppo.OptionsColumn.ReadOnly = True
        tt_n99quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_n100quantgruppo
        '
        tt_n100quantgruppo.AppearanceCell.Options.UseBackColor = True
        tt_n100quantgruppo.AppearanceCell.Options.UseTextOptions = True
        tt_n100quantgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        tt_n100quantgruppo.Caption = "Qua Gruppo"
        tt_n100quantgruppo.Enabled = False
        tt_n100quantgruppo.FieldName = "tt_n100quantgruppo"
        tt_n100quantgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        tt_n100quantgruppo.Name = "tt_n100quantgruppo"
        tt_n100quantgruppo.NTSRepositoryComboBox = Nothing
        tt_n100quantgruppo.NTSRepositoryItemCheck = Nothing
        tt_n100quantgruppo.NTSRepositoryItemMemo = Nothing
        tt_n100quantgruppo.NTSRepositoryItemText = Nothing
        tt_n100quantgruppo.OptionsColumn.AllowEdit = False
        tt_n100quantgruppo.OptionsColumn.AllowFocus = False
        tt_n100quantgruppo.OptionsColumn.AllowMove = False
        tt_n100quantgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.False
        tt_n100quantgruppo.OptionsColumn.ReadOnly = True
        tt_n100quantgruppo.OptionsColumn.ShowInCustomizationForm = False
        '
        'lbDesMagaz
        '
        lbDesMagaz.BackColor = System.Drawing.Color.Transparent
        lbDesMagaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lbDesMagaz.Location = New System.Drawing.Point(160, 9)
        lbDesMagaz.Name = "lbDesMagaz"
        lbDesMagaz.NTSDbField = ""
        lbDesMagaz.Size = New System.Drawing.Size(236, 20)
        lbDesMagaz.TabIndex = 52
        lbDesMagaz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        lbDesMagaz.Tooltip = ""
        lbDesMagaz.UseMnemonic = False
        '
        'lbArticoliValue
        '
        lbArticoliValue.BackColor = System.Drawing.Color.Transparent
        lbArticoliValue.Location = New System.Drawing.Point(0, 0)
        lbArticoliValue.Name = "lbArticoliValue"
        lbArticoliValue.NTSDbField = ""
        lbArticoliValue.Size = New System.Drawing.Size(100, 23)
        lbArticoliValue.TabIndex = 54
        lbArticoliValue.Tooltip = ""
        lbArticoliValue.UseMnemonic = False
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
        Me.Name = "FRMORGRIN"
        Me.Text = "RI-ASSORTIMENTO NEGOZI"
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnGrmo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnGrmo.ResumeLayout(False)
        Me.pnGrmo.PerformLayout()
        CType(Me.grGrin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvGrin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
