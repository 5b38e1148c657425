' Builds a form that shows the quantities to invoice for each point of sale and generates the
' invoices. On load, oCleGrin fills dsGrin, and its table "HHTTFATTURAZIONE" is bound through
' dcGrin to grGrin. The load also sets defaults for new documents and shows one column per store
' taken from oCleGrin.strWhereNegozi. The generate toolbar button runs GeneraFatture, which wraps
' oCleGrin.GeneraFatture in a log session and then reloads and rebinds the grid. Closing the form
' disposes dcGrin and dsGrin.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports SytaVan.CLN__STD

Partial Public Class FRMORGRIN
   Inherits FRM__CHIL

#Region " Codice20"

  Public Overridable Sub FRMORGRIN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      Call InitControls()

      ' When ApriGriglia returns False, the form shows a message and closes before any binding or
      ' column setup happens.
      If oCleGrin.ApriGriglia(dsGrin) = False Then
        oApp.MsgBoxInfo(oApp.Tr(Me, 128534975466065282, "Non ci sono quantità da fatturare con i parametri selezionati." & ChrW(13) & ChrW(10)))
        Me.Close()
        Return
      End If
      dcGrin.DataSource = dsGrin.Tables("HHTTFATTURAZIONE")
      ' AcceptChanges marks the loaded rows as unchanged, so only edits the user makes afterwards
      ' count as changes.
      dsGrin.AcceptChanges()
      grGrin.DataSource = dcGrin

      Dim nRow As Integer
      Dim strError As String
      Dim strArrayNegozi As String()
      Dim StrLocationHHNE As String
      '' TABHHNE
      strError = ""

      If strError <> "" Then
        oApp.MsgBoxErr(strError)
        Me.Close()
        Return
      End If

      lbCodGruppo.Text = NTSCStr(oCleGrin.nGruppo)
      lbDaData.Text = NTSCStr(oCleGrin.dtDaData)
      lbAData.Text = NTSCStr(oCleGrin.dtAData)

      ' New documents default to type "A" with the current year and today's date. Series, price
      ' list and tipobf come from the company settings under BSARSITD/OPZIONI.
      oCleGrin.strTiporkNewDoc = "A"
      oCleGrin.nAnnoNewDoc = Year(Today)
      oCleGrin.strDataNewDoc = NTSCStr(NTSCDate(Today))
      oCleGrin.strSerieNewDoc = NTSCStr(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITD", "OPZIONI", ".", "strSerieNewDoc", " ", " ", " "))
      oCleGrin.nListinoNewDoc = NTSCInt(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITD", "OPZIONI", ".", "nListinoNewDoc", "1", " ", "1"))
      oCleGrin.nTipobfNewDoc = NTSCInt(oMenu.GetSettingBusDitt(DittaCorrente, "BSARSITD", "OPZIONI", ".", "nTipobfNewDoc", "1", " ", "1"))

      GctlSetRoules()

      StrLocationHHNE = ""
      ' All 100 columns tt_n1esist to tt_n100esist are hidden first, so only stores validated
      ' below become visible. This loop covers stores numbered 1 to 100 only.
      For nRow = 1 To 100
        grvGrin.Columns.Item("tt_n" & nRow & "esist").Visible = False
      Next

      ' The store list is comma-separated, so "3,7" gives stores 3 and 7, each converted with
      ' NTSCInt.
      strArrayNegozi = Split(oCleGrin.strWhereNegozi, ",")
      Dim nNegozio As Integer = 0
      Dim nFlagAlternatingBackColor As Integer = 0
      For Each strNegozio As String In strArrayNegozi
        nNegozio = NTSCInt(strNegozio)
        ' ValCodiceDb checks the store code against TABHHNE and fills StrLocationHHNE, which
        ' becomes the column caption. Stores that fail the check stay hidden and do not toggle the
        ' colour flag.
        If oCleGrin.ocldBase.ValCodiceDb(NTSCStr(nNegozio), DittaCorrente, "TABHHNE", "N", StrLocationHHNE, Nothing, "", "", "") = True Then
          grvGrin.Columns("tt_n" & nNegozio & "esist").Visible = True
          grvGrin.Columns("tt_n" & nNegozio & "esist").Caption = StrLocationHHNE
          ' Validated stores alternate pale yellow and white. VisibleIndex is the store number
          ' times 10, so store 3 gets 30 and store 7 gets 70, which orders the columns by store
          ' number.
          If nFlagAlternatingBackColor = 0 Then
            nFlagAlternatingBackColor = 1
            grvGrin.Columns("tt_n" & nNegozio & "esist").AppearanceCell.BackColor = Color.FromArgb(&HFF, &HFF, &HC0)
            grvGrin.Columns("tt_n" & nNegozio & "esist").AppearanceCell.BackColor2 = Color.FromArgb(&HFF, &HFF, &HC0)
            grvGrin.Columns("tt_n" & nNegozio & "esist").VisibleIndex = nNegozio * 10
          Else
            nFlagAlternatingBackColor = 0
            grvGrin.Columns("tt_n" & nNegozio & "esist").AppearanceCell.BackColor = Color.FromArgb(&HFF, &HFF, &HFF)
            grvGrin.Columns("tt_n" & nNegozio & "esist").AppearanceCell.BackColor2 = Color.FromArgb(&HFF, &HFF, &HFF)
            grvGrin.Columns("tt_n" & nNegozio & "esist").VisibleIndex = nNegozio * 10
          End If
        End If
      Next


    Catch ex As Exception
      ' Errors are passed to GestError and the form stays open with whatever setup had completed.
      Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

#End Region

#Region " Codice20"

  Public Overridable Sub FRMORGRIN_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
  End Sub

  Public Overridable Sub FRMORGRIN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    Try
      dcGrin.Dispose()
      If Not dsGrin Is Nothing Then dsGrin.Dispose()
    Catch ex As Exception
      Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

#End Region

#Region " Codice20"

  Public Overridable Sub tlbGuida_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
    Try
      ' Help is opened by simulating the F1 key.
      SendKeys.SendWait("{F1}")
    Catch ex As Exception
      Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub tlbEsci_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
    Try
      Me.Close()
    Catch ex As Exception
      Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

  Public Overridable Sub tlbElabora_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbElabora.ItemClick
    Try
      ' GeneraFatture also returns True when the grid has no current row, so the completion
      ' message appears in that case too.
      If Me.GeneraFatture Then
        oApp.MsgBoxInfo(oApp.Tr(Me, 128608590069062500, "Elaborazione completata."))
      End If
    Catch ex As Exception
      Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Sub

#End Region

#Region " Codice10"

  Public Overridable Function Salva() As Boolean
    Try
      ' A negative Position means there is no current row, so there is nothing to save and the
      ' function reports success.
      If dcGrin.Position < 0 Then Return True

      ValidaLastControl()
      ' Yes checks the grid with GctlControllaOutNotEqual and then saves. No reverts through
      ' Ripristina using the current position and filter. Cancel returns False. Abort falls
      ' through and returns True.
      Select Case oApp.MsgBoxInfoYesNo_DefYes("Salvare le modifiche apportate alla griglia?")
        Case Windows.Forms.DialogResult.Yes
          If GctlControllaOutNotEqual() = False Then Return False
          If oCleGrin.Salva(False) = False Then
            Return False
          End If
        Case Windows.Forms.DialogResult.No
          oCleGrin.Ripristina(dcGrin.Position, dcGrin.Filter)
        Case Windows.Forms.DialogResult.Cancel
          Return False
        Case Windows.Forms.DialogResult.Abort
      End Select
      Return True
    Catch ex As Exception
      ' After an exception the function ends without a Return, so it yields False.
      Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Function

#End Region

#Region " Codice50"

  Public Overridable Function GeneraFatture() As Boolean
    Dim strRetMsg As String = ""
    ' bLogAperto records whether LogStart succeeded, so the Catch block calls LogStop only for a
    ' log that is actually open.
    Dim bLogAperto As Boolean = False
    Try
      If dcGrin.Position < 0 Then Return True

      ValidaLastControl()
      Select Case oApp.MsgBoxInfoYesNo_DefYes("Generare le fatture ai punti vendita con i dati presenti in griglia?")
        Case Windows.Forms.DialogResult.Yes
          Me.Cursor = Cursors.WaitCursor
          If oCleGrin.LogStart("BNORSITD", "GENERA FATTURE PUNTI VENDITA") = False Then
            Me.Cursor = Cursors.Default
            Return False
          End If
          bLogAperto = True
          ' If generation fails, the cursor is restored and the log is closed before returning
          ' False.
          If oCleGrin.GeneraFatture(strRetMsg) = False Then
            Me.Cursor = Cursors.Default
            bLogAperto = False
            oCleGrin.LogStop()
            Return False
          End If
          ' strRetMsg, as filled by oCleGrin.GeneraFatture, is written to the log. The user is
          ' then offered to open the log file in Notepad.
          oCleGrin.LogWrite(strRetMsg, True)
          If oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 129151177987128906, "Esistono dei messaggi nel file di log. Visualizzare il file?")) = Windows.Forms.DialogResult.Yes Then
            NTSProcessStart("notepad", oCleGrin.LogFileName)
          End If
          Me.Cursor = Cursors.Default
          bLogAperto = False
          oCleGrin.LogStop()
          ''
          oCleGrin.ApriGriglia(dsGrin)
          dcGrin.DataSource = dsGrin.Tables("HHTTFATTURAZIONE")
          dsGrin.AcceptChanges()
          grGrin.DataSource = dcGrin
          ''
        Case Windows.Forms.DialogResult.No
          Return False
        Case Windows.Forms.DialogResult.Cancel
          Return False
        Case Windows.Forms.DialogResult.Abort
          Return False
      End Select
      Return True
    Catch ex As Exception
      ' On an exception the wait cursor is reset and the function returns False.
      Me.Cursor = Cursors.Default
      If bLogAperto Then oCleGrin.LogStop()
      Dim strRit As String = GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
    End Try
  End Function

#End Region

End Class
