Partial Public Class FRM__CHIL

  ''' <summary>The length of an article's code (ARTICO.ar_codart).</summary>
  Public CodartMaxLen As Integer = 50

End Class
