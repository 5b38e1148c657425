''' <summary>
''' The order entity: an order's head (TESTA, dttET: the columns of testord, et_ for td_) and rows (CORPO, dttEC:
''' the columns of movord, ec_ for mo_), opened by its key, filled by its caller and written by SalvaOrdine under
''' the number that the numbering gives (LegNuma), or under the head's own where it was picked by hand.
''' </summary>
Public Class CLEORGSOR
  Inherits CLE__BASE

  Public dttET As DataTable
  Public dttEC As DataTable
  ''' <summary>The rows' other tables (amounts, sizes, activities, resources): kept empty, no order here has them.</summary>
  Public dttECIMP As DataTable
  Public dttECTC As DataTable
  Public dttECIMPTC As DataTable
  Public dttATTIVIT As DataTable
  Public dttASSRIS As DataTable

  Public bNew As Boolean
  Public bHasChangesET As Boolean
  ''' <summary>The order's number was picked by its caller rather than given by the numbering.</summary>
  Public bProgrCambiato As Boolean
  Public bInApriDocSilent As Boolean
  Public bInCreaDocDaGnor As Boolean
  Public bInDuplicadoc As Boolean
  Public bSaltaAfterInsert As Boolean
  Public bModuloCRM As Boolean
  Public bIsCRMUser As Boolean

  ''' <summary>Ready to open orders: the data layer is CLD__BASE itself.</summary>
  Public Overridable Function InitExt() As Boolean
    ResetVar()
    Return True
  End Function

  ''' <summary>Back to the state of no order being made.</summary>
  Public Overridable Sub ResetVar()
    bNew = False
    bHasChangesET = False
    bProgrCambiato = False
    bInCreaDocDaGnor = False
    bInDuplicadoc = False
    bSaltaAfterInsert = False
  End Sub

  ''' <summary>A database column's name in the entity's tables (td_numord: et_numdoc, td_x: et_x, mo_numord: ec_numdoc, mo_x: ec_x).</summary>
  Private Shared Function NomeEntity(ByVal strColonna As String) As String
    Select Case strColonna
      Case "td_numord" : Return "et_numdoc"
      Case "mo_numord" : Return "ec_numdoc"
    End Select
    If strColonna.StartsWith("td_") Then Return "et_" & strColonna.Substring(3)
    If strColonna.StartsWith("mo_") Then Return "ec_" & strColonna.Substring(3)
    Return strColonna
  End Function

  ''' <summary>An entity column's name in the database (the other way of NomeEntity).</summary>
  Private Shared Function NomeDb(ByVal strColonna As String) As String
    Select Case strColonna
      Case "et_numdoc" : Return "td_numord"
      Case "ec_numdoc" : Return "mo_numord"
    End Select
    If strColonna.StartsWith("et_") Then Return "td_" & strColonna.Substring(3)
    If strColonna.StartsWith("ec_") Then Return "mo_" & strColonna.Substring(3)
    Return strColonna
  End Function

  ''' <summary>
  ''' Opens order strTipork nAnno/strSerie number lNumdoc of strDitta into ds (TESTA, CORPO and the rows' other
  ''' tables), which becomes dsShared: a head in TESTA means the order exists. bX: the callers' flag, not used here.
  ''' </summary>
  Public Overridable Function ApriOrdine(ByVal strDitta As String, ByVal bX As Boolean, ByVal strTipork As String, ByVal nAnno As Integer,
                                         ByVal strSerie As String, ByVal lNumdoc As Integer, ByRef ds As DataSet) As Boolean
    strDittaCorrente = strDitta
    ds = New DataSet
    Dim oParam As New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@tipo", strTipork}, {"@anno", nAnno}, {"@serie", strSerie}, {"@numero", lNumdoc}}
    ocldBase.OpenRecordset("SELECT * FROM testord WHERE codditt = @ditta AND td_tipork = @tipo AND td_anno = @anno AND td_serie = @serie AND td_numord = @numero",
                           CLE__APP.DBTIPO.DBAZI, "testord", ds, oParam)
    ocldBase.OpenRecordset("SELECT * FROM movord WHERE codditt = @ditta AND mo_tipork = @tipo AND mo_anno = @anno AND mo_serie = @serie AND mo_numord = @numero ORDER BY mo_riga",
                           CLE__APP.DBTIPO.DBAZI, "movord", ds, oParam)
    For Each strTabella As String In {"testord", "movord"}
      ocldBase.SetTableDefaultValueFromDB(strTabella, ds)
      Dim dtt As DataTable = ds.Tables(strTabella)
      For Each col As DataColumn In dtt.Columns
        col.ColumnName = NomeEntity(col.ColumnName)
      Next
      dtt.Columns("codditt").DefaultValue = strDitta
      dtt.TableName = If(strTabella = "testord", "TESTA", "CORPO")
    Next
    For Each strTabella As String In {"CORPOIMP", "ATTIVIT", "ASSRIS"}
      ds.Tables.Add(strTabella)
    Next
    dsShared = ds
    dttET = ds.Tables("TESTA")
    dttEC = ds.Tables("CORPO")
    dttECIMP = ds.Tables("CORPOIMP")
    dttATTIVIT = ds.Tables("ATTIVIT")
    dttASSRIS = ds.Tables("ASSRIS")
    Return True
  End Function

  ''' <summary>Whether the head can make an order: its recipient is an account of ANAGRA. Otherwise the reason is told.</summary>
  Public Overridable Function OkTestata() As Boolean
    Dim dtrT As DataRow = dttET.Rows(0)
    If Not ocldBase.ValCodiceDb(NTSCStr(dtrT!et_conto), strDittaCorrente, "ANAGRA", "N") Then
      ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Conto |" & NTSCStr(dtrT!et_conto) & "| inesistente")))
      Return False
    End If
    Return True
  End Function

  ''' <summary>Gives a row the key of its order (the head's) and the next row number.</summary>
  Public Overridable Sub SettaValoriRiga(ByVal dtrEC As DataRow)
    Dim dtrT As DataRow = dttET.Rows(0)
    dtrEC!codditt = dtrT!codditt
    dtrEC!ec_tipork = dtrT!et_tipork
    dtrEC!ec_anno = dtrT!et_anno
    dtrEC!ec_serie = dtrT!et_serie
    dtrEC!ec_numdoc = dtrT!et_numdoc
    dtrEC!ec_riga = dttEC.Rows.IndexOf(dtrEC) + 1
  End Sub

  ''' <summary>Confirms row nRow of the order (its edit ended), handing it back in dtrSalva. bUvm: the callers' flag, not used here.</summary>
  Public Overridable Function RecordSalva(ByVal nRow As Integer, ByVal bUvm As Boolean, ByRef dtrSalva As DataRow) As Boolean
    dtrSalva = dttEC.Rows(nRow)
    dtrSalva.EndEdit()
    bHasChanges = True
    Return True
  End Function

  ''' <summary>
  ''' Writes the new order: its head into testord and its rows into movord, under the number that the numbering
  ''' gives (LegNuma) unless it was picked by hand (bProgrCambiato), and notes the number as taken (AggNuma).
  ''' strModo: the callers' "N", no step after the writing.
  ''' </summary>
  Public Overridable Function SalvaOrdine(ByVal strModo As String) As Boolean
    Dim dtrT As DataRow = dttET.Rows(0)
    Dim lNumdoc As Integer = NTSCInt(dtrT!et_numdoc)
    If Not bProgrCambiato Then lNumdoc = ocldBase.LegNuma(strDittaCorrente, NTSCStr(dtrT!et_tipork), NTSCStr(dtrT!et_serie), NTSCInt(dtrT!et_anno), False)
    lNumdoc = ocldBase.AggNuma(strDittaCorrente, NTSCStr(dtrT!et_tipork), NTSCStr(dtrT!et_serie), NTSCInt(dtrT!et_anno), lNumdoc, True, False, "", Nothing)
    dtrT!et_numdoc = lNumdoc
    For Each dtrEC As DataRow In dttEC.Rows
      dtrEC!ec_numdoc = lNumdoc
    Next
    Scrivi("testord", dttET)
    Scrivi("movord", dttEC)
    dsShared.AcceptChanges()
    bNew = False
    bHasChangesET = False
    bHasChanges = False
    Return True
  End Function

  ''' <summary>Inserts the rows of dtt into the database table strTabella, each value as a parameter.</summary>
  Private Sub Scrivi(ByVal strTabella As String, ByVal dtt As DataTable)
    Dim dtcColonne As DataColumn() = dtt.Columns.Cast(Of DataColumn).ToArray()
    Dim strSQL As String = "INSERT INTO " & strTabella & " (" & String.Join(", ", dtcColonne.Select(Function(c) NomeDb(c.ColumnName))) & ") VALUES (" &
                           String.Join(", ", dtcColonne.Select(Function(c, i) "@p" & i)) & ")"
    For Each dtr As DataRow In dtt.Rows
      Dim oParam As New Dictionary(Of String, Object)
      For i As Integer = 0 To dtcColonne.Length - 1
        oParam.Add("@p" & i, dtr(dtcColonne(i)))
      Next
      ocldBase.Execute(strSQL, CLE__APP.DBTIPO.DBAZI, oParam)
    Next
  End Sub

End Class
