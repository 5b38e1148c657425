Partial Public Class CLD__BASE

  ''' <summary>
  ''' The next number of the documents of type strTipo, series strSerie and year nAnno: the numbering counter
  ''' (TABNUMA) plus one. With bPrimoLibero, the first number from there that no document (TESTMAG) holds yet.
  ''' </summary>
  Public Overridable Function LegNuma(ByVal strDitta As String, ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer,
                                      ByVal bPrimoLibero As Boolean) As Integer
    Dim oPar As New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@tipo", strTipo}, {"@serie", strSerie}, {"@anno", nAnno}}
    Dim dtt As DataTable = OpenRecordset("SELECT tb_numprog FROM tabnuma WHERE codditt = @ditta AND tb_numtipo = @tipo AND tb_numserie = @serie AND tb_numanno = @anno",
                                         CLE__APP.DBTIPO.DBAZI, "TABNUMA", Nothing, oPar).Tables("TABNUMA")
    Dim lNum As Integer = If(dtt.Rows.Count = 0, 0, NTSCInt(dtt.Rows(0)!tb_numprog)) + 1
    If Not bPrimoLibero Then Return lNum
    oPar.Add("@num", lNum)
    dtt = OpenRecordset("SELECT tm_numdoc FROM testmag WHERE codditt = @ditta AND tm_tipork = @tipo AND tm_serie = @serie AND tm_anno = @anno AND tm_numdoc >= @num ORDER BY tm_numdoc",
                        CLE__APP.DBTIPO.DBAZI, "TESTMAG", Nothing, oPar).Tables("TESTMAG")
    For Each dtr As DataRow In dtt.Rows
      If NTSCInt(dtr!tm_numdoc) <> lNum Then Exit For
      lNum += 1
    Next
    Return lNum
  End Function

End Class
