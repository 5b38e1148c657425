Imports System.Reflection
Imports System.Data
Imports System.Data.SqlClient


Imports SytaVan.CLN__STD
Imports SytaVan.CLE__BASE
Imports SytaVan.CLD__BASE
Imports SytaVan.CLDARSITA
Imports SytaVan.CLS__LOGIN

#If ENTERPRISE_VERSION = 1 Then
Public Class CLEARSITA
#Else
<NTSGuid("1C2C1561-0C82-43B7-8C49-9C929E6DBB15")> _
Public Class CLEARSITA
#End If
#Region "Dichiarazioni"
	Inherits CLE__BASE

	Public oCldSita As CLDARSITA
    Public nMagaz As Integer

    Public lIITTEsistxneg As Integer
#End Region

#Region "Proprieta"
    Private Moduli_P As Integer = 2
    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property

    Private ModuliExt_P As Integer = 0
    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property

    Private ModuliSup_P As Integer = 0
    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property

    Private ModuliSupExt_P As Integer = 0
    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property

    Private ModuliPtn_P As Integer = 0
    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property

    Private ModuliPtnExt_P As Integer = 0
    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property
#End Region


#Region "Overridables"
    Public Overrides Function Init(ByRef App As CLE__APP, ByRef oScriptEngine As INT__SCRIPT, ByRef oCleLbmenu As Object, ByVal strTabella As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        If strNomeDal = "BD__BASE" Then strNomeDal = "BDARSITA"
        MyBase.Init(App, oScriptEngine, oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort)

        oCldSita = CType(Me.ocldBase, CLDARSITA)

        oCldSita.Init(oApp)
        Return True
    End Function

    Public Overridable Function InitEntity() As Boolean
        Try
            lIITTEsistxneg = oCldSita.GetTblInstId(strNomeTabella, False)

            If lIITTEsistxneg = 0 Then
                Return False
            End If

            nMagaz = oCldSita.InizializzaMagazzino(strDittaCorrente)

            If Not (nMagaz > 0 And nMagaz <= 9999) Then
                ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 128612709948593750, "Non e' stato trovato alcun magazzino. Impossibile continuare.")))
                Return False
            End If
            Return True

        Catch ex As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
            End If
        End Try
    End Function
    Public Overridable Function Elabora(ByVal nMagaz As Integer, ByVal strWhereFiar As String) As Boolean
        Try
            Me.nMagaz = nMagaz
            If Not Me.CancellaHHTTESISTXNEG() Then Return False

            If Not oCldSita.AggiungiHHTTESISTXNEG(strDittaCorrente, "HHTTESISTXNEG", lIITTEsistxneg, nMagaz, strWhereFiar) Then Return False

            Return True
        Catch ex As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
            End If
        End Try
    End Function
    Public Overrides Sub BeforeColUpdate(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)
		Dim strErrore As String = ""

        Try
            If Not CheckCellaShort(e, strErrore) Then
                Throw New NTSException(strErrore)
            End If

            Dim NomeFunzione As String = "BeforeColUpdate_" & e.Column.ColumnName.ToLower
            Dim mi As MethodInfo = Me.GetType.GetMethod(NomeFunzione)

            If Not (mi Is Nothing) Then
                mi.Invoke(Me, New Object() {sender, e})
            End If

        Catch ex As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
            End If
		End Try
	End Sub

    Public Overrides Sub AfterColUpdate(ByVal sender As Object, ByVal e As System.Data.DataColumnChangeEventArgs)
        Try
            Dim NomeFunzione As String = "AfterColUpdate_" & e.Column.ColumnName.ToLower
            Dim mi As MethodInfo = Me.GetType.GetMethod(NomeFunzione)

            If Not (mi Is Nothing) Then
                mi.Invoke(Me, New Object() {sender, e})
            End If
        Catch ex As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
            End If
        End Try
    End Sub

	Public Overridable Function edMagaz_Validated(ByVal nCod As Integer, ByRef strDescr As String, ByRef strErr As String) As Boolean
        Dim strResp As String = ""
        Dim ds As New DataTable
        Try
            If NTSCInt(nCod) <> 0 Then
                If Not (oCldSita.ValCodiceDb(NTSCStr(nCod), strDittaCorrente, "TABMAGA", "N", strResp, ds, "", "", "")) Then
                    strErr = oApp.Tr(Me, 128535226253309856, "Magazzino inesistente.")
                    Return False
                End If
                strDescr = strResp
            Else
                strDescr = "Tutti i magazzini"
            End If

            Return True
        Catch ex As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
            End If
        End Try
    End Function
    Public Overridable Function CancellaHHTTESISTXNEG() As Boolean
        Try
            Return oCldSita.ResetTblInstId("HHTTESISTXNEG", False, lIITTEsistxneg)
        Catch ex As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
            End If
        End Try
    End Function
    Public Overridable Function ReportExist() As Boolean
        Try
            Return oCldSita.ReportExist(strDittaCorrente, "HHTTESISTXNEG", lIITTEsistxneg)
        Catch ex As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
            End If
        End Try
    End Function
    Public Overridable Function ApriGriglia(ByRef ds As System.Data.DataSet) As Boolean
        Try
            If Not (dsShared Is Nothing) AndAlso Not (dsShared.Tables("HHTTESISTXNEG") Is Nothing) Then
                dsShared.Tables.Remove(dsShared.Tables("HHTTESISTXNEG"))
                dsShared.AcceptChanges()
            End If
            If oCldSita.ApriGriglia(strDittaCorrente, "HHTTESISTXNEG", lIITTEsistxneg, ds) Then
                dsShared = ds
                Return True
            End If
        Catch ex As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(ex, Me, "", oApp.InfoError, "", False))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(ex, Me, "", oApp.InfoError, "", False)))
            End If
        End Try
    End Function
#End Region

    End Class
