Partial Public Class NTSZOOM

  ''' <summary>
  ''' The selection of the articles: the user sets the code from/to, a part of the description and the goods group.
  ''' Confirmed, it hands back their conditions on artico joined by "§" (from the first code, where no other is
  ''' set); Nothing when the user leaves with Esc.
  ''' </summary>
  Public Shared Function SelezionaArticoli() As String
    ' Using disposes the dialog and its controls once the values have been read; AutoSize with
    ' GrowAndShrink sizes the window to fit the panel.
    Using frm As New Form With {.Text = "Selezione articoli", .Name = "NTSZOOMSEL", .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False,
                                .MaximizeBox = False, .StartPosition = FormStartPosition.CenterParent, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink}
      ' The panel has two columns, so each label and its box fill one row, and the two buttons
      ' fill the last row.
      Dim oPannello As New TableLayoutPanel With {.ColumnCount = 2, .AutoSize = True, .Dock = DockStyle.Fill, .Padding = New Padding(8)}
      Dim edCodartDa As New TextBox With {.Name = "edCodartDa", .Width = 200, .MaxLength = CodartMaxLen}
      Dim edCodartA As New TextBox With {.Name = "edCodartA", .Width = 200, .MaxLength = CodartMaxLen}
      Dim edDescr As New TextBox With {.Name = "edDescr", .Width = 200}
      ' The group box takes only digits, the sign and the decimal separator as typed.
      Dim edGruppo As New NTSTextBoxNum With {.Name = "edGruppo", .Width = 60}
      For Each oRiga As Control() In {New Control() {New Label With {.Text = "Da codice articolo", .AutoSize = True}, edCodartDa},
                                  New Control() {New Label With {.Text = "A codice articolo", .AutoSize = True}, edCodartA},
                                  New Control() {New Label With {.Text = "Descrizione contiene", .AutoSize = True}, edDescr},
                                  New Control() {New Label With {.Text = "Gruppo merceologico", .AutoSize = True}, edGruppo}}
        oPannello.Controls.AddRange(oRiga)
      Next
      Dim cmdOk As New Button With {.Name = "cmdOk", .Text = "Conferma", .DialogResult = DialogResult.OK}
      Dim cmdAnnulla As New Button With {.Name = "cmdAnnulla", .Text = "Annulla", .DialogResult = DialogResult.Cancel}
      oPannello.Controls.Add(cmdOk)
      oPannello.Controls.Add(cmdAnnulla)
      frm.Controls.Add(oPannello)
      ' Enter presses Conferma and Esc presses Annulla; each button's DialogResult closes the
      ' dialog.
      frm.AcceptButton = cmdOk
      frm.CancelButton = cmdAnnulla
      ' Annulla, Esc or closing the window returns Nothing, and ZoomStrIn then leaves
      ' oParam.strOut as it was.
      If frm.ShowDialog() <> DialogResult.OK Then Return Nothing
      ' The from-code condition is always added, even when its box is empty, so the result always
      ' holds at least one condition.
      Dim strCondizioni As New List(Of String) From {"ar_codart >= " & CStrSQL(edCodartDa.Text.Trim())}
      If edCodartA.Text.Trim() <> "" Then strCondizioni.Add("ar_codart <= " & CStrSQL(edCodartA.Text.Trim()))
      If edDescr.Text.Trim() <> "" Then strCondizioni.Add("ar_descr LIKE " & CStrSQL("%" & edDescr.Text.Trim() & "%"))
      If edGruppo.Text.Trim() <> "" Then strCondizioni.Add("ar_gruppo = " & NTSCInt(edGruppo.Text))
      ' Conditions keep the order of the boxes: with only the from code and the description set,
      ' the result is the code condition, "§", then the description condition.
      Return String.Join("§", strCondizioni)
    End Using
  End Function

End Class
