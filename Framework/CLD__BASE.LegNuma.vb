Partial Public Class CLD__BASE

  ''' <summary>
  ''' The next number of the documents of kind strTipo, series strSerie and year nAnno: the last one taken
  ''' (tabnuma, AggNuma) plus one, 1 for the first. bX: the callers' flag, which the number does not depend on.
  ''' </summary>
  Public Overridable Function LegNuma(ByVal strDitta As String, ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer,
                                      ByVal bX As Boolean) As Integer
    Dim dtt As DataTable = OpenRecordset("SELECT tb_numprog FROM tabnuma WHERE codditt = @ditta AND tb_numtipo = @tipo AND tb_numserie = @serie AND tb_numanno = @anno",
                                         CLE__APP.DBTIPO.DBAZI, "TABNUMA", Nothing,
                                         New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@tipo", strTipo}, {"@serie", strSerie}, {"@anno", nAnno}}).Tables("TABNUMA")
    If dtt.Rows.Count = 0 Then Return 1
    Return NTSCInt(dtt.Rows(0)!tb_numprog) + 1
  End Function

End Class
