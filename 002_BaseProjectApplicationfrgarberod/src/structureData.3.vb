Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class structureData
    Inherits DataSet
    
    Partial Public Class vEMPLOYESRow
        Inherits DataRow
        
        ''' <summary>
        ''' The debugger steps over this accessor, so a StrongTypingException thrown inside it shows
        ''' at the caller's line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIDECO() As String
            Get
                ' A null LIDECO makes CType fail on DBNull.Value with InvalidCastException, so
                ' this getter never returns Nothing or an empty string for a missing value.
                ' Callers that may see a null must check IsLIDECONull first.
                Try 
                    ' During an edit opened with BeginEdit, the column indexer returns the
                    ' proposed value, so this getter already sees a write that has not been
                    ' committed. Outside an edit it reads the current version.
                    Return CType(Me(Me.tablevEMPLOYES.LIDECOColumn),String)
                Catch e As InvalidCastException
                    ' The InvalidCastException is kept as the inner exception, so the failed
                    ' conversion is still visible behind the French message.
                    Throw New StrongTypingException("La valeur pour la colonne 'LIDECO' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the column indexer raises the table's ColumnChanging and
                ' ColumnChanged events. It also moves an Unchanged row to Modified, which matters
                ' for a later GetChanges or AcceptChanges.
                Me(Me.tablevEMPLOYES.LIDECOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' vURARow also has a COESTL property. The two read separate columns of separate tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESTL() As String
            Get
                ' Only InvalidCastException is turned into StrongTypingException. Any other
                ' failure passes through unchanged. For example, a deleted row has no current
                ' version to read and raises DeletedRowInaccessibleException.
                Try 
                    ' With Option Strict Off, CType on an Object uses Visual Basic's run-time
                    ' conversion. A cell holding a number would therefore come back as its text.
                    ' DBNull has no such conversion and throws.
                    Return CType(Me(Me.tablevEMPLOYES.COESTLColumn),String)
                Catch e As InvalidCastException
                    ' The column and table names in this message are literal text. Renaming the
                    ' column leaves the message naming the old one.
                    Throw New StrongTypingException("La valeur pour la colonne 'COESTL' dans la table 'vEMPLOYES' est DBNull.", e)
                End Try
            End Get
            Set
                ' If the column has a MaxLength, DataRow rejects a longer string with an exception
                ' instead of cutting it to fit.
                Me(Me.tablevEMPLOYES.COESTLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each IsXNull and SetXNull pair below works on one column only. Clearing one column
        ''' leaves every other column, including similarly named ones, unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOTICNull() As Boolean
            ' Only DBNull counts as null here. An empty string stored in the cell returns False.
            Return Me.IsNull(Me.tablevEMPLOYES.COTICColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block the DBNull goes into the proposed version. IsCOTICNull already
        ''' reports True, and CancelEdit brings back the earlier value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOTICNull()
            ' DBNull.Value is the value IsNull tests for, so IsCOTICNull is True right after this
            ' call. If the column does not allow nulls, DataRow throws NoNullAllowedException
            ' instead of storing it.
            Me(Me.tablevEMPLOYES.COTICColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIEMNONull() As Boolean
            ' IsNull reads the row's default version, so on a deleted row it throws
            ' DeletedRowInaccessibleException. Check RowState first when a row may have been
            ' deleted.
            Return Me.IsNull(Me.tablevEMPLOYES.LIEMNOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIEMNONull()
            ' A row still in the Added state stays Added after this write. An Unchanged row is the
            ' one that moves to Modified.
            Me(Me.tablevEMPLOYES.LIEMNOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIEMPRNull() As Boolean
            ' This tests only the default version. To learn whether the Original version was null,
            ' read it with the indexer and DataRowVersion.Original. An Added row has no Original
            ' version and throws VersionNotFoundException there.
            Return Me.IsNull(Me.tablevEMPLOYES.LIEMPRColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIEMPRNull()
            ' On a Modified row, RejectChanges after this call restores the value from the last
            ' AcceptChanges and undoes the null. On an Added row, RejectChanges removes the row
            ' instead.
            Me(Me.tablevEMPLOYES.LIEMPRColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOBACENull() As Boolean
            ' A cell holding only spaces is a value, not a null, and gives False here.
            Return Me.IsNull(Me.tablevEMPLOYES.COBACEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOBACENull()
            ' On a row removed with Delete, this assignment throws DeletedRowInaccessibleException
            ' instead of writing DBNull.
            Me(Me.tablevEMPLOYES.COBACEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMCLNull() As Boolean
            ' A new row that was never given a value holds the column's DefaultValue. That is
            ' DBNull unless the schema sets another, so this can return True before any Set call.
            Return Me.IsNull(Me.tablevEMPLOYES.COEMCLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMCLNull()
            ' Calling this twice leaves the same state as calling it once; the second call just
            ' writes DBNull again.
            Me(Me.tablevEMPLOYES.COEMCLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMNull() As Boolean
            ' The lookup passes the DataColumn object, not a name string, so no search by column
            ' name runs on each call.
            Return Me.IsNull(Me.tablevEMPLOYES.COEMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMNull()
            ' ColumnChanging is raised before the value is stored. A handler on the table can
            ' replace the proposed DBNull, so the cell may end up holding what the handler chose.
            Me(Me.tablevEMPLOYES.COEMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOEMMANull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COEMMAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOEMMANull()
            Me(Me.tablevEMPLOYES.COEMMAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOPONull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COPOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOPONull()
            ' Writing DBNull marks an Unchanged row as Modified just like any other value. A row
            ' cleared here is included in a later GetChanges.
            Me(Me.tablevEMPLOYES.COPOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIPOLGNull() As Boolean
            ' Checking for null and then reading the value are two separate reads. Another writer
            ' on the same row between them can change the answer, since DataRow writes are not
            ' synchronized.
            Return Me.IsNull(Me.tablevEMPLOYES.LIPOLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIPOLGNull()
            Me(Me.tablevEMPLOYES.LIPOLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCTCOPONull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.CTCOPOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCTCOPONull()
            ' If the column is ReadOnly, this assignment throws ReadOnlyException and the cell
            ' keeps its value.
            Me(Me.tablevEMPLOYES.CTCOPOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIPOTYNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIPOTYColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIPOTYNull()
            Me(Me.tablevEMPLOYES.LIPOTYColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIADEMNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIADEMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIADEMNull()
            ' After AcceptChanges, the null written here becomes the Original version too, so
            ' RejectChanges can no longer bring the earlier value back.
            Me(Me.tablevEMPLOYES.LIADEMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COESColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESNull()
            Me(Me.tablevEMPLOYES.COESColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMLNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIESMLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMLNull()
            ' Only this row changes. Other rows of the same table keep their LIESML values.
            Me(Me.tablevEMPLOYES.LIESMLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMCNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIESMCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMCNull()
            Me(Me.tablevEMPLOYES.LIESMCColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOACPONull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COACPOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOACPONull()
            Me(Me.tablevEMPLOYES.COACPOColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' COES_AFFECT, LIESML_AFFECT and LIESMC_AFFECT are columns in their own right. Their null
        ''' state does not follow COES, LIESML or LIESMC.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOES_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COES_AFFECTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOES_AFFECTNull()
            Me(Me.tablevEMPLOYES.COES_AFFECTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESML_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIESML_AFFECTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESML_AFFECTNull()
            Me(Me.tablevEMPLOYES.LIESML_AFFECTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIESMC_AFFECTNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIESMC_AFFECTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIESMC_AFFECTNull()
            Me(Me.tablevEMPLOYES.LIESMC_AFFECTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESAFNull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.COESAFColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESAFNull()
            Me(Me.tablevEMPLOYES.COESAFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this returns True, the LIDECO getter throws instead of returning a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLIDECONull() As Boolean
            Return Me.IsNull(Me.tablevEMPLOYES.LIDECOColumn)
        End Function
        
        ''' <summary>
        ''' Clearing LIDECO here makes the LIDECO getter throw until a new value is written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLIDECONull()
            ' After this call, writing any string through the LIDECO setter, even an empty one,
            ' makes IsLIDECONull False again.
            Me(Me.tablevEMPLOYES.LIDECOColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this returns True, the COESTL getter throws instead of returning a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOESTLNull() As Boolean
            ' A guarded read such as If Not row.IsCOESTLNull() Then text = row.COESTL never
            ' reaches the StrongTypingException path for a missing value.
            Return Me.IsNull(Me.tablevEMPLOYES.COESTLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOESTLNull()
            Me(Me.tablevEMPLOYES.COESTLColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class vURARow
        Inherits DataRow
        
        ''' <summary>
        ''' This constructor is Friend, so callers outside the assembly cannot build a row directly.
        ''' They must get rows through the table, which supplies the DataRowBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New binds the row to the builder's table and creates its record. Me.Table is
            ' set only by this call, so the cast below has to follow it.
            MyBase.New(rb)
            ' This cast works only when the builder's table is a vURADataTable; any other table
            ' throws InvalidCastException here. Every accessor in this class reads its column
            ' through this field.
            Me.tablevURA = CType(Me.Table,vURADataTable)
        End Sub
        
        ''' <summary>
        ''' vEMPLOYESRow has its own COES column with IsCOESNull and SetCOESNull. This COES reads
        ''' the vURA table and is not affected by them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COES() As String
            Get
                Try 
                    ' The same null rule applies to every string accessor on vURARow. A DBNull
                    ' cell throws StrongTypingException, so a missing value never comes back as
                    ' Nothing or an empty string.
                    Return CType(Me(Me.tablevURA.COESColumn),String)
                Catch e As InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller's Catch for
                    ' DataException also catches this one.
                    Throw New StrongTypingException("La valeur pour la colonne 'COES' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through this setter raises the same column events and RowState change
                ' as on vEMPLOYESRow.
                Me(Me.tablevURA.COESColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML() As String
            Get
                ' On a row made by the table but not yet added to it, the getter reads the
                ' column's default value. With a DBNull default it throws at once.
                Try 
                    ' LIESML, LIESML_AD and LIESML_AF are three separate columns. Writing one
                    ' leaves the other two as they were.
                    Return CType(Me(Me.tablevURA.LIESMLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIESML' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                ' A ColumnChanging handler may change the proposed value, so the text stored can
                ' differ from the string passed to this setter.
                Me(Me.tablevURA.LIESMLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIDAGN() As String
            Get
                Try 
                    ' The text is returned exactly as stored, with no trimming, so leading or
                    ' trailing spaces come back unchanged.
                    Return CType(Me(Me.tablevURA.LIDAGNColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIDAGN' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                ' Outside BeginEdit the row events are raised for this single write. Inside an
                ' edit they wait until EndEdit.
                Me(Me.tablevURA.LIDAGNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIDAGP() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIDAGPColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIDAGP' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                ' A ReadOnly column makes this assignment throw ReadOnlyException. Reads through
                ' the getter are not affected.
                Me(Me.tablevURA.LIDAGPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESAD() As String
            Get
                Try 
                    ' COESAD and COESAF are read independently. One being null says nothing about
                    ' the other.
                    Return CType(Me(Me.tablevURA.COESADColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESAD' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESADColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML_AD() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIESML_ADColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIESML_AD' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                ' Until AcceptChanges runs, the Original version of a Modified row still holds the
                ' earlier value. Both versions stay visible to GetChanges and to a DataRowVersion
                ' read.
                Me(Me.tablevURA.LIESML_ADColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESAF() As String
            Get
                Try 
                    ' COESAF also names a column of vEMPLOYES. vEMPLOYESRow.SetCOESAFNull clears
                    ' that one and leaves this vURA cell as it is.
                    Return CType(Me(Me.tablevURA.COESAFColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESAF' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESAFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESML_AF() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LIESML_AFColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIESML_AF' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIESML_AFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CTCOES() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.CTCOESColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'CTCOES' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                ' A write inside BeginEdit is only proposed. CancelEdit drops it, and the getter
                ' then returns the previous value.
                Me(Me.tablevURA.CTCOESColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' COESNH and COESNF are the only numeric accessors on vURARow. A null cell throws here
        ''' instead of returning 0, so a zero and a missing value stay distinct to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESNH() As Single
            Get
                Try 
                    ' Single holds about seven significant digits. Whole numbers above 16,777,216
                    ' are not all exact: a stored 16,777,217 reads back as 16,777,216.
                    Return CType(Me(Me.tablevURA.COESNHColumn),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESNH' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                ' Single.NaN is stored as an ordinary number, not as DBNull. It does not make the
                ' getter throw, so it cannot stand for a missing value.
                Me(Me.tablevURA.COESNHColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESNF() As Single
            Get
                Try 
                    ' Like COESNH, a null COESNF throws rather than reading as 0, so callers that
                    ' sum or compare it must test for null first.
                    Return CType(Me(Me.tablevURA.COESNFColumn),Single)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESNF' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores a real zero, which the getter then returns without error;
                ' DBNull is what makes it throw.
                Me(Me.tablevURA.COESNFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOAD() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LICOADColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LICOAD' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LICOADColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIVOIE() As String
            Get
                Try 
                    ' Writes to a DataRow are not synchronized. Two threads setting this or any
                    ' other column of the same row must be serialized by the caller.
                    Return CType(Me(Me.tablevURA.LIVOIEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIVOIE' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIVOIEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LILIEU() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LILIEUColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LILIEU' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LILIEUColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LICOMM() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.LICOMMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LICOMM' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LICOMMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COEST1() As String
            Get
                Try 
                    ' COEST1 ends in the digit one and COESTL in the letter L. They are different
                    ' columns, so check which accessor a change is meant to use.
                    Return CType(Me(Me.tablevURA.COEST1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COEST1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COEST1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COESTL() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.COESTLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'COESTL' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.COESTLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LIESMC() As String
            Get
                Try 
                    ' vEMPLOYESRow has LIESMC and LIESMC_AFFECT null checks. Those work on the
                    ' vEMPLOYES table and never touch this vURA column.
                    Return CType(Me(Me.tablevURA.LIESMCColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'LIESMC' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.LIESMCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HEOEE1 through HEOEL1 are plain strings. No format, range or order check is made between
        ''' the numbered fields, so whatever text the cell holds is returned unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE1() As String
            Get
                Try 
                    ' Because these are strings, comparing two of them orders text one character
                    ' at a time: "10" sorts before "9". Convert them first if numeric order is
                    ' wanted.
                    Return CType(Me(Me.tablevURA.HEOEE1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEE1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEE1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEE2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEE2' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEE2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEE3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEE3' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEE3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEE4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEE4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEE4' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEE4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ1() As String
            Get
                Try 
                    ' HEOEJ1 to HEOEJ4 are separate cells, like HEOEE1 to HEOEE4. A null in one
                    ' does not make the others throw.
                    Return CType(Me(Me.tablevURA.HEOEJ1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEJ1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEJ1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ2() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEJ2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEJ2' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEJ2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ3() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEJ3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEJ3' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEJ3Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEJ4() As String
            Get
                Try 
                    Return CType(Me(Me.tablevURA.HEOEJ4Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEJ4' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEJ4Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HEOEL1() As String
            Get
                Try 
                    ' HEOEL1 reads and writes its cell the same way as the numbered HEOEE and
                    ' HEOEJ fields before it, with the same DBNull rule.
                    Return CType(Me(Me.tablevURA.HEOEL1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'HEOEL1' dans la table 'vURA' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablevURA.HEOEL1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
