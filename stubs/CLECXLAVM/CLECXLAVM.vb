' Stand-in for CLECXLAVM, the labour-hours entry of the program that loads CLECXLAVQ (012), which can't be had
' here: only the members that CLECXLAVQ calls or overrides and the fields it reads, on the LAVMANO table.

''' <summary>
''' The labour-hours entry: a header (company, operator, year, causal, date) built and confirmed, then its rows
''' of hours, the header row being the first. Rows not saved yet have xx_stato "I"; each row gets the next
''' number (lcm_progr) of the company.
''' </summary>
Public Class CLECXLAVM
  Inherits CLE__BASE

  ''' <summary>The data layer of the entry.</summary>
  Public oCldLavm As CLDCXLAVM
  ''' <summary>The values of the page: xx_totaleore, the hours of the entry.</summary>
  Public dttPage As DataTable
  ''' <summary>True while the header of a new entry is built.</summary>
  Public bNuovo As Boolean = False
  ''' <summary>Whether each row must name the account it charges (lcm_codcli).</summary>
  Public bObbligoContoDare As Boolean = False
  ''' <summary>The operator, and the values of the last row saved, proposed for the next entry.</summary>
  Public strLastCodcope As String = ""
  Public strLastDatreg As String = ""
  Public strLastCommeca As String = ""
  Public strLastCodlavo As String = ""
  Public strLastCodcli As String = ""

  ''' <summary>The columns of the header, whose values every row of the entry takes.</summary>
  Private ReadOnly strColTestata() As String = {"lcm_codcope", "lcm_datreg", "lcm_escomp", "lcm_codcaca", "lcm_codcena"}

  Public Overrides Function Init(ByRef App As CLE__APP, ByRef oScriptEngine As INT__SCRIPT, ByRef oCleLbmenu As Object, ByVal strTabella As String,
                                 ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
    MyBase.Init(App, oScriptEngine, oCleLbmenu, "LAVMANO", bRemoting, strRemoteServer, strRemotePort)
    oCldLavm = New CLDCXLAVM
    oCldLavm.Init(oApp)
    ocldBase = oCldLavm
    dttPage = New DataTable("PAGE")
    dttPage.Columns.Add("xx_totaleore", GetType(Decimal))
    dttPage.Rows.Add(0D)
    Return True
  End Function

  ''' <summary>Makes strDitta the company of the entry.</summary>
  Public Overridable Function LeggiDatiDitta(ByVal strDitta As String) As Boolean
    strDittaCorrente = strDitta
    Return True
  End Function

  ''' <summary>The values proposed for a new entry: those of the last row saved; the first time, today's date.</summary>
  Public Overridable Sub GetRecent()
    If strLastDatreg = "" Then strLastDatreg = Date.Today.ToShortDateString()
  End Sub

  ''' <summary>
  ''' Makes ds the entry's data: adds the columns of the entry that LAVMANO lacks (xx_stato, xx_codcli,
  ''' bDueCentriBloc), numbers new rows after the company's last row, watches the changes of the columns and
  ''' gives each new row the values proposed (SetRiproposti).
  ''' </summary>
  Public Overridable Function PrepareDsShared(ByRef ds As DataSet) As Boolean
    dsShared = ds
    With dsShared.Tables("LAVMANO")
      .Columns.Add("xx_stato", GetType(String)).DefaultValue = "I"
      .Columns.Add("xx_codcli", GetType(String))
      .Columns.Add("bDueCentriBloc", GetType(Boolean)).DefaultValue = False
      .Columns("lcm_progr").AutoIncrement = True
      .Columns("lcm_progr").AutoIncrementSeed = oCldLavm.GetUltimoProgr(strDittaCorrente) + 1
      AddHandler .ColumnChanging, AddressOf BeforeColUpdate
      AddHandler .ColumnChanged, AddressOf AfterColUpdate
      AddHandler .TableNewRow, Sub(sender As Object, e As DataTableNewRowEventArgs) SetRiproposti(e.Row)
    End With
    Return True
  End Function

  ''' <summary>
  ''' Opens a new entry in ds: its header row, with the operator, the values of GetRecent and the operator's
  ''' cost centre (TABCOPE).
  ''' </summary>
  Public Function Nuovo(ByRef ds As DataSet) As Boolean
    Dim dttCope As DataTable = Nothing
    GetRecent()
    ds = ocldBase.OpenRecordset("SELECT * FROM lavmano WHERE 1 = 0", CLE__APP.DBTIPO.DBAZI, "LAVMANO")
    ocldBase.SetTableDefaultValueFromDB("LAVMANO", ds)
    SetDefaultValue(ds)
    PrepareDsShared(ds)
    Dim dtrTestata As DataRow = ds.Tables("LAVMANO").NewRow()
    dtrTestata("lcm_codcope") = NTSCInt(strLastCodcope)
    dtrTestata("lcm_datreg") = NTSCDate(strLastDatreg)
    dtrTestata("lcm_commeca") = NTSCInt(strLastCommeca)
    dtrTestata("lcm_codlavo") = NTSCInt(strLastCodlavo)
    dtrTestata("lcm_codcli") = NTSCInt(strLastCodcli)
    If ocldBase.ValCodiceDb(strLastCodcope, strDittaCorrente, "TABCOPE", "N", "", dttCope) Then dtrTestata("lcm_codcena") = dttCope.Rows(0)!tb_ocodcena
    ds.Tables("LAVMANO").Rows.Add(dtrTestata)
    Return True
  End Function

  ''' <summary>Starts the rows of the confirmed header, the header row being the first: every new row of the entry takes its values.</summary>
  Public Function Nuovo() As Boolean
    With dsShared.Tables("LAVMANO")
      For Each strCol As String In strColTestata
        .Columns(strCol).DefaultValue = .Rows(0)(strCol)
      Next
    End With
    Return True
  End Function

  ''' <summary>Gives a new row of the entry the values of the last row saved: job, work and account.</summary>
  Public Overridable Sub SetRiproposti(ByVal dtrN As DataRow)
    dtrN("lcm_commeca") = NTSCInt(strLastCommeca)
    dtrN("lcm_codlavo") = NTSCInt(strLastCodlavo)
    dtrN("lcm_codcli") = NTSCInt(strLastCodcli)
  End Sub

  ''' <summary>Checks the header of the entry: operator, year, causal and date are needed.</summary>
  Public Overridable Function ConfermaDatiTestata() As Boolean
    Dim dtrTestata As DataRow = dsShared.Tables("LAVMANO").Rows(0)
    If NTSCInt(dtrTestata!lcm_codcope) = 0 OrElse NTSCInt(dtrTestata!lcm_escomp) = 0 OrElse NTSCInt(dtrTestata!lcm_codcaca) = 0 OrElse IsDBNull(dtrTestata!lcm_datreg) Then
      ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Operatore, esercizio, causale e data della testata sono obbligatori.")))
      Return False
    End If
    Return True
  End Function

  ''' <summary>Whether hours can be entered on dtData: a day given and not after today. Tells why not.</summary>
  Public Overridable Function CheckData(ByVal dtData As Date) As Boolean
    If dtData <= New Date(1900, 1, 1) OrElse dtData.Date > Date.Today Then
      ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Data |" & dtData.ToShortDateString() & "| non valida: le ore si registrano per giorni già lavorati.")))
      Return False
    End If
    Return True
  End Function

  ''' <summary>A changed date of the entry must pass CheckData; otherwise the change is undone.</summary>
  Public Overridable Sub BeforeColUpdate_lcm_datreg(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    If Not CheckData(NTSCDate(e.ProposedValue)) Then e.ProposedValue = e.Row(e.Column.ColumnName)
  End Sub

  ''' <summary>The client of a row: its name (ANAGRA) into xx_codcli; none where there is no such client.</summary>
  Public Overridable Sub BeforeColUpdate_lcm_codcli(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    Dim strDescr As String = ""
    If Not ocldBase.ValCodiceDb(NTSCStr(e.ProposedValue), strDittaCorrente, "ANAGRA", "N", strDescr) Then strDescr = ""
    e.Row("xx_codcli") = strDescr
  End Sub

  ''' <summary>The hours in hh.mm also as hours (lcm_quantda): 2.30 is 2.5.</summary>
  Public Overridable Sub AfterColUpdate_lcm_quanthhmm(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    e.Row("lcm_quantda") = Math.Round(Minuti(NTSCDec(e.Row("lcm_quanthhmm"))) / 60D, 4)
  End Sub

  ''' <summary>
  ''' Checks a row before it is saved: hours above zero in hh.mm, and the account it charges when
  ''' bObbligoContoDare. Its job, work and account are kept to be proposed next.
  ''' </summary>
  Public Overridable Function RigaTestPreSalva(ByVal dtrTmp As DataRow) As Boolean
    Dim dOre As Decimal = NTSCDec(dtrTmp("lcm_quanthhmm"))
    If dOre <= 0 OrElse dOre - Math.Truncate(dOre) >= 0.6D Then
      ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Ore |" & dOre & "| non valide: indicare ore e minuti (hh.mm).")))
      Return False
    End If
    If bObbligoContoDare AndAlso NTSCInt(dtrTmp("lcm_codcli")) = 0 Then
      ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Indicare il conto dare (cliente).")))
      Return False
    End If
    strLastCommeca = NTSCStr(dtrTmp("lcm_commeca"))
    strLastCodlavo = NTSCStr(dtrTmp("lcm_codlavo"))
    strLastCodcli = NTSCStr(dtrTmp("lcm_codcli"))
    Return True
  End Function

  ''' <summary>
  ''' Writes the entry: its rows not saved yet (xx_stato "I", whatever else was done to them) are added to
  ''' LAVMANO, the others written as changed or deleted; then none is new any more.
  ''' </summary>
  Public Overrides Function Salva(ByVal bDelete As Boolean) As Boolean
    For Each dtr As DataRow In dsShared.Tables("LAVMANO").Rows
      If dtr.RowState <> DataRowState.Deleted AndAlso dtr.RowState <> DataRowState.Added AndAlso NTSCStr(dtr("xx_stato")) = "I" Then
        dtr.AcceptChanges()
        dtr.SetAdded()
      End If
    Next
    If Not MyBase.Salva(bDelete) Then Return False
    For Each dtr As DataRow In dsShared.Tables("LAVMANO").Rows
      dtr("xx_stato") = ""
    Next
    dsShared.Tables("LAVMANO").AcceptChanges()
    bHasChanges = False
    Return True
  End Function

  ''' <summary>Takes a row out of the entry; a row already saved is deleted from LAVMANO too.</summary>
  Public Overridable Function Delete(ByVal dtrTmp As DataRow) As Boolean
    If NTSCStr(dtrTmp("xx_stato")) = "I" Then
      dsShared.Tables("LAVMANO").Rows.Remove(dtrTmp)
      Return True
    End If
    dtrTmp.Delete()
    Return Salva(True)
  End Function

  ''' <summary>Puts the hours of the entry's rows, summed in hh.mm, into dttPage (xx_totaleore).</summary>
  Public Overridable Sub GetTotaleOre()
    Dim dOre As Decimal = 0
    For Each dtr As DataRow In dsShared.Tables("LAVMANO").Select()
      dOre = SumHHmm(dOre, NTSCDec(dtr("lcm_quanthhmm")))
    Next
    dttPage.Rows(0)("xx_totaleore") = dOre
  End Sub

  ''' <summary>The sum of two times in hh.mm: 1.45 + 0.30 is 2.15.</summary>
  Public Function SumHHmm(ByVal dOre1 As Decimal, ByVal dOre2 As Decimal) As Decimal
    Dim nMinuti As Integer = Minuti(dOre1) + Minuti(dOre2)
    Return nMinuti \ 60 + (nMinuti Mod 60) / 100D
  End Function

  ''' <summary>A time in hh.mm as minutes.</summary>
  Private Shared Function Minuti(ByVal dHHmm As Decimal) As Integer
    Return CInt(Math.Truncate(dHHmm)) * 60 + CInt((dHHmm - Math.Truncate(dHHmm)) * 100)
  End Function

End Class
