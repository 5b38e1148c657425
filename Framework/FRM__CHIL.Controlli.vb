Partial Public Class FRM__CHIL

  ''' <summary>The control named strNome among those that ctlParent holds (at any depth); Nothing where there is none.</summary>
  Public Function NTSFindControlByName(ByVal ctlParent As Control, ByVal strNome As String) As Control
    Dim ctlTrovati As Control() = ctlParent.Controls.Find(strNome, True)
    If ctlTrovati.Length = 0 Then Return Nothing
    Return ctlTrovati(0)
  End Function

End Class
