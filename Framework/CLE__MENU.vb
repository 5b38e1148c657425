''' <summary>
''' The program's menu object, handed to every form: the application, the shared entity (oCleComm), the
''' program options and the report printing.
''' </summary>
Partial Public Class CLE__MENU

  Public App As CLE__APP
  ''' <summary>The shared entity of the menu, handed to the entities' Init.</summary>
  Public oCleComm As Object
  Private oCldBase As CLD__BASE

  Public Sub New(ByVal oApp As CLE__APP)
    App = oApp
    oCldBase = New CLD__BASE
    oCldBase.Init(App)
    NTSZOOM.oApp = App
    ' The common entity (CLELBMENU), where its DLL is in the program's folder.
    Dim strErr As String = ""
    If NTSIstanziaDll(App.ServerDir, App.NetDir, "CLE__MENU", "BELBMENU", oCleComm, strErr) Then oCleComm.Init(App, Nothing, Nothing, "", False, "", "")
  End Sub

  ''' <summary>Whether strProg runs on a remote server, and which; here no remote server is set.</summary>
  Public Function Remoting(ByVal strProg As String, ByRef strRemoteServer As String, ByRef strRemotePort As String) As Boolean
    strRemoteServer = ""
    strRemotePort = ""
    Return False
  End Function

  Public Function GetSettingBus(ByVal strProg As String, ByVal strSez As String, ByVal strSubSez As String, ByVal strNome As String,
                                ByVal strDefault As String, ByVal strDesc As String, ByVal strDefaultRet As String) As String
    Return oCldBase.GetSettingBus(strProg, strSez, strSubSez, strNome, strDefault, strDesc, strDefaultRet)
  End Function

  Public Function GetSettingBusDitt(ByVal strDitta As String, ByVal strProg As String, ByVal strSez As String, ByVal strSubSez As String, ByVal strNome As String,
                                    ByVal strDefault As String, ByVal strDesc As String, ByVal strDefaultRet As String) As String
    Return oCldBase.GetSettingBusDitt(strDitta, strProg, strSez, strSubSez, strNome, strDefault, strDesc, strDefaultRet)
  End Function

  ''' <summary>The extended modules the company's licence switches on. No licence ships: none (0).</summary>
  Public Function ModuliExtDittaDitt(ByVal strDitta As String) As Integer
    Return 0
  End Function

End Class

''' <summary>The parameters a program is called with.</summary>
Public Class CLE__CLDP
  Public strParam As String = ""
End Class

''' <summary>Controls shared between forms of one program.</summary>
Public Class CLE__EVNT
End Class

''' <summary>The engine of the customisation scripts; none ships.</summary>
Public Class INT__SCRIPT
End Class
