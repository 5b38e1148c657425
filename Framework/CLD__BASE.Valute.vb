''' <summary>The currencies.</summary>
Partial Public Class CLD__BASE

  ''' <summary>The decimals of the amounts in currency nCodvalu (0: the company's own) from TABVALU; 2 where it has none.</summary>
  Public Overridable Function TrovaNdec(ByVal nCodvalu As Integer) As Integer
    Dim ds As DataSet = Nothing
    OpenRecordset("SELECT tb_ndec FROM tabvalu WHERE codditt = @ditta AND tb_codvalu = @valuta", CLE__APP.DBTIPO.DBAZI, "TABVALU", ds,
                  New Dictionary(Of String, Object) From {{"@ditta", oApp.Ditta}, {"@valuta", nCodvalu}})
    If ds.Tables("TABVALU").Rows.Count = 0 Then Return 2
    Return NTSCInt(ds.Tables("TABVALU").Rows(0)!tb_ndec)
  End Function

End Class
