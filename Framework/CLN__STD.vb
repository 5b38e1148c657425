Imports System.Globalization
Imports System.IO
Imports System.Reflection

''' <summary>
''' Shared helpers of the framework: creating a program's classes by DLL name, error handling and the
''' conversions that the code uses to read values and write them into SQL text.
''' </summary>
Partial Public Module CLN__STD

  ''' <summary>
  ''' Loads strDllName from the program folder and creates the class the name stands for (BNxxxx → FRMxxxx,
  ''' BExxxx → CLExxxx, BDxxxx → CLDxxxx). Where the customisation assembly (BOxxxx / BFxxxx) is present,
  ''' its FROxxxx / CLFxxxx is created instead. Returns False with the reason in strErr when it can't.
  ''' </summary>
  Public Function NTSIstanziaDll(ByVal strServerDir As String, ByVal strNetDir As String, ByVal strCaller As String,
                                 ByVal strDllName As String, ByRef oObj As Object, ByRef strErr As String,
                                 Optional ByVal bRemoting As Boolean = False, Optional ByVal strRemoteServer As String = "",
                                 Optional ByVal strRemotePort As String = "") As Boolean
    Try
      strErr = ""
      oObj = Nothing
      If strDllName Is Nothing OrElse strDllName.Length < 3 Then
        strErr = "Nome di DLL non valido '" & strDllName & "'"
        Return False
      End If
      Dim strKind As String = strDllName.Substring(0, 2).ToUpperInvariant()
      Dim strRest As String = strDllName.Substring(2).ToUpperInvariant()
      Dim strPrefix As String, strCustDll As String, strCustPrefix As String
      Select Case strKind
        Case "BN" : strPrefix = "FRM" : strCustDll = "BO" & strRest : strCustPrefix = "FRO"
        Case "BE" : strPrefix = "CLE" : strCustDll = "BF" & strRest : strCustPrefix = "CLF"
        Case "BD" : strPrefix = "CLD" : strCustDll = "" : strCustPrefix = ""
        Case Else
          strErr = "Tipo di DLL sconosciuto '" & strDllName & "'"
          Return False
      End Select
      Dim strDir As String = If(String.IsNullOrEmpty(strNetDir), AppDomain.CurrentDomain.BaseDirectory, strNetDir)
      If strCustDll <> "" Then
        Dim strCustPath As String = Path.Combine(strDir, strCustDll & ".dll")
        If File.Exists(strCustPath) Then
          oObj = CreateFromAssembly(strCustPath, strCustPrefix & strRest)
          If oObj IsNot Nothing Then Return True
        End If
      End If
      Dim strPath As String = Path.Combine(strDir, strDllName & ".dll")
      If Not File.Exists(strPath) Then
        strErr = "File non trovato: " & strPath
        Return False
      End If
      oObj = CreateFromAssembly(strPath, strPrefix & strRest)
      If oObj Is Nothing Then
        strErr = "Classe " & strPrefix & strRest & " non trovata in " & strPath
        Return False
      End If
      Return True
    Catch ex As Exception
      Dim exInner As Exception = If(TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing, ex.InnerException, ex)
      strErr = exInner.Message
      Return False
    End Try
  End Function

  ''' <summary>Creates the class named strClass (in any namespace) of the assembly at strPath; Nothing if it has none.</summary>
  Public Function CreateFromAssembly(ByVal strPath As String, ByVal strClass As String) As Object
    Dim asm As Assembly = Assembly.LoadFrom(strPath)
    For Each t As Type In asm.GetTypes()
      If String.Equals(t.Name, strClass, StringComparison.OrdinalIgnoreCase) AndAlso Not t.IsAbstract Then
        Return Activator.CreateInstance(t)
      End If
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' Formats an error, writes it to the error log file (when one is named) and, when the sender is a form
  ''' and bShow is set, shows it to the user (none in batch). Returns the text. An NTSException's text is passed on as it is.
  ''' </summary>
  Public Function GestError(ByVal ex As Exception, ByRef sender As Object, Optional ByVal strExtra As String = "",
                            Optional ByVal bInfoError As Boolean = True, Optional ByVal strLogFile As String = "",
                            Optional ByVal bShow As Boolean = True) As String
    While TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing
      ex = ex.InnerException
    End While
    Dim strMsg As String
    If TypeOf ex Is NTSException Then
      strMsg = ex.Message
    Else
      strMsg = ex.Message
      If strExtra <> "" Then strMsg &= vbCrLf & strExtra
      If bInfoError Then strMsg &= vbCrLf & "(" & If(sender Is Nothing, "", sender.GetType().Name & ": ") & ex.GetType().Name & ")"
    End If
    If strLogFile <> "" Then
      Try
        File.AppendAllText(strLogFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & strMsg & vbCrLf & ex.StackTrace & vbCrLf)
      Catch
      End Try
    End If
    Dim frm As FRM__CHIL = TryCast(sender, FRM__CHIL)
    If frm IsNot Nothing AndAlso frm.oApp IsNot Nothing AndAlso frm.oApp.Batch Then bShow = False
    If bShow AndAlso TypeOf sender Is Control Then
      MessageBox.Show(strMsg, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End If
    Return strMsg
  End Function

  ''' <summary>Whether an entity passes its errors up by throwing (True) rather than as a remote event.</summary>
  Public Function GestErrorCallThrow() As Boolean
    Return True
  End Function

  Public Function NTSCInt(ByVal o As Object) As Integer
    If o Is Nothing OrElse IsDBNull(o) Then Return 0
    If TypeOf o Is String Then
      Dim d As Double
      If Not Double.TryParse(CStr(o).Trim(), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return 0
      Return CInt(Math.Truncate(d))
    End If
    Return CInt(Math.Truncate(CDbl(o)))
  End Function

  ''' <summary>A value as text; a date as CStr gives it (without the time when it is midnight).</summary>
  Public Function NTSCStr(ByVal o As Object) As String
    If o Is Nothing OrElse IsDBNull(o) Then Return ""
    If TypeOf o Is Date Then Return CStr(o)
    Return o.ToString()
  End Function

  Public Function NTSCDec(ByVal o As Object) As Decimal
    If o Is Nothing OrElse IsDBNull(o) Then Return 0D
    If TypeOf o Is String Then
      Dim d As Decimal
      If Not Decimal.TryParse(CStr(o).Trim(), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return 0D
      Return d
    End If
    Return CDec(o)
  End Function

  ''' <summary>A date from a value; an empty or unreadable value gives 01/01/1900.</summary>
  Public Function NTSCDate(ByVal o As Object) As Date
    If o Is Nothing OrElse IsDBNull(o) Then Return New Date(1900, 1, 1)
    If TypeOf o Is Date Then Return CDate(o)
    Dim d As Date
    If Date.TryParse(o.ToString(), CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
    Return New Date(1900, 1, 1)
  End Function

  ''' <summary>A text as a quoted SQL string.</summary>
  Public Function CStrSQL(ByVal o As Object) As String
    Return "'" & NTSCStr(o).Replace("'", "''") & "'"
  End Function

  ''' <summary>A date as a quoted SQL date.</summary>
  Public Function CDataSQL(ByVal o As Object) As String
    Return "'" & NTSCDate(o).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) & "'"
  End Function

  ''' <summary>A number as SQL text, with a point for decimals.</summary>
  Public Function CDblSQL(ByVal o As Object) As String
    Return NTSCDec(o).ToString(CultureInfo.InvariantCulture)
  End Function

  ''' <summary>A number rounded to nDec decimals.</summary>
  Public Function ArrDbl(ByVal dValue As Decimal, ByVal nDec As Integer) As Decimal
    Return Math.Round(dValue, nDec, MidpointRounding.AwayFromZero)
  End Function

  ''' <summary>
  ''' Checks that a proposed cell value fits its column: a text no longer than the column's length, a number
  ''' within the range of its column's type. Otherwise strMess says why and False is returned.
  ''' </summary>
  Public Function CheckCellaShort(ByRef e As DataColumnChangeEventArgs, ByRef strMess As String) As Boolean
    strMess = ""
    If e.ProposedValue Is Nothing OrElse IsDBNull(e.ProposedValue) Then Return True
    Dim col As DataColumn = e.Column
    If col.DataType Is GetType(String) Then
      If col.MaxLength > 0 AndAlso e.ProposedValue.ToString().Length > col.MaxLength Then
        strMess = "Il valore del campo '" & col.ColumnName & "' supera la lunghezza massima di " & col.MaxLength & " caratteri"
        Return False
      End If
      Return True
    End If
    Dim dMin, dMax As Decimal
    If col.DataType Is GetType(Short) Then
      dMin = Short.MinValue : dMax = Short.MaxValue
    ElseIf col.DataType Is GetType(Integer) Then
      dMin = Integer.MinValue : dMax = Integer.MaxValue
    ElseIf col.DataType Is GetType(Byte) Then
      dMin = Byte.MinValue : dMax = Byte.MaxValue
    Else
      Return True
    End If
    Dim dVal As Decimal
    If Not Decimal.TryParse(e.ProposedValue.ToString(), NumberStyles.Any, CultureInfo.CurrentCulture, dVal) OrElse dVal < dMin OrElse dVal > dMax Then
      strMess = "Il valore '" & e.ProposedValue.ToString() & "' non è valido per il campo '" & col.ColumnName & "' (da " & dMin & " a " & dMax & ")"
      Return False
    End If
    Return True
  End Function

  ''' <summary>
  ''' Starts a program or opens a file with the program that the system gives it. A program named without its
  ''' folder is looked for first in the program's folder, as NAME.exe (the notepad stand-in is there).
  ''' </summary>
  Public Function NTSProcessStart(ByVal strFile As String, Optional ByVal strArgs As String = "") As Process
    Dim strProgramma As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, strFile & ".exe")
    If Path.GetFileName(strFile) = strFile AndAlso File.Exists(strProgramma) Then strFile = strProgramma
    Return Process.Start(New ProcessStartInfo(strFile, strArgs) With {.UseShellExecute = True})
  End Function

End Module

''' <summary>An error already described for the user: its text is shown as it is.</summary>
Public Class NTSException
  Inherits Exception
  Public Sub New(ByVal strMessage As String)
    MyBase.New(strMessage)
  End Sub
End Class

''' <summary>What an entity tells its form: a type ("" for an error, MSG_INFO …) and a text.</summary>
Public Class NTSEventArgs
  Inherits EventArgs
  Public TipoEvento As String
  Public Message As String
  Public Sub New(ByVal strTipo As String, ByVal strMessage As String)
    TipoEvento = strTipo
    Message = strMessage
  End Sub
End Class

Public Delegate Sub NTSEventHandler(ByVal sender As Object, ByRef e As NTSEventArgs)
