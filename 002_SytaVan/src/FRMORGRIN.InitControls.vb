' Sets up the grid form's controls before use: it loads images and toolbar tooltips, registers the
' text columns and 101 numeric columns (tt_n1esist through tt_n100esist, plus tt_totale) with the
' grid, then labels or hides each numbered column. The labelling loop looks up codes 1 to 100 in
' table TABHHNE through oCleGrin.ocldBase.ValCodiceDb. A column stays visible only when its code
' is found, and the returned text becomes its header. All of the work runs between two
' InitControlsBeginEndInit calls, with False first and True last. Any exception inside is handed
' to GestError, so the closing call still runs.
Imports SytaVan.CLN__STD

Partial Public Class FRMORGRIN
   Inherits FRM__CHIL

   ''' <summary>
   ''' Overridable, so a derived form can replace or extend the setup. Every step sits inside one
   ''' Try, so a failure part-way leaves the later steps undone but still reaches the closing
   ''' InitControlsBeginEndInit call.
   ''' </summary>
   Public Overridable Sub InitControls()
      ' Loop counter for the numbered columns. It runs from 1 to 100, and each value is both the
      ' lookup code and the number inside the column name.
      Dim i As Integer
      ' Receives the text that ValCodiceDb reports for each code. When the lookup succeeds, that
      ' text becomes the column header.
      Dim clsResult As String
      ' Table slot handed to ValCodiceDb. It is cleared before every lookup.
      Dim dttTmp As DataTable

      InitControlsBeginEndInit(Me, False)
      Try
         ' Images are loaded before the toolbar tooltips are set on the next line.
         LoadImage()
         tlbMain.NTSSetToolTip()

         ' Registers the grid with the menu object under a fixed title string. This happens before
         ' its columns are configured below.
         grvGrin.NTSSetParam(oMenu, "STAMPA DISPONIBILITA' ARTICOLI X NEGOZI")

         ' The article code column's length limit comes from CodartMaxLen rather than a literal.
         ' The description and warehouse columns below use fixed limits of 200 and 40.
         tt_codart.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128614760406718750, "Articolo"), CodartMaxLen, True)
         tt_desart.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128614760406875000, "Descrizione articolo"), 200, True)
         tt_magaz.NTSSetParamSTR(oMenu, oApp.Tr(Me, 128614760406875000, "Magazzino"), 40, True)


         tt_n1esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n2esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n3esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n4esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n5esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n6esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n7esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n8esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n9esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n10esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n11esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n12esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n13esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n14esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n15esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n16esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n17esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n18esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n19esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n20esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n21esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n22esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n23esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n24esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n25esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n26esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n27esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n28esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n29esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n30esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n31esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n32esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n33esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n34esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n35esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n36esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n37esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n38esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n39esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n40esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n41esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n42esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n43esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n44esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n45esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n46esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n47esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n48esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n49esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n50esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n51esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n52esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n53esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n54esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n55esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n56esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n57esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n58esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n59esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n60esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n61esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n62esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n63esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n64esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n65esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n66esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n67esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n68esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n69esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n70esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n71esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n72esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n73esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n74esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n75esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n76esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n77esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n78esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n79esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n80esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n81esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n82esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n83esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n84esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n85esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n86esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n87esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n88esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n89esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n90esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n91esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n92esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n93esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n94esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n95esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n96esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n97esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n98esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n99esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)
         tt_n100esist.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Ripartizione"), oApp.FormatQta, 6, -9999999999D, 9999999999D)

         ' The total column uses the same format and bounds as the hundred numbered columns, so it
         ' takes values in the same range. It is not part of the loop, so it is never hidden or
         ' relabelled.
         tt_totale.NTSSetParamNUM(oMenu, oApp.Tr(Me, 128614760407187500, "Totale"), oApp.FormatQta, 6, -9999999999D, 9999999999D)


         ' Cleared once before the loop. Its value is read back only when ValCodiceDb returns
         ' True, and the Else branch never uses it.
         clsResult = ""
         ' The bounds 1 and 100 match the columns tt_n1esist to tt_n100esist set up above.
         ' Changing the range without changing those columns would build names that have no column
         ' behind them.
         For i = 1 To 100
            ' Reset on every pass, so each lookup starts with no table from the code checked
            ' before it.
            dttTmp = Nothing
            ' The counter is turned into a code string and checked against table TABHHNE for the
            ' current company (DittaCorrente). For example, when i is 7 the code is "7", and the
            ' result decides the fate of column "tt_n7esist". The "N" argument and the three empty
            ' strings are passed unchanged for every code.
            If oCleGrin.ocldBase.ValCodiceDb(NTSCStr(i), DittaCorrente, "TABHHNE", "N", clsResult, dttTmp, "", "", "") Then
               ' The text ValCodiceDb left in clsResult becomes the header. The same text may also
               ' carry over from an earlier pass, since the variable is not cleared inside the
               ' loop.
               grvGrin.Columns("tt_n" & CStr(i) & "esist").Caption = clsResult
               ' A column is shown only for a code that the lookup accepts.
               grvGrin.Columns("tt_n" & CStr(i) & "esist").Visible = True
            Else
               ' When the code is rejected, the header is blanked and the column is hidden on the
               ' next line. Only the numbered columns backed by a found code stay on screen.
               grvGrin.Columns("tt_n" & CStr(i) & "esist").Caption = ""
               grvGrin.Columns("tt_n" & CStr(i) & "esist").Visible = False
            End If
         Next

         ' Editable rows and deletion are allowed, but insertion is off, so rows can be changed or
         ' removed in the grid but not added there.
         grvGrin.NTSAllowUpdate = True
         grvGrin.NTSAllowInsert = False
         grvGrin.NTSAllowDelete = True
         ' The grid is enabled only after the column labels and edit permissions are in place.
         grvGrin.Enabled = True

         ' Runs the "InitControls" script hook last, after every setting above. Whatever the
         ' script changes applies on top of that setup, and an exception it raises goes to the
         ' same Catch.
         NTSScriptExec("InitControls", Me, Nothing)
      Catch ex As Exception
         ' The error is passed to GestError together with the form, oApp.InfoError and
         ' oApp.ErrorLogFile, and is not rethrown. Execution therefore continues to the closing
         ' InitControlsBeginEndInit call.
         Dim strError As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
      End Try

      InitControlsBeginEndInit(Me, True)
   End Sub

End Class
