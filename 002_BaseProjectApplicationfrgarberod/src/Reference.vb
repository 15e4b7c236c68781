' Extends the DataSet-derived class structureData with row-change delegate types, per-column null
' helpers for pUneUraTV19Row, and EventArgs classes that pair a typed row with a DataRowAction. It
' then declares AsyncCompletedEventArgs subclasses that report the end of asynchronous web-service
' calls. Each of those keeps the results array passed to its Friend constructor and exposes a
' typed Result property, which first calls RaiseExceptionIfNecessary and only then casts element
' 0. Reading Result therefore throws when the call failed or was cancelled, so a completed handler
' should check Error and Cancelled before using it. The null helpers all reach their columns
' through the row's tablepUneUraTV19 reference, so they follow that table's schema.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class structureData
    Inherits DataSet

    ''' <summary>
    ''' Each delegate takes the sender and a matching RowChangeEvent object, so a handler gets the
    ''' typed row and the DataRowAction directly rather than casting them out of a general
    ''' DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub VCTCOPO_CC_DA_DSRowChangeEventHandler(ByVal sender As Object, ByVal e As VCTCOPO_CC_DA_DSRowChangeEvent)

    Public Delegate Sub pEstResponsableRowChangeEventHandler(ByVal sender As Object, ByVal e As pEstResponsableRowChangeEvent)

    Public Delegate Sub pUneUraTV19RowChangeEventHandler(ByVal sender As Object, ByVal e As pUneUraTV19RowChangeEvent)

    Public Delegate Sub vEMPLOYESRowChangeEventHandler(ByVal sender As Object, ByVal e As vEMPLOYESRowChangeEvent)

    Public Delegate Sub vRESPONSABLESRowChangeEventHandler(ByVal sender As Object, ByVal e As vRESPONSABLESRowChangeEvent)

    ''' <summary>
    ''' The six delegates share one shape and differ only in their argument class, so a handler
    ''' written for one row kind cannot be used where another row kind's delegate type is expected.
    ''' </summary>
    Public Delegate Sub vURARowChangeEventHandler(ByVal sender As Object, ByVal e As vURARowChangeEvent)

    Partial Public Class pUneUraTV19Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Each IsXNull and SetXNull pair works on one column of the row's table. The test calls
        ''' DataRow.IsNull, which returns True only when the stored value is DBNull. The setter
        ''' writes Convert.DBNull through the row indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLILIEUNull() As Boolean
            ' The DataColumn object is passed instead of a column name, which skips a lookup by
            ' name and keeps working if ColumnName is later changed on that column.
            Return Me.IsNull(Me.tablepUneUraTV19.LILIEUColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLILIEUNull()
            ' Assigning through the indexer goes through normal DataRow editing. ColumnChanging
            ' and ColumnChanged fire, an Unchanged row becomes Modified, and the write can throw
            ' if the column does not allow DBNull.
            Me(Me.tablepUneUraTV19.LILIEUColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLICOMMNull() As Boolean
            ' Like every test here, this reads the row's default version of the value. A deleted
            ' row has no such version, so the call throws instead of returning False.
            Return Me.IsNull(Me.tablepUneUraTV19.LICOMMColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLICOMMNull()
            ' For example, on an Unchanged row whose LICOMM holds a value, SetLICOMMNull makes
            ' IsLICOMMNull return True. RejectChanges then brings back the earlier value, because
            ' the Original version keeps it until AcceptChanges runs.
            Me(Me.tablepUneUraTV19.LICOMMColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLICOA3Null() As Boolean
            ' The checks are independent: LICOA3 being DBNull says nothing about LIVOI3, LICOM3 or
            ' any other column, so code that needs several fields present has to test each one.
            Return Me.IsNull(Me.tablepUneUraTV19.LICOA3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLICOA3Null()
            Me(Me.tablepUneUraTV19.LICOA3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLIVOI3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LIVOI3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLIVOI3Null()
            Me(Me.tablepUneUraTV19.LIVOI3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsLICOM3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.LICOM3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetLICOM3Null()
            Me(Me.tablepUneUraTV19.LICOM3Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The COEST1, COESTL, COESAD and COESAF helpers have the same bodies as the LI ones, with
        ''' only the column object changed. When copying a pair, both the test and the setter must
        ''' name the same column, or they would read and clear different fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOEST1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COEST1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOEST1Null()
            Me(Me.tablepUneUraTV19.COEST1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOESTLNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESTLColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOESTLNull()
            Me(Me.tablepUneUraTV19.COESTLColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOESADNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESADColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOESADNull()
            Me(Me.tablepUneUraTV19.COESADColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOESAFNull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESAFColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOESAFNull()
            Me(Me.tablepUneUraTV19.COESAFColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The HEOE columns come in six groups of four, with suffixes 1 to 4 for each of the
        ''' letters E, J, L, M, S and V. That gives 24 pairs with identical bodies apart from the
        ''' column reference.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEE1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEE1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEE1Null()
            ' Clearing HEOEE1 leaves HEOEE2 to HEOEE4 untouched, so code that treats a group of
            ' four as one unit has to call all four setters.
            Me(Me.tablepUneUraTV19.HEOEE1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEE2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEE2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEE2Null()
            Me(Me.tablepUneUraTV19.HEOEE2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEE3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEE3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEE3Null()
            Me(Me.tablepUneUraTV19.HEOEE3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEE4Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEE4Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEE4Null()
            Me(Me.tablepUneUraTV19.HEOEE4Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Worked case: after SetHEOEJ1Null on an Unchanged row, IsHEOEJ1Null returns True and
        ''' RowState reads Modified, even if the column already held DBNull before the call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEJ1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEJ1Null()
            Me(Me.tablepUneUraTV19.HEOEJ1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEJ2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEJ2Null()
            Me(Me.tablepUneUraTV19.HEOEJ2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEJ3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEJ3Null()
            Me(Me.tablepUneUraTV19.HEOEJ3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEJ4Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEJ4Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEJ4Null()
            Me(Me.tablepUneUraTV19.HEOEJ4Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsHEOEL1Null returns False for an empty string or a zero. Only DBNull counts as null
        ''' here, so blank-looking values need their own check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEL1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEL1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEL1Null()
            Me(Me.tablepUneUraTV19.HEOEL1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEL2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEL2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEL2Null()
            Me(Me.tablepUneUraTV19.HEOEL2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEL3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEL3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEL3Null()
            Me(Me.tablepUneUraTV19.HEOEL3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEL4Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEL4Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEL4Null()
            Me(Me.tablepUneUraTV19.HEOEL4Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Inside BeginEdit the default version is the proposed one. IsHEOEM1Null therefore already
        ''' reports a SetHEOEM1Null made earlier in the same edit, before EndEdit is called.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEM1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEM1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEM1Null()
            Me(Me.tablepUneUraTV19.HEOEM1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEM2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEM2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEM2Null()
            Me(Me.tablepUneUraTV19.HEOEM2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEM3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEM3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEM3Null()
            Me(Me.tablepUneUraTV19.HEOEM3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEM4Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEM4Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEM4Null()
            Me(Me.tablepUneUraTV19.HEOEM4Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The S group repeats the four-suffix layout. Each setter changes only its own column, so
        ''' the four values can be null in any combination.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOES1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOES1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOES1Null()
            Me(Me.tablepUneUraTV19.HEOES1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOES2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOES2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOES2Null()
            Me(Me.tablepUneUraTV19.HEOES2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOES3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOES3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOES3Null()
            Me(Me.tablepUneUraTV19.HEOES3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOES4Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOES4Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOES4Null()
            Me(Me.tablepUneUraTV19.HEOES4Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The V group is the last group of four. Adding a fifth suffix would need a new pair here
        ''' and a matching column object on the table reached through tablepUneUraTV19.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEV1Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEV1Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEV1Null()
            Me(Me.tablepUneUraTV19.HEOEV1Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEV2Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEV2Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEV2Null()
            Me(Me.tablepUneUraTV19.HEOEV2Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEV3Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEV3Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEV3Null()
            Me(Me.tablepUneUraTV19.HEOEV3Column) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHEOEV4Null() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.HEOEV4Column)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHEOEV4Null()
            Me(Me.tablepUneUraTV19.HEOEV4Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' COESDO stands apart from the earlier CO columns and is the last pair in the row class.
        ''' It follows the same rule: DBNull is the only value that counts as null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCOESDONull() As Boolean
            Return Me.IsNull(Me.tablepUneUraTV19.COESDOColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCOESDONull()
            Me(Me.tablepUneUraTV19.COESDOColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries one vEMPLOYESRow and the DataRowAction behind the change to handlers typed with
    ''' vEMPLOYESRowChangeEventHandler. Both values are fixed when the object is built.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class vEMPLOYESRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Stored as given. The constructor does not check it, so a Nothing row is accepted and Row
        ''' would then return Nothing.
        ''' </summary>
        Private eventRow As vEMPLOYESRow

        ''' <summary>
        ''' The action says which operation triggered the event, such as Add, Change, Delete or
        ''' Commit. After a Delete, the row's current values can no longer be read.
        ''' </summary>
        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As vEMPLOYESRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Row and Action are read-only, so one handler cannot swap the row or action that the next
        ''' handler sees.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As vEMPLOYESRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as vEMPLOYESRowChangeEvent but typed to vURARow, so handlers of
    ''' vURARowChangeEventHandler read e.Row without a cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class vURARowChangeEvent
        Inherits EventArgs

        Private eventRow As vURARow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' Neither argument is validated. The action is kept even if it lies outside the named
        ''' DataRowAction members, because enum parameters accept any value of the underlying
        ''' integer type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As vURARow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As vURARow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a pEstResponsableRow with its DataRowAction for handlers typed with
    ''' pEstResponsableRowChangeEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class pEstResponsableRowChangeEvent
        Inherits EventArgs

        Private eventRow As pEstResponsableRow

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As pEstResponsableRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the same reference that was passed to the constructor each time it is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As pEstResponsableRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Argument class for vRESPONSABLESRowChangeEventHandler, built the same way as the other
    ''' row-change classes in structureData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class vRESPONSABLESRowChangeEvent
        Inherits EventArgs

        Private eventRow As vRESPONSABLESRow

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As vRESPONSABLESRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As vRESPONSABLESRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Argument class for VCTCOPO_CC_DA_DSRowChangeEventHandler. The row type in its field,
    ''' constructor and Row property has to stay the same in all three places.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class VCTCOPO_CC_DA_DSRowChangeEvent
        Inherits EventArgs

        Private eventRow As VCTCOPO_CC_DA_DSRow

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As VCTCOPO_CC_DA_DSRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As VCTCOPO_CC_DA_DSRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This is the argument type for pUneUraTV19Row, the row class whose null helpers appear above.
    ''' A handler can call, for example, e.Row.IsCOEST1Null() directly on the row it receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class pUneUraTV19RowChangeEvent
        Inherits EventArgs

        Private eventRow As pUneUraTV19Row

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As pUneUraTV19Row, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As pUneUraTV19Row
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

''' <summary>
''' Reports how an asynchronous call ended to its completed handler. The base class stores the
''' error, the cancellation flag and the caller's userState, and results holds the values the call
''' returned.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class ChargeUraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only element 0 is ever read. The array is kept exactly as it was passed in.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The constructor is Friend, so only code in the same assembly can create these objects;
    ''' handlers only receive them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Ura
        Get
            ' Throws before touching results: an InvalidOperationException if the call was
            ' cancelled, or a TargetInvocationException wrapping Error if it failed. Element 0 is
            ' therefore read only after a successful call.
            Me.RaiseExceptionIfNecessary()
            ' An empty results array throws IndexOutOfRangeException here, and an element of
            ' another type throws InvalidCastException.
            Return CType(Me.results(0), Ura)
        End Get
    End Property
End Class

''' <summary>
''' Seven classes in this file expose Result As Collaborateur with identical bodies. They differ
''' only in name, so each completed handler must use the args class of its own call.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class ChargeCollaborateurUraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Collaborateur
        Get
            ' Same order as the other classes: check first, then cast. Swapping the two lines
            ' would let a failed call surface as an index or cast error instead of its real
            ' exception.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Collaborateur)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class ChargeCollaborateurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Collaborateur
        Get
            ' Reading Result on a cancelled call throws even if results happens to hold an
            ' element, because the check runs first.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Collaborateur)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class ChargeCollaborateurCopoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Collaborateur
        Get
            ' Each read of Result repeats both the check and the cast. A handler that needs the
            ' value several times can keep it in a local variable.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Collaborateur)
        End Get
    End Property
End Class

<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class ChargeNomCollaborateurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Collaborateur
        Get
            ' Returns the same Collaborateur type as the other Charge classes. The class name is
            ' all that ties this result to its call.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Collaborateur)
        End Get
    End Property
End Class

''' <summary>
''' Result is a String. Under VB conversion rules, a non-string element is converted rather than
''' rejected; for example, a boxed Integer 3 becomes "3".
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class EstReseauOuSiegeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' A Nothing element yields Nothing rather than an empty string, so callers comparing
            ' the text should use String.IsNullOrEmpty.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Also returns a String, through the same check-then-cast order, so failure and cancellation
''' behave exactly as in EstReseauOuSiegeCompletedEventArgs.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class EstAgenceOuSecteurOuDirectionOuSiegeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Result is the vEMPLOYESDataTable class nested in structureData, which ties this call's result to
''' the typed DataSet declared above.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class CollaborateurDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary()
            ' The cast fails with InvalidCastException if element 0 is a plain DataTable rather
            ' than a vEMPLOYESDataTable. The property does not add the table to any structureData
            ' instance.
            Return CType(Me.results(0), structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same pattern again, returning a Collaborateur for the call named in the class.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class ChargeDirecteurDeSecteurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Collaborateur
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Collaborateur)
        End Get
    End Property
End Class

''' <summary>
''' Returns a Collaborateur. Failed or cancelled calls raise from Result in the same way as the
''' other classes.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class ChargeDirecteurDAgenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Collaborateur
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Collaborateur)
        End Get
    End Property
End Class

''' <summary>
''' The last completed-args class. It keeps the results array unchanged and reads only its first
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), System.ComponentModel.DesignerCategoryAttribute("code"), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")> _
Public Class ChargeSousDirecteurDAgenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Collaborateur
        Get
            Me.RaiseExceptionIfNecessary()
            ' The cast is reached only when Error is Nothing and Cancelled is False. An element of
            ' another type still throws InvalidCastException here.
            Return CType(Me.results(0), Collaborateur)
        End Get
    End Property
End Class
