''' <summary>The base that entities such as CLEARSITC name (and their forms cast to): CLE__BASE's members, none added.</summary>
Partial Public Class CLE__BASN
  Inherits CLE__BASE

End Class
