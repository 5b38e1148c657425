' Stand-in for CLDCXLAVM, the data layer of the labour-hours entry CLECXLAVM, which belongs to the program that
' loads CLECXLAVQ (012) and can't be had here. Only what the entry and CLECXLAVQ call.

''' <summary>The data layer of the labour-hours entry (tables organig and lavmano).</summary>
Public Class CLDCXLAVM
  Inherits CLD__BASE

  ''' <summary>The code of the operator strOperatore in the company's structure (organig.og_coperat); 0 when absent.</summary>
  Public Overridable Function GetCodcope(ByVal strDitta As String, ByVal strOperatore As String) As Integer
    Dim dtt As DataTable = OpenRecordset("SELECT og_codcope FROM organig WHERE codditt = @ditta AND og_coperat = @operatore", CLE__APP.DBTIPO.DBAZI, "ORGANIG", Nothing,
                                         New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@operatore", strOperatore}}).Tables("ORGANIG")
    If dtt.Rows.Count = 0 Then Return 0
    Return NTSCInt(dtt.Rows(0)!og_codcope)
  End Function

  ''' <summary>The highest row number (lcm_progr) of the company's hours; 0 when it has none.</summary>
  Public Overridable Function GetUltimoProgr(ByVal strDitta As String) As Integer
    Dim dtt As DataTable = OpenRecordset("SELECT MAX(lcm_progr) AS progr FROM lavmano WHERE codditt = @ditta", CLE__APP.DBTIPO.DBAZI, "LAVMANO", Nothing,
                                         New Dictionary(Of String, Object) From {{"@ditta", strDitta}}).Tables("LAVMANO")
    Return NTSCInt(dtt.Rows(0)!progr)
  End Function

End Class
