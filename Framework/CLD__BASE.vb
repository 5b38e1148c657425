Imports System.Text.RegularExpressions
Imports MySqlConnector

''' <summary>
''' The data layer: reads and writes the company database (MariaDB, through MySqlConnector) for the entities.
''' The given SQL runs as it is, but for one change: SELECT TOP n … becomes SELECT … LIMIT n.
''' </summary>
Partial Public Class CLD__BASE

  Public oApp As CLE__APP

  Public Overridable Sub Init(ByVal App As CLE__APP)
    oApp = App
  End Sub

  ''' <summary>A new open connection to the company database.</summary>
  Public Function Connessione() As MySqlConnection
    Dim cn As New MySqlConnection(oApp.ConnectionString)
    cn.Open()
    Return cn
  End Function

  Private Shared ReadOnly rxTop As New Regex("^\s*SELECT\s+(DISTINCT\s+)?TOP\s+(\d+)\s+(.*?)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

  ''' <summary>The statement in this server's dialect: a leading SELECT TOP n becomes SELECT … LIMIT n.</summary>
  Public Shared Function AdattaSQL(ByVal strSQL As String) As String
    Dim oMatch As Match = rxTop.Match(strSQL)
    If Not oMatch.Success Then Return strSQL
    Return "SELECT " & oMatch.Groups(1).Value & oMatch.Groups(3).Value & " LIMIT " & oMatch.Groups(2).Value
  End Function

  Private Function Comando(ByVal cn As MySqlConnection, ByVal strSQL As String, ByVal oParams As Object) As MySqlCommand
    Dim cmd As New MySqlCommand(AdattaSQL(strSQL), cn)
    If TypeOf oParams Is IDictionary(Of String, Object) Then
      For Each kv As KeyValuePair(Of String, Object) In CType(oParams, IDictionary(Of String, Object))
        cmd.Parameters.AddWithValue(kv.Key, If(kv.Value, DBNull.Value))
      Next
    End If
    Return cmd
  End Function

  ''' <summary>Runs a statement; returns the number of rows it touched.</summary>
  Public Overridable Function Execute(ByVal strSQL As String, Optional ByVal dbTipo As CLE__APP.DBTIPO = CLE__APP.DBTIPO.DBAZI, Optional ByVal oParams As Object = Nothing) As Integer
    Using cn As MySqlConnection = Connessione()
      Return Comando(cn, strSQL, oParams).ExecuteNonQuery()
    End Using
  End Function

  ''' <summary>Sets each column's default value to the default that the database gives it.</summary>
  Public Overridable Sub SetTableDefaultValueFromDB(ByVal strTabella As String, ByRef ds As DataSet)
    Dim dtt As DataTable = OpenRecordset("SELECT column_name, column_default FROM information_schema.columns WHERE table_schema = DATABASE() AND table_name = @tabella",
                                          CLE__APP.DBTIPO.DBAZI, "COLDEF", Nothing, New Dictionary(Of String, Object) From {{"@tabella", strTabella.ToLowerInvariant()}}).Tables("COLDEF")
    For Each dtr As DataRow In dtt.Rows
      Dim col As DataColumn = ds.Tables(strTabella).Columns(NTSCStr(dtr("column_name")))
      Dim strDef As String = NTSCStr(dtr("column_default"))
      If col Is Nothing OrElse strDef = "" OrElse strDef = "NULL" Then Continue For
      If strDef.StartsWith("'") AndAlso strDef.EndsWith("'") Then strDef = strDef.Substring(1, strDef.Length - 2).Replace("''", "'")
      Try
        col.DefaultValue = Convert.ChangeType(strDef, col.DataType, Globalization.CultureInfo.InvariantCulture)
      Catch
      End Try
    Next
  End Sub

  ''' <summary>
  ''' Writes back the added, changed and deleted rows of a table of the database; when strActLog is "-1" it
  ''' also notes the save in the activity log. True when all were written. A row whose key the database already
  ''' holds is refused, with a message for the user.
  ''' </summary>
  Public Overridable Function ScriviTabellaSemplice(ByVal strDitta As String, ByVal strTabella As String, ByRef dtt As DataTable,
                                                    ByVal strActLog As String, ByVal strActLogProg As String, ByVal strActLogNomOggLog As String,
                                                    Optional ByVal strActLogDesLog As String = "") As Boolean
    Dim dttChanges As DataTable = dtt.GetChanges()
    If dttChanges Is Nothing Then Return True
    Using cn As MySqlConnection = Connessione()
      Using da As New MySqlDataAdapter("SELECT * FROM " & strTabella.ToLowerInvariant(), cn)
        Using cb As New MySqlCommandBuilder(da)
          cb.ConflictOption = ConflictOption.OverwriteChanges
          Try
            da.Update(dtt)
          Catch ex As MySqlException When ex.ErrorCode = MySqlErrorCode.DuplicateKeyEntry
            Throw New NTSException(oApp.Tr(Me, 639329195992237500, "Il codice inserito è già presente: la riga non è stata salvata"))
          End Try
        End Using
      End Using
    End Using
    If strActLog = "-1" Then ScriviActLog(strDitta, strActLogProg, strActLogNomOggLog, strActLogDesLog, dttChanges.Rows.Count & " righe salvate")
    Return True
  End Function

  ''' <summary>
  ''' An option of a program from the settings table: the company's own value (GetSettingBusDitt) or the
  ''' general one; where none is set, strDefaultRet.
  ''' </summary>
  Public Overridable Function GetSettingBus(ByVal strProg As String, ByVal strSez As String, ByVal strSubSez As String, ByVal strNome As String,
                                            ByVal strDefault As String, ByVal strDesc As String, ByVal strDefaultRet As String) As String
    Return GetSettingBusDitt("", strProg, strSez, strSubSez, strNome, strDefault, strDesc, strDefaultRet)
  End Function

  Public Overridable Function GetSettingBusDitt(ByVal strDitta As String, ByVal strProg As String, ByVal strSez As String, ByVal strSubSez As String, ByVal strNome As String,
                                                ByVal strDefault As String, ByVal strDesc As String, ByVal strDefaultRet As String) As String
    Dim dtt As DataTable = OpenRecordset("SELECT rb_valore FROM regbus WHERE codditt = @ditta AND rb_prog = @prog AND rb_sez = @sez AND rb_subsez = @subsez AND rb_nome = @nome",
                                          CLE__APP.DBTIPO.DBAZI, "REGBUS", Nothing,
                                          New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@prog", strProg}, {"@sez", strSez}, {"@subsez", strSubSez}, {"@nome", strNome}}).Tables("REGBUS")
    If dtt.Rows.Count = 0 Then Return strDefaultRet
    Return NTSCStr(dtt.Rows(0)!rb_valore)
  End Function

  ''' <summary>A code table's name in the database, its code column and its description column (TABxxxx: tb_codxxxx, tb_desxxxx).</summary>
  Public Shared Function CampiCodice(ByVal strTabella As String) As String()
    Dim strTabDb As String = strTabella.ToLowerInvariant()
    Select Case strTabDb
      Case "artico" : Return {strTabDb, "ar_codart", "ar_descr"}
      Case "anagra" : Return {strTabDb, "an_conto", "an_descr1"}
    End Select
    If strTabDb.StartsWith("tab") Then Return {strTabDb, "tb_cod" & strTabDb.Substring(3), "tb_des" & strTabDb.Substring(3)}
    Throw New NTSException("Tabella " & strTabella & " sconosciuta")
  End Function

End Class
