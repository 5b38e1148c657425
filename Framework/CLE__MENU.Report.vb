Partial Public Class CLE__MENU

  ''' <summary>Prepares the report strReport of strProg for printing (nDestin 1) or the screen (0); Nothing when it can't.</summary>
  Public Function ReportPEInit(ByVal strDitta As String, ByVal frm As Object, ByVal strProg As String, ByVal strSection As String, ByVal strX As String,
                               ByVal nX As Integer, ByVal nDestin As Integer, ByVal strReport As String, Optional ByVal bX As Boolean = False,
                               Optional ByVal strTitolo As String = "", Optional ByVal bY As Boolean = False) As Object
    Return Nothing
  End Function

  Public Function PESetSelectionFormula(ByVal nJob As Integer, ByVal strFormula As String) As Integer
    Return 0
  End Function

  Public Function ReportPEVai(ByVal nJob As Integer) As Integer
    Return 0
  End Function

  Public Sub ReportImposta(ByVal frm As Object)
  End Sub

End Class
