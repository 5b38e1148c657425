Imports System.Data.SqlClient
Imports System.ComponentModel

Imports SytaVan.CLN__STD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__STD
Imports SytaVan.CLU_STRINGS.NTSStringUtils
Imports SytaVan.CLU_ERRORS.NTSErrorTypes
Imports SytaVan.CLU_STORED_PROCEDURE

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

    ''' <summary>
    ''' These Public fields have no initializer, so each is Nothing until something assigns it. Any
    ''' member access before that throws a NullReferenceException. Assigning a new object to one of
    ''' them changes only the field: a control or binding that already holds the old DataSet or
    ''' BindingSource keeps using the old one.
    ''' </summary>
    Public oCleGrin As CLEARSITC
    Public oCallParams As CLE__CLDP
    ''' <summary>
    ''' dsGrin is the untyped DataSet class, so its tables and columns are reached by name strings:
    ''' a misspelt table or column name still compiles and only fails when that line runs.
    ''' </summary>
    Public dsGrin As DataSet
    ''' <summary>
    ''' components has no initializer and stays Nothing until a container is created and assigned.
    ''' Code that disposes it must allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region " Codice generato dalla Progettazione Windows Form "

    ''' <summary>
    ''' Because each column field is declared WithEvents, Visual Basic wraps it in a property.
    ''' Assigning a new NTSGridColumn detaches any Handles-clause handlers from the old column and
    ''' attaches them to the new one. Assigning Nothing only detaches them. Code that swaps a column
    ''' therefore moves its event handling with it, but not its grid settings.
    ''' </summary>
    Friend WithEvents tt_n43polrio As SytaVan.NTSGridColumn
    ''' <summary>
    ''' Friend makes these columns readable and replaceable from any code in the same assembly, not
    ''' just this form. A change to one field's name or type can break callers outside this class.
    ''' </summary>
    Friend WithEvents tt_n43esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n43vend As SytaVan.NTSGridColumn
    ''' <summary>
    ''' The quant suffix is also the start of quantgruppo, so names must be compared whole.
    ''' EndsWith("quant") tells tt_n43quant apart from tt_n43quantgruppo, but
    ''' StartsWith("tt_n43quant") or Contains("quant") matches both.
    ''' </summary>
    Friend WithEvents tt_n43quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n44descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n44polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n44esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n44vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n44quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n45descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n45polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n45esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n45vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n45quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n46descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n46polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n46esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n46vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n46quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n47descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n47polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n47esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n47vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n47quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n48descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n48polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n48esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n48vend As SytaVan.NTSGridColumn
    ''' <summary>
    ''' Each per-site block keeps the same five suffixes in the same order: descr, polrio, esist,
    ''' vend, quant. A site is complete only when all five names with its number exist.
    ''' </summary>
    Friend WithEvents tt_n48quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n49descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n49polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n49esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n49vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n49quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n50descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n50polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n50esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n50vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n50quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n51descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n51polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n51esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n51vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n51quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n52descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n52polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n52esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n52vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n52quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n53descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n53polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n53esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n53vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n53quant As SytaVan.NTSGridColumn
    ''' <summary>
    ''' Like the public fields, each column field starts as Nothing. Any member access on a column
    ''' before its object is assigned throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents tt_n54descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n54polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n54esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n54vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n54quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n55descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n55polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n55esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n55vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n55quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n56descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n56polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n56esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n56vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n56quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n57descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n57polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n57esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n57vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n57quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n58descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n58polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n58esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n58vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n58quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n59descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n59polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n59esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n59vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n59quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n93vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n93quant As SytaVan.NTSGridColumn
    ''' <summary>
    ''' A block opens with the descr column and closes with quant. Site 94 runs from tt_n94descr to
    ''' tt_n94quant, and its sixth column, tt_n94quantgruppo, belongs to the separate group-quantity
    ''' block.
    ''' </summary>
    Friend WithEvents tt_n94descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n94polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n94esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n94vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n94quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n95descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n95polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n95esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n95vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n95quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n96descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n96polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n96esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n96vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n96quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n97descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n97polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n97esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n97vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n97quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n98descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n98polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n98esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n98vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n98quant As SytaVan.NTSGridColumn
    Friend WithEvents tt_n99descr As SytaVan.NTSGridColumn
    Friend WithEvents tt_n99polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n99esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n99vend As SytaVan.NTSGridColumn
    ''' <summary>
    ''' Each number in these names is written without leading zeros. A name built from a site
    ''' number, such as "tt_n" &amp; 99 &amp; "quant", gives tt_n99quant exactly, while a padded
    ''' number like 099 would match no field.
    ''' </summary>
    Friend WithEvents tt_n99quant As SytaVan.NTSGridColumn
    ''' <summary>
    ''' Site 100 is the last numbered site. The screen cannot hold columns for a hundred and first
    ''' site without five more fields here and a tt_n101quantgruppo field in the block below.
    ''' </summary>
    Friend WithEvents tt_n100descr As SytaVan.NTSGridColumn
    ''' <summary>
    ''' Site 100 names carry a three-digit number, so code that cuts the number out of a field name
    ''' cannot assume a fixed width. After the four-character tt_n prefix, tt_n100polrio has its
    ''' number at characters 5 to 7 (counting from 1), while tt_n9polrio has it at character 5 only.
    ''' </summary>
    Friend WithEvents tt_n100polrio As SytaVan.NTSGridColumn
    Friend WithEvents tt_n100esist As SytaVan.NTSGridColumn
    Friend WithEvents tt_n100vend As SytaVan.NTSGridColumn
    Friend WithEvents tt_n100quant As SytaVan.NTSGridColumn
    ''' <summary>
    ''' The group-quantity columns are declared as a separate block of one hundred, after all the
    ''' per-site blocks. Each site number therefore owns six columns: its five fields above and the
    ''' quantgruppo field with the same number here. For example, site 37 owns tt_n37descr,
    ''' tt_n37polrio, tt_n37esist, tt_n37vend, tt_n37quant and tt_n37quantgruppo. The order of
    ''' fields in this class has no effect on the order of columns in the grid, so keeping this
    ''' block apart changes nothing on screen.
    ''' </summary>
    Friend WithEvents tt_n1quantgruppo As SytaVan.NTSGridColumn
    ''' <summary>
    ''' A number prefix is not unique on its own. tt_n2 is also the start of every name for sites 20
    ''' to 29, so a StartsWith test on "tt_n2" catches eleven sites. A match must include the full
    ''' suffix, as in "tt_n2quantgruppo".
    ''' </summary>
    Friend WithEvents tt_n2quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n3quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n4quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n5quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n6quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n7quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n8quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n9quantgruppo As SytaVan.NTSGridColumn
    ''' <summary>
    ''' From site 10 on, the number has two digits. Any sorting of these fields by name puts
    ''' tt_n10quantgruppo before tt_n2quantgruppo, because text order compares characters, not
    ''' numbers.
    ''' </summary>
    Friend WithEvents tt_n10quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n11quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n12quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n13quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n14quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n15quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n16quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n17quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n18quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n19quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n20quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n21quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n22quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n23quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n24quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n25quantgruppo As SytaVan.NTSGridColumn
    ''' <summary>
    ''' Group-quantity fields follow the same numbering as the per-site blocks, so a site number
    ''' maps to its group column by the name alone. Site 26 pairs tt_n26quant with
    ''' tt_n26quantgruppo.
    ''' </summary>
    Friend WithEvents tt_n26quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n27quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n28quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n29quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n30quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n31quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n32quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n33quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n34quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n35quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n36quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n37quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n38quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n39quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n40quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n41quantgruppo As SytaVan.NTSGridColumn
    Friend WithEvents tt_n42quantgruppo As SytaVan.NTSGridColumn
    ''' <summary>
    ''' tt_n43quantgruppo and tt_n43quant differ only by the gruppo ending. Code that finds a column
    ''' by the exact name string gets the intended one, while a partial match on tt_n43quant returns
    ''' both.
    ''' </summary>
    Friend WithEvents tt_n43quantgruppo As SytaVan.NTSGridColumn
    ''' <summary>
    ''' The Region directive only groups these declarations for folding in the editor. It changes
    ''' nothing in the compiled class, so a field keeps the same meaning whether it sits inside or
    ''' outside the region.
    ''' </summary>
    Friend WithEvents tt_n44quantgruppo As SytaVan.NTSGridColumn
#End Region

End Class
