''' <summary>
''' The zoom: a window that lists the company's codes and descriptions of a table, for the user to choose
''' one (Enter or a double click); Esc leaves the value as it was.
''' </summary>
Partial Public Class NTSZOOM

  ''' <summary>The value going into the zoom, and the chosen one coming out.</summary>
  Public Shared strIn As String = ""
  Public Shared oApp As CLE__APP

  ''' <summary>The tables that the controls name by number (NTSSetParamTabe, NTSSetParamNUMTabe, NTSSetParamSTRTabe).</summary>
  Public Shared ReadOnly TabelleZoom As New Dictionary(Of Integer, String) From {{4, "ANAGRA"}, {173, "TABGMER"}, {200, "TABMAGA"}}

  ''' <summary>
  ''' Opens the zoom strZoom (ZOOM + the table's name) on the company's rows; the chosen code goes into strIn and
  ''' oParam.strOut. Without the list (oParam.bVisGriglia False) it is the selection of the articles: strOut gets
  ''' the conditions the user set.
  ''' </summary>
  Public Shared Sub ZoomStrIn(ByVal strZoom As String, ByVal strDitta As String, ByRef oParam As CLE__PATB)
    Dim strTabella As String = If(strZoom.ToUpperInvariant().StartsWith("ZOOM"), strZoom.Substring(4), strZoom)
    If oParam IsNot Nothing AndAlso Not oParam.bVisGriglia Then
      Dim strFiltro As String = SelezionaArticoli()
      If strFiltro IsNot Nothing Then oParam.strOut = strFiltro
      Return
    End If
    Dim strScelto As String = Scegli(strTabella, strDitta, strIn)
    If strScelto Is Nothing Then Return
    strIn = strScelto
    If oParam IsNot Nothing Then oParam.strOut = strScelto
  End Sub

  ''' <summary>Shows the codes of strTabella; the chosen code, or Nothing when the user leaves with Esc.</summary>
  Public Shared Function Scegli(ByVal strTabella As String, ByVal strDitta As String, ByVal strAttuale As String) As String
    Dim cld As New CLD__BASE
    cld.Init(oApp)
    Dim strCampi As String() = CLD__BASE.CampiCodice(strTabella)
    Dim dtt As DataTable = cld.OpenRecordset("SELECT " & strCampi(1) & " AS codice, " & strCampi(2) & " AS descrizione FROM " & strCampi(0) & " WHERE codditt = @ditta ORDER BY 1",
                                             CLE__APP.DBTIPO.DBAZI, strTabella, Nothing, New Dictionary(Of String, Object) From {{"@ditta", strDitta}}).Tables(strTabella)
    Using frm As New Form With {.Text = "Zoom " & strTabella, .Name = "NTSZOOM", .Size = New Size(420, 360), .StartPosition = FormStartPosition.CenterParent, .KeyPreview = True}
      Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                                         .MultiSelect = False, .DataSource = dtt, .RowHeadersVisible = False, .Name = "grZoom"}
      frm.Controls.Add(grid)
      AddHandler frm.Shown, Sub()
                              For Each r As DataGridViewRow In grid.Rows
                                If NTSCStr(r.Cells(0).Value) = strAttuale Then grid.CurrentCell = r.Cells(0)
                              Next
                            End Sub
      AddHandler grid.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then frm.DialogResult = DialogResult.OK
      AddHandler frm.KeyDown, Sub(s, e)
                                If e.KeyCode = Keys.Enter Then frm.DialogResult = DialogResult.OK : e.Handled = True
                                If e.KeyCode = Keys.Escape Then frm.DialogResult = DialogResult.Cancel : e.Handled = True
                              End Sub
      If frm.ShowDialog() <> DialogResult.OK OrElse grid.CurrentRow Is Nothing Then Return Nothing
      Return NTSCStr(grid.CurrentRow.Cells(0).Value)
    End Using
  End Function

  ''' <summary>The zoom of a date: the date, set with the arrows or typed; the chosen one as text, Nothing on Esc.</summary>
  Public Shared Function ScegliData(ByVal strAttuale As String) As String
    Dim d As Date
    If Not Date.TryParse(strAttuale, d) Then d = Today
    Using frm As New Form With {.Text = "Zoom data", .Name = "NTSZOOMDATA", .Size = New Size(240, 90), .StartPosition = FormStartPosition.CenterParent, .KeyPreview = True}
      Dim dtp As New DateTimePicker With {.Name = "dtpData", .Format = DateTimePickerFormat.Short, .ShowUpDown = True, .Value = d, .Dock = DockStyle.Top}
      frm.Controls.Add(dtp)
      AddHandler frm.KeyDown, Sub(s, e)
                                If e.KeyCode = Keys.Enter Then frm.DialogResult = DialogResult.OK : e.Handled = True
                                If e.KeyCode = Keys.Escape Then frm.DialogResult = DialogResult.Cancel : e.Handled = True
                              End Sub
      If frm.ShowDialog() <> DialogResult.OK Then Return Nothing
      Return dtp.Value.ToShortDateString()
    End Using
  End Function

End Class
