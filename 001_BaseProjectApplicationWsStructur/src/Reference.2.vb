' Carries the outcome of finished asynchronous web-service calls to their completion handlers,
' with one event-argument class per operation. Each class is built through its Friend constructor.
' It receives the call's array of return values plus the error, cancellation flag and caller
' state, and it passes the last three to AsyncCompletedEventArgs. A handler reads Result, which
' first rethrows any recorded failure or cancellation and only then casts the array's first
' element to that operation's return type. Handlers should check Error and Cancelled, or catch
' exceptions, before they read Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members, so stepping into Result or the
''' constructor does not stop inside them. DesignerCategory code opens the class in code view. The
''' same three attributes decorate every class in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesDirecteursDeSecteurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the completed call's return values as an untyped array. Result reads only element
    ''' zero.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope means only code in the same assembly can construct these arguments. Exception
    ''' is non-Nothing when the call failed, and cancelled is True when it was cancelled. userState
    ''' is whatever the caller passed when starting the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, the cancellation flag and the user state.
        ' RaiseExceptionIfNecessary reads them back later.
        MyBase.New(exception, cancelled, userState)
        ' Stores a reference to the caller's array rather than a copy, so later changes to that
        ' array's elements show through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' Throws a TargetInvocationException that wraps Error when the call failed, otherwise
            ' an InvalidOperationException when it was cancelled. In both cases the array may hold
            ' no usable value, so this guard must run before the index.
            Me.RaiseExceptionIfNecessary
            ' CType on an Object element is a run-time cast. An element of another type raises
            ' InvalidCastException, and a Nothing element yields Nothing. An empty array raises
            ' IndexOutOfRangeException, and a Nothing array raises NullReferenceException.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesAgencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Ten classes in this file, this one included, expose vURADataTable from Result. A change to
    ''' that table type's shape therefore reaches all ten.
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
            ' Nothing is cached. Every read of Result repeats the guard and the cast, so a failed
            ' call throws again on each access.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesStructuresSiegesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments pass straight through without validation. A Nothing or empty results array only
    ''' surfaces as an exception when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read returns the same table instance held in the array. Row edits made by one
            ' handler are seen by any other code that reads this Result.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesSecteursCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The single-handler case: with no error and not cancelled, this array's first element is what
    ''' Result hands back.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' For example, an array holding one vURADataTable with exception Nothing and cancelled
            ' False returns that table. The same array with cancelled True throws
            ' InvalidOperationException instead.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesSecteursPourUneDirectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState lets a handler shared by several concurrent calls match this completion to the
    ''' request that started it, through the UserState property.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' When Error is set, the results array is still kept but is never reached through
            ' Result, because the guard throws first.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesDirectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built the same way as the other classes. Only the class type, not the contents, tells a
    ''' handler which operation completed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result inside a handler that does not catch exceptions lets a failed or
            ' cancelled call propagate out of the handler.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesAgencesPourUnSecteurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The results array comes in as Object elements, so the concrete table type is checked only at
    ''' the cast, not here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' A result element that is a table of a different structureData type fails here with
            ' InvalidCastException, even though the classes look alike.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesAgencesPourUneDirectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The error, cancellation and state go to the base class, and only the results array is kept
    ''' locally.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returning Nothing is possible when element zero is Nothing. Callers that iterate
            ' rows should test for it.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UraDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' As in the other classes, the constructor does nothing beyond storing its arguments, so
    ''' constructing these arguments cannot fail.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The guard runs even when the caller has already checked Error, so reading Result
            ' after a failure still throws.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UraAgenceCompletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction path as the classes above, and the same rules apply to a Nothing or empty
    ''' array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Element zero is the only position used. Any extra elements in the array are ignored.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UraSiegeCompletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stored fields are never changed after construction, so Result gives the same answer on every
    ''' read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Cancellation takes effect only if no error was recorded. An errored call reports the
            ' wrapped error, not the cancellation.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class EstResponsableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract as the other classes, but the stored value is expected to be a
    ''' pEstResponsableDataTable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.pEstResponsableDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' This is one of the few casts here to a type other than vURADataTable. Feeding it a
            ' vURADataTable fails with InvalidCastException.
            Return CType(Me.results(0),structureData.pEstResponsableDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UraDataTV19CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract, but the single value in results is expected to be a Ura instance.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Ura
        Get
            Me.RaiseExceptionIfNecessary
            ' Unlike the classes around it, this casts to Ura rather than to a structureData
            ' table. Code that treats every Result as a DataTable does not apply here.
            Return CType(Me.results(0),Ura)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UnResponsableSiegeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Constructed like the rest, with the value expected to be a vRESPONSABLESDataTable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vRESPONSABLESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing or wrongly typed element follows the same failure pattern as elsewhere:
            ' Nothing passes through, and another type throws InvalidCastException.
            Return CType(Me.results(0),structureData.vRESPONSABLESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeCTCOPO_CCDADSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Constructed like the rest, with the value expected to be a VCTCOPO_CC_DA_DSDataTable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.VCTCOPO_CC_DA_DSDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The target type is VCTCOPO_CC_DA_DSDataTable, so only an element of that type, or
            ' Nothing, gets through this cast.
            Return CType(Me.results(0),structureData.VCTCOPO_CC_DA_DSDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UnResponsableAgenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Constructed like the rest, with the value expected to be a vEMPLOYESDataTable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same table type as the first class in this file, so handlers written for
            ' one can read the other's Result without conversion.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class
