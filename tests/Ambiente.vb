Imports System.IO
Imports System.Reflection
Imports MySqlConnector

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: an application on the sytavan_test database (made by db/start.sh), the start of a
''' program as Sub Main does it, and a user who answers the message boxes.
''' </summary>
Public Module Ambiente

  Public Const DITTA As String = "TEST"

  Public Function NuovaApp() As CLE__APP
    Dim oApp As New CLE__APP
    oApp.NetDir = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
    oApp.ConnectionString = "Server=127.0.0.1;Port=3306;Database=sytavan_test;User ID=sytavan;Password=sytavan"
    oApp.Ditta = DITTA
    oApp.User.Nome = "test"
    oApp.LogDir = Path.GetTempPath().TrimEnd(Path.DirectorySeparatorChar)
    oApp.ChildImageDir = Path.Combine(oApp.NetDir, "Images")
    Return oApp
  End Function

  ''' <summary>Closes every window a test left open.</summary>
  Public Sub ChiudiFinestre()
    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
      f.Dispose()
    Next
  End Sub

  Public Sub Esegui(ByVal strSQL As String)
    Using cn As New MySqlConnection(NuovaApp().ConnectionString)
      cn.Open()
      Call New MySqlCommand(strSQL, cn).ExecuteNonQuery()
    End Using
  End Sub

  Public Function Leggi(ByVal strSQL As String) As DataTable
    Dim dtt As New DataTable
    Using cn As New MySqlConnection(NuovaApp().ConnectionString)
      Call New MySqlDataAdapter(strSQL, cn).Fill(dtt)
    End Using
    Return dtt
  End Function

  <ThreadStatic> Private tmrGuardia As Timer

  ''' <summary>
  ''' A message box that no test answers is closed after ten seconds, so that a run can't hang on it (the test's own
  ''' checks then fail).
  ''' </summary>
  Private Sub AvviaGuardia()
    If tmrGuardia IsNot Nothing Then Return
    Dim visti As New Dictionary(Of Form, Date)
    tmrGuardia = New Timer With {.Interval = 500}
    AddHandler tmrGuardia.Tick, Sub()
                                  For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                    If Not f.GetType().Name.Contains("MessageBox") OrElse Not f.Visible Then Continue For
                                    If Not visti.ContainsKey(f) Then visti(f) = Now
                                    If (Now - visti(f)).TotalSeconds > 10 Then f.Close()
                                  Next
                                End Sub
    tmrGuardia.Start()
  End Sub

  ''' <summary>Starts a program as Sub Main does (on oApp, or a new application) and shows its window.</summary>
  Public Function Avvia(ByVal strProgramma As String, Optional ByVal strParam As String = "", Optional ByVal oApp As CLE__APP = Nothing) As Form
    Dim frm As Form = Nothing, strErr As String = ""
    AvviaGuardia()
    If Not Program.Avvia(If(oApp, NuovaApp()), strProgramma, strParam, frm, strErr) Then Throw New Exception(strErr)
    frm.Show()
    Application.DoEvents()
    Return frm
  End Function

  ''' <summary>How many Rispondi run one inside another: only the innermost answers.</summary>
  Private nRispondi As Integer

  ''' <summary>
  ''' Runs azione while a user answers each message box it shows with the next button of risposte (by its
  ''' text: Yes, No, Cancel, OK). Hands back the texts of the message boxes, in order.
  ''' </summary>
  Public Function Rispondi(ByVal azione As Action, ParamArray risposte As String()) As List(Of String)
    Dim testi As New List(Of String)
    Dim risposti As New HashSet(Of Form)
    nRispondi += 1
    Dim nLivello As Integer = nRispondi
    Try
      Mentre(azione, Sub()
                       If nLivello <> nRispondi Then Return
                       For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                         If Not f.GetType().Name.Contains("MessageBox") OrElse Not f.Visible OrElse risposti.Contains(f) Then Continue For
                         risposti.Add(f)
                         Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                         testi.Add(CStr(fi.GetValue(f)))
                         Dim strRisposta As String = If(testi.Count <= risposte.Length, risposte(testi.Count - 1), "Cancel")
                         For Each b As Button In f.Controls.OfType(Of Button)()
                           If b.Text.Replace("&", "") = strRisposta Then b.PerformClick() : Exit For
                         Next
                         If f.Visible Then f.Close()
                       Next
                     End Sub)
    Finally
      nRispondi -= 1
    End Try
    Return testi
  End Function

  ''' <summary>
  ''' Runs azione while a user works, with agisci, once in the window named (or titled) strNome that it opens (a modal one); tells
  ''' whether it did. Where agisci fails, the window is closed (answering No) and the failure is passed on.
  ''' </summary>
  Public Function Usa(ByVal azione As Action, ByVal strNome As String, ByVal agisci As Action(Of Form)) As Boolean
    Dim bFatto As Boolean
    Dim exErrore As Exception = Nothing
    Mentre(azione, Sub()
                     Dim f As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) (x.Name = strNome OrElse x.Text = strNome) AndAlso x.Visible)
                     If bFatto OrElse f Is Nothing Then Return
                     bFatto = True
                     Try
                       agisci(f)
                     Catch ex As Exception
                       exErrore = ex
                       Rispondi(Sub() f.Close(), "No", "No")
                     End Try
                   End Sub)
    If exErrore IsNot Nothing Then Throw exErrore
    Return bFatto
  End Function

  ''' <summary>Runs azione while guarda looks at the screen every 50 ms, as a user who waits for what azione opens.</summary>
  Public Sub Mentre(ByVal azione As Action, ByVal guarda As Action)
    Dim timer As New Timer With {.Interval = 50}
    AddHandler timer.Tick, Sub() guarda()
    timer.Start()
    Try
      azione()
      Application.DoEvents()
    Finally
      timer.Stop()
      timer.Dispose()
    End Try
  End Sub

  ''' <summary>Types strTesto into cell (nRiga, strColonna) of the grid as a user would, and leaves the cell.</summary>
  Public Sub Scrivi(ByVal grv As NTSGridView, ByVal nRiga As Integer, ByVal strColonna As String, ByVal strTesto As String)
    Dim t As DataGridView = ApriEditor(grv, nRiga, strColonna, strTesto)
    t.NotifyCurrentCellDirty(True)
    t.EndEdit()
    Application.DoEvents()
  End Sub

  ''' <summary>Types strTesto into cell (nRiga, strColonna) of the grid and presses k while its editor is open, as a user would.</summary>
  Public Sub PremiNellEditor(ByVal grv As NTSGridView, ByVal nRiga As Integer, ByVal strColonna As String, ByVal strTesto As String, ByVal k As Keys)
    Dim t As DataGridView = ApriEditor(grv, nRiga, strColonna, strTesto)
    t.EditingControl.Focus()
    t.EditingControl.PreProcessMessage(Message.Create(t.EditingControl.Handle, &H100, New IntPtr(k), IntPtr.Zero))
    Application.DoEvents()
  End Sub

  ''' <summary>Opens the editor of cell (nRiga, strColonna) of the grid and types strTesto there; hands back the grid's table.</summary>
  Private Function ApriEditor(ByVal grv As NTSGridView, ByVal nRiga As Integer, ByVal strColonna As String, ByVal strTesto As String) As DataGridView
    Dim t As DataGridView = grv.GridControl.Table
    t.Focus()
    t.CurrentCell = t.Rows(nRiga).Cells(grv.Columns(strColonna).TableColumn.Index)
    t.BeginEdit(True)
    t.EditingControl.Text = strTesto
    Return t
  End Function

  ''' <summary>Clicks cell (nRiga, strColonna) of the grid with the mouse, as a user would.</summary>
  Public Sub Clicca(ByVal grv As NTSGridView, ByVal nRiga As Integer, ByVal strColonna As String)
    Dim t As DataGridView = grv.GridControl.Table
    Dim rct As Rectangle = t.GetCellDisplayRectangle(grv.Columns(strColonna).TableColumn.Index, nRiga, False)
    Dim e As New MouseEventArgs(MouseButtons.Left, 1, rct.X + rct.Width \ 2, rct.Y + rct.Height \ 2, 0)
    For Each strEvento As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
      GetType(DataGridView).GetMethod(strEvento, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t, New Object() {e})
    Next
    Application.DoEvents()
  End Sub

  ''' <summary>Presses a key on the form as a user would.</summary>
  Public Sub Premi(ByVal frm As Form, ByVal k As Keys)
    frm.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {New KeyEventArgs(k)})
    Application.DoEvents()
  End Sub

End Module
