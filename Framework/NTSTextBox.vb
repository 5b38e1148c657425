Imports System.Globalization

''' <summary>
''' The base of the forms' text boxes: the settings the designer gives them (Properties), the value they had when
''' focused (NTSOldValue) and the check of a typed value, which keeps the user in the box when it is refused.
''' </summary>
Public MustInherit Class NTSTextBoxBase
  Inherits TextBox

  Public ReadOnly Property Properties As New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
  Public Property NTSDbField As String = ""
  Public Property NTSForzaVisZoom As Boolean
  Public Property NTSOldValue As String = ""
  ''' <summary>What the box is called in the messages, and the menu that tells them.</summary>
  Public NTSCaption As String = ""
  Public oMenu As CLE__MENU

  ''' <summary>Why the typed text is refused, or "" when it is taken.</summary>
  Public MustOverride Function NTSValida(ByVal strTesto As String) As String

  Protected Overrides Sub OnEnter(ByVal e As EventArgs)
    NTSOldValue = Text
    MyBase.OnEnter(e)
  End Sub

  Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
    Dim strErr As String = NTSValida(Text)
    If strErr <> "" Then
      If oMenu IsNot Nothing Then oMenu.App.MsgBoxErr(strErr) Else MessageBox.Show(strErr)
      e.Cancel = True
      Return
    End If
    MyBase.OnValidating(e)
  End Sub

End Class

''' <summary>A text box for a number.</summary>
Public Class NTSTextBoxNum
  Inherits NTSTextBoxBase

  Public Property NTSFormat As String = ""
  Public NTSMin As Decimal = Decimal.MinValue
  Public NTSMax As Decimal = Decimal.MaxValue

  ''' <summary>The box's caption, its format and, where given, its range.</summary>
  Public Sub NTSSetParam(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal strFormato As String,
                         Optional ByVal dMin As Decimal = Decimal.MinValue, Optional ByVal dMax As Decimal = Decimal.MaxValue)
    oMenu = Menu
    NTSCaption = strCaption
    NTSFormat = strFormato
    NTSMin = dMin
    NTSMax = dMax
  End Sub

  Public Overrides Function NTSValida(ByVal strTesto As String) As String
    Dim d As Decimal
    If strTesto.Trim() = "" Then Return ""
    If Not Decimal.TryParse(strTesto, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return NTSCaption & ": il valore deve essere un numero"
    If d < NTSMin OrElse d > NTSMax Then Return NTSCaption & ": il valore deve essere compreso tra " & NTSMin & " e " & NTSMax
    Return ""
  End Function

End Class

''' <summary>A text box for a date.</summary>
Public Class NTSTextBoxData
  Inherits NTSTextBoxBase

  Public NTSAllowEmpty As Boolean = True

  ''' <summary>The box's caption; bAllowEmpty says whether it may stay empty.</summary>
  Public Sub NTSSetParam(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal bAllowEmpty As Boolean)
    oMenu = Menu
    NTSCaption = strCaption
    NTSAllowEmpty = bAllowEmpty
  End Sub

  Public Overrides Function NTSValida(ByVal strTesto As String) As String
    Dim d As Date
    If strTesto.Trim() = "" Then Return If(NTSAllowEmpty, "", NTSCaption & ": il valore è obbligatorio")
    If Not Date.TryParse(strTesto, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return NTSCaption & ": il valore deve essere una data"
    Return ""
  End Function

End Class
