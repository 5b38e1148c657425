' Business logic for the TABHHNE master table and its VALHHNE detail rows, built on CLE__BASE and
' the CLDARHHNE data layer. Init links this class to CLDARHHNE, and master column edits are routed
' through BeforeColUpdate/AfterColUpdate, which look up per-column methods by name through
' reflection. The detail side follows a separate sequence: set strCodVari, call VvarApri to load
' and hook the VALHHNE table into dsVvarShared, then edit with VvarNuovo and the Vvar column
' handlers, and persist with VvarSalva. Every method sends exceptions through GestError, which
' either rethrows or raises a remote event depending on GestErrorCallThrow.
Imports System.Reflection
Imports SytaVan.CLN__STD
Imports SytaVan.CLE__APP

Public Class CLEARHHNE
    Inherits CLE__BASE

    ''' <summary>
    ''' Backing fields for the read-only Moduli properties below; in this class they are set only by
    ''' these initializers.
    ''' </summary>
    Dim Moduli_P As Integer = 1073741823
    Dim ModuliExt_P As Integer = 1073741823
    Dim ModuliSup_P As Integer = 0
    Dim ModuliSupExt_P As Integer = 0
    Dim ModuliPtn_P As Integer = 0
    Dim ModuliPtnExt_P As Integer = 0

    Public ReadOnly Property Moduli() As Integer
        Get
            Return Moduli_P
        End Get
    End Property

    Public ReadOnly Property ModuliExt() As Integer
        Get
            Return ModuliExt_P
        End Get
    End Property

    Public ReadOnly Property ModuliSup() As Integer
        Get
            Return ModuliSup_P
        End Get
    End Property

    Public ReadOnly Property ModuliSupExt() As Integer
        Get
            Return ModuliSupExt_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtn() As Integer
        Get
            Return ModuliPtn_P
        End Get
    End Property

    Public ReadOnly Property ModuliPtnExt() As Integer
        Get
            Return ModuliPtnExt_P
        End Get
    End Property
    
    ''' <summary>
    ''' Typed view of ocldBase, assigned in Init; every detail load and save in this class goes
    ''' through it.
    ''' </summary>
    Public oCldTvar As CLDARHHNE
    ''' <summary>
    ''' Dirty flag for the detail grid: VvarNuovo and real cell changes set it, and a successful
    ''' VvarSalva, VvarApri or VvarRipristina clears it.
    ''' </summary>
    Public bVvarHasChanges As Boolean
    Public dsVvarShared As DataSet
    ''' <summary>
    ''' Master code whose detail rows VvarApri loads; VvarSetDefaultValue also uses it as the
    ''' default ne_codhhne, so it must be set before VvarApri is called.
    ''' </summary>
    Public strCodVari As String = ""
    Public strDesVari As String = ""
    ''' <summary>
    ''' Holds an upper-case "COLUMN;" marker that VvarBeforeColUpdate writes when a value is
    ''' reassigned unchanged, so VvarAfterColUpdate can spot that edit and skip it.
    ''' </summary>
    Public strVvarPrevCelValue As String = ""
    
    Public bValiHasChanges As Boolean
    Public dsValiShared As DataSet
    Public strCodvar As String = ""
    Public strValvar As String = ""
    Public strValiPrevCelValue As String = ""
    
    Overrides Function Init(ByRef App As CLE__APP, ByRef oScriptEngine As INT__SCRIPT, ByRef oCleLbmenu As Object, ByVal strTabella As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        ' Chooses the BDARHHNE data layer only when the name still holds the base default, so a
        ' name set earlier is kept; this must happen before MyBase.Init, which uses it.
        If strNomeDal = "BD__BASE" Then strNomeDal = "BDARHHNE"
        MyBase.Init(App, oScriptEngine, oCleLbmenu, strTabella, bRemoting, strRemoteServer, strRemotePort)
        ' The base Init creates ocldBase; the CType fails with an InvalidCastException if that
        ' object is not a CLDARHHNE.
        oCldTvar = CType(ocldBase, CLDARHHNE)

        oCldTvar.Init(oApp)
        
        Return True
    End Function


    ''' <summary>
    ''' Sets up activity-log settings and TABHHNE column defaults. New rows start with tb_codhhne =
    ''' 0, which TestPreSalva rejects, so the user must enter a code before saving.
    ''' </summary>
    Overrides Sub SetDefaultValue(ByRef ds As DataSet)
        Try
            strActLog = ocldBase.GetSettingBus("BSARHHNE","OPZIONI",".","ScriviActlog","0"," "," ")
            ' A single-space result means the setting gives no answer, so the application-wide
            ' ScriviActlogD decides and "-1" turns logging on.
            If strActLog = " " Then
                If oApp.ScriviActlogD() Then
                    strActLog="-1"
                End If
            End If
            strActLogProg="BSARHHNE"
            strActLogNomOggLog="TABHHNE"
            strActLogDesLog=oApp.Tr(Me,128491149495042500,"Anagrafica Negozi")
            
            ds.Tables("TABHHNE").Columns("codditt").DefaultValue = strDittaCorrente
            ds.Tables("TABHHNE").Columns("tb_codhhne").DefaultValue = 0
            ds.Tables("TABHHNE").Columns("tb_deshhne").DefaultValue = " "
            ds.Tables("TABHHNE").Columns("tb_contohhne").DefaultValue = 0
            ds.Tables("TABHHNE").Columns("tb_magazhhne").DefaultValue = 0
            ds.Tables("TABHHNE").Columns("tb_gruppohhne").DefaultValue = 0
        Catch Err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(Err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(Err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs the CheckCellaShort validation first, then calls a public method named BeforeColUpdate_
    ''' plus the lower-case column name if one exists. For example, a change to tb_codhhne calls
    ''' BeforeColUpdate_tb_codhhne. Columns without such a method get only the generic check.
    ''' </summary>
    Overrides Sub BeforeColUpdate(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        Dim currentMethod As MethodInfo
        Dim methodName As String
        Dim strMess As String = ""
        
        Try
            If Not CheckCellaShort(e, strMess) Then Throw New NTSException(strMess)

            ' GetMethod searches only public members, so a per-column handler declared Private or
            ' Friend would never be found here.
            methodName = "BeforeColUpdate_" + e.Column.ColumnName.ToLower
            currentMethod = Me.GetType.GetMethod(methodName)
            If Not currentMethod Is Nothing Then
                currentMethod.Invoke(Me, New Object() {sender, e})
            End If
        Catch err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub
    
    ''' <summary>
    ''' Vetoes a new master code by putting the current value back into e.ProposedValue rather than
    ''' throwing, so the row keeps its old code and the user sees a message.
    ''' </summary>
    Overridable Sub BeforeColUpdate_tb_codhhne(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        Dim dsTest As New DataSet
        Try
            'Controllo che il nuovo codice non sia già stato assegnato
            Dim rdhArt As DataRow() = Me.dsShared.Tables("TABHHNE").Select("tb_codhhne = " & CStrSQL(e.ProposedValue.ToString), Nothing, DataViewRowState.CurrentRows)
            ' The Select uses CurrentRows, so deleted rows do not count as duplicates. Any current
            ' row already holding the proposed code blocks the change.
            If rdhArt.Length > 0 Then
                e.ProposedValue = e.Row(e.Column.ColumnName)
                ThrowRemoteEvent(new NTSEventArgs("", oApp.Tr(Me,128491149495198500,"Il codice negozio inserito è già stato utilizzato. Inserire un codice negozio non utilizzato")))
                Exit Sub
            End If

            'Controllo che non esistano dettagli collegati al negozio che si sta modificando
            oCldTvar.GetValvari(Me.strDittaCorrente, e.Row(e.Column.ColumnName).ToString, dsTest)
            ' The detail lookup uses the row's current (old) code, because detail rows linked to
            ' that code would be orphaned if it changed.
            If dsTest.Tables("VALHHNE").Rows.Count > 0 Then
                e.ProposedValue = e.Row(e.Column.ColumnName)
                ThrowRemoteEvent(new NTSEventArgs("", oApp.Tr(Me,129019799488718604,"Il codice negozio non è modificabile in quanto già associato a dettagli negozio")))
                Exit Sub
            End If
        Catch err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Same reflection dispatch as BeforeColUpdate, looking for AfterColUpdate_ plus the column
    ''' name, but with no generic cell check.
    ''' </summary>
    Overrides Sub AfterColUpdate(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        Dim currentMethod As MethodInfo
        Dim methodName As String
        
        Try
            methodName = "AfterColUpdate_" + e.Column.ColumnName.ToLower
            currentMethod = Me.GetType.GetMethod(methodName)
            If Not currentMethod Is Nothing Then
                currentMethod.Invoke(Me, New Object() {sender, e})
            End If
        Catch err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub
    
    ''' <summary>
    ''' Scans only added and modified rows. The first one still holding tb_codhhne = 0 stops the
    ''' save with a message and returns False.
    ''' </summary>
    Overrides Function TestPreSalva() As Boolean
        Dim rdhKey As DataRow()
        Dim i As Integer = 0
        Try
            rdhKey = Me.dsShared.Tables("TABHHNE").Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            For i = 0 To rdhKey.Length - 1
                If NTSCInt(rdhKey(i).Item("tb_codhhne")) = 0 Then
                    ThrowRemoteEvent(new NTSEventArgs("", oApp.Tr(Me,128491149495354500,"Inserire un codice negozio diverso da '0'")))
                    Return False
                End If
            Next
            return true
        Catch err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, , Me.oApp.InfoError)))
            End If
            Return false
        End Try
    End Function

    
    ''' <summary>
    ''' Allows a master row to be deleted only when GetValvari returns no VALHHNE rows for its
    ''' tb_codhhne, so detail rows must be removed first.
    ''' </summary>
    Overridable Function TestPreCancella(ByRef dtrIn as DataRow) As Boolean
        Dim dsTest As New DataSet
        Try
            'Controllo che non esistano dettagli collegati al negozio che si sta cancellando
            oCldTvar.GetValvari(Me.strDittaCorrente, dtrIn("tb_codhhne").ToString, dsTest)
            If dsTest.Tables("VALHHNE").Rows.Count > 0 Then
                ThrowRemoteEvent(new NTSEventArgs("", oApp.Tr(Me,128491204281404500,"Prima di cancellare rimuovere tutte i dettagli collegati alla riga corrente")))
                return false
            End If
            return true
        Catch err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Function

    
    ''' <summary>
    ''' Loads the VALHHNE rows for strCodVari into dsVari and applies defaults from the database,
    ''' then the defaults below. It then stores the dataset as dsVvarShared, attaches the
    ''' column-change handlers and accepts changes so the grid starts clean.
    ''' </summary>
    Public Overridable Function VvarApri(ByRef dsVari As DataSet) As Boolean
        Dim bRes As Boolean = False

        Try
            bRes = oCldTvar.GetValvari(strDittaCorrente, strCodVari, dsVari)
            ' If the data layer reports failure, the method stops before dsVvarShared is replaced,
            ' so no handlers are attached to the new dataset.
            If Not bRes Then Return False
            ' The database defaults are applied first, so the explicit defaults in
            ' VvarSetDefaultValue override them for the columns it sets.
            Me.oCldTvar.SetTableDefaultValueFromDB("VALHHNE", dsVari)
            VvarSetDefaultValue(dsVari)
            dsVvarShared = dsVari

            ' Handlers are added each time VvarApri runs. Passing the same dataset twice attaches
            ' a second copy of each handler to that table.
            AddHandler Me.dsVvarShared.Tables("VALHHNE").ColumnChanging, AddressOf VvarBeforeColUpdate
            AddHandler Me.dsVvarShared.Tables("VALHHNE").ColumnChanged, AddressOf VvarAfterColUpdate
            ' AcceptChanges comes after the handlers are attached and after defaults are set, so
            ' the loaded rows count as unchanged and the dirty flag can be reset.
            Me.dsVvarShared.Tables("VALHHNE").AcceptChanges()
            bVvarHasChanges = False

            Return True
        Catch err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Function

    Public Overridable Sub VvarSetDefaultValue(ByRef ds As DataSet)
        Try
            ds.Tables("VALHHNE").Columns("codditt").DefaultValue = strDittaCorrente
            ' New detail rows take the master code that was open when defaults were set, so
            ' changing strCodVari later does not update this default until VvarApri or this method
            ' runs again.
            ds.Tables("VALHHNE").Columns("ne_codhhne").DefaultValue = strCodVari
            ds.Tables("VALHHNE").Columns("ne_gruppo").DefaultValue = 0
            ds.Tables("VALHHNE").Columns("ne_polrio").DefaultValue = "S"
            ds.Tables("VALHHNE").Columns("ne_quant").DefaultValue = 0
            
        Catch Err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(Err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(Err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Adds a row filled with the column defaults set in VvarSetDefaultValue. It fails, and goes
    ''' through the error handler, if VvarApri has not yet set dsVvarShared.
    ''' </summary>
    Public Overridable Sub VvarNuovo()
        Try
            dsVvarShared.Tables("VALHHNE").Rows.Add(dsVvarShared.Tables("VALHHNE").NewRow)
            bVvarHasChanges = True
        Catch Err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(Err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(Err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' nRow indexes the rows that match strFilter, not the whole table. For example, with filter
    ''' "ne_gruppo = 2" and nRow 0, the first matching row is reverted. Any exception, such as an
    ''' index out of range, falls into the empty Catch, and the function returns the default False.
    ''' </summary>
    Public Overridable Function VvarRipristina(ByVal nRow As Integer, ByVal strFilter As String) As Boolean
        Try
            dsVvarShared.Tables("VALHHNE").Select(strFilter)(nRow).RejectChanges()
            bVvarHasChanges = False
            Return True
        Catch Err As Exception
        End Try
    End Function

    Public Overridable Function VvarSalva(ByVal bDelete As Boolean, ByVal dtrRigaCancellata as DataRow) As Boolean
        Dim bRes As Boolean = False, dt As New DataTable, Evento As NTSEventArgs = Nothing
        Dim que As String = ""
        Dim singolo As String = "", multiplo As String = ""

        Try
            ' Validation runs only for a normal save; a save after a delete skips it.
            If Not bDelete Then If Not VvarTestPreSalva() Then Return False

            Dim gestDML As Boolean = False

            ' Writes the whole VALHHNE table through the data layer, which handles added, modified
            ' and deleted rows together; the dirty flag is cleared only if the write succeeds.
            bRes = oCldTvar.ScriviTabellaSemplice(strDittaCorrente, "VALHHNE", dsVvarShared.Tables("VALHHNE"),"","","")
            If bRes Then bVvarHasChanges = False

            Return bRes
        Catch Err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(Err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(Err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Function

    Public ReadOnly Property VvarRecordIsChanged() As Boolean
        Get
            Return bVvarHasChanges
        End Get
    End Property

    ''' <summary>
    ''' If the proposed text equals the current text, the edit is marked in strVvarPrevCelValue and
    ''' all checks are skipped. Otherwise the change gets CheckCellaShort, then a public
    ''' VvarBeforeColUpdate_ method for the column, found the same way as for the master table.
    ''' </summary>
    Public Overridable Sub VvarBeforeColUpdate(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        Dim currentMethod As MethodInfo
        Dim methodName As String, strMess As String = ""

        Try
            ' Values are compared as strings through ValoriUguali, so reassigning an unchanged
            ' value does not mark the grid dirty or raise a grid event.
            If ValoriUguali(e.ProposedValue.ToString, e.Row(e.Column.ColumnName).ToString) Then
                strVvarPrevCelValue = e.Column.ColumnName.ToUpper + ";"
                Exit Sub
            End If

            If Not CheckCellaShort(e, strMess) Then Throw New NTSException(strMess)

            methodName = "VvarBeforeColUpdate_" + e.Column.ColumnName.ToLower
            currentMethod = Me.GetType.GetMethod(methodName)
            If Not currentMethod Is Nothing Then
                currentMethod.Invoke(Me, New Object() {sender, e})
            End If
        Catch err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Rejects a group code already used in the loaded detail set by restoring the old value. The
    ''' search runs only when the table has more than one row, so with a single row any value is
    ''' accepted.
    ''' </summary>
    Overridable Sub VvarBeforeColUpdate_ne_gruppo(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        Dim rdhGrup As DataRow()
        Dim strMess As String = ""
        
        Try
            'Se risulta inserito esiste già un dettaglio con lo stesso gruppo
            If dsVvarShared.Tables("VALHHNE").Rows.Count > 1 Then
                ' Select uses the default row state, so deleted rows are not searched.
                rdhGrup = dsVvarShared.Tables("VALHHNE").Select("ne_gruppo = " & CStrSQL(e.ProposedValue))
                If rdhGrup.Length > 0 Then
                    e.ProposedValue = e.Row(e.Column.ColumnName)
                    ThrowRemoteEvent(new NTSEventArgs("", oApp.Tr(Me,128399392549558001,"Codice gruppo già definito per questo negozio: inserire un diverso codice gruppo")))
                    Exit Sub
                End If
            End If
        Catch Err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(Err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(Err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Either consumes the marker left by VvarBeforeColUpdate and stops, or flags the grid as
    ''' changed, raises a GRIAGG event and calls any public VvarAfterColUpdate_ method for the
    ''' column.
    ''' </summary>
    Public Overridable Sub VvarAfterColUpdate(ByVal sender As Object, ByVal e As DataColumnChangeEventArgs)
        Dim currentMethod As MethodInfo
        Dim methodName As String

        Try
            If strVvarPrevCelValue.IndexOf(e.Column.ColumnName.ToUpper + ";") > -1 Then
                ' Removes only the matched marker. For example, for column ne_quant the marker
                ' "NE_QUANT;" is found at index 0 and its 8 letters plus the semicolon (9
                ' characters) are removed, leaving an empty string.
                strVvarPrevCelValue = strVvarPrevCelValue.Remove(strVvarPrevCelValue.IndexOf(e.Column.ColumnName.ToUpper + ";"), e.Column.ColumnName.ToUpper.Length + 1)
                Exit Sub
            End If
            bVvarHasChanges = True
            ' The event payload is the table name and column name joined by "§", for example
            ' "VALHHNE§ne_quant".
            ThrowRemoteEvent(new NTSEventArgs("GRIAGG", e.Column.Table.TableName & "§" & e.Column.ColumnName))

            ' EndEdit commits the pending edit on the row before the per-column handler runs.
            e.Row.EndEdit()
            e.Row.EndEdit()

            methodName = "VvarAfterColUpdate_" + e.Column.ColumnName.ToLower
            currentMethod = Me.GetType.GetMethod(methodName)
            If Not currentMethod Is Nothing Then
                currentMethod.Invoke(Me, New Object() {sender, e})
            End If
        Catch err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(err, Me, , Me.oApp.InfoError)))
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Checks added and modified detail rows. A ne_gruppo that is blank or converts to 0 blocks the
    ''' save; because the default is 0, every new row needs a group code.
    ''' </summary>
    Overridable Function VvarTestPreSalva() As Boolean
        Dim rdhKey() As DataRow
        Dim i As Integer = 0
        
        Try
            rdhKey = dsVvarShared.Tables("VALHHNE").Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
            For i = 0 To rdhKey.Length - 1
                If NTSCStr(rdhKey(i).Item("ne_gruppo")).Trim = "" Or NTSCInt(rdhKey(i).Item("ne_gruppo")) = 0 Then
                    ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me,127791222114062500,"Il campo codice gruppo deve contenere un valore.")))
                    Return False
                End If
            Next

            Return True
        Catch Err As Exception
            If GestErrorCallThrow() Then
                Throw New NTSException(GestError(Err, Me, , Me.oApp.InfoError))
            Else
                ThrowRemoteEvent(New NTSEventArgs("", GestError(Err, Me, , Me.oApp.InfoError)))
            End If
            Return False
        End Try
    End Function
End Class

Namespace My.Resources
    ''' <summary>
    '''   A strongly-typed resource class, for looking up localized strings, etc.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' Creates the ResourceManager for the "SytaVan.Resources" resources of this
                ' assembly on first access and reuses it on later calls.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SytaVan.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property
    End Module
End Namespace

Namespace My
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' ApplicationSettingsBase.Synchronized wraps the single shared instance, so concurrent
        ''' access from several threads is serialized.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        ''' <summary>
        ''' Gives My.Settings access to the shared MySettings.Default instance.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.SytaVan.My.MySettings
            Get
                Return Global.SytaVan.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
