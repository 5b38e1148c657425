Imports System.IO
Imports System.Reflection

''' <summary>
''' The base of the entities: opens the company's rows of a table into dsShared, checks each change of a
''' column, and saves or undoes the changes through its data layer (created by name from strNomeDal).
''' What it has to tell, it tells through RemoteEvent.
''' </summary>
Partial Public Class CLE__BASE

  Public oApp As CLE__APP
  Public oScript As INT__SCRIPT
  Public oCleComm As Object
  Public ocldBase As CLD__BASE
  ''' <summary>DLL name of the data layer; BD__BASE means CLD__BASE itself.</summary>
  Public strNomeDal As String = "BD__BASE"
  Public strTabella As String = ""
  Public strDittaCorrente As String = ""
  Public dsShared As DataSet
  Public bHasChanges As Boolean
  Public bRemoting As Boolean
  Public strRemoteServer As String = ""
  Public strRemotePort As String = ""
  Public strActLog As String = "0"
  Public strActLogProg As String = ""
  Public strActLogNomOggLog As String = ""
  Public strActLogDesLog As String = ""
  Public LogFileName As String = ""

  Public Event RemoteEvent As NTSEventHandler

  Public Overridable Function Init(ByRef App As CLE__APP, ByRef oScriptEngine As INT__SCRIPT, ByRef oCleLbmenu As Object, ByVal strTabella As String,
                                   ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
    oApp = App
    oScript = oScriptEngine
    oCleComm = oCleLbmenu
    Me.strTabella = strTabella
    Me.bRemoting = bRemoting
    Me.strRemoteServer = strRemoteServer
    Me.strRemotePort = strRemotePort
    strDittaCorrente = oApp.Ditta
    If strNomeDal = "BD__BASE" Then
      ocldBase = New CLD__BASE
    Else
      Dim oDal As Object = Nothing, strErr As String = ""
      If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, Me.GetType().Name, strNomeDal, oDal, strErr, bRemoting, strRemoteServer, strRemotePort) Then
        Throw New NTSException(oApp.Tr(Me, 639329195987550000, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strErr & "|"))
      End If
      ocldBase = CType(oDal, CLD__BASE)
    End If
    ocldBase.Init(oApp)
    Return True
  End Function

  ''' <summary>Reads the company's rows of strTabella into ds (table strTabella) and watches their changes.</summary>
  Public Overridable Function Apri(ByVal strDitta As String, ByRef ds As DataSet) As Boolean
    strDittaCorrente = strDitta
    ds = New DataSet
    ocldBase.OpenRecordset("SELECT * FROM " & strTabella.ToLowerInvariant() & " WHERE codditt = @ditta", CLE__APP.DBTIPO.DBAZI, strTabella, ds,
                           New Dictionary(Of String, Object) From {{"@ditta", strDitta}})
    ocldBase.SetTableDefaultValueFromDB(strTabella, ds)
    SetDefaultValue(ds)
    dsShared = ds
    AddHandler dsShared.Tables(strTabella).ColumnChanging, AddressOf BeforeColUpdate
    AddHandler dsShared.Tables(strTabella).ColumnChanged, AddressOf ColonnaCambiata
    AddHandler dsShared.Tables(strTabella).TableNewRow, AddressOf NuovaRiga
    dsShared.Tables(strTabella).AcceptChanges()
    bHasChanges = False
    Return True
  End Function

  Private Sub ColonnaCambiata(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    If e.Row.RowState = DataRowState.Added OrElse e.Row.RowState = DataRowState.Detached OrElse Not Equals(e.ProposedValue, e.Row(e.Column, DataRowVersion.Current)) Then bHasChanges = True
    AfterColUpdate(sender, e)
  End Sub

  Private Sub NuovaRiga(ByVal sender As Object, ByVal e As DataTableNewRowEventArgs)
    bHasChanges = True
  End Sub

  ''' <summary>Default values of the columns for new rows; the entities set their own.</summary>
  Public Overridable Sub SetDefaultValue(ByRef ds As DataSet)
    ds.Tables(strTabella).Columns("codditt").DefaultValue = strDittaCorrente
  End Sub

  ''' <summary>Checks a proposed value (it must fit its column) and hands it to BeforeColUpdate_&lt;column&gt; where the entity has one.</summary>
  Public Overridable Sub BeforeColUpdate(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    Dim strMess As String = ""
    If Not CheckCellaShort(e, strMess) Then Throw New NTSException(strMess)
    Dispatch("BeforeColUpdate_", sender, e)
  End Sub

  ''' <summary>Hands a change to AfterColUpdate_&lt;column&gt; where the entity has one (the record is marked changed before).</summary>
  Public Overridable Sub AfterColUpdate(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    Dispatch("AfterColUpdate_", sender, e)
  End Sub

  Private Sub Dispatch(ByVal strPrefix As String, ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    Dim mi As MethodInfo = Me.GetType().GetMethod(strPrefix & e.Column.ColumnName.ToLower())
    If mi Is Nothing Then Return
    Try
      mi.Invoke(Me, New Object() {sender, e})
    Catch ex As TargetInvocationException
      Throw ex.InnerException
    End Try
  End Sub

  ''' <summary>Checks the rows before they are saved; True lets the save go on.</summary>
  Public Overridable Function TestPreSalva() As Boolean
    Return True
  End Function

  ''' <summary>Writes the table's changes (after TestPreSalva, unless it is a deletion). True when written.</summary>
  Public Overridable Function Salva(ByVal bDelete As Boolean) As Boolean
    Try
      If Not bDelete AndAlso Not TestPreSalva() Then Return False
      If Not ocldBase.ScriviTabellaSemplice(strDittaCorrente, strTabella, dsShared.Tables(strTabella), strActLog, strActLogProg, strActLogNomOggLog, strActLogDesLog) Then Return False
      dsShared.Tables(strTabella).AcceptChanges()
      bHasChanges = False
      Return True
    Catch ex As Exception
      If GestErrorCallThrow() Then Throw New NTSException(GestError(ex, Me, , oApp.InfoError))
      ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, , oApp.InfoError)))
      Return False
    End Try
  End Function

  ''' <summary>Undoes the changes of row nRow of the rows that strFilter selects: a new row goes, a changed one gets its values back.</summary>
  Public Overridable Function Ripristina(ByVal nRow As Integer, ByVal strFilter As String) As Boolean
    Try
      dsShared.Tables(strTabella).Select(strFilter)(nRow).RejectChanges()
      bHasChanges = False
      Return True
    Catch ex As Exception
      Return False
    End Try
  End Function

  Public ReadOnly Property RecordIsChanged() As Boolean
    Get
      Return bHasChanges
    End Get
  End Property

  Public Overridable Sub ThrowRemoteEvent(ByRef e As NTSEventArgs)
    RaiseEvent RemoteEvent(Me, e)
  End Sub

  ''' <summary>Whether two cell values are the same, as text, with spaces at the ends not counting.</summary>
  Public Function ValoriUguali(ByVal strNuovo As String, ByVal strVecchio As String) As Boolean
    Return NTSCStr(strNuovo).Trim() = NTSCStr(strVecchio).Trim()
  End Function

#Region " Log "

  ''' <summary>Starts a log file for this run of strProg in the program's log folder.</summary>
  Public Overridable Function LogStart(ByVal strProg As String, ByVal strTesto As String) As Boolean
    LogFileName = Path.Combine(oApp.LogDir, strProg & "_" & Now.ToString("yyyyMMdd_HHmmss") & ".log")
    File.WriteAllText(LogFileName, strTesto & vbCrLf)
    Return True
  End Function

  Public Overridable Sub LogWrite(ByVal strTesto As String, ByVal bTime As Boolean)
    If LogFileName = "" Then LogStart(Me.GetType().Name, "")
    File.AppendAllText(LogFileName, If(bTime, Now.ToString("HH:mm:ss") & " ", "") & strTesto & vbCrLf)
  End Sub

  Public Overridable Sub LogStop()
  End Sub

#End Region

End Class
