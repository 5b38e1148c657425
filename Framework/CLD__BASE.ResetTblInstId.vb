Partial Public Class CLD__BASE

  ''' <summary>Clears the rows of instance lInstId (GetTblInstId) from the work table strTabella; True when done.</summary>
  Public Overridable Function ResetTblInstId(ByVal strTabella As String, ByVal bLocale As Boolean, ByVal lInstId As Integer) As Boolean
    Execute("DELETE FROM " & strTabella.ToLowerInvariant() & " WHERE instid = @instid", CLE__APP.DBTIPO.DBAZI,
            New Dictionary(Of String, Object) From {{"@instid", lInstId}})
    Return True
  End Function

End Class
