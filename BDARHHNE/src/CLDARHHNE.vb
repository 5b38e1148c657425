''' <summary>The data layer of the stores (TABHHNE) and of their detail rows (VALHHNE).</summary>
Public Class CLDARHHNE
  Inherits CLD__BASE

  ''' <summary>The company's detail rows of store strCodNegozio, into table VALHHNE of ds.</summary>
  Public Overridable Function GetValvari(ByVal strDitta As String, ByVal strCodNegozio As String, ByRef ds As DataSet) As Boolean
    If ds Is Nothing Then ds = New DataSet
    If ds.Tables.Contains("VALHHNE") Then ds.Tables("VALHHNE").Clear()
    OpenRecordset("SELECT * FROM valhhne WHERE codditt = @ditta AND ne_codhhne = @negozio", CLE__APP.DBTIPO.DBAZI, "VALHHNE", ds,
                  New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@negozio", NTSCInt(strCodNegozio)}})
    Return True
  End Function

End Class
