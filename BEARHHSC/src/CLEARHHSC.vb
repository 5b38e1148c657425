''' <summary>
''' The sub-colours table (TABHHSC): the entity behind FRMARHHSC. A sub-colour's code tb_codhhsc is its
''' colour's code followed by two digits, the sub-colour's own number, which the form shows as xx_codhhsc
''' beside the colour's description xx_codhhco.
''' </summary>
Public Class CLEARHHSC
  Inherits CLE__BASE

  Public Overrides Function Apri(ByVal strDitta As String, ByRef ds As DataSet) As Boolean
    If Not MyBase.Apri(strDitta, ds) Then Return False
    Dim dtt As DataTable = ds.Tables("TABHHSC")
    dtt.Columns.Add("xx_codhhco", GetType(String)).DefaultValue = ""
    dtt.Columns.Add("xx_codhhsc", GetType(Integer)).DefaultValue = 0
    For Each dtr As DataRow In dtt.Rows
      dtr!xx_codhhco = DescrColore(dtr!tb_codhhco)
      dtr!xx_codhhsc = NTSCInt(dtr!tb_codhhsc) Mod 100
    Next
    dtt.AcceptChanges()
    bHasChanges = False
    Return True
  End Function

  Public Overrides Sub SetDefaultValue(ByRef ds As DataSet)
    MyBase.SetDefaultValue(ds)
    ds.Tables("TABHHSC").Columns("tb_codhhsc").DefaultValue = 0
    ds.Tables("TABHHSC").Columns("tb_codhhco").DefaultValue = 0
    ds.Tables("TABHHSC").Columns("tb_deshhsc").DefaultValue = " "
    ds.Tables("TABHHSC").Columns("tb_deshhscen").DefaultValue = " "
  End Sub

  ''' <summary>The colour's description from TABHHCO; "" when there is no such colour.</summary>
  Public Function DescrColore(ByVal oCodice As Object) As String
    Dim dtt As DataTable = ocldBase.OpenRecordset("SELECT tb_deshhco FROM tabhhco WHERE codditt = @ditta AND tb_codhhco = @codice", CLE__APP.DBTIPO.DBAZI, "TABHHCO", Nothing,
                                                  New Dictionary(Of String, Object) From {{"@ditta", strDittaCorrente}, {"@codice", NTSCInt(oCodice)}}).Tables("TABHHCO")
    If dtt.Rows.Count = 0 Then Return ""
    Return NTSCStr(dtt.Rows(0)!tb_deshhco)
  End Function

  Public Sub AfterColUpdate_tb_codhhco(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    e.Row!xx_codhhco = DescrColore(e.Row!tb_codhhco)
    e.Row!tb_codhhsc = NTSCInt(e.Row!tb_codhhco) * 100 + NTSCInt(e.Row!xx_codhhsc)
  End Sub

  Public Sub AfterColUpdate_xx_codhhsc(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
    e.Row!tb_codhhsc = NTSCInt(e.Row!tb_codhhco) * 100 + NTSCInt(e.Row!xx_codhhsc)
  End Sub

End Class
