Partial Public Class CLE__MENU

  ''' <summary>
  ''' Opens a job on the report strReport of strProg, for the printer (nDestin 1: a listing in the print folder)
  ''' or the screen (0). Hands back the reports to run: (0, i) the job, (1, i) the report, (2, i) its own selection
  ''' formula (none here), one column for each report.
  ''' </summary>
  Public Function ReportPEInit(ByVal strDitta As String, ByVal frm As Object, ByVal strProg As String, ByVal strSection As String, ByVal strX As String,
                               ByVal nX As Integer, ByVal nDestin As Integer, ByVal strReport As String, Optional ByVal bX As Boolean = False,
                               Optional ByVal strTitolo As String = "", Optional ByVal bY As Boolean = False) As Object
    Dim vetReport(2, 0) As Object
    vetReport(0, 0) = ReportPE.PrintEngine.OpenJob(strReport, strTitolo, nDestin, App.ConnectionString, App.StampeDir, TryCast(frm, IWin32Window))
    vetReport(1, 0) = strReport
    vetReport(2, 0) = ""
    Return vetReport
  End Function

  Public Function PESetSelectionFormula(ByVal nJob As Integer, ByVal strFormula As String) As Integer
    Return ReportPE.PrintEngine.SetSelectionFormula(nJob, strFormula)
  End Function

  ''' <summary>Runs the job to its destination.</summary>
  Public Function ReportPEVai(ByVal nJob As Integer) As Integer
    Return ReportPE.PrintEngine.StartJob(nJob)
  End Function

  ''' <summary>Opens the printer settings.</summary>
  Public Sub ReportImposta(ByVal frm As Object)
    ReportPE.PrintEngine.PrinterSetup(TryCast(frm, IWin32Window))
  End Sub

End Class
