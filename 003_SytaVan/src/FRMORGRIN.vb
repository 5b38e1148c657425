' Declares the controls and state of a child form built on FRM__CHIL: a date-range and group
' header made of labels, a toolbar of save, delete, restore, process, help and exit buttons, and a
' grid whose columns hold a group, an article code and description, a from/to date pair and 89
' numbered tt_nNesist columns. Six read-only properties expose fixed integer settings held in
' private fields. The grid is meant to be fed from the DataSet dsGrin through the BindingSource
' dcGrin, with oCleGrin and oCallParams holding the objects the form works with.
Imports System.Windows.Forms
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__APPLICAZIONE
Imports SytaVan.CLE__DICTIONARY

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region "Dichiarazione Designer"

    ''' <summary>
    ''' Each label is declared WithEvents, so any handler declared with a Handles clause on it is
    ''' attached as soon as the field is assigned.
    ''' </summary>
    Public WithEvents lbGruppo As NTSLabel
    Public WithEvents lbCodGruppo As NTSLabel
    Public WithEvents lbAData As NTSLabel
    Public WithEvents lbAl As NTSLabel
    Public WithEvents lbDaData As NTSLabel
    Public WithEvents lbDa As NTSLabel

    ''' <summary>
    ''' Each of the six getters only returns its matching private field from the variables region,
    ''' so with the initial values shown Moduli yields 2 and the other five yield 0.
    ''' </summary>
    Public ReadOnly Property Moduli As Integer
        Get
            Return Moduli_P
        End Get
    End Property
    Public ReadOnly Property ModuliExt As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliSup As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property
    Public ReadOnly Property ModuliSupExt As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtn As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property
    Public ReadOnly Property ModuliPtnExt As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property

    ''' <summary>
    ''' The bar manager owns tlbMain and its button items, and each button's WithEvents declaration
    ''' lets click handlers bind to it with Handles clauses.
    ''' </summary>
    Public WithEvents NtsBarManager1 As NTSBarManager
    Public WithEvents tlbMain As NTSBar
    Public WithEvents tlbSalva As NTSBarButtonItem
    Public WithEvents tlbCancella As NTSBarButtonItem
    Public WithEvents tlbRipristina As NTSBarButtonItem
    Public WithEvents tlbElabora As NTSBarButtonItem
    ''' <summary>
    ''' The four DevExpress dock controls are the edge areas of the form in which the bar manager
    ''' can dock its bars.
    ''' </summary>
    Public WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Public WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Public WithEvents tlbGuida As NTSBarButtonItem
    Public WithEvents tlbEsci As NTSBarButtonItem
    ''' <summary>
    ''' The grid grGrin displays through the view grvGrin, and the column fields below belong to
    ''' that view.
    ''' </summary>
    Public WithEvents pnGrmo As NTSPanel
    Public WithEvents grGrin As NTSGrid
    Public WithEvents grvGrin As NTSGridView
    ''' <summary>
    ''' Columns declared Friend can be reached only from inside this assembly, while tt_codart and
    ''' tt_desart are Public and visible to any caller.
    ''' </summary>
    Friend WithEvents tt_grupponeg As NTSGridColumn
    Public WithEvents tt_codart As NTSGridColumn
    Public WithEvents tt_desart As NTSGridColumn
    Friend WithEvents tt_dadata As NTSGridColumn
    Friend WithEvents tt_adata As NTSGridColumn
    ''' <summary>
    ''' The 89 numbered columns from tt_n1esist to tt_n89esist differ only in their number, so code
    ''' that handles them all together has to cover the full range 1 to 89.
    ''' </summary>
    Friend WithEvents tt_n1esist As NTSGridColumn
    Friend WithEvents tt_n2esist As NTSGridColumn
    Friend WithEvents tt_n3esist As NTSGridColumn
    Friend WithEvents tt_n4esist As NTSGridColumn
    Friend WithEvents tt_n5esist As NTSGridColumn
    Friend WithEvents tt_n6esist As NTSGridColumn
    Friend WithEvents tt_n7esist As NTSGridColumn
    Friend WithEvents tt_n8esist As NTSGridColumn
    Friend WithEvents tt_n9esist As NTSGridColumn
    Friend WithEvents tt_n10esist As NTSGridColumn
    Friend WithEvents tt_n11esist As NTSGridColumn
    Friend WithEvents tt_n12esist As NTSGridColumn
    Friend WithEvents tt_n13esist As NTSGridColumn
    Friend WithEvents tt_n14esist As NTSGridColumn
    Friend WithEvents tt_n15esist As NTSGridColumn
    Friend WithEvents tt_n16esist As NTSGridColumn
    Friend WithEvents tt_n17esist As NTSGridColumn
    Friend WithEvents tt_n18esist As NTSGridColumn
    Friend WithEvents tt_n19esist As NTSGridColumn
    Friend WithEvents tt_n20esist As NTSGridColumn
    Friend WithEvents tt_n21esist As NTSGridColumn
    Friend WithEvents tt_n22esist As NTSGridColumn
    Friend WithEvents tt_n23esist As NTSGridColumn
    Friend WithEvents tt_n24esist As NTSGridColumn
    Friend WithEvents tt_n25esist As NTSGridColumn
    Friend WithEvents tt_n26esist As NTSGridColumn
    Friend WithEvents tt_n27esist As NTSGridColumn
    Friend WithEvents tt_n28esist As NTSGridColumn
    Friend WithEvents tt_n29esist As NTSGridColumn
    Friend WithEvents tt_n30esist As NTSGridColumn
    Friend WithEvents tt_n31esist As NTSGridColumn
    Friend WithEvents tt_n32esist As NTSGridColumn
    Friend WithEvents tt_n33esist As NTSGridColumn
    Friend WithEvents tt_n34esist As NTSGridColumn
    Friend WithEvents tt_n35esist As NTSGridColumn
    Friend WithEvents tt_n36esist As NTSGridColumn
    Friend WithEvents tt_n37esist As NTSGridColumn
    Friend WithEvents tt_n38esist As NTSGridColumn
    Friend WithEvents tt_n39esist As NTSGridColumn
    Friend WithEvents tt_n40esist As NTSGridColumn
    Friend WithEvents tt_n41esist As NTSGridColumn
    Friend WithEvents tt_n42esist As NTSGridColumn
    Friend WithEvents tt_n43esist As NTSGridColumn
    Friend WithEvents tt_n44esist As NTSGridColumn
    Friend WithEvents tt_n45esist As NTSGridColumn
    Friend WithEvents tt_n46esist As NTSGridColumn
    Friend WithEvents tt_n47esist As NTSGridColumn
    Friend WithEvents tt_n48esist As NTSGridColumn
    Friend WithEvents tt_n49esist As NTSGridColumn
    Friend WithEvents tt_n50esist As NTSGridColumn
    Friend WithEvents tt_n51esist As NTSGridColumn
    Friend WithEvents tt_n52esist As NTSGridColumn
    Friend WithEvents tt_n53esist As NTSGridColumn
    Friend WithEvents tt_n54esist As NTSGridColumn
    Friend WithEvents tt_n55esist As NTSGridColumn
    Friend WithEvents tt_n56esist As NTSGridColumn
    Friend WithEvents tt_n57esist As NTSGridColumn
    Friend WithEvents tt_n58esist As NTSGridColumn
    Friend WithEvents tt_n59esist As NTSGridColumn
    Friend WithEvents tt_n60esist As NTSGridColumn
    Friend WithEvents tt_n61esist As NTSGridColumn
    Friend WithEvents tt_n62esist As NTSGridColumn
    Friend WithEvents tt_n63esist As NTSGridColumn
    Friend WithEvents tt_n64esist As NTSGridColumn
    Friend WithEvents tt_n65esist As NTSGridColumn
    Friend WithEvents tt_n66esist As NTSGridColumn
    Friend WithEvents tt_n67esist As NTSGridColumn
    Friend WithEvents tt_n68esist As NTSGridColumn
    Friend WithEvents tt_n69esist As NTSGridColumn
    Friend WithEvents tt_n70esist As NTSGridColumn
    Friend WithEvents tt_n71esist As NTSGridColumn
    Friend WithEvents tt_n72esist As NTSGridColumn
    Friend WithEvents tt_n73esist As NTSGridColumn
    Friend WithEvents tt_n74esist As NTSGridColumn
    Friend WithEvents tt_n75esist As NTSGridColumn
    Friend WithEvents tt_n76esist As NTSGridColumn
    Friend WithEvents tt_n77esist As NTSGridColumn
    Friend WithEvents tt_n78esist As NTSGridColumn
    Friend WithEvents tt_n79esist As NTSGridColumn
    Friend WithEvents tt_n80esist As NTSGridColumn
    Friend WithEvents tt_n81esist As NTSGridColumn
    Friend WithEvents tt_n82esist As NTSGridColumn
    Friend WithEvents tt_n83esist As NTSGridColumn
    Friend WithEvents tt_n84esist As NTSGridColumn
    Friend WithEvents tt_n85esist As NTSGridColumn
    Friend WithEvents tt_n86esist As NTSGridColumn
    Friend WithEvents tt_n87esist As NTSGridColumn
    Friend WithEvents tt_n88esist As NTSGridColumn
    Friend WithEvents tt_n89esist As NTSGridColumn

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

#End Region

#Region "Dichiarazione Variabili"

    ''' <summary>
    ''' These fields are the only storage behind the public read-only properties, and they are
    ''' Private, so nothing outside the class can change them through those properties.
    ''' </summary>
    Private Moduli_P As Integer = 2
    Private ModuliExt_P As Integer = 0
    Private ModuliSup_P As Integer = 0
    Private ModuliSupExt_P As Integer = 0
    Private ModuliPtn_P As Integer = 0
    Private ModuliPtnExt_P As Integer = 0

    ''' <summary>
    ''' oCleGrin starts as Nothing, so it has to be assigned before any member is called on it.
    ''' </summary>
    Public oCleGrin As CLEARSITD
    ''' <summary>
    ''' oCallParams also starts as Nothing, so it holds a CLE__CLDP only once something assigns it.
    ''' </summary>
    Public oCallParams As CLE__CLDP

    ''' <summary>
    ''' dsGrin has no initializer and stays Nothing until a DataSet is assigned to it, while dcGrin
    ''' is created with the form.
    ''' </summary>
    Public dsGrin As DataSet
    ''' <summary>
    ''' Because the BindingSource already exists when the form is built, its DataSource can be set
    ''' to a table of dsGrin later without creating a new binder.
    ''' </summary>
    Public dcGrin As New BindingSource
#End Region

    ''' <summary>
    ''' Only the base constructor is called here, and in Visual Basic the instance field
    ''' initializers, such as the Moduli_P values and the new dcGrin, run right after that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose, and components is tested because it stays
        ' Nothing when no component was ever added to the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs whether or not disposing is True, so the form's own resources are
        ' released on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
