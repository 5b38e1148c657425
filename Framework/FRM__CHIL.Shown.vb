Partial Public Class FRM__CHIL

  ''' <summary>
  ''' A form shown where no window manager activates it (a display without one, as under Xvfb) gets its ActivatedFirst
  ''' once it is shown.
  ''' </summary>
  Protected Overrides Sub OnShown(ByVal e As EventArgs)
    MyBase.OnShown(e)
    If bActivatedFirst Then Return
    bActivatedFirst = True
    RaiseEvent ActivatedFirst(Me, e)
  End Sub

End Class
