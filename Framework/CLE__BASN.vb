''' <summary>The base of the entities that work on a session of their own rather than on a table's rows: CLE__BASE's members.</summary>
Partial Public Class CLE__BASN
  Inherits CLE__BASE

End Class
