Imports System.Globalization
Imports DevExpress.XtraGrid.Views.Base

''' <summary>The grid of the forms.</summary>
Public Class NTSGrid
  Inherits DevExpress.XtraGrid.GridControl
End Class

''' <summary>
''' The grid view of the forms: rows added, saved, deleted and restored through the form's BindingSource,
''' with the questions that go with them, and the checks that each column's parameters set.
''' </summary>
Public Class NTSGridView
  Inherits DevExpress.XtraGrid.Views.Grid.GridView

  Public oMenu As CLE__MENU
  Public NTSTitolo As String = ""
  Public NTSAllowInsert As Boolean = True
  Public NTSAllowDelete As Boolean = True
  Private bAllowUpdate As Boolean = True
  Private bEnabled As Boolean = True
  Public NTSMenuContext As ContextMenuStrip

  ''' <summary>Raised before the focus leaves a row with changes; e.Allow = False keeps it there.</summary>
  Public Event NTSBeforeRowUpdate(ByVal sender As Object, ByVal e As RowAllowEventArgs)
  Public Event NTSFocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs)

  Public Sub New()
    AddHandler BeforeLeaveRow, Sub(s, e) RaiseEvent NTSBeforeRowUpdate(Me, e)
    AddHandler FocusedRowChanged, Sub(s, e) RaiseEvent NTSFocusedRowChanged(Me, e)
  End Sub

  Protected Overrides ReadOnly Property HasLeaveRowHandlers As Boolean
    Get
      Return NTSBeforeRowUpdateEvent IsNot Nothing
    End Get
  End Property

  Public Property NTSAllowUpdate As Boolean
    Get
      Return bAllowUpdate
    End Get
    Set(value As Boolean)
      bAllowUpdate = value
      Editable = value AndAlso bEnabled
      For Each col As DevExpress.XtraGrid.Columns.GridColumn In Columns
        col.RefreshReadOnly()
      Next
    End Set
  End Property

  Public Property Enabled As Boolean
    Get
      Return bEnabled
    End Get
    Set(value As Boolean)
      bEnabled = value
      NTSAllowUpdate = bAllowUpdate
    End Set
  End Property

  Protected Overrides Sub Attach(ByVal g As DevExpress.XtraGrid.GridControl)
    MyBase.Attach(g)
    AddHandler g.Table.CellValidating, AddressOf ValidaCella
  End Sub

  ''' <summary>A typed value that its column's parameters refuse is not taken: the user is told why.</summary>
  Private Sub ValidaCella(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
    If Not Table.IsCurrentCellInEditMode Then Return
    Dim col As NTSGridColumn = TryCast(Table.Columns(e.ColumnIndex).Tag, NTSGridColumn)
    If col Is Nothing Then Return
    Dim strMess As String = col.NTSValida(NTSCStr(e.FormattedValue))
    If strMess = "" Then Return
    e.Cancel = True
    Table.CancelEdit()
    If oMenu IsNot Nothing Then oMenu.App.MsgBoxErr(strMess) Else MessageBox.Show(strMess)
  End Sub

  Public Sub NTSSetParam(ByRef Menu As CLE__MENU, ByVal strTitolo As String)
    oMenu = Menu
    NTSTitolo = strTitolo
  End Sub

  ''' <summary>
  ''' Adds a new row (with its default values) at the end and puts the focus on it, once the current row is left as a
  ''' click on another row leaves it (the form asks and saves; a refusal keeps the focus there and adds nothing).
  ''' </summary>
  Public Sub NTSNuovo(Optional ByVal strCampoFocus As String = "")
    If Not NTSAllowInsert Then Return
    Dim dc As BindingSource = TryCast(GridControl.DataSource, BindingSource)
    If dc Is Nothing Then Return
    If Not PostEditor() Then Return
    dc.EndEdit()
    If Not PuoLasciareRiga(FocusedRowHandle) Then Return
    ' The row is in its table before the focus reaches it: the form sees a new row (Added).
    Dim dtrNuova As DataRow = Tabella(dc).NewRow()
    Tabella(dc).Rows.Add(dtrNuova)
    dc.Position = dc.List.Cast(Of DataRowView)().ToList().FindIndex(Function(drv) drv.Row Is dtrNuova)
    FocusedRowHandle = dc.Position
    If strCampoFocus <> "" AndAlso Columns(strCampoFocus) IsNot Nothing Then FocusedColumn = Columns(strCampoFocus)
    Focus()
  End Sub

  ''' <summary>
  ''' Ends the edit of the current row. Abort when there is nothing to save; otherwise the user is asked whether to
  ''' save (bSalvaSenzaChiedere: Yes without asking): Yes: save, No: undo, Cancel: stay.
  ''' </summary>
  Public Function NTSSalvaRigaCorrente(ByVal dc As BindingSource, ByVal bRecordIsChanged As Boolean, ByVal bSalvaSenzaChiedere As Boolean) As DialogResult
    PostEditor()
    dc.EndEdit()
    Dim dtt As DataTable = Tabella(dc)
    If Not bRecordIsChanged AndAlso (dtt Is Nothing OrElse Not dtt.Rows.Cast(Of DataRow)().Any(AddressOf RowDiffers)) Then Return DialogResult.Abort
    If bSalvaSenzaChiedere OrElse (oMenu IsNot Nothing AndAlso oMenu.App.Batch) Then Return DialogResult.Yes
    Return MessageBox.Show(oMenu.App.Tr(Me, 639329195981300000, "Salvare le modifiche apportate?"), NTSTitolo, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
  End Function

  ''' <summary>Deletes the current row, after asking (bChiedi). True when it was deleted.</summary>
  Public Function NTSDeleteRigaCorrente(ByVal dc As BindingSource, ByVal bChiedi As Boolean, Optional ByRef dtrCancellata As DataRow = Nothing) As Boolean
    If Not NTSAllowDelete OrElse dc.Current Is Nothing Then Return False
    If bChiedi AndAlso oMenu IsNot Nothing AndAlso oMenu.App.MsgBoxInfoYesNo_DefNo(oMenu.App.Tr(Me, 639329195982862500, "Cancellare la riga corrente?")) <> DialogResult.Yes Then Return False
    dtrCancellata = CType(dc.Current, DataRowView).Row
    dc.RemoveCurrent()
    Return True
  End Function

  ''' <summary>Asks (bChiedi) whether to undo the changes of the current row; True to go on and undo them.</summary>
  Public Function NTSRipristinaRigaCorrenteBefore(ByVal dc As BindingSource, ByVal bChiedi As Boolean) As Boolean
    If dc.Current Is Nothing Then Return False
    If bChiedi AndAlso oMenu IsNot Nothing AndAlso oMenu.App.MsgBoxInfoYesNo_DefNo(oMenu.App.Tr(Me, 639329195984425000, "Annullare le modifiche della riga corrente?")) <> DialogResult.Yes Then Return False
    Table.CancelEdit()
    dc.CancelEdit()
    Return True
  End Function

  Public Sub NTSRipristinaRigaCorrenteAfter()
    Table.Refresh()
  End Sub

  Public Function NTSGetCurrentDataRow() As DataRow
    Return GetFocusedDataRow()
  End Function

  Private Function Tabella(ByVal dc As BindingSource) As DataTable
    If TypeOf dc.DataSource Is DataTable Then Return CType(dc.DataSource, DataTable)
    If TypeOf dc.DataSource Is DataView Then Return CType(dc.DataSource, DataView).Table
    If TypeOf dc.DataSource Is DataSet AndAlso dc.DataMember <> "" Then Return CType(dc.DataSource, DataSet).Tables(dc.DataMember)
    Return Nothing
  End Function

End Class

''' <summary>A column of the grid, with what it takes: text up to a length, numbers in a range, a code to look up.</summary>
Public Class NTSGridColumn
  Inherits DevExpress.XtraGrid.Columns.GridColumn

  Public Property NTSRepositoryComboBox As Object
  Public NTSRepositoryItemCheck As Object
  Public NTSRepositoryItemMemo As Object
  Public NTSRepositoryItemText As Object
  Public NTSTipo As String = ""
  Public NTSMaxLen As Integer
  Public NTSAllowEmpty As Boolean = True
  Public NTSFormato As String = ""
  Public NTSMin As Decimal
  Public NTSMax As Decimal
  Public NTSZoom As String = ""
  Public NTSTabe As Integer
  Private dttCombo As DataTable
  Private strComboDisplay As String = ""
  Private strComboValue As String = ""
  Private bEnabled As Boolean = True

  ''' <summary>Whether the column takes typing; set at run time, it takes effect in the grid at once.</summary>
  Public Property Enabled As Boolean
    Get
      Return bEnabled
    End Get
    Set(value As Boolean)
      bEnabled = value
      RefreshReadOnly()
    End Set
  End Property

  Protected Overrides ReadOnly Property AllowsEdit As Boolean
    Get
      Return MyBase.AllowsEdit AndAlso bEnabled
    End Get
  End Property

  ''' <summary>A numeric column: format, digits of the integer part and, where given, its range.</summary>
  Public Sub NTSSetParamNUM(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal strFormato As String, ByVal nCifre As Integer,
                            Optional ByVal dMin As Decimal = Decimal.MinValue, Optional ByVal dMax As Decimal = Decimal.MaxValue)
    Caption = strCaption
    NTSTipo = "NUM"
    NTSFormato = strFormato
    NTSMaxLen = nCifre
    Dim dLimite As Decimal = CDec(Math.Pow(10, nCifre)) - 1
    NTSMax = If(dMax = Decimal.MaxValue, dLimite, dMax)
    NTSMin = If(dMin = Decimal.MinValue, -dLimite, dMin)
    If TableColumn IsNot Nothing Then TableColumn.DefaultCellStyle.Format = strFormato
  End Sub

  ''' <summary>A text column of at most nMaxLen characters; bAllowEmpty says whether it may stay empty.</summary>
  Public Sub NTSSetParamSTR(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal nMaxLen As Integer, ByVal bAllowEmpty As Boolean)
    Caption = strCaption
    NTSTipo = "STR"
    NTSMaxLen = nMaxLen
    NTSAllowEmpty = bAllowEmpty
  End Sub

  Public Sub NTSSetParamZoom(ByVal strZoom As String)
    NTSZoom = strZoom
  End Sub

  ''' <summary>A numeric code of the table number nTabe (NTSZOOM.TabelleZoom), which the zoom lists.</summary>
  Public Sub NTSSetParamNUMTabe(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal nTabe As Integer)
    NTSSetParamNUM(Menu, strCaption, "0", 9)
    NTSTabe = nTabe
  End Sub

  ''' <summary>A text code of the table number nTabe (NTSZOOM.TabelleZoom), which the zoom lists.</summary>
  Public Sub NTSSetParamSTRTabe(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal nTabe As Integer, ByVal bAllowEmpty As Boolean)
    NTSSetParamSTR(Menu, strCaption, 0, bAllowEmpty)
    NTSTabe = nTabe
  End Sub

  ''' <summary>A column that shows the strDisplay of the rows of dtt and stores their strValue.</summary>
  Public Sub NTSSetParamCMB(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal dtt As DataTable, ByVal strDisplay As String, ByVal strValue As String)
    Caption = strCaption
    NTSTipo = "CMB"
    dttCombo = dtt
    strComboDisplay = strDisplay
    strComboValue = strValue
  End Sub

  ''' <summary>The table that this column's zoom lists, or "" when it has none.</summary>
  Public Function NTSTabellaZoom() As String
    If NTSZoom.ToUpperInvariant().StartsWith("ZOOM") Then Return NTSZoom.Substring(4)
    If Global.SytaVan.NTSZOOM.TabelleZoom.ContainsKey(NTSTabe) Then Return Global.SytaVan.NTSZOOM.TabelleZoom(NTSTabe)
    Return ""
  End Function

  ''' <summary>Why a typed value is refused, or "" when it is taken.</summary>
  Public Function NTSValida(ByVal strValore As String) As String
    Select Case NTSTipo
      Case "STR"
        If NTSMaxLen > 0 AndAlso strValore.Length > NTSMaxLen Then Return Caption & ": al massimo " & NTSMaxLen & " caratteri"
        If Not NTSAllowEmpty AndAlso strValore.Trim() = "" Then Return Caption & ": il valore è obbligatorio"
      Case "NUM"
        Dim d As Decimal
        If strValore.Trim() = "" Then Return ""
        If Not Decimal.TryParse(strValore, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return Caption & ": il valore deve essere un numero"
        If d < NTSMin OrElse d > NTSMax Then Return Caption & ": il valore deve essere compreso tra " & NTSMin & " e " & NTSMax
    End Select
    Return ""
  End Function

  Public Overrides Function CreateTableColumn() As DataGridViewColumn
    Dim col As DataGridViewColumn
    If NTSTipo = "CMB" Then
      col = CreateComboColumn(dttCombo, strComboDisplay, strComboValue)
    Else
      col = MyBase.CreateTableColumn()
    End If
    If NTSFormato <> "" Then col.DefaultCellStyle.Format = NTSFormato
    If NTSTipo = "NUM" Then col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    Return col
  End Function

End Class
