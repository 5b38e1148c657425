Partial Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
    End Sub
    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Public WithEvents lbGruppo As SytaVan.NTSLabel
    Public WithEvents lbCodGruppo As SytaVan.NTSLabel
    Private Moduli_P As Integer = 2
    Private ModuliExt_P As Integer = 0
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0
    Private dcGrin As BindingSource = New BindingSource
    ReadOnly Property Moduli() As Integer
        Get
            Return Me.Moduli_P
        End Get
    End Property
    ReadOnly Property ModuliExt() As Integer
        Get
            Return Me.ModuliExt_P
        End Get
    End Property
    ReadOnly Property ModuliSup() As Integer
        Get
            Return Me.ModuliSup_P
        End Get
    End Property
    ReadOnly Property ModuliSupExt() As Integer
        Get
            Return Me.ModuliSupExt_P
        End Get
    End Property
    ReadOnly Property ModuliPtn() As Integer
        Get
            Return Me.ModuliPtn_P
        End Get
    End Property
    ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return Me.ModuliPtnExt_P
        End Get
    End Property

    Public WithEvents NtsBarManager1 As SytaVan.NTSBarManager
    Public WithEvents tlbMain As SytaVan.NTSBar
    Public WithEvents tlbSalva As SytaVan.NTSBarButtonItem
    Public WithEvents tlbCancella As SytaVan.NTSBarButtonItem
    Public WithEvents tlbRipristina As SytaVan.NTSBarButtonItem
    Public WithEvents tlbElabora As SytaVan.NTSBarButtonItem
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbGuida As SytaVan.NTSBarButtonItem
    Public WithEvents tlbEsci As SytaVan.NTSBarButtonItem
    Public WithEvents pnGrmo As SytaVan.NTSPanel
    Public WithEvents lbMagaz As SytaVan.NTSLabel
    Public WithEvents lbCodMagaz As SytaVan.NTSLabel
    Public WithEvents lbDesMagaz As SytaVan.NTSLabel
    Public WithEvents lbArticoliValue As SytaVan.NTSLabel
    Public WithEvents grGrin As SytaVan.NTSGrid
    Public WithEvents grvGrin As SytaVan.NTSGridView
    Friend WithEvents tt_grupponeg As SytaVan.NTSGridColumn
    Public WithEvents tt_codart As SytaVan.NTSGridColumn
    Public WithEvents tt_desart As SytaVan.NTSGridColumn
    Friend WithEvents tt_gruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_desgruppo As SytaVan.NTSGridColumn
    Public WithEvents tt_magaz As SytaVan.NTSGridColumn
    Friend WithEvents tt_esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_ordin As SytaVan.NTSGridColumn
    Friend WithEvents tt_n1descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n1polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n1esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n1vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n1quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n2descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n2polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n2esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n2vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n2quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n3descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n3polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n3esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n3vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n3quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n4descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n4polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n4esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n4vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n4quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n5descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n5polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n5esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n5vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n5quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n6descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n6polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n6esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n6vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n6quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n7descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n7polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n7esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n7vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n7quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n8descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n8polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n8esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n8vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n8quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n9descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n9polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n9esist As SytaVan.NTSGridColumn
End Class
