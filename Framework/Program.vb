''' <summary>
''' The program's start: SytaVan.exe PROGRAM [parameters] reads the settings, creates the application and
''' the menu, and runs the named program's form as the main window. Without a name it lists the programs.
''' </summary>
Public Module Program

  ''' <summary>The programs that can be started by name.</summary>
  Public ReadOnly Programmi As String() = {"BNARHHCO", "BNARHHTG", "BNARHHSC", "BNARHHNE", "BNARSITA", "BNARSITB", "BNARSITC", "BNARSITD", "BNARDOCL", "BNREGSRE"}

  Public Function Main(ByVal args As String()) As Integer
    If args.Length = 0 Then
      Console.WriteLine("Uso: SytaVan.exe PROGRAMMA [parametri]")
      Console.WriteLine("Programmi: " & String.Join(", ", Programmi))
      Return 1
    End If
    ' The code writes dates and numbers in the Italian form (e.g. "31/12/2099"): the program runs in that culture.
    Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.GetCultureInfo("it-IT")
    Application.EnableVisualStyles()
    Application.SetCompatibleTextRenderingDefault(False)
    Dim oApp As New CLE__APP
    oApp.LoadSettings()
    oApp.AvvioProgrammaParametri = String.Join(" ", args.Skip(1))
    ' BATCH as the first parameter starts the program in batch: no user at the screen.
    oApp.Batch = args.Length > 1 AndAlso args(1).ToUpperInvariant() = "BATCH"
    Dim frm As Form = Nothing
    Dim strErr As String = ""
    If Not Avvia(oApp, args(0).ToUpperInvariant(), oApp.AvvioProgrammaParametri, frm, strErr) Then
      Console.Error.WriteLine(strErr)
      Return 2
    End If
    Application.Run(frm)
    Return 0
  End Function

  ''' <summary>Creates the program's form by DLL name and calls its Init(oMenu, New CLE__CLDP, ""); False with the reason when it can't.</summary>
  Public Function Avvia(ByVal oApp As CLE__APP, ByVal strProgramma As String, ByVal strParam As String, ByRef frm As Form, ByRef strErr As String) As Boolean
    Dim oMenu As New CLE__MENU(oApp)
    Dim oForm As Object = Nothing
    If Not NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "SytaVan", strProgramma, oForm, strErr, False) Then Return False
    Dim oParam As New CLE__CLDP With {.strParam = strParam}
    If Not CBool(oForm.Init(oMenu, oParam, "")) Then
      strErr = "Inizializzazione di " & strProgramma & " non riuscita"
      Return False
    End If
    frm = CType(oForm, Form)
    Return True
  End Function

End Module
