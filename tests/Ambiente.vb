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
    Return oApp
  End Function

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

  ''' <summary>Starts a program as Sub Main does (on oApp, or a new application) and shows its window.</summary>
  Public Function Avvia(ByVal strProgramma As String, Optional ByVal strParam As String = "", Optional ByVal oApp As CLE__APP = Nothing) As Form
    Dim frm As Form = Nothing, strErr As String = ""
    If Not Program.Avvia(If(oApp, NuovaApp()), strProgramma, strParam, frm, strErr) Then Throw New Exception(strErr)
    frm.Show()
    Application.DoEvents()
    Return frm
  End Function

  ''' <summary>
  ''' Runs azione while a user answers each message box it shows with the next button of risposte (by its
  ''' text: Yes, No, Cancel, OK). Hands back the texts of the message boxes, in order.
  ''' </summary>
  Public Function Rispondi(ByVal azione As Action, ParamArray risposte As String()) As List(Of String)
    Dim testi As New List(Of String)
    Dim timer As New Timer With {.Interval = 50}
    AddHandler timer.Tick, Sub()
                             For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                               If Not f.GetType().Name.Contains("MessageBox") OrElse Not f.Visible Then Continue For
                               Dim fi As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                               testi.Add(CStr(fi.GetValue(f)))
                               Dim strRisposta As String = If(testi.Count <= risposte.Length, risposte(testi.Count - 1), "Cancel")
                               For Each b As Button In f.Controls.OfType(Of Button)()
                                 If b.Text.Replace("&", "") = strRisposta Then b.PerformClick() : Exit For
                               Next
                               If f.Visible Then f.Close()
                             Next
                           End Sub
    timer.Start()
    Try
      azione()
      Application.DoEvents()
    Finally
      timer.Stop()
      timer.Dispose()
    End Try
    Return testi
  End Function

  ''' <summary>Types strTesto into cell (nRiga, strColonna) of the grid as a user would, and leaves the cell.</summary>
  Public Sub Scrivi(ByVal grv As NTSGridView, ByVal nRiga As Integer, ByVal strColonna As String, ByVal strTesto As String)
    Dim t As DataGridView = grv.GridControl.Table
    t.Focus()
    t.CurrentCell = t.Rows(nRiga).Cells(grv.Columns(strColonna).TableColumn.Index)
    t.BeginEdit(True)
    t.EditingControl.Text = strTesto
    t.NotifyCurrentCellDirty(True)
    t.EndEdit()
    Application.DoEvents()
  End Sub

  ''' <summary>Presses a key on the form as a user would.</summary>
  Public Sub Premi(ByVal frm As Form, ByVal k As Keys)
    frm.GetType().GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {New KeyEventArgs(k)})
    Application.DoEvents()
  End Sub

End Module
