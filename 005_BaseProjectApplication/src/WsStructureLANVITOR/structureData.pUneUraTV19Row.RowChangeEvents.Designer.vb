Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsStructureLANVITOR
    
    Partial Public Class structureData
        Inherits System.Data.DataSet
        
        Partial Public Class pUneUraTV19Row
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Stores DBNull in COESTL. If the column has AllowDBNull set to False, the write fails
            ''' with NoNullAllowedException. An Unchanged row becomes Modified, so the null is sent
            ''' on the next update.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCOESTLNull()
                ' Writing through the indexer raises the table's ColumnChanging and RowChanging
                ' events before the value is stored. A handler that throws there leaves the old
                ' value in place.
                Me(Me.tablepUneUraTV19.COESTLColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only DBNull counts as null here; any other stored value returns False. Call this
            ''' before reading COESAD through a typed accessor, because that read cannot represent
            ''' DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsCOESADNull() As Boolean
                ' IsNull checks the proposed value while BeginEdit is pending, and the current
                ' value otherwise. On a deleted row it throws DeletedRowInaccessibleException
                ' instead of returning, so check RowState first when rows may have been deleted.
                Return Me.IsNull(Me.tablepUneUraTV19.COESADColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCOESADNull()
                Me(Me.tablepUneUraTV19.COESADColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsCOESAFNull() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.COESAFColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCOESAFNull()
                Me(Me.tablepUneUraTV19.COESAFColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The HEOE columns come in groups, each letter with suffixes 1 to 4. Each Is/Set pair
            ''' differs only in the Column property it reads from the table, so adding a column
            ''' takes both methods plus that property on pUneUraTV19DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEE1Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEE1Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEE1Null()
                ' Like every Set...Null here, this fails on a deleted row and marks an Unchanged
                ' row as Modified.
                Me(Me.tablepUneUraTV19.HEOEE1Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEE2Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEE2Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEE2Null()
                Me(Me.tablepUneUraTV19.HEOEE2Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEE3Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEE3Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEE3Null()
                Me(Me.tablepUneUraTV19.HEOEE3Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEE4Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEE4Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEE4Null()
                Me(Me.tablepUneUraTV19.HEOEE4Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEJ1Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ1Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEJ1Null()
                Me(Me.tablepUneUraTV19.HEOEJ1Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEJ2Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ2Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEJ2Null()
                Me(Me.tablepUneUraTV19.HEOEJ2Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEJ3Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ3Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEJ3Null()
                Me(Me.tablepUneUraTV19.HEOEJ3Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEJ4Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ4Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEJ4Null()
                Me(Me.tablepUneUraTV19.HEOEJ4Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEL1Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEL1Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEL1Null()
                Me(Me.tablepUneUraTV19.HEOEL1Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEL2Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEL2Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEL2Null()
                Me(Me.tablepUneUraTV19.HEOEL2Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEL3Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEL3Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEL3Null()
                Me(Me.tablepUneUraTV19.HEOEL3Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEL4Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEL4Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEL4Null()
                Me(Me.tablepUneUraTV19.HEOEL4Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEM1Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEM1Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEM1Null()
                Me(Me.tablepUneUraTV19.HEOEM1Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEM2Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEM2Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEM2Null()
                Me(Me.tablepUneUraTV19.HEOEM2Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEM3Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEM3Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEM3Null()
                Me(Me.tablepUneUraTV19.HEOEM3Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEM4Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEM4Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEM4Null()
                Me(Me.tablepUneUraTV19.HEOEM4Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOES1Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOES1Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOES1Null()
                Me(Me.tablepUneUraTV19.HEOES1Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOES2Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOES2Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOES2Null()
                Me(Me.tablepUneUraTV19.HEOES2Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOES3Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOES3Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOES3Null()
                Me(Me.tablepUneUraTV19.HEOES3Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOES4Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOES4Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOES4Null()
                Me(Me.tablepUneUraTV19.HEOES4Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEV1Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEV1Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEV1Null()
                Me(Me.tablepUneUraTV19.HEOEV1Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEV2Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEV2Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEV2Null()
                Me(Me.tablepUneUraTV19.HEOEV2Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEV3Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEV3Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEV3Null()
                Me(Me.tablepUneUraTV19.HEOEV3Column) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsHEOEV4Null() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.HEOEV4Column)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetHEOEV4Null()
                Me(Me.tablepUneUraTV19.HEOEV4Column) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' COESDO follows the same null rules as the other COES columns, though it is declared
            ''' after the HEOE block.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsCOESDONull() As Boolean
                Return Me.IsNull(Me.tablepUneUraTV19.COESDOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCOESDONull()
                Me(Me.tablepUneUraTV19.COESDOColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Event data for a change to a vEMPLOYESRow. Row and Action have no setters, so every
        ''' handler attached to one event sees the same pair.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class vEMPLOYESRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As vEMPLOYESRow
            
            ''' <summary>
            ''' Tells which change happened, such as Add, Change, Delete, Commit or Rollback.
            ''' Handlers that only care about one kind should test this value first.
            ''' </summary>
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As vEMPLOYESRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As vEMPLOYESRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to a vURARow. It is built the same way as
        ''' vEMPLOYESRowChangeEvent.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class vURARowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As vURARow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As vURARow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As vURARow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to a pEstResponsableRow. The row and action are fixed once the
        ''' constructor runs.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class pEstResponsableRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As pEstResponsableRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As pEstResponsableRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As pEstResponsableRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to a vRESPONSABLESRow. The row and action are fixed once the
        ''' constructor runs.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class vRESPONSABLESRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As vRESPONSABLESRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As vRESPONSABLESRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As vRESPONSABLESRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to a VCTCOPO_CC_DA_DSRow. The row and action are fixed once the
        ''' constructor runs.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class VCTCOPO_CC_DA_DSRowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As VCTCOPO_CC_DA_DSRow
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As VCTCOPO_CC_DA_DSRow, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As VCTCOPO_CC_DA_DSRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Event data for a change to a pUneUraTV19Row. Action distinguishes, for example, a
        ''' SetCOESTLNull write (Change) from an AcceptChanges (Commit).
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class pUneUraTV19RowChangeEvent
            Inherits System.EventArgs
            
            Private eventRow As pUneUraTV19Row
            
            Private eventAction As System.Data.DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As pUneUraTV19Row, ByVal action As System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As pUneUraTV19Row
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As System.Data.DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Each delegate takes the event-data class for one row type. A handler written for one
        ''' table cannot be attached to another table's event without changing its second parameter.
        ''' </summary>
        Public Delegate Sub VCTCOPO_CC_DA_DSRowChangeEventHandler(ByVal sender As Object, ByVal e As VCTCOPO_CC_DA_DSRowChangeEvent)
        
        Public Delegate Sub pEstResponsableRowChangeEventHandler(ByVal sender As Object, ByVal e As pEstResponsableRowChangeEvent)
        
        Public Delegate Sub pUneUraTV19RowChangeEventHandler(ByVal sender As Object, ByVal e As pUneUraTV19RowChangeEvent)
        
        Public Delegate Sub vEMPLOYESRowChangeEventHandler(ByVal sender As Object, ByVal e As vEMPLOYESRowChangeEvent)
        
        Public Delegate Sub vRESPONSABLESRowChangeEventHandler(ByVal sender As Object, ByVal e As vRESPONSABLESRowChangeEvent)
        
        Public Delegate Sub vURARowChangeEventHandler(ByVal sender As Object, ByVal e As vURARowChangeEvent)
    End Class
    
    ''' <summary>
    ''' Raised when the asynchronous ChargeUra call ends. Check Error and Cancelled before reading
    ''' Result, because Result throws instead of returning when the call did not succeed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeUraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values unpacked from the service response. Only element 0, the return value, is read by
        ''' this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. The base class keeps
        ''' exception, cancelled and userState and exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Ura
            Get
                ' RaiseExceptionIfNecessary has to run before the index below. It throws
                ' TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was cancelled, so a failed or cancelled call
                ' never reaches results(0).
                Me.RaiseExceptionIfNecessary
                ' CType gives Nothing when element 0 is Nothing, and throws InvalidCastException
                ' if the element holds some other type.
                Return CType(Me.results(0),Ura)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ChargeCollaborateurUra. Result follows the same rule: it throws after a
    ''' failure or cancellation, and otherwise returns element 0 as a Collaborateur.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeCollaborateurUraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Collaborateur
            Get
                ' Same ordering as in ChargeUraCompletedEventArgs: the check must come before
                ' results(0) is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Collaborateur)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ChargeCollaborateur. Result is a Collaborateur and can be Nothing when
    ''' element 0 is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeCollaborateurCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Collaborateur
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Collaborateur)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ChargeCollaborateurCopo. It has the same shape as the other
    ''' Collaborateur results, so one handler body can serve several of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeCollaborateurCopoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Collaborateur
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Collaborateur)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ChargeNomCollaborateur. Its Result throws once Error is set, so a
    ''' handler that only wants the outcome should test Error first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeNomCollaborateurCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Collaborateur
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Collaborateur)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for EstReseauOuSiege. The result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstReseauOuSiegeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to String yields Nothing, so callers comparing the result
                ' should allow for it.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for EstAgenceOuSecteurOuDirectionOuSiege. The String result follows the same
    ''' rules as EstReseauOuSiege.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstAgenceOuSecteurOuDirectionOuSiegeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for CollaborateurData. The result is a typed vEMPLOYESDataTable rather than
    ''' a single object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CollaborateurDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                ' If the call was cancelled, this throws InvalidOperationException even when a
                ' table had already arrived.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ChargeDirecteurDeSecteur. The result is a Collaborateur.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeDirecteurDeSecteurCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Collaborateur
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Collaborateur)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ChargeDirecteurDAgence. The result is a Collaborateur.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeDirecteurDAgenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Collaborateur
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Collaborateur)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ChargeSousDirecteurDAgence. The result is a Collaborateur.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeSousDirecteurDAgenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Collaborateur
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Collaborateur)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ListeDesEmployesPourUnMetier. Result is a vEMPLOYESDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListeDesEmployesPourUnMetierCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ListeDesEmployesPourUneUra. Result is a vEMPLOYESDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListeDesEmployesPourUneUraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ListeDesEmployesPourUneUraSansDoublon. The cast here does nothing about
    ''' duplicate rows; the table is returned exactly as element 0 holds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListeDesEmployesPourUneUraSansDoublonCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ListeDesEmployes. Result is a vEMPLOYESDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListeDesEmployesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ListeDesResponsablesAgence. The result is still typed as
    ''' vEMPLOYESDataTable, not vRESPONSABLESDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListeDesResponsablesAgenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ListeDesDirecteursDeSecteur. The result is typed as vEMPLOYESDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ListeDesDirecteursDeSecteurCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class
    
End Namespace
