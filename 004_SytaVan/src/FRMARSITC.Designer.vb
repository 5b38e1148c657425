Partial Public Class FRMARSITC
  Inherits FRM__CHIL

  Private components As System.ComponentModel.IContainer

  Public WithEvents NtsBarManager1 As SytaVan.NTSBarManager
  Public WithEvents tlbMain As SytaVan.NTSBar
  Public WithEvents tlbStampaGriglia As SytaVan.NTSBarButtonItem
  Public WithEvents tlbZoom As SytaVan.NTSBarButtonItem
  Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem
  Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
  Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
  Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
  Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
  Public WithEvents pnSitc As SytaVan.NTSPanel
  Public WithEvents lbMagaz As SytaVan.NTSLabel
  Public WithEvents edMagaz As SytaVan.NTSTextBoxNum
  Public WithEvents lbDesMagaz As SytaVan.NTSLabel
  Public WithEvents lbGruppo As SytaVan.NTSLabel
  Public WithEvents edGruppo As SytaVan.NTSTextBoxNum
  Public WithEvents cmdSeleziona As SytaVan.NTSButton

  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then components.Dispose()
    MyBase.Dispose(disposing)
  End Sub

  Public Overridable Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.NtsBarManager1 = New SytaVan.NTSBarManager()
    Me.tlbMain = New SytaVan.NTSBar()
    Me.tlbStampaGriglia = New SytaVan.NTSBarButtonItem()
    Me.tlbZoom = New SytaVan.NTSBarButtonItem()
    Me.tlbEsci = New SytaVan.NTSBarButtonItem()
    Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
    Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
    Me.pnSitc = New SytaVan.NTSPanel()
    Me.lbMagaz = New SytaVan.NTSLabel()
    Me.edMagaz = New SytaVan.NTSTextBoxNum()
    Me.lbDesMagaz = New SytaVan.NTSLabel()
    Me.lbGruppo = New SytaVan.NTSLabel()
    Me.edGruppo = New SytaVan.NTSTextBoxNum()
    Me.cmdSeleziona = New SytaVan.NTSButton()
    CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnSitc.SuspendLayout()
    Me.SuspendLayout()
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
    Me.NtsBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.tlbStampaGriglia, Me.tlbZoom, Me.tlbEsci})
    '
    'tlbMain
    '
    Me.tlbMain.BarName = "tlbMain"
    Me.tlbMain.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
    Me.tlbMain.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.tlbStampaGriglia), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbZoom, True), New DevExpress.XtraBars.LinkPersistInfo(Me.tlbEsci, True)})
    Me.tlbMain.OptionsBar.UseWholeRow = True
    Me.tlbMain.Text = "tlbMain"
    '
    'tlbStampaGriglia
    '
    Me.tlbStampaGriglia.Caption = "Report su griglia"
    Me.tlbStampaGriglia.Id = 1
    Me.tlbStampaGriglia.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F11)
    Me.tlbStampaGriglia.Name = "tlbStampaGriglia"
    Me.tlbStampaGriglia.Visible = True
    '
    'tlbZoom
    '
    Me.tlbZoom.Caption = "Zoom"
    Me.tlbZoom.Id = 2
    Me.tlbZoom.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F5)
    Me.tlbZoom.Name = "tlbZoom"
    Me.tlbZoom.Visible = True
    '
    'tlbEsci
    '
    Me.tlbEsci.Caption = "Esci"
    Me.tlbEsci.Id = 3
    Me.tlbEsci.Name = "tlbEsci"
    Me.tlbEsci.Visible = True
    '
    'pnSitc
    '
    Me.pnSitc.Controls.Add(Me.lbMagaz)
    Me.pnSitc.Controls.Add(Me.edMagaz)
    Me.pnSitc.Controls.Add(Me.lbDesMagaz)
    Me.pnSitc.Controls.Add(Me.lbGruppo)
    Me.pnSitc.Controls.Add(Me.edGruppo)
    Me.pnSitc.Controls.Add(Me.cmdSeleziona)
    Me.pnSitc.Dock = System.Windows.Forms.DockStyle.Fill
    Me.pnSitc.Name = "pnSitc"
    Me.pnSitc.TabIndex = 0
    '
    'lbMagaz
    '
    Me.lbMagaz.AutoSize = True
    Me.lbMagaz.Location = New System.Drawing.Point(12, 14)
    Me.lbMagaz.Name = "lbMagaz"
    Me.lbMagaz.Text = "Codice magazzino"
    '
    'edMagaz
    '
    Me.edMagaz.Location = New System.Drawing.Point(125, 11)
    Me.edMagaz.Name = "edMagaz"
    Me.edMagaz.NTSFormat = "0"
    Me.edMagaz.Size = New System.Drawing.Size(64, 20)
    Me.edMagaz.TabIndex = 1
    '
    'lbDesMagaz
    '
    Me.lbDesMagaz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbDesMagaz.Location = New System.Drawing.Point(195, 11)
    Me.lbDesMagaz.Name = "lbDesMagaz"
    Me.lbDesMagaz.Size = New System.Drawing.Size(252, 20)
    '
    'lbGruppo
    '
    Me.lbGruppo.AutoSize = True
    Me.lbGruppo.Location = New System.Drawing.Point(12, 54)
    Me.lbGruppo.Name = "lbGruppo"
    Me.lbGruppo.Text = "Gruppo negozi"
    '
    'edGruppo
    '
    Me.edGruppo.Location = New System.Drawing.Point(125, 51)
    Me.edGruppo.Name = "edGruppo"
    Me.edGruppo.NTSFormat = "0"
    Me.edGruppo.Size = New System.Drawing.Size(64, 20)
    Me.edGruppo.TabIndex = 2
    '
    'cmdSeleziona
    '
    Me.cmdSeleziona.Location = New System.Drawing.Point(336, 92)
    Me.cmdSeleziona.Name = "cmdSeleziona"
    Me.cmdSeleziona.Size = New System.Drawing.Size(111, 24)
    Me.cmdSeleziona.TabIndex = 3
    Me.cmdSeleziona.Text = "&Seleziona articoli"
    '
    'FRMARSITC
    '
    Me.ClientSize = New System.Drawing.Size(460, 178)
    Me.Controls.Add(Me.pnSitc)
    Me.Controls.Add(Me.barDockControlLeft)
    Me.Controls.Add(Me.barDockControlRight)
    Me.Controls.Add(Me.barDockControlBottom)
    Me.Controls.Add(Me.barDockControlTop)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.Name = "FRMARSITC"
    Me.Text = "RI-ASSORTIMENTO NEGOZI"
    CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnSitc.ResumeLayout(False)
    Me.pnSitc.PerformLayout()
    Me.ResumeLayout(False)
  End Sub

End Class
