' Sets up the FRMORGRIN form's controls once, inside a single overridable routine that marks the
' form as being initialised before the work and as done after it. Between those two marks it loads
' the form image, sets toolbar tooltips and sets up the grid grvGrin. It then sets up the columns
' bound to that grid: one article-code column, one article-description column and one hundred
' numeric quantity columns, tt_n1esist to tt_n100esist, that differ only in their names. The grid
' is then made read-only, and a script hook named "InitControls" runs last. Any exception is
' passed to GestError, and the closing mark is still set afterwards.
Imports System.Windows.Forms
Imports SytaVan.CLN__STD
Partial Public Class FRMORGRIN

    Inherits FRM__CHIL

#Region " InitControls "
    ''' <summary>
    ''' Overridable, so a form derived from FRMORGRIN can replace or extend this setup. A derived
    ''' form that overrides it takes over the paired begin and end calls and the error handling as
    ''' well.
    ''' </summary>
    Public Overridable Sub InitControls()
        ' Passing False opens the initialisation phase on the whole form (Me). It is the partner
        ' of the True call at the end, and the two are meant to enclose every control change
        ' below.
        InitControlsBeginEndInit(Me, False)
        ' Every setup step is inside one Try, so the first step that throws skips all the steps
        ' after it, including the script hook. The form is left partly configured, and only
        ' GestError reports the problem.
        Try

            ' The image is loaded first, before the toolbar and grid are set up.
            Me.LoadImage()
            tlbMain.NTSSetToolTip()
            ' The grid receives the shared oMenu and a fixed caption string. Unlike the column
            ' captions below, this string is not passed through oApp.Tr.
            grvGrin.NTSSetParam(oMenu, "FATTURAZIONE A PUNTI VENDITA")
            ' String columns get a caption from oApp.Tr, built from this form, a numeric key and
            ' default text, plus a maximum length. The article code uses CodartMaxLen rather than
            ' a literal, so its limit follows that value. The final True is passed to both string
            ' columns alike.
            tt_codart.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128614760406718750, "Articolo"), CodartMaxLen, True)
            ' The description column uses a fixed length of 200 instead of a shared limit, with
            ' the same trailing True as the code column.
            tt_desart.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128614760406875000, "Descrizione articolo"), 200, True)
            ' Each quantity column gets the same oApp.Tr key and default caption, the
            ' application-wide quantity format oApp.FormatQta, the value 6, and the pair
            ' -9999999999 and +9999999999 as its last two arguments. That pair is symmetric around
            ' zero, so negative quantities lie inside it.
            tt_n1esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            ' Columns 2 to 100 repeat the call for column 1 word for word, so the captions and
            ' numeric settings are identical across all hundred. If one setting must change for
            ' every column, each of the hundred lines has to be edited.
            tt_n2esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n3esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n4esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n5esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n6esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n7esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n8esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n9esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n10esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n11esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n12esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n13esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n14esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n15esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n16esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n17esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n18esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n19esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n20esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n21esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n22esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n23esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n24esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n25esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n26esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n27esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n28esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n29esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n30esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n31esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n32esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n33esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n34esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n35esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n36esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n37esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n38esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n39esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n40esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n41esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n42esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n43esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n44esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n45esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n46esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n47esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n48esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n49esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n50esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n51esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n52esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n53esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n54esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n55esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n56esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n57esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n58esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n59esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n60esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n61esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n62esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n63esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n64esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n65esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n66esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n67esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n68esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n69esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n70esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n71esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n72esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n73esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n74esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n75esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n76esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n77esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n78esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n79esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n80esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n81esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n82esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n83esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n84esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n85esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n86esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n87esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n88esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n89esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n90esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n91esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n92esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n93esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n94esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n95esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n96esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n97esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n98esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            tt_n99esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            ' Column 100 is the last quantity column set up here. A grid column that is added
            ' without a matching call here is not configured by this routine.
            tt_n100esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Qta. Da Fatturare"), oApp.FormatQta, 6, -9999999999, +9999999999)
            ' These three flags are set after all columns are configured, and together they turn
            ' off editing, adding and removing rows in grvGrin. The column parameters above still
            ' apply to how values are shown.
            grvGrin.NTSAllowUpdate = False
            grvGrin.NTSAllowInsert = False
            grvGrin.NTSAllowDelete = False
            ' The grid stays enabled even though all three edit flags are off. Disabling the grid
            ' would be a separate choice from making it read-only.
            grvGrin.Enabled = True
            ' The script hook runs last, after the standard setup, so anything it changes acts on
            ' controls that are already fully configured and can override the settings above. The
            ' hook receives the routine's name, the form and Nothing. It is inside the Try, so an
            ' error thrown by the script also goes to GestError.
            Me.NTSScriptExec("InitControls", Me, Nothing)
        Catch ex As System.Exception
            ' The exception is passed to GestError together with the form, an empty string,
            ' oApp.InfoError, oApp.ErrorLogFile and True. GestError's return value is stored in
            ' sSource.
            Dim sSource As String
            sSource = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        ' This line sits outside the Try, so the phase opened with False is closed with True
        ' whether the setup succeeded or an exception was caught. If GestError itself threw,
        ' control would leave before reaching this line.
        InitControlsBeginEndInit(Me, True)
    End Sub
#End Region

End Class
