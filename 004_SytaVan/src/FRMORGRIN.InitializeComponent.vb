Partial Class FRMORGRIN
    Inherits FRM__CHIL

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata mediante Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    Public Overridable Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRMORGRIN))
        Me.NtsBarManager1 = New SytaVan.NTSBarManager
        Me.tlbMain = New SytaVan.NTSBar
        Me.tlbSalva = New SytaVan.NTSBarButtonItem
        Me.tlbCancella = New SytaVan.NTSBarButtonItem
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem
        Me.tlbElabora = New SytaVan.NTSBarButtonItem
        Me.tlbGuida = New SytaVan.NTSBarButtonItem
        Me.tlbEsci = New SytaVan.NTSBarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lbCodMagaz = New SytaVan.NTSLabel
        Me.lbMagaz = New SytaVan.NTSLabel
        Me.pnGrmo = New SytaVan.NTSPanel
        Me.lbCodGruppo = New SytaVan.NTSLabel
        Me.lbGruppo = New SytaVan.NTSLabel
        Me.grGrin = New SytaVan.NTSGrid
        Me.grvGrin = New SytaVan.NTSGridView
        Me.tt_grupponeg = New SytaVan.NTSGridColumn
        Me.tt_codart = New SytaVan.NTSGridColumn
        Me.tt_desart = New SytaVan.NTSGridColumn
        Me.tt_gruppo = New SytaVan.NTSGridColumn
        Me.tt_desgruppo = New SytaVan.NTSGridColumn
        Me.tt_magaz = New SytaVan.NTSGridColumn
        Me.tt_esist = New SytaVan.NTSGridColumn
        Me.tt_ordin = New SytaVan.NTSGridColumn
        Me.tt_n1descr = New SytaVan.NTSGridColumn
        Me.tt_n1polrio = New SytaVan.NTSGridColumn
        Me.tt_n1esist = New SytaVan.NTSGridColumn
        Me.tt_n1vend = New SytaVan.NTSGridColumn
        Me.tt_n1quant = New SytaVan.NTSGridColumn
        Me.tt_n2descr = New SytaVan.NTSGridColumn
        Me.tt_n2polrio = New SytaVan.NTSGridColumn
        Me.tt_n2esist = New SytaVan.NTSGridColumn
        Me.tt_n2vend = New SytaVan.NTSGridColumn
        Me.tt_n2quant = New SytaVan.NTSGridColumn
        Me.tt_n3descr = New SytaVan.NTSGridColumn
        Me.tt_n3polrio = New SytaVan.NTSGridColumn
        Me.tt_n3esist = New SytaVan.NTSGridColumn
        Me.tt_n3vend = New SytaVan.NTSGridColumn
        Me.tt_n3quant = New SytaVan.NTSGridColumn
        Me.tt_n4descr = New SytaVan.NTSGridColumn
        Me.tt_n4polrio = New SytaVan.NTSGridColumn
        Me.tt_n4esist = New SytaVan.NTSGridColumn
        Me.tt_n4vend = New SytaVan.NTSGridColumn
        Me.tt_n4quant = New SytaVan.NTSGridColumn
        Me.tt_n5descr = New SytaVan.NTSGridColumn
        Me.tt_n5polrio = New SytaVan.NTSGridColumn
        Me.tt_n5esist = New SytaVan.NTSGridColumn
        Me.tt_n5vend = New SytaVan.NTSGridColumn
        Me.tt_n5quant = New SytaVan.NTSGridColumn
        Me.tt_n6descr = New SytaVan.NTSGridColumn
        Me.tt_n6polrio = New SytaVan.NTSGridColumn
        Me.tt_n6esist = New SytaVan.NTSGridColumn
        Me.tt_n6vend = New SytaVan.NTSGridColumn
        Me.tt_n6quant = New SytaVan.NTSGridColumn
        Me.tt_n7descr = New SytaVan.NTSGridColumn
        Me.tt_n7polrio = New SytaVan.NTSGridColumn
        Me.tt_n7esist = New SytaVan.NTSGridColumn
        Me.tt_n7vend = New SytaVan.NTSGridColumn
        Me.tt_n7quant = New SytaVan.NTSGridColumn
        Me.tt_n8descr = New SytaVan.NTSGridColumn
        Me.tt_n8polrio = New SytaVan.NTSGridColumn
        Me.tt_n8esist = New SytaVan.NTSGridColumn
        Me.tt_n8vend = New SytaVan.NTSGridColumn
        Me.tt_n8quant = New SytaVan.NTSGridColumn
        Me.tt_n9descr = New SytaVan.NTSGridColumn
        Me.tt_n9polrio = New SytaVan.NTSGridColumn
        Me.tt_n9esist = New SytaVan.NTSGridColumn
        Me.tt_n9vend = New SytaVan.NTSGridColumn
        Me.tt_n9quant = New SytaVan.NTSGridColumn
        Me.tt_n10descr = New SytaVan.NTSGridColumn
        Me.tt_n10polrio = New SytaVan.NTSGridColumn
        Me.tt_n10esist = New SytaVan.NTSGridColumn
        Me.tt_n10vend = New SytaVan.NTSGridColumn
        Me.tt_n10quant = New SytaVan.NTSGridColumn
        Me.tt_n11descr = New SytaVan.NTSGridColumn
        Me.tt_n11polrio = New SytaVan.NTSGridColumn
        Me.tt_n11esist = New SytaVan.NTSGridColumn
        Me.tt_n11vend = New SytaVan.NTSGridColumn
        Me.tt_n11quant = New SytaVan.NTSGridColumn
        Me.tt_n12descr = New SytaVan.NTSGridColumn
        Me.tt_n12polrio = New SytaVan.NTSGridColumn
        Me.tt_n12esist = New SytaVan.NTSGridColumn
        Me.tt_n12vend = New SytaVan.NTSGridColumn
        Me.tt_n12quant = New SytaVan.NTSGridColumn
        Me.tt_n13descr = New SytaVan.NTSGridColumn
        Me.tt_n13polrio = New SytaVan.NTSGridColumn
        Me.tt_n13esist = New SytaVan.NTSGridColumn
        Me.tt_n13vend = New SytaVan.NTSGridColumn
        Me.tt_n13quant = New SytaVan.NTSGridColumn
        Me.tt_n14descr = New SytaVan.NTSGridColumn
        Me.tt_n14polrio = New SytaVan.NTSGridColumn
        Me.tt_n14esist = New SytaVan.NTSGridColumn
        Me.tt_n14vend = New SytaVan.NTSGridColumn
        Me.tt_n14quant = New SytaVan.NTSGridColumn
        Me.tt_n15descr = New SytaVan.NTSGridColumn
        Me.tt_n15polrio = New SytaVan.NTSGridColumn
        Me.tt_n15esist = New SytaVan.NTSGridColumn
        Me.tt_n15vend = New SytaVan.NTSGridColumn
        Me.tt_n15quant = New SytaVan.NTSGridColumn
        Me.tt_n16descr = New SytaVan.NTSGridColumn
        Me.tt_n16polrio = New SytaVan.NTSGridColumn
        Me.tt_n16esist = New SytaVan.NTSGridColumn
        Me.tt_n16vend = New SytaVan.NTSGridColumn
        Me.tt_n16quant = New SytaVan.NTSGridColumn
        Me.tt_n17descr = New SytaVan.NTSGridColumn
        Me.tt_n17polrio = New SytaVan.NTSGridColumn
        Me.tt_n17esist = New SytaVan.NTSGridColumn
        Me.tt_n17vend = New SytaVan.NTSGridColumn
        Me.tt_n17quant = New SytaVan.NTSGridColumn
        Me.tt_n18descr = New SytaVan.NTSGridColumn
        Me.tt_n18polrio = New SytaVan.NTSGridColumn
        Me.tt_n18esist = New SytaVan.NTSGridColumn
        Me.tt_n18vend = New SytaVan.NTSGridColumn
        Me.tt_n18quant = New SytaVan.NTSGridColumn
        Me.tt_n19descr = New SytaVan.NTSGridColumn
        Me.tt_n19polrio = New SytaVan.NTSGridColumn
        Me.tt_n19esist = New SytaVan.NTSGridColumn
        Me.tt_n19vend = New SytaVan.NTSGridColumn
        Me.tt_n19quant = New SytaVan.NTSGridColumn
        Me.tt_n20descr = New SytaVan.NTSGridColumn
        Me.tt_n20polrio = New SytaVan.NTSGridColumn
        Me.tt_n20esist = New SytaVan.NTSGridColumn
        Me.tt_n20vend = New SytaVan.NTSGridColumn
        Me.tt_n20quant = New SytaVan.NTSGridColumn
        Me.tt_n21descr = New SytaVan.NTSGridColumn
        Me.tt_n21polrio = New SytaVan.NTSGridColumn
        Me.tt_n21esist = New SytaVan.NTSGridColumn
        Me.tt_n21vend = New SytaVan.NTSGridColumn
        Me.tt_n21quant = New SytaVan.NTSGridColumn
        Me.tt_n22descr = New SytaVan.NTSGridColumn
        Me.tt_n22polrio = New SytaVan.NTSGridColumn
        Me.tt_n22esist = New SytaVan.NTSGridColumn
        Me.tt_n22vend = New SytaVan.NTSGridColumn
        Me.tt_n22quant = New SytaVan.NTSGridColumn
        Me.tt_n23descr = New SytaVan.NTSGridColumn
        Me.tt_n23polrio = New SytaVan.NTSGridColumn
        Me.tt_n23esist = New SytaVan.NTSGridColumn
        Me.tt_n23vend = New SytaVan.NTSGridColumn
        Me.tt_n23quant = New SytaVan.NTSGridColumn
        Me.tt_n24descr = New SytaVan.NTSGridColumn
        Me.tt_n24polrio = New SytaVan.NTSGridColumn
        Me.tt_n24esist = New SytaVan.NTSGridColumn
        Me.tt_n24vend = New SytaVan.NTSGridColumn
        Me.tt_n24quant = New SytaVan.NTSGridColumn
        Me.tt_n25descr = New SytaVan.NTSGridColumn
        Me.tt_n25polrio = New SytaVan.NTSGridColumn
        Me.tt_n25esist = New SytaVan.NTSGridColumn
        Me.tt_n25vend = New SytaVan.NTSGridColumn
        Me.tt_n25quant = New SytaVan.NTSGridColumn
        Me.tt_n26descr = New SytaVan.NTSGridColumn
        Me.tt_n26polrio = New SytaVan.NTSGridColumn
        Me.tt_n26esist = New SytaVan.NTSGridColumn
        Me.tt_n26vend = New SytaVan.NTSGridColumn
        Me.tt_n26quant = New SytaVan.NTSGridColumn
        Me.tt_n27descr = New SytaVan.NTSGridColumn
        Me.tt_n27polrio = New SytaVan.NTSGridColumn
        Me.tt_n27esist = New SytaVan.NTSGridColumn
        Me.tt_n27vend = New SytaVan.NTSGridColumn
        Me.tt_n27quant = New SytaVan.NTSGridColumn
        Me.tt_n28descr = New SytaVan.NTSGridColumn
        Me.tt_n28polrio = New SytaVan.NTSGridColumn
        Me.tt_n28esist = New SytaVan.NTSGridColumn
        Me.tt_n28vend = New SytaVan.NTSGridColumn
        Me.tt_n28quant = New SytaVan.NTSGridColumn
        Me.tt_n29descr = New SytaVan.NTSGridColumn
        Me.tt_n29polrio = New SytaVan.NTSGridColumn
        Me.tt_n29esist = New SytaVan.NTSGridColumn
        Me.tt_n29vend = New SytaVan.NTSGridColumn
        Me.tt_n29quant = New SytaVan.NTSGridColumn
        Me.tt_n30descr = New SytaVan.NTSGridColumn
        Me.tt_n30polrio = New SytaVan.NTSGridColumn
        Me.tt_n30esist = New SytaVan.NTSGridColumn
        Me.tt_n30vend = New SytaVan.NTSGridColumn
        Me.tt_n30quant = New SytaVan.NTSGridColumn
        Me.tt_n31descr = New SytaVan.NTSGridColumn
        Me.tt_n31polrio = New SytaVan.NTSGridColumn
        Me.tt_n31esist = New SytaVan.NTSGridColumn
        Me.tt_n31vend = New SytaVan.NTSGridColumn
        Me.tt_n31quant = New SytaVan.NTSGridColumn
        Me.tt_n32descr = New SytaVan.NTSGridColumn
        Me.tt_n32polrio = New SytaVan.NTSGridColumn
        Me.tt_n32esist = New SytaVan.NTSGridColumn
        Me.tt_n32vend = New SytaVan.NTSGridColumn
        Me.tt_n32quant = New SytaVan.NTSGridColumn
        Me.tt_n33descr = New SytaVan.NTSGridColumn
        Me.tt_n33polrio = New SytaVan.NTSGridColumn
        Me.tt_n33esist = New SytaVan.NTSGridColumn
        Me.tt_n33vend = New SytaVan.NTSGridColumn
        Me.tt_n33quant = New SytaVan.NTSGridColumn
        Me.tt_n34descr = New SytaVan.NTSGridColumn
        Me.tt_n34polrio = New SytaVan.NTSGridColumn
        Me.tt_n34esist = New SytaVan.NTSGridColumn
        Me.tt_n34vend = New SytaVan.NTSGridColumn
        Me.tt_n34quant = New SytaVan.NTSGridColumn
        Me.tt_n35descr = New SytaVan.NTSGridColumn
        Me.tt_n35polrio = New SytaVan.NTSGridColumn
        Me.tt_n35esist = New SytaVan.NTSGridColumn
        Me.tt_n35vend = New SytaVan.NTSGridColumn
        Me.tt_n35quant = New SytaVan.NTSGridColumn
        Me.tt_n36descr = New SytaVan.NTSGridColumn
        Me.tt_n36polrio = New SytaVan.NTSGridColumn
        Me.tt_n36esist = New SytaVan.NTSGridColumn
        Me.tt_n36vend = New SytaVan.NTSGridColumn
        Me.tt_n36quant = New SytaVan.NTSGridColumn
        Me.tt_n37descr = New SytaVan.NTSGridColumn
        Me.tt_n37polrio = New SytaVan.NTSGridColumn
        Me.tt_n37esist = New SytaVan.NTSGridColumn
        Me.tt_n37vend = New SytaVan.NTSGridColumn
        Me.tt_n37quant = New SytaVan.NTSGridColumn
        Me.tt_n38descr = New SytaVan.NTSGridColumn
        Me.tt_n38polrio = New SytaVan.NTSGridColumn
        Me.tt_n38esist = New SytaVan.NTSGridColumn
        Me.tt_n38vend = New SytaVan.NTSGridColumn
        Me.tt_n38quant = New SytaVan.NTSGridColumn
        Me.tt_n39descr = New SytaVan.NTSGridColumn
        Me.tt_n39polrio = New SytaVan.NTSGridColumn
        Me.tt_n39esist = New SytaVan.NTSGridColumn
        Me.tt_n39vend = New SytaVan.NTSGridColumn
        Me.tt_n39quant = New SytaVan.NTSGridColumn
        Me.tt_n40descr = New SytaVan.NTSGridColumn
        Me.tt_n40polrio = New SytaVan.NTSGridColumn
        Me.tt_n40esist = New SytaVan.NTSGridColumn
        Me.tt_n40vend = New SytaVan.NTSGridColumn
        Me.tt_n40quant = New SytaVan.NTSGridColumn
        Me.tt_n41descr = New SytaVan.NTSGridColumn
        Me.tt_n41polrio = New SytaVan.NTSGridColumn
        Me.tt_n41esist = New SytaVan.NTSGridColumn
        Me.tt_n41vend = New SytaVan.NTSGridColumn
        Me.tt_n41quant = New SytaVan.NTSGridColumn
        Me.tt_n42descr = New SytaVan.NTSGridColumn
        Me.tt_n42polrio = New SytaVan.NTSGridColumn
        Me.tt_n42esist = New SytaVan.NTSGridColumn
        Me.tt_n42vend = New SytaVan.NTSGridColumn
        Me.tt_n42quant = New SytaVan.NTSGridColumn
        Me.tt_n43descr = New SytaVan.NTSGridColumn
        Me.tt_n43polrio = New SytaVan.NTSGridColumn
        Me.tt_n43esist = New SytaVan.NTSGridColumn
        Me.tt_n43vend = New SytaVan.NTSGridColumn
        Me.tt_n43quant = New SytaVan.NTSGridColumn
        Me.tt_n44descr = New SytaVan.NTSGridColumn
        Me.tt_n44polrio = New SytaVan.NTSGridColumn
        Me.tt_n44esist = New SytaVan.NTSGridColumn
        Me.tt_n44vend = New SytaVan.NTSGridColumn
        Me.tt_n44quant = New SytaVan.NTSGridColumn
        Me.tt_n45descr = New SytaVan.NTSGridColumn
        Me.tt_n45polrio = New SytaVan.NTSGridColumn
        Me.tt_n45esist = New SytaVan.NTSGridColumn
        Me.tt_n45vend = New SytaVan.NTSGridColumn
        Me.tt_n45quant = New SytaVan.NTSGridColumn
        Me.tt_n46descr = New SytaVan.NTSGridColumn
        Me.tt_n46polrio = New SytaVan.NTSGridColumn
        Me.tt_n46esist = New SytaVan.NTSGridColumn
        Me.tt_n46vend = New SytaVan.NTSGridColumn
        Me.tt_n46quant = New SytaVan.NTSGridColumn
        Me.tt_n47descr = New SytaVan.NTSGridColumn
        Me.tt_n47polrio = New SytaVan.NTSGridColumn
        Me.tt_n47esist = New SytaVan.NTSGridColumn
        Me.tt_n47vend = New SytaVan.NTSGridColumn
        Me.tt_n47quant = New SytaVan.NTSGridColumn
        Me.tt_n48descr = New SytaVan.NTSGridColumn
        Me.tt_n48polrio = New SytaVan.NTSGridColumn
        Me.tt_n48esist = New SytaVan.NTSGridColumn
        Me.tt_n48vend = New SytaVan.NTSGridColumn
        Me.tt_n48quant = New SytaVan.NTSGridColumn
        Me.tt_n49descr = New SytaVan.NTSGridColumn
        Me.tt_n49polrio = New SytaVan.NTSGridColumn
        Me.tt_n49esist = New SytaVan.NTSGridColumn
        Me.tt_n49vend = New SytaVan.NTSGridColumn
        Me.tt_n49quant = New SytaVan.NTSGridColumn
        Me.tt_n50descr = New SytaVan.NTSGridColumn
        Me.tt_n50polrio = New SytaVan.NTSGridColumn
        Me.tt_n50esist = New SytaVan.NTSGridColumn
        Me.tt_n50vend = New SytaVan.NTSGridColumn
        Me.tt_n50quant = New SytaVan.NTSGridColumn
        Me.tt_n51descr = New SytaVan.NTSGridColumn
        Me.tt_n51polrio = New SytaVan.NTSGridColumn
        Me.tt_n51esist = New SytaVan.NTSGridColumn
        Me.tt_n51vend = New SytaVan.NTSGridColumn
        Me.tt_n51quant = New SytaVan.NTSGridColumn
        Me.tt_n52descr = New SytaVan.NTSGridColumn
        Me.tt_n52polrio = New SytaVan.NTSGridColumn
        Me.tt_n52esist = New SytaVan.NTSGridColumn
        Me.tt_n52vend = New SytaVan.NTSGridColumn
        Me.tt_n52quant = New SytaVan.NTSGridColumn
        Me.tt_n53descr = New SytaVan.NTSGridColumn
        Me.tt_n53polrio = New SytaVan.NTSGridColumn
        Me.tt_n53esist = New SytaVan.NTSGridColumn
        Me.tt_n53vend = New SytaVan.NTSGridColumn
        Me.tt_n53quant = New SytaVan.NTSGridColumn
        Me.tt_n54descr = New SytaVan.NTSGridColumn
        Me.tt_n54polrio = New SytaVan.NTSGridColumn
        Me.tt_n54esist = New SytaVan.NTSGridColumn
        Me.tt_n54vend = New SytaVan.NTSGridColumn
        Me.tt_n54quant = New SytaVan.NTSGridColumn
        Me.tt_n55descr = New SytaVan.NTSGridColumn
        Me.tt_n55polrio = New SytaVan.NTSGridColumn
        Me.tt_n55esist = New SytaVan.NTSGridColumn
        Me.tt_n55vend = New SytaVan.NTSGridColumn
        Me.tt_n55quant = New SytaVan.NTSGridColumn
        Me.tt_n56descr = New SytaVan.NTSGridColumn
        Me.tt_n56polrio = New SytaVan.NTSGridColumn
        Me.tt_n56esist = New SytaVan.NTSGridColumn
        Me.tt_n56vend = New SytaVan.NTSGridColumn
        Me.tt_n56quant = New SytaVan.NTSGridColumn
        Me.tt_n57descr = New SytaVan.NTSGridColumn
        Me.tt_n57polrio = New SytaVan.NTSGridColumn
        Me.tt_n57esist = New SytaVan.NTSGridColumn
        Me.tt_n57vend = New SytaVan.NTSGridColumn
        Me.tt_n57quant = New SytaVan.NTSGridColumn
        Me.tt_n58descr = New SytaVan.NTSGridColumn
        Me.tt_n58polrio = New SytaVan.NTSGridColumn
        Me.tt_n58esist = New SytaVan.NTSGridColumn
        Me.tt_n58vend = New SytaVan.NTSGridColumn
        Me.tt_n58quant = New SytaVan.NTSGridColumn
        Me.tt_n59descr = New SytaVan.NTSGridColumn
        Me.tt_n59polrio = New SytaVan.NTSGridColumn
        Me.tt_n59esist = New SytaVan.NTSGridColumn
        Me.tt_n59vend = New SytaVan.NTSGridColumn
        Me.tt_n59quant = New SytaVan.NTSGridColumn
        Me.tt_n60descr = New SytaVan.NTSGridColumn
        Me.tt_n60polrio = New SytaVan.NTSGridColumn
        Me.tt_n60esist = New SytaVan.NTSGridColumn
        Me.tt_n60vend = New SytaVan.NTSGridColumn
        Me.tt_n60quant = New SytaVan.NTSGridColumn
        Me.tt_n61descr = New SytaVan.NTSGridColumn
        Me.tt_n61polrio = New SytaVan.NTSGridColumn
        Me.tt_n61esist = New SytaVan.NTSGridColumn
        Me.tt_n61vend = New SytaVan.NTSGridColumn
        Me.tt_n61quant = New SytaVan.NTSGridColumn
        Me.tt_n62descr = New SytaVan.NTSGridColumn
        Me.tt_n62polrio = New SytaVan.NTSGridColumn
        Me.tt_n62esist = New SytaVan.NTSGridColumn
        Me.tt_n62vend = New SytaVan.NTSGridColumn
        Me.tt_n62quant = New SytaVan.NTSGridColumn
        Me.tt_n63descr = New SytaVan.NTSGridColumn
        Me.tt_n63polrio = New SytaVan.NTSGridColumn
        Me.tt_n63esist = New SytaVan.NTSGridColumn
        Me.tt_n63vend = New SytaVan.NTSGridColumn
        Me.tt_n63quant = New SytaVan.NTSGridColumn
        Me.tt_n64descr = New SytaVan.NTSGridColumn
        Me.tt_n64polrio = New SytaVan.NTSGridColumn
        Me.tt_n64esist = New SytaVan.NTSGridColumn
        Me.tt_n64vend = New SytaVan.NTSGridColumn
        Me.tt_n64quant = New SytaVan.NTSGridColumn
        Me.tt_n65descr = New SytaVan.NTSGridColumn
        Me.tt_n65polrio = New SytaVan.NTSGridColumn
        Me.tt_n65esist = New SytaVan.NTSGridColumn
        Me.tt_n65vend = New SytaVan.NTSGridColumn
        Me.tt_n65quant = New SytaVan.NTSGridColumn
        Me.tt_n66descr = New SytaVan.NTSGridColumn
        Me.tt_n66polrio = New SytaVan.NTSGridColumn
        Me.tt_n66esist = New SytaVan.NTSGridColumn
        Me.tt_n66vend = New SytaVan.NTSGridColumn
        Me.tt_n66quant = New SytaVan.NTSGridColumn
        Me.tt_n67descr = New SytaVan.NTSGridColumn
        Me.tt_n67polrio = New SytaVan.NTSGridColumn
        Me.tt_n67esist = New SytaVan.NTSGridColumn
        Me.tt_n67vend = New SytaVan.NTSGridColumn
        Me.tt_n67quant = New SytaVan.NTSGridColumn
        Me.tt_n68descr = New SytaVan.NTSGridColumn
        Me.tt_n68polrio = New SytaVan.NTSGridColumn
        Me.tt_n68esist = New SytaVan.NTSGridColumn
        Me.tt_n68vend = New SytaVan.NTSGridColumn
        Me.tt_n68quant = New SytaVan.NTSGridColumn
        Me.tt_n69descr = New SytaVan.NTSGridColumn
        Me.tt_n69polrio = New SytaVan.NTSGridColumn
        Me.tt_n69esist = New SytaVan.NTSGridColumn
        Me.tt_n69vend = New SytaVan.NTSGridColumn
        Me.tt_n69quant = New SytaVan.NTSGridColumn
        Me.tt_n70descr = New SytaVan.NTSGridColumn
        Me.tt_n70polrio = New SytaVan.NTSGridColumn
        Me.tt_n70esist = New SytaVan.NTSGridColumn
        Me.tt_n70vend = New SytaVan.NTSGridColumn
        Me.tt_n70quant = New SytaVan.NTSGridColumn
        Me.tt_n71descr = New SytaVan.NTSGridColumn
        Me.tt_n71polrio = New SytaVan.NTSGridColumn
        Me.tt_n71esist = New SytaVan.NTSGridColumn
        Me.tt_n71vend = New SytaVan.NTSGridColumn
        Me.tt_n71quant = New SytaVan.NTSGridColumn
        Me.tt_n72descr = New SytaVan.NTSGridColumn
        Me.tt_n72polrio = New SytaVan.NTSGridColumn
        Me.tt_n72esist = New SytaVan.NTSGridColumn
        Me.tt_n72vend = New SytaVan.NTSGridColumn
        Me.tt_n72quant = New SytaVan.NTSGridColumn
        Me.tt_n73descr = New SytaVan.NTSGridColumn
        Me.tt_n73polrio = New SytaVan.NTSGridColumn
        Me.tt_n73esist = New SytaVan.NTSGridColumn
        Me.tt_n73vend = New SytaVan.NTSGridColumn
        Me.tt_n73quant = New SytaVan.NTSGridColumn
        Me.tt_n74descr = New SytaVan.NTSGridColumn
        Me.tt_n74polrio = New SytaVan.NTSGridColumn
        Me.tt_n74esist = New SytaVan.NTSGridColumn
        Me.tt_n74vend = New SytaVan.NTSGridColumn
        Me.tt_n74quant = New SytaVan.NTSGridColumn
        Me.tt_n75descr = New SytaVan.NTSGridColumn
        Me.tt_n75polrio = New SytaVan.NTSGridColumn
        Me.tt_n75esist = New SytaVan.NTSGridColumn
        Me.tt_n75vend = New SytaVan.NTSGridColumn
        Me.tt_n75quant = New SytaVan.NTSGridColumn
        Me.tt_n76descr = New SytaVan.NTSGridColumn
        Me.tt_n76polrio = New SytaVan.NTSGridColumn
        Me.tt_n76esist = New SytaVan.NTSGridColumn
        Me.tt_n76vend = New SytaVan.NTSGridColumn
        Me.tt_n76quant = New SytaVan.NTSGridColumn
        Me.tt_n77descr = New SytaVan.NTSGridColumn
        Me.tt_n77polrio = New SytaVan.NTSGridColumn
        Me.tt_n77esist = New SytaVan.NTSGridColumn
        Me.tt_n77vend = New SytaVan.NTSGridColumn
        Me.tt_n77quant = New SytaVan.NTSGridColumn
        Me.tt_n78descr = New SytaVan.NTSGridColumn
        Me.tt_n78polrio = New SytaVan.NTSGridColumn
        Me.tt_n78esist = New SytaVan.NTSGridColumn
        Me.tt_n78vend = New SytaVan.NTSGridColumn
        Me.tt_n78quant = New SytaVan.NTSGridColumn
        Me.tt_n79descr = New SytaVan.NTSGridColumn
        Me.tt_n79polrio = New SytaVan.NTSGridColumn
        Me.tt_n79esist = New SytaVan.NTSGridColumn
        Me.tt_n79vend = New SytaVan.NTSGridColumn
        Me.tt_n79quant = New SytaVan.NTSGridColumn
        Me.tt_n80descr = New SytaVan.NTSGridColumn
        Me.tt_n80polrio = New SytaVan.NTSGridColumn
        Me.tt_n80esist = New SytaVan.NTSGridColumn
        Me.tt_n80vend = New SytaVan.NTSGridColumn
        Me.tt_n80quant = New SytaVan.NTSGridColumn
        Me.tt_n81descr = New SytaVan.NTSGridColumn
        Me.tt_n81polrio = New SytaVan.NTSGridColumn
        Me.tt_n81esist = New SytaVan.NTSGridColumn
        Me.tt_n81vend = New SytaVan.NTSGridColumn
        Me.tt_n81quant = New SytaVan.NTSGridColumn
        Me.tt_n82descr = New SytaVan.NTSGridColumn
        Me.tt_n82polrio = New SytaVan.NTSGridColumn
        Me.tt_n82esist = New SytaVan.NTSGridColumn
        Me.tt_n82vend = New SytaVan.NTSGridColumn
        Me.tt_n82quant = New SytaVan.NTSGridColumn
        Me.tt_n83descr = New SytaVan.NTSGridColumn
        Me.tt_n83polrio = New SytaVan.NTSGridColumn
        Me.tt_n83esist = New SytaVan.NTSGridColumn
        Me.tt_n83vend = New SytaVan.NTSGridColumn
        Me.tt_n83quant = New SytaVan.NTSGridColumn
        Me.tt_n84descr = New SytaVan.NTSGridColumn
        Me.tt_n84polrio = New SytaVan.NTSGridColumn
        Me.tt_n84esist = New SytaVan.NTSGridColumn
        Me.tt_n84vend = New SytaVan.NTSGridColumn
        Me.tt_n84quant = New SytaVan.NTSGridColumn
        Me.tt_n85descr = New SytaVan.NTSGridColumn
        Me.tt_n85polrio = New SytaVan.NTSGridColumn
        Me.tt_n85esist = New SytaVan.NTSGridColumn
        Me.tt_n85vend = New SytaVan.NTSGridColumn
        Me.tt_n85quant = New SytaVan.NTSGridColumn
        Me.tt_n86descr = New SytaVan.NTSGridColumn
        Me.tt_n86polrio = New SytaVan.NTSGridColumn
        Me.tt_n86esist = New SytaVan.NTSGridColumn
        Me.tt_n86vend = New SytaVan.NTSGridColumn
        Me.tt_n86quant = New SytaVan.NTSGridColumn
        Me.tt_n87descr = New SytaVan.NTSGridColumn
        Me.tt_n87polrio = New SytaVan.NTSGridColumn
        Me.tt_n87esist = New SytaVan.NTSGridColumn
        Me.tt_n87vend = New SytaVan.NTSGridColumn
        Me.tt_n87quant = New SytaVan.NTSGridColumn
        Me.tt_n88descr = New SytaVan.NTSGridColumn
        Me.tt_n88polrio = New SytaVan.NTSGridColumn
        Me.tt_n88esist = New SytaVan.NTSGridColumn
        Me.tt_n88vend = New SytaVan.NTSGridColumn
        Me.tt_n88quant = New SytaVan.NTSGridColumn
        Me.tt_n89descr = New SytaVan.NTSGridColumn
        Me.tt_n89polrio = New SytaVan.NTSGridColumn
        Me.tt_n89esist = New SytaVan.NTSGridColumn
        Me.tt_n89vend = New SytaVan.NTSGridColumn
        Me.tt_n89quant = New SytaVan.NTSGridColumn
        Me.tt_n90descr = New SytaVan.NTSGridColumn
        Me.tt_n90polrio = New SytaVan.NTSGridColumn
        Me.tt_n90esist = New SytaVan.NTSGridColumn
        Me.tt_n90vend = New SytaVan.NTSGridColumn
        Me.tt_n90quant = New SytaVan.NTSGridColumn
        Me.tt_n91descr = New SytaVan.NTSGridColumn
        Me.tt_n91polrio = New SytaVan.NTSGridColumn
        Me.tt_n91esist = New SytaVan.NTSGridColumn
        Me.tt_n91vend = New SytaVan.NTSGridColumn
        Me.tt_n91quant = New SytaVan.NTSGridColumn
        Me.tt_n92descr = New SytaVan.NTSGridColumn
        Me.tt_n92polrio = New SytaVan.NTSGridColumn
        Me.tt_n92esist = New SytaVan.NTSGridColumn
        Me.tt_n92vend = New SytaVan.NTSGridColumn
        Me.tt_n92quant = New SytaVan.NTSGridColumn
        Me.tt_n93descr = New SytaVan.NTSGridColumn
        Me.tt_n93polrio = New SytaVan.NTSGridColumn
        Me.tt_n93esist = New SytaVan.NTSGridColumn
        Me.tt_n93vend = New SytaVan.NTSGridColumn
        Me.tt_n93quant = New SytaVan.NTSGridColumn
        Me.tt_n94descr = New SytaVan.NTSGridColumn
        Me.tt_n94polrio = New SytaVan.NTSGridColumn
        Me.tt_n94esist = New SytaVan.NTSGridColumn
        Me.tt_n94vend = New SytaVan.NTSGridColumn
        Me.tt_n94quant = New SytaVan.NTSGridColumn
        Me.tt_n95descr = New SytaVan.NTSGridColumn
        Me.tt_n95polrio = New SytaVan.NTSGridColumn
        Me.tt_n95esist = New SytaVan.NTSGridColumn
        Me.tt_n95vend = New SytaVan.NTSGridColumn
        Me.tt_n95quant = New SytaVan.NTSGridColumn
        Me.tt_n96descr = New SytaVan.NTSGridColumn
        Me.tt_n96polrio = New SytaVan.NTSGridColumn
        Me.tt_n96esist = New SytaVan.NTSGridColumn
        Me.tt_n96vend = New SytaVan.NTSGridColumn
        Me.tt_n96quant = New SytaVan.NTSGridColumn
        Me.tt_n97descr = New SytaVan.NTSGridColumn
        Me.tt_n97polrio = New SytaVan.NTSGridColumn
        Me.tt_n97esist = New SytaVan.NTSGridColumn
        Me.tt_n97vend = New SytaVan.NTSGridColumn
        Me.tt_n97quant = New SytaVan.NTSGridColumn
        Me.tt_n98descr = New SytaVan.NTSGridColumn
        Me.tt_n98polrio = New SytaVan.NTSGridColumn
        Me.tt_n98esist = New SytaVan.NTSGridColumn
        Me.tt_n98vend = New SytaVan.NTSGridColumn
        Me.tt_n98quant = New SytaVan.NTSGridColumn
        Me.tt_n99descr = New SytaVan.NTSGridColumn
        Me.tt_n99polrio = New SytaVan.NTSGridColumn
        Me.tt_n99esist = New SytaVan.NTSGridColumn
        Me.tt_n99vend = New SytaVan.NTSGridColumn
        Me.tt_n99quant = New SytaVan.NTSGridColumn
        Me.tt_n100descr = New SytaVan.NTSGridColumn
        Me.tt_n100polrio = New SytaVan.NTSGridColumn
        Me.tt_n100esist = New SytaVan.NTSGridColumn
        Me.tt_n100vend = New SytaVan.NTSGridColumn
        Me.tt_n100quant = New SytaVan.NTSGridColumn
        Me.tt_totale = New SytaVan.NTSGridColumn
        Me.tt_n1quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n2quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n3quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n4quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n5quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n6quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n7quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n8quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n9quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n10quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n11quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n12quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n13quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n14quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n15quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n16quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n17quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n18quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n19quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n20quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n21quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n22quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n23quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n24quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n25quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n26quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n27quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n28quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n29quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n30quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n31quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n32quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n33quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n34quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n35quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n36quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n37quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n38quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n39quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n40quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n41quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n42quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n43quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n44quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n45quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n46quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n47quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n48quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n49quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n50quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n51quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n52quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n53quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n54quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n55quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n56quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n57quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n58quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n59quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n60quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n61quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n62quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n63quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n64quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n65quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n66quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n67quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n68quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n69quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n70quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n71quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n72quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n73quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n74quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n75quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n76quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n77quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n78quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n79quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n80quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n81quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n82quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n83quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n84quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n85quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n86quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n87quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n88quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n89quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n90quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n91quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n92quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n93quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n94quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n95quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n96quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n97quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n98quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n99quantgruppo = New SytaVan.NTSGridColumn
        Me.tt_n100quantgruppo = New SytaVan.NTSGridColumn
        Me.lbDesMagaz = New SytaVan.NTSLabel
        Me.lbArticoliValue = New SytaVan.NTSLabel
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnGrmo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnGrmo.SuspendLayout()
        CType(Me.grGrin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvGrin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup (inherited)
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.SystemColors.Info
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'frmAuto (inherited)
        '
        Me.frmAuto.Appearance.BackColor = System.Drawing.Color.Black
        Me.frmAuto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmAuto.Appearance.Options.UseBackColor = True
        Me.frmAuto.Appearance.Options.UseImage = True
        '
        'NtsBarManager1
        '
        Me.NtsBarManager1.AllowCustomization = False
        Me.NtsBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.tlbMain})
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.NtsBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.NtsBarManager1.Form = Me
        Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbSalva, Me.tlbCancella, Me.tlbRipristina, Me.tlbElabora, Me.tlbGuida, Me.tlbEsci})
        Me.NtsBarManager1.MaxItemId = 33
        '
        'tlbMain
        '
        Me.tlbMain.BarName = "tlbMain"
        Me.tlbMain.DockCol = 0
        Me.tlbMain.DockRow = 0
        Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbSalva), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbCancella), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbRipristina), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbElabora, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbGuida, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci)})
        Me.tlbMain.OptionsBar.AllowQuickCustomization = False
        Me.tlbMain.OptionsBar.DisableClose = True
        Me.tlbMain.OptionsBar.DrawDragBorder = False
        Me.tlbMain.OptionsBar.UseWholeRow = True
        Me.tlbMain.Text = "tlbMain"
        '
        'tlbSalva
        '
        Me.tlbSalva.Caption = "Salva"
        Me.tlbSalva.Id = 1
        Me.tlbSalva.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F9)
        Me.tlbSalva.Name = "tlbSalva"
        Me.tlbSalva.Visible = True
        '
        'tlbCancella
        '
        Me.tlbCancella.Caption = "Cancella"
        Me.tlbCancella.Id = 2
        Me.tlbCancella.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F4)
        Me.tlbCancella.Name = "tlbCancella"
        Me.tlbCancella.Visible = True
        '
        'tlbRipristina
        '
        Me.tlbRipristina.Caption = "Ripristina"
        Me.tlbRipristina.Id = 3
        Me.tlbRipristina.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F8)
        Me.tlbRipristina.Name = "tlbRipristina"
        Me.tlbRipristina.Visible = True
        '
        'tlbElabora
        '
        Me.tlbElabora.Caption = "Genera Impegni"
        Me.tlbElabora.Id = 4
        Me.tlbElabora.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F7)
        Me.tlbElabora.Name = "tlbElabora"
        Me.tlbElabora.Visible = True
        '
        'tlbGuida
        '
        Me.tlbGuida.Caption = "Guida"
        Me.tlbGuida.Glyph = CType(resources.GetObject("tlbGuida.Glyph"), System.Drawing.Image)
        Me.tlbGuida.Id = 5
        Me.tlbGuida.Name = "tlbGuida"
        Me.tlbGuida.Visible = True
        '
        'tlbEsci
        '
        Me.tlbEsci.Caption = "Esci"
        Me.tlbEsci.Glyph = CType(resources.GetObject("tlbEsci.Glyph"), System.Drawing.Image)
        Me.tlbEsci.Id = 6
        Me.tlbEsci.Name = "tlbEsci"
        Me.tlbEsci.Visible = True
        '
        'lbCodMagaz
        '
        Me.lbCodMagaz.BackColor = System.Drawing.Color.Transparent
        Me.lbCodMagaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbCodMagaz.Location = New System.Drawing.Point(109, 9)
        Me.lbCodMagaz.Name = "lbCodMagaz"
        Me.lbCodMagaz.NTSDbField = ""
        Me.lbCodMagaz.Size = New System.Drawing.Size(45, 20)
        Me.lbCodMagaz.TabIndex = 52
        Me.lbCodMagaz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbCodMagaz.Tooltip = ""
        Me.lbCodMagaz.UseMnemonic = False
        '
        'lbMagaz
        '
        Me.lbMagaz.AutoSize = True
        Me.lbMagaz.BackColor = System.Drawing.Color.Transparent
        Me.lbMagaz.Location = New System.Drawing.Point(12, 13)
        Me.lbMagaz.Name = "lbMagaz"
        Me.lbMagaz.NTSDbField = ""
        Me.lbMagaz.Size = New System.Drawing.Size(57, 13)
        Me.lbMagaz.TabIndex = 51
        Me.lbMagaz.Text = "Magazzino"
        Me.lbMagaz.Tooltip = ""
        Me.lbMagaz.UseMnemonic = False
        '
        'pnGrmo
        '
        Me.pnGrmo.AllowDrop = True
        Me.pnGrmo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnGrmo.Appearance.Options.UseBackColor = True
        Me.pnGrmo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnGrmo.Controls.Add(Me.lbCodGruppo)
        Me.pnGrmo.Controls.Add(Me.lbGruppo)
        Me.pnGrmo.Controls.Add(Me.grGrin)
        Me.pnGrmo.Controls.Add(Me.lbMagaz)
        Me.pnGrmo.Controls.Add(Me.lbDesMagaz)
        Me.pnGrmo.Controls.Add(Me.lbArticoliValue)
        Me.pnGrmo.Controls.Add(Me.lbCodMagaz)
        Me.pnGrmo.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnGrmo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnGrmo.Location = New System.Drawing.Point(0, 26)
        Me.pnGrmo.Name = "pnGrmo"
        Me.pnGrmo.NTSActiveTrasparency = True
        Me.pnGrmo.Size = New System.Drawing.Size(1263, 531)
        Me.pnGrmo.TabIndex = 54
        Me.pnGrmo.Text = "NtsPanel1"
        '
        'lbCodGruppo
        '
        Me.lbCodGruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbCodGruppo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbCodGruppo.Location = New System.Drawing.Point(543, 9)
        Me.lbCodGruppo.Name = "lbCodGruppo"
        Me.lbCodGruppo.NTSDbField = ""
        Me.lbCodGruppo.Size = New System.Drawing.Size(45, 20)
        Me.lbCodGruppo.TabIndex = 56
        Me.lbCodGruppo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbCodGruppo.Tooltip = ""
        Me.lbCodGruppo.UseMnemonic = False
        '
        'lbGruppo
        '
        Me.lbGruppo.AutoSize = True
        Me.lbGruppo.BackColor = System.Drawing.Color.Transparent
        Me.lbGruppo.Location = New System.Drawing.Point(446, 13)
        Me.lbGruppo.Name = "lbGruppo"
        Me.lbGruppo.NTSDbField = ""
        Me.lbGruppo.Size = New System.Drawing.Size(76, 13)
        Me.lbGruppo.TabIndex = 55
        Me.lbGruppo.Text = "Gruppo negozi"
        Me.lbGruppo.Tooltip = ""
        Me.lbGruppo.UseMnemonic = False
        '
        'grGrin
        '
        Me.grGrin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grGrin.EmbeddedNavigator.Name = ""
        Me.grGrin.Location = New System.Drawing.Point(0, 32)
        Me.grGrin.MainView = Me.grvGrin
        Me.grGrin.Name = "grGrin"
        Me.grGrin.Size = New System.Drawing.Size(1263, 499)
        Me.grGrin.TabIndex = 53
        Me.grGrin.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvGrin})
        '
        'grvGrin
        '
        Me.grvGrin.ActiveFilterEnabled = False
        Me.grvGrin.Appearance.EvenRow.BackColor = System.Drawing.Color.White
        Me.grvGrin.Appearance.EvenRow.BackColor2 = System.Drawing.Color.White
        Me.grvGrin.Appearance.EvenRow.Options.UseBackColor = True
        Me.grvGrin.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.grvGrin.Appearance.OddRow.BackColor2 = System.Drawing.Color.White
        Me.grvGrin.Appearance.OddRow.Options.UseBackColor = True
        Me.grvGrin.Appearance.RowSeparator.BorderColor = System.Drawing.Color.Black
        Me.grvGrin.Appearance.RowSeparator.Options.UseBorderColor = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()
        Me.InitializeComponentPart21()
        Me.InitializeComponentPart22()
        Me.InitializeComponentPart23()
        Me.InitializeComponentPart24()
        Me.InitializeComponentPart25()
        Me.InitializeComponentPart26()
        Me.InitializeComponentPart27()
        Me.InitializeComponentPart28()
        Me.InitializeComponentPart29()
        Me.InitializeComponentPart30()
    End Sub
End Class
