Partial Class FRMORGRIN
    Inherits FRM__CHIL

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Private Moduli_P As Integer = 2
    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property
    Private ModuliExt_P As Integer = 0
    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property
    Private ModuliSup_P As Integer = 0
    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property
    Private ModuliSupExt_P As Integer = 0
    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property
    Private ModuliPtn_P As Integer = 0
    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property
    Private ModuliPtnExt_P As Integer = 0
    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property

    Public oCleGrin As CLEARSITA
    Public oCallParams As CLE__CLDP
    Public dsGrin As DataSet
    Public dcGrin As New BindingSource()

    Public WithEvents NtsBarManager1 As SytaVan.NTSBarManager
    Public WithEvents tlbMain As SytaVan.NTSBar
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
    Public WithEvents tt_codart As SytaVan.NTSGridColumn
    Public WithEvents tt_desart As SytaVan.NTSGridColumn
    Public WithEvents tt_magaz As SytaVan.NTSGridColumn
    Friend WithEvents tt_n1esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n2esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n3esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n4esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n5esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n6esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n7esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n8esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n9esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n10esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n11esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n12esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n13esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n14esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n15esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n16esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n17esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n18esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n19esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n20esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n21esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n22esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n23esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n24esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n25esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n26esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n27esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n28esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n29esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n30esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n31esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n32esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n33esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n34esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n35esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n36esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n37esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n38esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n39esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n40esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n41esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n42esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n43esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n44esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n45esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n46esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n47esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n48esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n49esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n50esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n51esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n52esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n53esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n54esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n55esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n56esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n57esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n58esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n59esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n60esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n61esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n62esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n63esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n64esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n65esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n66esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n67esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n68esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n69esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n70esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n71esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n72esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n73esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n74esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n75esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n76esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n77esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n78esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n79esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n80esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n81esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n82esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n83esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n84esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n85esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n86esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n87esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n88esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n89esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n90esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n91esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n92esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n93esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n94esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n95esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n96esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n97esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n98esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n99esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n100esist As SytaVan.NTSGridColumn
End Class
