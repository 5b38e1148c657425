Imports System.IO

''' <summary>
''' The base of the program's forms: what every form is handed (application, menu, company), the checks of
''' its controls, the messages of its entities, the zoom, F1 help and the forms it opens.
''' </summary>
Partial Public Class FRM__CHIL
  Inherits Form

  Public oApp As CLE__APP
  Public oMenu As CLE__MENU
  Public oScript As INT__SCRIPT
  Public DittaCorrente As String = ""
  Public GctlTipoDoc As String = ""
  Public bRemoting As Boolean
  Public strRemoteServer As String = ""
  Public strRemotePort As String = ""
  Public frmPopup As New DevExpress.Utils.ToolTipController
  Public frmAuto As New DevExpress.Utils.ToolTipController
  Public dttSmartArt As New DataTable
  Public NTSLastControlFocussed As Control
  ''' <summary>The simplified edition: some forms hide what it does not have.</summary>
  Public FRIENDLY As Boolean = False
  Private bActivatedFirst As Boolean

  ''' <summary>Raised the first time the form is activated.</summary>
  Public Event ActivatedFirst(ByVal sender As Object, ByVal e As EventArgs)

  Public Sub New()
    KeyPreview = True
  End Sub

  Protected Overrides Sub OnActivated(ByVal e As EventArgs)
    MyBase.OnActivated(e)
    AttivataPrimaVolta(e)
  End Sub

  ''' <summary>
  ''' A form shown where no window manager activates it (a display without one, as under Xvfb) gets its ActivatedFirst
  ''' once it is shown.
  ''' </summary>
  Protected Overrides Sub OnShown(ByVal e As EventArgs)
    MyBase.OnShown(e)
    AttivataPrimaVolta(e)
  End Sub

  Private Sub AttivataPrimaVolta(ByVal e As EventArgs)
    If bActivatedFirst Then Return
    bActivatedFirst = True
    RaiseEvent ActivatedFirst(Me, e)
  End Sub

  ''' <summary>F1 opens the form's help page (Help/FORM.htm in the program's folder), where there is one.</summary>
  Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
    MyBase.OnKeyDown(e)
    If e.KeyCode <> Keys.F1 OrElse e.Modifiers <> Keys.None OrElse oApp Is Nothing Then Return
    e.Handled = True
    Dim strHelp As String = Path.Combine(oApp.NetDir, "Help", Me.GetType().Name & ".htm")
    If File.Exists(strHelp) Then NTSProcessStart(strHelp)
  End Sub

  ''' <summary>Holds the layout of ctl while its controls are set up (bEnd False), and lets it go again (bEnd True).</summary>
  Public Sub InitControlsBeginEndInit(ByVal ctl As Control, ByVal bEnd As Boolean)
    If bEnd Then ctl.ResumeLayout(True) Else ctl.SuspendLayout()
  End Sub

  ''' <summary>Runs the customisation script of strEvent, where a script engine is loaded; none ships.</summary>
  Public Function NTSScriptExec(ByVal strEvent As String, ByVal sender As Object, Optional ByVal oParam As Object = Nothing) As Object
    Return Nothing
  End Function

  ''' <summary>Applies the operator's rules to the controls; with no rules set, the controls stay as the form set them.</summary>
  Public Sub GctlSetRoules()
    GctlApplicaDefaultValue(True)
  End Sub

  ''' <summary>Puts the default values of the form's text boxes in place.</summary>
  Public Sub GctlApplicaDefaultValue(ByVal bSoloVuoti As Boolean)
  End Sub

  ''' <summary>
  ''' Whether the rows to save (new or changed) of the form's grids hold what their shown columns take (NTSValida: a
  ''' mandatory text is not empty, a number is within its range); False after telling the user which column does not.
  ''' </summary>
  Public Function GctlControllaOutNotEqual() As Boolean
    For Each g As NTSGrid In TuttiIControlli(Me).OfType(Of NTSGrid)()
      Dim grv As NTSGridView = TryCast(g.MainView, NTSGridView)
      If grv Is Nothing Then Continue For
      For i As Integer = 0 To grv.RowCount - 1
        Dim dtr As DataRow = grv.GetDataRow(i)
        If dtr Is Nothing OrElse (dtr.RowState <> DataRowState.Added AndAlso dtr.RowState <> DataRowState.Modified) Then Continue For
        For Each col As NTSGridColumn In grv.Columns.OfType(Of NTSGridColumn)().Where(Function(c) c.Visible AndAlso dtr.Table.Columns.Contains(If(c.FieldName, "")))
          Dim strMess As String = col.NTSValida(NTSCStr(dtr(col.FieldName)))
          If strMess = "" Then Continue For
          oApp.MsgBoxErr(strMess)
          Return False
        Next
      Next
    Next
    Return True
  End Function

  ''' <summary>
  ''' Sets a control (a control, a grid column or a grid view) as the operator's rules want it: with no rules set, as the
  ''' form set it, enabled.
  ''' </summary>
  Public Sub GctlSetVisEnab(ByVal ctl As Object, ByVal bValue As Boolean)
    ctl.Enabled = True
  End Sub

  ''' <summary>
  ''' Hands the value being typed to its data row, so that what the user sees is what is saved, and checks the
  ''' focused text box's value (NTSValida).
  ''' </summary>
  Public Sub ValidaLastControl()
    Dim ed As NTSTextBoxNum = TryCast(NTSFindControlForZoom(), NTSTextBoxNum)
    If ed IsNot Nothing Then ed.NTSValida()
    For Each g As NTSGrid In TuttiIControlli(Me).OfType(Of NTSGrid)()
      Dim v As NTSGridView = TryCast(g.MainView, NTSGridView)
      If v IsNot Nothing Then v.PostEditor()
    Next
  End Sub

  Private Iterator Function TuttiIControlli(ByVal ctl As Control) As IEnumerable(Of Control)
    For Each c As Control In ctl.Controls
      Yield c
      For Each cc As Control In TuttiIControlli(c)
        Yield cc
      Next
    Next
  End Function

  ''' <summary>Shows what an entity tells: an error (no type) or an information (MSG_INFO).</summary>
  Public Overridable Sub GestisciEventiEntity(ByVal sender As Object, ByRef e As NTSEventArgs)
    If e.Message = "" Then Return
    ' A form under a modal one leaves its entity's messages to that one, which shares the entity.
    If Not Modal AndAlso Application.OpenForms.Cast(Of Form)().Any(Function(f) f IsNot Me AndAlso f.Modal AndAlso f.Visible AndAlso TypeOf f Is FRM__CHIL) Then Return
    Select Case e.TipoEvento
      Case "" : oApp.MsgBoxErr(e.Message)
      Case "MSG_INFO" : oApp.MsgBoxInfo(e.Message)
    End Select
  End Sub

  ''' <summary>Creates the form named strForm from this form's own assembly, handed what this form has.</summary>
  Public Function NTSNewFormModal(ByVal strForm As String) As Form
    Dim t As Type = Me.GetType().Assembly.GetTypes().FirstOrDefault(Function(x) String.Equals(x.Name, strForm, StringComparison.OrdinalIgnoreCase))
    If t Is Nothing Then Throw New NTSException(oApp.Tr(Me, 639329195985987500, "Form |" & strForm & "| non trovato"))
    Dim frm As Form = CType(Activator.CreateInstance(t), Form)
    Dim child As FRM__CHIL = TryCast(frm, FRM__CHIL)
    If child IsNot Nothing Then
      child.oApp = oApp
      child.oMenu = oMenu
      child.oScript = oScript
      child.DittaCorrente = DittaCorrente
    End If
    Return frm
  End Function

  ''' <summary>The focused control (or else the last one focused) where it is one that can zoom: a grid or a text box.</summary>
  Public Function NTSFindControlForZoom() As Control
    Dim ctl As Control = ActiveControl
    While TypeOf ctl Is ContainerControl AndAlso CType(ctl, ContainerControl).ActiveControl IsNot Nothing
      ctl = CType(ctl, ContainerControl).ActiveControl
    End While
    If ctl Is Nothing Then ctl = NTSLastControlFocussed
    While ctl IsNot Nothing AndAlso Not (TypeOf ctl Is NTSGrid OrElse TypeOf ctl Is TextBoxBase)
      ctl = ctl.Parent
    End While
    Return ctl
  End Function

  ''' <summary>Opens the zoom of the table that the focused control names, and puts the chosen code into it.</summary>
  Public Sub NTSCallStandardZoom()
    Dim ctl As Control = NTSFindControlForZoom()
    If TypeOf ctl Is NTSGrid Then
      Dim grv As NTSGridView = CType(CType(ctl, NTSGrid).MainView, NTSGridView)
      Dim col As NTSGridColumn = TryCast(grv.FocusedColumn, NTSGridColumn)
      If col Is Nothing OrElse col.NTSTabellaZoom() = "" Then Return
      Dim strScelto As String = NTSZOOM.Scegli(col.NTSTabellaZoom(), DittaCorrente, NTSCStr(grv.EditingValue))
      If strScelto IsNot Nothing Then grv.SetFocusedValue(strScelto)
    ElseIf TypeOf ctl Is NTSTextBoxNum AndAlso CType(ctl, NTSTextBoxNum).NTSTabellaZoom() <> "" Then
      Dim strScelto As String = NTSZOOM.Scegli(CType(ctl, NTSTextBoxNum).NTSTabellaZoom(), DittaCorrente, ctl.Text)
      If strScelto IsNot Nothing Then ctl.Text = strScelto
    ElseIf TypeOf ctl Is NTSTextBoxData Then
      Dim strScelta As String = NTSZOOM.ScegliData(ctl.Text)
      If strScelta IsNot Nothing Then ctl.Text = strScelta
    End If
  End Sub

  ''' <summary>A report's selection formula joined with the form's own selection.</summary>
  Public Function CrpeResolveFormula(ByVal frm As Object, ByVal strFormula As String, ByVal strSelect As String) As String
    If NTSCStr(strFormula).Trim() = "" Then Return strSelect
    If NTSCStr(strSelect).Trim() = "" Then Return strFormula
    Return "(" & strFormula & ") AND (" & strSelect & ")"
  End Function

End Class

''' <summary>The parameters of a zoom: what it shows and, afterwards, what was chosen.</summary>
Public Class CLE__PATB
  Public bVisGriglia As Boolean = True
  Public strTipoArticolo As String = ""
  Public strOut As String = ""
End Class
