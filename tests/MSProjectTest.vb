Imports MSProject
Imports MSProjectStandIn
Imports Xunit

''' <summary>Interop.MSProject (021): the event bridge over the stand-in for Microsoft Project.</summary>
Public Class MSProjectTest

  <Fact>
  Public Sub IlGestoreAggiuntoRiceveLEventoERestituisceIlCancelFinoAllaRimozione()
    ' The container is built for the _EProjectApp event interface; the provider attaches and
    ' detaches the delegates on it, and Raise calls them by event name.
    Dim progetto As New ConnectionPointContainer(GetType(_EProjectApp))
    Dim eventi As New _EProjectApp_EventProvider(progetto)
    Dim cancellazioni = 0
    Dim calcoli = 0
    Dim annulla As _EProjectApp_ProjectBeforeTaskDeleteEventHandler =
      Sub(tsk As MSProject.Task, ByRef Cancel As Boolean)
        cancellazioni += 1
        Cancel = True
      End Sub
    Dim calcola As _EProjectApp_ProjectCalculateEventHandler = Sub(pj) calcoli += 1
    eventi.add_ProjectBeforeTaskDelete(annulla)
    eventi.add_ProjectCalculate(calcola)

    ' Cancel travels by reference inside the args array: slot 1 starts at False and the handler's
    ' True is read back from it.
    Dim args = New Object() {Nothing, False}
    progetto.Raise("ProjectBeforeTaskDelete", args)
    Assert.Equal(1, cancellazioni)
    Assert.True(CBool(args(1)))
    ' Raising one event runs only its own handlers: the calculate counter stays at 0.
    Assert.Equal(0, calcoli)

    ' After removal, raising the delete event reaches no handler, so the count stays at 1 and
    ' Cancel stays False, while the calculate handler added earlier still runs.
    eventi.remove_ProjectBeforeTaskDelete(annulla)
    args = New Object() {Nothing, False}
    progetto.Raise("ProjectBeforeTaskDelete", args)
    Assert.Equal(1, cancellazioni)
    Assert.False(CBool(args(1)))
    progetto.Raise("ProjectCalculate", New Object() {Nothing})
    Assert.Equal(1, calcoli)
  End Sub
End Class
