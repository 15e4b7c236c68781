' Carries the results of asynchronous web-service calls back to event handlers. Each class derives
' from AsyncCompletedEventArgs and keeps the raw object array from a finished call, together with
' its error, cancellation flag and caller state. It exposes the first element of that array as a
' strongly typed table from structureData. The classes differ only in the table type their Result
' returns: employee tables, URA tables, and one each for pEstResponsable, vRESPONSABLES and
' VCTCOPO_CC_DA_DS tables. Result first lets the base class throw if the call failed or was
' cancelled, and only then casts element zero.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members, and the DesignerCategory of
''' "code" opens the class in the code view rather than a designer; the same three attributes sit on
''' every class below.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesEmployesPourUnMetierCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values of the call; Result reads only index 0, so any further elements are kept
    ''' but never exposed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these arguments; the base constructor
    ''' records the exception, the cancellation flag and the caller-supplied state object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored as given; an empty or Nothing array is accepted here and only fails later, when
        ' Result indexes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' Throws a TargetInvocationException wrapping Error when the call failed, or an
            ' InvalidOperationException when it was cancelled, so a handler never reads the
            ' results of an unfinished call.
            Me.RaiseExceptionIfNecessary
            ' If results is Nothing this raises NullReferenceException, if it is empty
            ' IndexOutOfRangeException, and if element 0 is another type InvalidCastException; a
            ' Nothing element simply returns Nothing.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesEmployesPourUneUraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the previous class: element 0 is expected to hold a vEMPLOYESDataTable.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag becomes the base Cancelled property; when it is True, reading Result
    ''' throws even if results holds data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' Checking Error and Cancelled first keeps the cast below from running on an array
            ' that a failed call may have left unset.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesEmployesPourUneUraSansDoublonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's return values; for this class only the first one, an employee table, is
    ''' ever read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Storing the reference here lets the table be read later from any handler without another
        ' call.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same table object on each read, so changes a handler makes to its rows
            ' are seen by later readers of Result.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesEmployesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Exception, cancellation flag and user state pass straight to AsyncCompletedEventArgs, which
    ''' exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' Reading Error or Cancelled directly does not throw; only Result enforces the check,
            ' so a handler may test those properties first instead of catching.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesResponsablesAgenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState comes back unchanged as UserState, letting a handler tell apart several
    ''' overlapping calls of the same operation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' The result type here is vEMPLOYESDataTable as well, not vRESPONSABLESDataTable,
            ' which only the UnResponsableSiege arguments return.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesDirecteursDeSecteurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 must be a vEMPLOYESDataTable; the cast below uses CType, which throws on a
    ''' mismatch instead of yielding Nothing as TryCast would.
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
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesAgencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' From this class on, the stored element 0 is a vURADataTable rather than an employee table.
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
            ' Handlers for this operation receive a vURADataTable, so binding code written for
            ' employee tables will not compile against this Result.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesStructuresSiegesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Nothing is validated on construction, so an instance can hold both an error and a usable
    ''' results array; Result still throws in that case.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesSecteursCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: with results holding a single vURADataTable and neither error nor
            ' cancellation, Result returns that table; if a second element is present, the output
            ' is unchanged.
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
    ''' Mirrors the ListeDesSecteurs arguments exactly; the two differ only in which operation's
    ''' completion they report.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListeDesDirectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            ' Each read of Result repeats the check, so a failed call throws on every access, not
            ' just the first.
            Me.RaiseExceptionIfNecessary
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
    
    ''' <summary>
    ''' Assigned once, in the constructor, and afterwards only read by Result.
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
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeDesAgencesPourUneDirectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the element as the table type without copying it; a Nothing element yields
            ' Nothing rather than an empty table.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UraDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Takes the same four arguments as every other class here, so all completions are created the
    ''' same way regardless of result type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class UraAgenceCompletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Same vURADataTable type as the agency and sector lists, so one handler routine
            ' taking that table can serve several of these events.
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UraSiegeCompletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is the only slot read; the cast fails with InvalidCastException if
            ' anything other than a vURADataTable was stored there.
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
    
    ''' <summary>
    ''' Element 0 here is a pEstResponsableDataTable, a type returned by no other class in this set.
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
            ' The result is a table rather than a scalar, so a handler must inspect its rows; an
            ' empty table is returned as is.
            Return CType(Me.results(0),structureData.pEstResponsableDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class UnResponsableSiegeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.vRESPONSABLESDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Only class here whose Result is a vRESPONSABLESDataTable; the agency variant below
            ' returns vEMPLOYESDataTable instead.
            Return CType(Me.results(0),structureData.vRESPONSABLESDataTable)
        End Get
    End Property
End Class

'''<remarks/>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Class ListeCTCOPO_CCDADSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' As in the other classes, state is set once here, and the class exposes no way to replace
    ''' results afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As structureData.VCTCOPO_CC_DA_DSDataTable
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a VCTCOPO_CC_DA_DSDataTable; this is the only class in the set built around
            ' that table type.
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
    ''' Element 0 is a full vEMPLOYESDataTable, which can hold any number of rows, including none.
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
            ' Handlers that expect exactly one row must check Rows.Count themselves, since the
            ' cast performs no such check.
            Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class
