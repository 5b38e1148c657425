Partial Class FRMORGRIN
    Inherits FRM__CHIL

    Private Sub InitializeComponentPart2()
        Me.grvGrin.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tt_grupponeg, Me.tt_codart, Me.tt_desart, Me.tt_gruppo, Me.tt_desgruppo, Me.tt_magaz, Me.tt_esist, Me.tt_ordin, Me.tt_n1descr, Me.tt_n1polrio, Me.tt_n1esist, Me.tt_n1vend, Me.tt_n1quant, Me.tt_n2descr, Me.tt_n2polrio, Me.tt_n2esist, Me.tt_n2vend, Me.tt_n2quant, Me.tt_n3descr, Me.tt_n3polrio, Me.tt_n3esist, Me.tt_n3vend, Me.tt_n3quant, Me.tt_n4descr, Me.tt_n4polrio, Me.tt_n4esist, Me.tt_n4vend, Me.tt_n4quant, Me.tt_n5descr, Me.tt_n5polrio, Me.tt_n5esist, Me.tt_n5vend, Me.tt_n5quant, Me.tt_n6descr, Me.tt_n6polrio, Me.tt_n6esist, Me.tt_n6vend, Me.tt_n6quant, Me.tt_n7descr, Me.tt_n7polrio, Me.tt_n7esist, Me.tt_n7vend, Me.tt_n7quant, Me.tt_n8descr, Me.tt_n8polrio, Me.tt_n8esist, Me.tt_n8vend, Me.tt_n8quant, Me.tt_n9descr, Me.tt_n9polrio, Me.tt_n9esist, Me.tt_n9vend, Me.tt_n9quant, Me.tt_n10descr, Me.tt_n10polrio, Me.tt_n10esist, Me.tt_n10vend, Me.tt_n10quant, Me.tt_n11descr, Me.tt_n11polrio, Me.tt_n11esist, Me.tt_n11vend, Me.tt_n11quant, Me.tt_n12descr, Me.tt_n12polrio, Me.tt_n12esist, Me.tt_n12vend, Me.tt_n12quant, Me.tt_n13descr, Me.tt_n13polrio, Me.tt_n13esist, Me.tt_n13vend, Me.tt_n13quant, Me.tt_n14descr, Me.tt_n14polrio, Me.tt_n14esist, Me.tt_n14vend, Me.tt_n14quant, Me.tt_n15descr, Me.tt_n15polrio, Me.tt_n15esist, Me.tt_n15vend, Me.tt_n15quant, Me.tt_n16descr, Me.tt_n16polrio, Me.tt_n16esist, Me.tt_n16vend, Me.tt_n16quant, Me.tt_n17descr, Me.tt_n17polrio, Me.tt_n17esist, Me.tt_n17vend, Me.tt_n17quant, Me.tt_n18descr, Me.tt_n18polrio, Me.tt_n18esist, Me.tt_n18vend, Me.tt_n18quant, Me.tt_n19descr, Me.tt_n19polrio, Me.tt_n19esist, Me.tt_n19vend, Me.tt_n19quant, Me.tt_n20descr, Me.tt_n20polrio, Me.tt_n20esist, Me.tt_n20vend, Me.tt_n20quant, Me.tt_n21descr, Me.tt_n21polrio, Me.tt_n21esist, Me.tt_n21vend, Me.tt_n21quant, Me.tt_n22descr, Me.tt_n22polrio, Me.tt_n22esist, Me.tt_n22vend, Me.tt_n22quant, Me.tt_n23descr, Me.tt_n23polrio, Me.tt_n23esist, Me.tt_n23vend, Me.tt_n23quant, Me.tt_n24descr, Me.tt_n24polrio, Me.tt_n24esist, Me.tt_n24vend, Me.tt_n24quant, Me.tt_n25descr, Me.tt_n25polrio, Me.tt_n25esist, Me.tt_n25vend, Me.tt_n25quant, Me.tt_n26descr, Me.tt_n26polrio, Me.tt_n26esist, Me.tt_n26vend, Me.tt_n26quant, Me.tt_n27descr, Me.tt_n27polrio, Me.tt_n27esist, Me.tt_n27vend, Me.tt_n27quant, Me.tt_n28descr, Me.tt_n28polrio, Me.tt_n28esist, Me.tt_n28vend, Me.tt_n28quant, Me.tt_n29descr, Me.tt_n29polrio, Me.tt_n29esist, Me.tt_n29vend, Me.tt_n29quant, Me.tt_n30descr, Me.tt_n30polrio, Me.tt_n30esist, Me.tt_n30vend, Me.tt_n30quant, Me.tt_n31descr, Me.tt_n31polrio, Me.tt_n31esist, Me.tt_n31vend, Me.tt_n31quant, Me.tt_n32descr, Me.tt_n32polrio, Me.tt_n32esist, Me.tt_n32vend, Me.tt_n32quant, Me.tt_n33descr, Me.tt_n33polrio, Me.tt_n33esist, Me.tt_n33vend, Me.tt_n33quant, Me.tt_n34descr, Me.tt_n34polrio, Me.tt_n34esist, Me.tt_n34vend, Me.tt_n34quant, Me.tt_n35descr, Me.tt_n35polrio, Me.tt_n35esist, Me.tt_n35vend, Me.tt_n35quant, Me.tt_n36descr, Me.tt_n36polrio, Me.tt_n36esist, Me.tt_n36vend, Me.tt_n36quant, Me.tt_n37descr, Me.tt_n37polrio, Me.tt_n37esist, Me.tt_n37vend, Me.tt_n37quant, Me.tt_n38descr, Me.tt_n38polrio, Me.tt_n38esist, Me.tt_n38vend, Me.tt_n38quant, Me.tt_n39descr, Me.tt_n39polrio, Me.tt_n39esist, Me.tt_n39vend, Me.tt_n39quant, Me.tt_n40descr, Me.tt_n40polrio, Me.tt_n40esist, Me.tt_n40vend, Me.tt_n40quant, Me.tt_n41descr, Me.tt_n41polrio, Me.tt_n41esist, Me.tt_n41vend, Me.tt_n41quant, Me.tt_n42descr, Me.tt_n42polrio, Me.tt_n42esist, Me.tt_n42vend, Me.tt_n42quant, Me.tt_n43descr, Me.tt_n43polrio, Me.tt_n43esist, Me.tt_n43vend, Me.tt_n43quant, Me.tt_n44descr, Me.tt_n44polrio, Me.tt_n44esist, Me.tt_n44vend, Me.tt_n44quant, Me.tt_n45descr, Me.tt_n45polrio, Me.tt_n45esist, Me.tt_n45vend, Me.tt_n45quant, Me.tt_n46descr, Me.tt_n46polrio, Me.tt_n46esist, Me.tt_n46vend, Me.tt_n46quant, Me.tt_n47descr, Me.tt_n47polrio, Me.tt_n47esist, Me.tt_n47vend, Me.tt_n47quant, Me.tt_n48descr, Me.tt_n48polrio, Me.tt_n48esist, Me.tt_n48vend, Me.tt_n48quant, Me.tt_n49descr, Me.tt_n49polrio, Me.tt_n49esist, Me.tt_n49vend, Me.tt_n49quant, Me.tt_n50descr, Me.tt_n50polrio, Me.tt_n50esist, Me.tt_n50vend, Me.tt_n50quant, Me.tt_n51descr, Me.tt_n51polrio, Me.tt_n51esist, Me.tt_n51vend, Me.tt_n51quant, Me.tt_n52descr, Me.tt_n52polrio, Me.tt_n52esist, Me.tt_n52vend, Me.tt_n52quant, Me.tt_n53descr, Me.tt_n53polrio, Me.tt_n53esist, Me.tt_n53vend, Me.tt_n53quant, Me.tt_n54descr, Me.tt_n54polrio, Me.tt_n54esist, Me.tt_n54vend, Me.tt_n54quant, Me.tt_n55descr, Me.tt_n55polrio, Me.tt_n55esist, Me.tt_n55vend, Me.tt_n55quant, Me.tt_n56descr, Me.tt_n56polrio, Me.tt_n56esist, Me.tt_n56vend, Me.tt_n56quant, Me.tt_n57descr, Me.tt_n57polrio, Me.tt_n57esist, Me.tt_n57vend, Me.tt_n57quant, Me.tt_n58descr, Me.tt_n58polrio, Me.tt_n58esist, Me.tt_n58vend, Me.tt_n58quant, Me.tt_n59descr, Me.tt_n59polrio, Me.tt_n59esist, Me.tt_n59vend, Me.tt_n59quant, Me.tt_n60descr, Me.tt_n60polrio, Me.tt_n60esist, Me.tt_n60vend, Me.tt_n60quant, Me.tt_n61descr, Me.tt_n61polrio, Me.tt_n61esist, Me.tt_n61vend, Me.tt_n61quant, Me.tt_n62descr, Me.tt_n62polrio, Me.tt_n62esist, Me.tt_n62vend, Me.tt_n62quant, Me.tt_n63descr, Me.tt_n63polrio, Me.tt_n63esist, Me.tt_n63vend, Me.tt_n63quant, Me.tt_n64descr, Me.tt_n64polrio, Me.tt_n64esist, Me.tt_n64vend, Me.tt_n64quant, Me.tt_n65descr, Me.tt_n65polrio, Me.tt_n65esist, Me.tt_n65vend, Me.tt_n65quant, Me.tt_n66descr, Me.tt_n66polrio, Me.tt_n66esist, Me.tt_n66vend, Me.tt_n66quant, Me.tt_n67descr, Me.tt_n67polrio, Me.tt_n67esist, Me.tt_n67vend, Me.tt_n67quant, Me.tt_n68descr, Me.tt_n68polrio, Me.tt_n68esist, Me.tt_n68vend, Me.tt_n68quant, Me.tt_n69descr, Me.tt_n69polrio, Me.tt_n69esist, Me.tt_n69vend, Me.tt_n69quant, Me.tt_n70descr, Me.tt_n70polrio, Me.tt_n70esist, Me.tt_n70vend, Me.tt_n70quant, Me.tt_n71descr, Me.tt_n71polrio, Me.tt_n71esist, Me.tt_n71vend, Me.tt_n71quant, Me.tt_n72descr, Me.tt_n72polrio, Me.tt_n72esist, Me.tt_n72vend, Me.tt_n72quant, Me.tt_n73descr, Me.tt_n73polrio, Me.tt_n73esist, Me.tt_n73vend, Me.tt_n73quant, Me.tt_n74descr, Me.tt_n74polrio, Me.tt_n74esist, Me.tt_n74vend, Me.tt_n74quant, Me.tt_n75descr, Me.tt_n75polrio, Me.tt_n75esist, Me.tt_n75vend, Me.tt_n75quant, Me.tt_n76descr, Me.tt_n76polrio, Me.tt_n76esist, Me.tt_n76vend, Me.tt_n76quant, Me.tt_n77descr, Me.tt_n77polrio, Me.tt_n77esist, Me.tt_n77vend, Me.tt_n77quant, Me.tt_n78descr, Me.tt_n78polrio, Me.tt_n78esist, Me.tt_n78vend, Me.tt_n78quant, Me.tt_n79descr, Me.tt_n79polrio, Me.tt_n79esist, Me.tt_n79vend, Me.tt_n79quant, Me.tt_n80descr, Me.tt_n80polrio, Me.tt_n80esist, Me.tt_n80vend, Me.tt_n80quant, Me.tt_n81descr, Me.tt_n81polrio, Me.tt_n81esist, Me.tt_n81vend, Me.tt_n81quant, Me.tt_n82descr, Me.tt_n82polrio, Me.tt_n82esist, Me.tt_n82vend, Me.tt_n82quant, Me.tt_n83descr, Me.tt_n83polrio, Me.tt_n83esist, Me.tt_n83vend, Me.tt_n83quant, Me.tt_n84descr, Me.tt_n84polrio, Me.tt_n84esist, Me.tt_n84vend, Me.tt_n84quant, Me.tt_n85descr, Me.tt_n85polrio, Me.tt_n85esist, Me.tt_n85vend, Me.tt_n85quant, Me.tt_n86descr, Me.tt_n86polrio, Me.tt_n86esist, Me.tt_n86vend, Me.tt_n86quant, Me.tt_n87descr, Me.tt_n87polrio, Me.tt_n87esist, Me.tt_n87vend, Me.tt_n87quant, Me.tt_n88descr, Me.tt_n88polrio, Me.tt_n88esist, Me.tt_n88vend, Me.tt_n88quant, Me.tt_n89descr, Me.tt_n89polrio, Me.tt_n89esist, Me.tt_n89vend, Me.tt_n89quant, Me.tt_n90descr, Me.tt_n90polrio, Me.tt_n90esist, Me.tt_n90vend, Me.tt_n90quant, Me.tt_n91descr, Me.tt_n91polrio, Me.tt_n91esist, Me.tt_n91vend, Me.tt_n91quant, Me.tt_n92descr, Me.tt_n92polrio, Me.tt_n92esist, Me.tt_n92vend, Me.tt_n92quant, Me.tt_n93descr, Me.tt_n93polrio, Me.tt_n93esist, Me.tt_n93vend, Me.tt_n93quant, Me.tt_n94descr, Me.tt_n94polrio, Me.tt_n94esist, Me.tt_n94vend, Me.tt_n94quant, Me.tt_n95descr, Me.tt_n95polrio, Me.tt_n95esist, Me.tt_n95vend, Me.tt_n95quant, Me.tt_n96descr, Me.tt_n96polrio, Me.tt_n96esist, Me.tt_n96vend, Me.tt_n96quant, Me.tt_n97descr, Me.tt_n97polrio, Me.tt_n97esist, Me.tt_n97vend, Me.tt_n97quant, Me.tt_n98descr, Me.tt_n98polrio, Me.tt_n98esist, Me.tt_n98vend, Me.tt_n98quant, Me.tt_n99descr, Me.tt_n99polrio, Me.tt_n99esist, Me.tt_n99vend, Me.tt_n99quant, Me.tt_n100descr, Me.tt_n100polrio, Me.tt_n100esist, Me.tt_n100vend, Me.tt_n100quant, Me.tt_totale, Me.tt_n1quantgruppo, Me.tt_n2quantgruppo, Me.tt_n3quantgruppo, Me.tt_n4quantgruppo, Me.tt_n5quantgruppo, Me.tt_n6quantgruppo, Me.tt_n7quantgruppo, Me.tt_n8quantgruppo, Me.tt_n9quantgruppo, Me.tt_n10quantgruppo, Me.tt_n11quantgruppo, Me.tt_n12quantgruppo, Me.tt_n13quantgruppo, Me.tt_n14quantgruppo, Me.tt_n15quantgruppo, Me.tt_n16quantgruppo, Me.tt_n17quantgruppo, Me.tt_n18quantgruppo, Me.tt_n19quantgruppo, Me.tt_n20quantgruppo, Me.tt_n21quantgruppo, Me.tt_n22quantgruppo, Me.tt_n23quantgruppo, Me.tt_n24quantgruppo, Me.tt_n25quantgruppo, Me.tt_n26quantgruppo, Me.tt_n27quantgruppo, Me.tt_n28quantgruppo, Me.tt_n29quantgruppo, Me.tt_n30quantgruppo, Me.tt_n31quantgruppo, Me.tt_n32quantgruppo, Me.tt_n33quantgruppo, Me.tt_n34quantgruppo, Me.tt_n35quantgruppo, Me.tt_n36quantgruppo, Me.tt_n37quantgruppo, Me.tt_n38quantgruppo, Me.tt_n39quantgruppo, Me.tt_n40quantgruppo, Me.tt_n41quantgruppo, Me.tt_n42quantgruppo, Me.tt_n43quantgruppo, Me.tt_n44quantgruppo, Me.tt_n45quantgruppo, Me.tt_n46quantgruppo, Me.tt_n47quantgruppo, Me.tt_n48quantgruppo, Me.tt_n49quantgruppo, Me.tt_n50quantgruppo, Me.tt_n51quantgruppo, Me.tt_n52quantgruppo, Me.tt_n53quantgruppo, Me.tt_n54quantgruppo, Me.tt_n55quantgruppo, Me.tt_n56quantgruppo, Me.tt_n57quantgruppo, Me.tt_n58quantgruppo, Me.tt_n59quantgruppo, Me.tt_n60quantgruppo, Me.tt_n61quantgruppo, Me.tt_n62quantgruppo, Me.tt_n63quantgruppo, Me.tt_n64quantgruppo, Me.tt_n65quantgruppo, Me.tt_n66quantgruppo, Me.tt_n67quantgruppo, Me.tt_n68quantgruppo, Me.tt_n69quantgruppo, Me.tt_n70quantgruppo, Me.tt_n71quantgruppo, Me.tt_n72quantgruppo, Me.tt_n73quantgruppo, Me.tt_n74quantgruppo, Me.tt_n75quantgruppo, Me.tt_n76quantgruppo, Me.tt_n77quantgruppo, Me.tt_n78quantgruppo, Me.tt_n79quantgruppo, Me.tt_n80quantgruppo, Me.tt_n81quantgruppo, Me.tt_n82quantgruppo, Me.tt_n83quantgruppo, Me.tt_n84quantgruppo, Me.tt_n85quantgruppo, Me.tt_n86quantgruppo, Me.tt_n87quantgruppo, Me.tt_n88quantgruppo, Me.tt_n89quantgruppo, Me.tt_n90quantgruppo, Me.tt_n91quantgruppo, Me.tt_n92quantgruppo, Me.tt_n93quantgruppo, Me.tt_n94quantgruppo, Me.tt_n95quantgruppo, Me.tt_n96quantgruppo, Me.tt_n97quantgruppo, Me.tt_n98quantgruppo, Me.tt_n99quantgruppo, Me.tt_n100quantgruppo})
        Me.grvGrin.CustomizationFormBounds = New System.Drawing.Rectangle(680, 326, 208, 170)
        Me.grvGrin.Enabled = True
        Me.grvGrin.GridControl = Me.grGrin
        Me.grvGrin.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.grvGrin.MinRowHeight = 14
        Me.grvGrin.Name = "grvGrin"
        Me.grvGrin.NTSAllowDelete = False
        Me.grvGrin.NTSAllowInsert = False
        Me.grvGrin.NTSAllowUpdate = False
        Me.grvGrin.NTSMenuContext = Nothing
        Me.grvGrin.OptionsBehavior.ImmediateUpdateRowPosition = False
        Me.grvGrin.OptionsCustomization.AllowRowSizing = True
        Me.grvGrin.OptionsFilter.AllowFilterEditor = False
        Me.grvGrin.OptionsNavigation.EnterMoveNextColumn = True
        Me.grvGrin.OptionsNavigation.UseTabKey = False
        Me.grvGrin.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.grvGrin.OptionsView.ColumnAutoWidth = False
        Me.grvGrin.OptionsView.EnableAppearanceEvenRow = True
        Me.grvGrin.OptionsView.EnableAppearanceOddRow = True
        Me.grvGrin.OptionsView.ShowGroupPanel = False
        Me.grvGrin.RowHeight = 16
        '
        'tt_grupponeg
        '
        Me.tt_grupponeg.AppearanceCell.Options.UseBackColor = True
        Me.tt_grupponeg.AppearanceCell.Options.UseTextOptions = True
        Me.tt_grupponeg.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_grupponeg.Caption = "Gruppo negozi"
        Me.tt_grupponeg.Enabled = False
        Me.tt_grupponeg.FieldName = "tt_grupponeg"
        Me.tt_grupponeg.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_grupponeg.Name = "tt_grupponeg"
        Me.tt_grupponeg.NTSRepositoryComboBox = Nothing
        Me.tt_grupponeg.NTSRepositoryItemCheck = Nothing
        Me.tt_grupponeg.NTSRepositoryItemMemo = Nothing
        Me.tt_grupponeg.NTSRepositoryItemText = Nothing
        Me.tt_grupponeg.OptionsColumn.AllowEdit = False
        Me.tt_grupponeg.OptionsColumn.AllowMove = False
        Me.tt_grupponeg.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_grupponeg.OptionsColumn.ReadOnly = True
        Me.tt_grupponeg.OptionsColumn.ShowInCustomizationForm = False
        '
        'tt_codart
        '
        Me.tt_codart.AppearanceCell.Options.UseBackColor = True
        Me.tt_codart.AppearanceCell.Options.UseTextOptions = True
        Me.tt_codart.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_codart.Caption = "Articolo"
        Me.tt_codart.Enabled = False
        Me.tt_codart.FieldName = "tt_codart"
        Me.tt_codart.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_codart.Name = "tt_codart"
        Me.tt_codart.NTSRepositoryComboBox = Nothing
        Me.tt_codart.NTSRepositoryItemCheck = Nothing
        Me.tt_codart.NTSRepositoryItemMemo = Nothing
        Me.tt_codart.NTSRepositoryItemText = Nothing
        Me.tt_codart.OptionsColumn.AllowEdit = False
        Me.tt_codart.OptionsColumn.AllowMove = False
        Me.tt_codart.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_codart.OptionsColumn.ReadOnly = True
        Me.tt_codart.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_codart.Visible = True
        Me.tt_codart.VisibleIndex = 0
        Me.tt_codart.Width = 70
        '
        'tt_desart
        '
        Me.tt_desart.AppearanceCell.Options.UseBackColor = True
        Me.tt_desart.AppearanceCell.Options.UseTextOptions = True
        Me.tt_desart.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_desart.Caption = "Descrizione articolo"
        Me.tt_desart.Enabled = False
        Me.tt_desart.FieldName = "tt_desart"
        Me.tt_desart.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_desart.Name = "tt_desart"
        Me.tt_desart.NTSRepositoryComboBox = Nothing
        Me.tt_desart.NTSRepositoryItemCheck = Nothing
        Me.tt_desart.NTSRepositoryItemMemo = Nothing
        Me.tt_desart.NTSRepositoryItemText = Nothing
        Me.tt_desart.OptionsColumn.AllowEdit = False
        Me.tt_desart.OptionsColumn.AllowMove = False
        Me.tt_desart.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_desart.OptionsColumn.ReadOnly = True
        Me.tt_desart.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_desart.Visible = True
        Me.tt_desart.VisibleIndex = 1
        Me.tt_desart.Width = 170
        '
        'tt_gruppo
        '
        Me.tt_gruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_gruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_gruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_gruppo.Caption = "Gruppo"
        Me.tt_gruppo.Enabled = False
        Me.tt_gruppo.FieldName = "tt_gruppo"
        Me.tt_gruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_gruppo.Name = "tt_gruppo"
        Me.tt_gruppo.NTSRepositoryComboBox = Nothing
        Me.tt_gruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_gruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_gruppo.NTSRepositoryItemText = Nothing
        Me.tt_gruppo.OptionsColumn.AllowEdit = False
        Me.tt_gruppo.OptionsColumn.AllowMove = False
        Me.tt_gruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_gruppo.OptionsColumn.ReadOnly = True
        Me.tt_gruppo.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_gruppo.Visible = True
        Me.tt_gruppo.VisibleIndex = 2
        '
        'tt_desgruppo
        '
        Me.tt_desgruppo.AppearanceCell.Options.UseBackColor = True
        Me.tt_desgruppo.AppearanceCell.Options.UseTextOptions = True
        Me.tt_desgruppo.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_desgruppo.Caption = "Descrizione gruppo"
        Me.tt_desgruppo.Enabled = False
        Me.tt_desgruppo.FieldName = "tt_desgruppo"
        Me.tt_desgruppo.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_desgruppo.Name = "tt_desgruppo"
        Me.tt_desgruppo.NTSRepositoryComboBox = Nothing
        Me.tt_desgruppo.NTSRepositoryItemCheck = Nothing
        Me.tt_desgruppo.NTSRepositoryItemMemo = Nothing
        Me.tt_desgruppo.NTSRepositoryItemText = Nothing
        Me.tt_desgruppo.OptionsColumn.AllowEdit = False
        Me.tt_desgruppo.OptionsColumn.AllowMove = False
        Me.tt_desgruppo.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_desgruppo.OptionsColumn.ReadOnly = True
        Me.tt_desgruppo.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_desgruppo.Visible = True
        Me.tt_desgruppo.VisibleIndex = 3
        Me.tt_desgruppo.Width = 120
        '
        'tt_magaz
        '
        Me.tt_magaz.AppearanceCell.Options.UseBackColor = True
        Me.tt_magaz.AppearanceCell.Options.UseTextOptions = True
        Me.tt_magaz.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_magaz.Caption = "Magazzino"
        Me.tt_magaz.Enabled = False
        Me.tt_magaz.FieldName = "tt_magaz"
        Me.tt_magaz.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_magaz.Name = "tt_magaz"
        Me.tt_magaz.NTSRepositoryComboBox = Nothing
        Me.tt_magaz.NTSRepositoryItemCheck = Nothing
        Me.tt_magaz.NTSRepositoryItemMemo = Nothing
        Me.tt_magaz.NTSRepositoryItemText = Nothing
        Me.tt_magaz.OptionsColumn.AllowEdit = False
        Me.tt_magaz.OptionsColumn.AllowMove = False
        Me.tt_magaz.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_magaz.OptionsColumn.ReadOnly = True
        Me.tt_magaz.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_magaz.Visible = True
        Me.tt_magaz.VisibleIndex = 4
        '
        'tt_esist
        '
        Me.tt_esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_esist.Caption = "Esistenza"
        Me.tt_esist.Enabled = False
        Me.tt_esist.FieldName = "tt_esist"
        Me.tt_esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_esist.Name = "tt_esist"
        Me.tt_esist.NTSRepositoryComboBox = Nothing
        Me.tt_esist.NTSRepositoryItemCheck = Nothing
        Me.tt_esist.NTSRepositoryItemMemo = Nothing
        Me.tt_esist.NTSRepositoryItemText = Nothing
        Me.tt_esist.OptionsColumn.AllowEdit = False
        Me.tt_esist.OptionsColumn.AllowMove = False
        Me.tt_esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_esist.OptionsColumn.ReadOnly = True
        Me.tt_esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_esist.Visible = True
        Me.tt_esist.VisibleIndex = 5
        '
        'tt_ordin
        '
        Me.tt_ordin.AppearanceCell.Options.UseBackColor = True
        Me.tt_ordin.AppearanceCell.Options.UseTextOptions = True
        Me.tt_ordin.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.tt_ordin.Caption = "Ordinato"
        Me.tt_ordin.Enabled = False
        Me.tt_ordin.FieldName = "tt_ordin"
        Me.tt_ordin.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_ordin.Name = "tt_ordin"
        Me.tt_ordin.NTSRepositoryComboBox = Nothing
        Me.tt_ordin.NTSRepositoryItemCheck = Nothing
        Me.tt_ordin.NTSRepositoryItemMemo = Nothing
        Me.tt_ordin.NTSRepositoryItemText = Nothing
        Me.tt_ordin.OptionsColumn.AllowEdit = False
        Me.tt_ordin.OptionsColumn.AllowMove = False
        Me.tt_ordin.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_ordin.OptionsColumn.ReadOnly = True
        Me.tt_ordin.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_ordin.Visible = True
        Me.tt_ordin.VisibleIndex = 6
        '
        'tt_n1descr
        '
        Me.tt_n1descr.AppearanceCell.Options.UseBackColor = True
        Me.tt_n1descr.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n1descr.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n1descr.Caption = "tt_n1descr"
        Me.tt_n1descr.Enabled = False
        Me.tt_n1descr.FieldName = "tt_n1descr"
        Me.tt_n1descr.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n1descr.Name = "tt_n1descr"
        Me.tt_n1descr.NTSRepositoryComboBox = Nothing
        Me.tt_n1descr.NTSRepositoryItemCheck = Nothing
        Me.tt_n1descr.NTSRepositoryItemMemo = Nothing
        Me.tt_n1descr.NTSRepositoryItemText = Nothing
        Me.tt_n1descr.OptionsColumn.AllowEdit = False
        Me.tt_n1descr.OptionsColumn.AllowFocus = False
        Me.tt_n1descr.OptionsColumn.AllowMove = False
        Me.tt_n1descr.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n1descr.OptionsColumn.ReadOnly = True
        Me.tt_n1descr.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n1descr.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.tt_n1descr.Visible = True
        Me.tt_n1descr.VisibleIndex = 7
        '
        'tt_n1polrio
        '
        Me.tt_n1polrio.AppearanceCell.Options.UseBackColor = True
        Me.tt_n1polrio.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n1polrio.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n1polrio.Caption = "Tipo Riass."
        Me.tt_n1polrio.Enabled = False
        Me.tt_n1polrio.FieldName = "tt_n1polrio"
        Me.tt_n1polrio.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n1polrio.Name = "tt_n1polrio"
        Me.tt_n1polrio.NTSRepositoryComboBox = Nothing
        Me.tt_n1polrio.NTSRepositoryItemCheck = Nothing
        Me.tt_n1polrio.NTSRepositoryItemMemo = Nothing
        Me.tt_n1polrio.NTSRepositoryItemText = Nothing
        Me.tt_n1polrio.OptionsColumn.AllowEdit = False
        Me.tt_n1polrio.OptionsColumn.AllowFocus = False
        Me.tt_n1polrio.OptionsColumn.AllowMove = False
        Me.tt_n1polrio.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n1polrio.OptionsColumn.ReadOnly = True
        Me.tt_n1polrio.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n1polrio.Visible = True
        Me.tt_n1polrio.VisibleIndex = 8
        '
        'tt_n1esist
        '
        Me.tt_n1esist.AppearanceCell.Options.UseBackColor = True
        Me.tt_n1esist.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n1esist.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n1esist.Caption = "Giacenza"
        Me.tt_n1esist.Enabled = False
        Me.tt_n1esist.FieldName = "tt_n1esist"
        Me.tt_n1esist.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n1esist.Name = "tt_n1esist"
        Me.tt_n1esist.NTSRepositoryComboBox = Nothing
        Me.tt_n1esist.NTSRepositoryItemCheck = Nothing
        Me.tt_n1esist.NTSRepositoryItemMemo = Nothing
        Me.tt_n1esist.NTSRepositoryItemText = Nothing
        Me.tt_n1esist.OptionsColumn.AllowEdit = False
        Me.tt_n1esist.OptionsColumn.AllowFocus = False
        Me.tt_n1esist.OptionsColumn.AllowMove = False
        Me.tt_n1esist.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n1esist.OptionsColumn.ReadOnly = True
        Me.tt_n1esist.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n1esist.Visible = True
        Me.tt_n1esist.VisibleIndex = 9
        '
        'tt_n1vend
        '
        Me.tt_n1vend.AppearanceCell.Options.UseBackColor = True
        Me.tt_n1vend.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n1vend.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n1vend.Caption = "Venduto"
        Me.tt_n1vend.Enabled = False
        Me.tt_n1vend.FieldName = "tt_n1vend"
        Me.tt_n1vend.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n1vend.Name = "tt_n1vend"
        Me.tt_n1vend.NTSRepositoryComboBox = Nothing
        Me.tt_n1vend.NTSRepositoryItemCheck = Nothing
        Me.tt_n1vend.NTSRepositoryItemMemo = Nothing
        Me.tt_n1vend.NTSRepositoryItemText = Nothing
        Me.tt_n1vend.OptionsColumn.AllowEdit = False
        Me.tt_n1vend.OptionsColumn.AllowFocus = False
        Me.tt_n1vend.OptionsColumn.AllowMove = False
        Me.tt_n1vend.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n1vend.OptionsColumn.ReadOnly = True
        Me.tt_n1vend.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n1vend.Visible = True
        Me.tt_n1vend.VisibleIndex = 10
        '
        'tt_n1quant
        '
        Me.tt_n1quant.AppearanceCell.Options.UseBackColor = True
        Me.tt_n1quant.AppearanceCell.Options.UseTextOptions = True
        Me.tt_n1quant.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.tt_n1quant.Caption = "Qtà Riass."
        Me.tt_n1quant.Enabled = True
        Me.tt_n1quant.FieldName = "tt_n1quant"
        Me.tt_n1quant.FilterMode = DevExpress.XtraGrid.ColumnFilterMode.DisplayText
        Me.tt_n1quant.Name = "tt_n1quant"
        Me.tt_n1quant.NTSRepositoryComboBox = Nothing
        Me.tt_n1quant.NTSRepositoryItemCheck = Nothing
        Me.tt_n1quant.NTSRepositoryItemMemo = Nothing
        Me.tt_n1quant.NTSRepositoryItemText = Nothing
        Me.tt_n1quant.OptionsColumn.AllowMove = False
        Me.tt_n1quant.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.tt_n1quant.OptionsColumn.ShowInCustomizationForm = False
        Me.tt_n1quant.Visible = True
        Me.tt_n1quant.VisibleIndex = 11
    End Sub

End Class
