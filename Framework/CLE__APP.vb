Imports System.Configuration
Imports System.IO

''' <summary>
''' The running application: the company, the operator, the folders and the message boxes. Sub Main fills it
''' from the settings (SytaVan.exe.config).
''' </summary>
Public Class CLE__APP

  ''' <summary>Which database a statement runs on; here all of them are the one company database.</summary>
  Public Enum DBTIPO As Integer
    DBAZI = 0
    DBPRC = 1
    DBTAB = 2
    LOCALE = 3
  End Enum

  ''' <summary>The operator using the program.</summary>
  Public Class CLE__USER
    Public Nome As String = ""
  End Class

  Public Ditta As String = ""
  Public ServerDir As String = ""
  Public NetDir As String = ""
  Public ChildImageDir As String = ""
  Public AscDir As String = ""
  Public LogDir As String = ""
  ''' <summary>The print folder: the listings of the reports sent to the printer.</summary>
  Public StampeDir As String = ""
  Public InfoError As Boolean = True
  Public ErrorLogFile As String = ""
  ''' <summary>Display format of quantities.</summary>
  Public FormatQta As String = "#,##0.000"
  Public User As New CLE__USER
  ''' <summary>No user at the screen: message boxes are not shown, and the question's default answer is taken.</summary>
  Public Batch As Boolean = False
  ''' <summary>The parameters the program was started with, after its name.</summary>
  Public AvvioProgrammaParametri As String = ""
  Public Lingua As String = "IT"
  ''' <summary>The folder of the translation files (ASSEMBLY_LANGUAGE.int).</summary>
  Public LinguaDir As String = ""
  Public ConnectionString As String = ""

  ''' <summary>Reads the settings of the program's configuration file, with the folders under the program's folder.</summary>
  Public Sub LoadSettings()
    Dim s As Specialized.NameValueCollection = ConfigurationManager.AppSettings
    NetDir = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
    ConnectionString = If(s("ConnectionString"), "")
    Ditta = If(s("Ditta"), "")
    User.Nome = If(s("Operatore"), "")
    Lingua = If(s("Lingua"), "IT")
    ServerDir = Folder(s("ServerDir"), "")
    ChildImageDir = Folder(s("ChildImageDir"), "Images")
    AscDir = Folder(s("AscDir"), "Asc")
    LogDir = Folder(s("LogDir"), "Log")
    StampeDir = Folder(s("StampeDir"), "Stampe")
    LinguaDir = Folder(s("LinguaDir"), "Lingua")
    InfoError = Not String.Equals(s("InfoError"), "false", StringComparison.OrdinalIgnoreCase)
    ErrorLogFile = Path.Combine(LogDir, "error.log")
  End Sub

  Private Function Folder(ByVal strSetting As String, ByVal strDefault As String) As String
    Dim strDir As String = If(String.IsNullOrEmpty(strSetting), Path.Combine(NetDir, strDefault), strSetting)
    strDir = strDir.TrimEnd(Path.DirectorySeparatorChar)
    Try
      Directory.CreateDirectory(strDir)
    Catch
    End Try
    Return strDir
  End Function

  ''' <summary>
  ''' The text in the operator's language: message lId of the translation file of oCaller's assembly
  ''' (ASSEMBLY_LANGUAGE.int: SytaVan_EN.int for the framework's own messages), or
  ''' strText where there is none (always with id 0). Parts between | are values put into
  ''' the text: the markers are taken out.
  ''' </summary>
  Public Function Tr(ByRef oCaller As Object, ByVal lId As Long, ByVal strText As String) As String
    If lId = 0 Then Return If(strText, "").Replace("|", "")
    Return LocalizationManager.LoadMessage(oCaller.GetType(), LinguaDir & Path.DirectorySeparatorChar, Lingua, lId.ToString(), If(strText, ""))
  End Function

  ''' <summary>Whether the activity log is written when a program's own option says nothing.</summary>
  Public Function ScriviActlogD() As Boolean
    Return False
  End Function

  Public Sub MsgBoxErr(ByVal strMsg As String)
    If Batch Then Return
    MessageBox.Show(strMsg, "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
  End Sub

  Public Sub MsgBoxInfo(ByVal strMsg As String)
    If Batch Then Return
    MessageBox.Show(strMsg, "Informazione", MessageBoxButtons.OK, MessageBoxIcon.Information)
  End Sub

  Public Function MsgBoxInfoYesNo_DefYes(ByVal strMsg As String) As DialogResult
    If Batch Then Return DialogResult.Yes
    Return MessageBox.Show(strMsg, "Domanda", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
  End Function

  Public Function MsgBoxInfoYesNo_DefNo(ByVal strMsg As String) As DialogResult
    If Batch Then Return DialogResult.No
    Return MessageBox.Show(strMsg, "Domanda", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
  End Function

  Public Function MsgBoxInfoOkCancel_DefOk(ByVal strMsg As String) As DialogResult
    If Batch Then Return DialogResult.OK
    Return MessageBox.Show(strMsg, "Domanda", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
  End Function

End Class
