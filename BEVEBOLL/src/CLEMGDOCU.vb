''' <summary>
''' The entity of the warehouse documents: opens a document (its head in TESTMAG, its rows in MOVMAG) into
''' dsShared ("TESTA", "CORPO") and works on it in dttET (the head) and dttEC (the rows), which hold the same
''' columns named et_… and ec_… instead of tm_… and mm_…; SalvaDocumento writes them back.
''' </summary>
Partial Public Class CLEMGDOCU
  Inherits CLE__BASE

  ''' <summary>The CRM features of the documents and whether the operator uses them: none without a licence (InitExt).</summary>
  Public bModuloCRM As Boolean
  Public bIsCRMUser As Boolean
  ''' <summary>
  ''' How the caller works on the document: without a user (bInApriDocSilent), from an order generation
  ''' (bInCreaDocDaGnor), as a copy (bInDuplicadoc). Held as the callers set them: nothing here asks or copies.
  ''' </summary>
  Public bInApriDocSilent As Boolean
  Public bInCreaDocDaGnor As Boolean
  Public bInDuplicadoc As Boolean
  ''' <summary>The document is a new one: SalvaDocumento gives it its number and writes it as new.</summary>
  Public bNew As Boolean
  ''' <summary>The head has changes to write.</summary>
  Public bHasChangesET As Boolean
  ''' <summary>New rows take no values from the head as they are added: the caller fills them.</summary>
  Public bSaltaAfterInsert As Boolean
  ''' <summary>The number was chosen by the caller, not taken from the numbering counter.</summary>
  Public bProgrCambiato As Boolean

  ''' <summary>The head (one row) and the rows of the open document.</summary>
  Public dttET As DataTable
  Public dttEC As DataTable
  ''' <summary>The rows' commitments; none for the documents made here.</summary>
  Public dttECIMP As DataTable
  ''' <summary>The rows by size and colour and their commitments: made only where the document has them.</summary>
  Public dttECTC As DataTable
  Public dttECIMPTC As DataTable
  ''' <summary>The serial numbers of the rows.</summary>
  Public dttMOVMATR As DataTable

  ''' <summary>Prepares the entity for its documents: the CRM features as the licence gives them (none), empty head and rows.</summary>
  Public Overridable Function InitExt() As Boolean
    bModuloCRM = False
    bIsCRMUser = False
    Dim ds As DataSet = Nothing
    Return ApriDoc(strDittaCorrente, True, " ", 0, " ", 0, ds)
  End Function

  ''' <summary>
  ''' Opens the document of type strTipork, year nAnno, series strSerie, number lNumdoc into ds and dsShared (TESTA
  ''' and CORPO; empty where there is no such document) and into dttET and dttEC. With bNuovo nothing is read: the
  ''' tables are made empty for a new document.
  ''' </summary>
  Public Overridable Function ApriDoc(ByVal strDitta As String, ByVal bNuovo As Boolean, ByVal strTipork As String, ByVal nAnno As Integer,
                                      ByVal strSerie As String, ByVal lNumdoc As Integer, ByRef ds As DataSet) As Boolean
    Try
      strDittaCorrente = strDitta
      Dim oPar As New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@tipork", strTipork}, {"@anno", nAnno}, {"@serie", strSerie},
                                                          {"@numdoc", lNumdoc}, {"@leggi", If(bNuovo, 0, 1)}}
      ds = New DataSet
      ocldBase.OpenRecordset("SELECT * FROM testmag WHERE codditt = @ditta AND tm_tipork = @tipork AND tm_anno = @anno AND tm_serie = @serie AND tm_numdoc = @numdoc AND @leggi = 1",
                             CLE__APP.DBTIPO.DBAZI, "testmag", ds, oPar)
      ocldBase.OpenRecordset("SELECT * FROM movmag WHERE codditt = @ditta AND mm_tipork = @tipork AND mm_anno = @anno AND mm_serie = @serie AND mm_numdoc = @numdoc AND @leggi = 1 ORDER BY mm_riga",
                             CLE__APP.DBTIPO.DBAZI, "movmag", ds, oPar)
      ocldBase.SetTableDefaultValueFromDB("testmag", ds)
      ocldBase.SetTableDefaultValueFromDB("movmag", ds)
      ds.Tables("testmag").Columns("codditt").DefaultValue = strDitta
      ds.Tables("movmag").Columns("codditt").DefaultValue = strDitta
      ds.Tables("testmag").TableName = "TESTA"
      ds.Tables("movmag").TableName = "CORPO"
      dsShared = ds
      dttET = Lavoro(ds.Tables("TESTA"), "tm_", "et_", "ET")
      dttEC = Lavoro(ds.Tables("CORPO"), "mm_", "ec_", "EC")
      AddHandler dttEC.TableNewRow, AddressOf AfterInsertEC
      dttECIMP = New DataTable("ECIMP")
      bNew = bNuovo
      bHasChangesET = False
      Return True
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
      Return False
    End Try
  End Function

  ''' <summary>A working copy of a document table, with its columns' prefix strDa turned into strA and no constraints, rows included.</summary>
  Private Function Lavoro(ByVal dtt As DataTable, ByVal strDa As String, ByVal strA As String, ByVal strNome As String) As DataTable
    Dim dttL As DataTable = dtt.Clone()
    dttL.TableName = strNome
    dttL.PrimaryKey = Nothing
    dttL.Constraints.Clear()
    For Each col As DataColumn In dttL.Columns
      col.AllowDBNull = True
      col.ReadOnly = False
      col.AutoIncrement = False
      If col.ColumnName.StartsWith(strDa) Then col.ColumnName = strA & col.ColumnName.Substring(strDa.Length)
    Next
    For Each dtr As DataRow In dtt.Rows
      dttL.Rows.Add(dtr.ItemArray)
    Next
    dttL.AcceptChanges()
    Return dttL
  End Function

  ''' <summary>A new row takes the warehouses of the head, unless bSaltaAfterInsert says the caller fills them.</summary>
  Private Sub AfterInsertEC(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
    If bSaltaAfterInsert OrElse dttET.Rows.Count = 0 Then Return
    e.Row!ec_magaz = dttET.Rows(0)!et_magaz
    e.Row!ec_magaz2 = dttET.Rows(0)!et_magaz2
  End Sub

  ''' <summary>Puts the entity back to no document being made: not new, no changes, the number from the counter.</summary>
  Public Overridable Sub ResetVar()
    bNew = False
    bHasChangesET = False
    bInCreaDocDaGnor = False
    bInDuplicadoc = False
    bSaltaAfterInsert = False
    bProgrCambiato = False
  End Sub

  ''' <summary>Checks the head before the rows go in: a type, a year, a number and a date. False, told through RemoteEvent, when one is missing.</summary>
  Public Overridable Function OkTestata() As Boolean
    Dim dtr As DataRow = dttET.Rows(0)
    Dim strErr As String = ""
    If NTSCStr(dtr!et_tipork).Trim() = "" Then
      strErr = oApp.Tr(Me, 0, "Tipo documento non indicato")
    ElseIf NTSCInt(dtr!et_anno) = 0 OrElse NTSCInt(dtr!et_numdoc) <= 0 Then
      strErr = oApp.Tr(Me, 0, "Anno o numero del documento non indicati")
    ElseIf IsDBNull(dtr!et_datdoc) Then
      strErr = oApp.Tr(Me, 0, "Data del documento non indicata")
    End If
    If strErr = "" Then Return True
    ThrowRemoteEvent(New NTSEventArgs("", strErr))
    Return False
  End Function

  ''' <summary>Completes a row from the head: the company, the document's key and the row's number.</summary>
  Public Overridable Sub SettaValoriRiga(ByVal dtr As DataRow)
    With dttET.Rows(0)
      dtr!codditt = .Item("codditt")
      dtr!ec_tipork = .Item("et_tipork")
      dtr!ec_anno = .Item("et_anno")
      dtr!ec_serie = .Item("et_serie")
      dtr!ec_numdoc = .Item("et_numdoc")
    End With
    If NTSCInt(dtr!ec_riga) = 0 Then
      dtr!ec_riga = dttEC.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).Select(Function(r) NTSCInt(r!ec_riga)).DefaultIfEmpty(0).Max() + 1
    End If
  End Sub

  ''' <summary>
  ''' Takes row nRow of dttEC into the document after checking it: an article of the company. The row
  ''' goes back in dtrSalva. False, told through RemoteEvent, when it does not pass. bUvm is taken as the callers
  ''' give it: no unit conversion applies here.
  ''' </summary>
  Public Overridable Function RecordSalva(ByVal nRow As Integer, ByVal bUvm As Boolean, ByRef dtrSalva As DataRow) As Boolean
    Dim dtr As DataRow = dttEC.Rows(nRow)
    If Not ocldBase.ValCodiceDb(NTSCStr(dtr!ec_codart), strDittaCorrente, "ARTICO", "S") Then
      ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Articolo |" & NTSCStr(dtr!ec_codart) & "| inesistente")))
      Return False
    End If
    If NTSCInt(dtr!ec_riga) = 0 Then SettaValoriRiga(dtr)
    dtrSalva = dtr
    Return True
  End Function

  ''' <summary>
  ''' Writes the document: the rows' values and the totals worked out (CalcolaTotali), its head (when new or changed) into
  ''' TESTMAG and its rows into MOVMAG. A new one takes the
  ''' number that LegNuma gives (or, with bProgrCambiato, the one chosen) and moves the numbering counter on. With
  ''' strAvvisa "S" a message tells that it was saved.
  ''' </summary>
  Public Overridable Function SalvaDocumento(ByVal strAvvisa As String) As Boolean
    Try
      If dttET.Rows.Count = 0 Then Return False
      Dim dtrET As DataRow = dttET.Rows(0)
      CalcolaTotali()
      Dim strTipork As String = NTSCStr(dtrET!et_tipork)
      Dim nAnno As Integer = NTSCInt(dtrET!et_anno)
      Dim strSerie As String = NTSCStr(dtrET!et_serie)
      If bNew AndAlso Not bProgrCambiato Then dtrET!et_numdoc = ocldBase.LegNuma(strDittaCorrente, strTipork, strSerie, nAnno, False)

      Dim dttTesta As DataTable = dsShared.Tables("TESTA")
      Dim dttCorpo As DataTable = dsShared.Tables("CORPO")
      If bNew OrElse bHasChangesET Then
        Dim dtrTM As DataRow = If(dttTesta.Rows.Count = 0, dttTesta.NewRow(), dttTesta.Rows(0))
        Copia(dtrET, dtrTM, "et_", "tm_")
        dtrTM!codditt = strDittaCorrente
        If dtrTM.RowState = DataRowState.Detached Then dttTesta.Rows.Add(dtrTM)
      End If
      For Each dtr As DataRow In dttCorpo.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
        dtr.Delete()
      Next
      For Each dtrEC As DataRow In dttEC.Rows
        If dtrEC.RowState = DataRowState.Deleted Then Continue For
        SettaValoriRiga(dtrEC)
        Dim dtrMM As DataRow = dttCorpo.NewRow()
        Copia(dtrEC, dtrMM, "ec_", "mm_")
        dtrMM!codditt = strDittaCorrente
        dttCorpo.Rows.Add(dtrMM)
      Next

      If Not ocldBase.ScriviTabellaSemplice(strDittaCorrente, "testmag", dttTesta, "0", "", "") Then Return False
      If Not ocldBase.ScriviTabellaSemplice(strDittaCorrente, "movmag", dttCorpo, "0", "", "") Then Return False
      If bNew Then ocldBase.AggNuma(strDittaCorrente, strTipork, strSerie, nAnno, NTSCInt(dtrET!et_numdoc), True)
      dsShared.AcceptChanges()
      dttET.AcceptChanges()
      dttEC.AcceptChanges()
      bNew = False
      bHasChangesET = False
      If strAvvisa = "S" Then ThrowRemoteEvent(New NTSEventArgs("MSG_INFO", oApp.Tr(Me, 0, "Documento salvato")))
      Return True
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
      Return False
    End Try
  End Function

  ''' <summary>Copies the values of a working row into a row of its document table, column by column (prefix strDa there is strA here).</summary>
  Private Sub Copia(ByVal dtrDa As DataRow, ByVal dtrA As DataRow, ByVal strDa As String, ByVal strA As String)
    For Each col As DataColumn In dtrA.Table.Columns
      Dim strNome As String = If(col.ColumnName.StartsWith(strA), strDa & col.ColumnName.Substring(strA.Length), col.ColumnName)
      If Not dtrDa.Table.Columns.Contains(strNome) Then Continue For
      If IsDBNull(dtrDa(strNome)) AndAlso Not col.AllowDBNull Then Continue For
      dtrA(col) = dtrDa(strNome)
    Next
  End Sub

End Class
