' Carries the outcome of each asynchronous web-service call back to the code that handles its
' completion event, with one class per operation. Each class takes the raw object array of return
' values, plus the error, cancel flag and caller state, through a Friend constructor. The Result
' property first calls the base class's RaiseExceptionIfNecessary, so a failed or cancelled call
' throws instead of yielding data. Only after that check does it cast element zero of the array to
' the operation's typed table from structureData, or to Ura. Handlers should test Error and
' Cancelled before reading Result, or be ready to catch what it throws.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesEmployesPourUnMetierCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the caller's array itself rather than a copy, because arrays are reference types. Only
    ''' element zero is ever read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build these arguments. Nothing here checks
    ''' results, so a Nothing or empty array only fails later, when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState. Result depends on the first two.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' Throws a TargetInvocationException wrapping Error when Error is set, or an
            ' InvalidOperationException when Cancelled is True. For example, exception = Nothing
            ' and cancelled = False lets the read go on to the cast.
            Me.RaiseExceptionIfNecessary
            ' CType of Nothing yields Nothing, so an empty reply gives a Nothing table. An element
            ' of any other type throws InvalidCastException.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesEmployesPourUneUraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the class above, and the same vEMPLOYESDataTable result type. Element zero is
    ''' the only slot used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' With results = {table}, cancelled = True and no exception, Result still throws, because the
    ''' cancel flag is checked before the array is touched.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' The check runs on every read, not once, so each access to Result repeats the failure
            ' or cancellation test.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesEmployesPourUneUraSansDoublonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Not changed after construction, so repeated reads of Result return the same table reference.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is passed through unchanged. When several calls of this operation overlap, a
    ''' handler can use it to match each completion to the call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The element must be a vEMPLOYESDataTable or Nothing; any narrower filtering of rows
            ' is not visible in this class.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesEmployesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shared by no other instance; each completion gets its own array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' An exception given here makes Result unusable, but UserState and Error stay readable, since
    ''' only Result runs the check.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The typed table comes back as one object, so its rows are reached through the
            ' members structureData defines.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesResponsablesAgenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element zero is the first, and here the only, return value that Result exposes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passing both an exception and cancelled = True is allowed. Result then throws the
        ' wrapped exception, because Error is tested before Cancelled.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same vEMPLOYESDataTable type as the employee-list classes, so a handler
            ' can treat the results alike.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesDirecteursDeSecteurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' As in the other classes, the array reaches this field untouched from the constructor
    ''' argument.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Cancelled = False with exception = Nothing is the only combination for which Result returns
    ''' data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array makes results(0) throw IndexOutOfRangeException after the check has
            ' passed.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesAgencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' From here through UraSiegeComplet, the classes return vURADataTable instead of the employee
    ''' table.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor signature matches every other class in this file, so callers build each one
    ''' the same way.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast is to vURADataTable; a vEMPLOYESDataTable in element zero would throw
            ' InvalidCastException here.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesStructuresSiegesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The stored array may hold more elements, but Result ignores everything past index zero.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Ordering inside the constructor does not matter for correctness, because nothing reads
        ' results until Result is called.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in element zero comes back as Nothing rather than an empty table, so
            ' handlers need to test for it.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesSecteursCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept private; outside code reaches the data only through the checked Result property.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assigning the parameter to Me.results needs the Me qualifier, because the parameter has
        ' the same name and would otherwise shadow the field.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Gives the same vURADataTable type as ListeDesAgences, so one handler method can
            ' serve both completions.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesSecteursPourUneDirectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot use as the other vURADataTable classes.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A Nothing userState is valid; it simply gives the handler no way to tell overlapping calls
    ''' apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Runs only after the base check has passed, so a cast error here means the reply type
            ' itself did not match.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesDirectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reference stays fixed for the life of the object, because the constructor is the only
    ''' writer.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Result is ReadOnly, so handlers cannot replace the table held in element zero,
            ' although they can change the rows of the returned table.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesAgencesPourUnSecteurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Again one array per completion, holding the operation's return values.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No defensive copy is made, so later changes by the creator to the array would show
        ' through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' For results = {Nothing}, the check passes and the property returns Nothing.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesAgencesPourUneDirectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Identical storage to the class above; only the operation it reports on differs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Failure and cancellation both surface as exceptions from this getter rather than as
            ' an empty table.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UraDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array may be Nothing; that case only fails when Result dereferences it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Same vURADataTable cast as the list operations above.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UraAgenceCompletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the single vURADataTable return value in slot zero.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Throws InvalidCastException if element zero holds anything other than a
            ' vURADataTable or Nothing.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UraSiegeCompletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Last of the vURADataTable classes in this file.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Shares its result type with UraAgenceComplet, so their tables can be handled the
            ' same way.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EstResponsableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element zero holds a pEstResponsableDataTable rather than a list table.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.pEstResponsableDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast to pEstResponsableDataTable; a vURADataTable here would throw.
            Return CType(Me.results(0),structureData.pEstResponsableDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UraDataTV19CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The only class here whose value is not a structureData table.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Ura
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts to the Ura type itself, not a DataTable, so handlers read its members
            ' directly.
            Return CType(Me.results(0),Ura)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UnResponsableSiegeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot zero carries a vRESPONSABLESDataTable.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vRESPONSABLESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The vRESPONSABLESDataTable result differs from the vEMPLOYESDataTable returned by
            ' UnResponsableAgence.
            Return CType(Me.results(0),structureData.vRESPONSABLESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeCTCOPO_CCDADSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-element use as elsewhere, here for a VCTCOPO_CC_DA_DSDataTable.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.VCTCOPO_CC_DA_DSDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Uses the structureData type name VCTCOPO_CC_DA_DSDataTable, whose underscores differ
            ' from this class name.
            Return CType(Me.results(0),structureData.VCTCOPO_CC_DA_DSDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UnResponsableAgenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Returns employee rows like the first five classes, though its name suggests a single
    ''' responsible person.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The check and cast follow the same order as every class above: check first, then
            ' cast.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class
