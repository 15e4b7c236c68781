' Each class packages the outcome of one asynchronous call for a completion event handler. The
' Friend constructor passes the error, the cancellation flag and the caller's user state to the
' base AsyncCompletedEventArgs and keeps the raw result array itself. Reading Result first lets
' the base class rethrow a stored error or report cancellation. Only after that does it cast
' element 0 of the array to the call's return type. Every class shares this layout and differs
' only in that return type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The debugger attribute makes step-into pass over these members. The designer category attribute
''' makes design tools open the class as plain code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesEmployesPourUnMetierCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the array exactly as the caller supplied it. Only element 0 is ever read.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend scope means only code in the same assembly can build these arguments. The array
    ''' reference is stored, not its contents, so later changes to that array show through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor keeps exception, cancelled and userState, which back the Error,
        ' Cancelled and UserState properties that RaiseExceptionIfNecessary checks.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Returns the table the call produced. Reading it after a failed or cancelled operation throws
    ''' instead of returning data.
    ''' </summary>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' If Error is set, this throws a TargetInvocationException wrapping it. If Cancelled
            ' is true, it throws InvalidOperationException. Either way, the cast below only runs
            ' for a successful completion.
            Me.RaiseExceptionIfNecessary()
            ' A Nothing element casts to Nothing, and an element of another type throws
            ' InvalidCastException. An empty or Nothing array fails on the index before any cast
            ' happens.
            Return CType(Me.results(0), structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout as the previous class, again returning vEMPLOYESDataTable, for a different call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesEmployesPourUneUraCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Parameters come in the order results, exception, cancelled, userState, the same order as
    ''' every other constructor here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' This must stay before the cast. Swapping the two lines would cast whatever element 0
            ' holds on a failed call instead of surfacing its error.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

''' <summary>
''' A third class returning vEMPLOYESDataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesEmployesPourUneUraSansDoublonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' No filtering or deduplication happens here: the table comes back exactly as it sits in
    ''' results(0).
    ''' </summary>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary()
            ' Worked example: results = {table}, exception = Nothing and cancelled = False give
            ' back that same table instance. With cancelled = True, the previous line throws and
            ' this line never runs.
            Return CType(Me.results(0), structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesEmployesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Kept private, so handlers reach the data only through Result and its error check.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            ' There is no caching. Each read repeats the error check and the cast, and returns the
            ' same instance when the call succeeded.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesResponsablesAgenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' userState is passed through untouched, so a handler can match this completion to the call
    ''' that started it when several calls are in flight.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary()
            ' The cast requires element 0 to be a vEMPLOYESDataTable or a subclass of it. Any
            ' other table type throws here, not when the handler later uses the rows.
            Return CType(Me.results(0), structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesDirecteursDeSecteurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' The call succeeded but element 0 is Nothing, so Result returns Nothing without any
    ''' exception. Handlers need their own check for that case.
    ''' </summary>
    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class

''' <summary>
''' From this class through UraSiegeCompletCompletedEventArgs, the Result type is vURADataTable
''' instead of vEMPLOYESDataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesAgencesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Returns the vURADataTable from element 0 once the base check passes.
    ''' </summary>
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, returning vURADataTable, for a different call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesStructuresSiegesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Nothing is validated here. A null, empty or wrongly typed array is accepted and only fails
    ''' when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary()
            ' Only index 0 is read, so any further elements in the array are ignored.
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, returning vURADataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesSecteursCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The constructor does no work beyond storing its arguments, so building the object never
    ''' throws because of the results it is given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, returning vURADataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesSecteursPourUneDirectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            ' Cancellation takes effect here even if element 0 already holds a table. A cancelled
            ' completion never exposes its data through Result.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, returning vURADataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesDirectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, returning vURADataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesAgencesPourUnSecteurCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            ' When both an error and cancellation are recorded, the error check comes first, so
            ' the TargetInvocationException is thrown.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, returning vURADataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeDesAgencesPourUneDirectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, returning vURADataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class UraDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Same layout, returning vURADataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class UraAgenceCompletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Last of the classes whose Result is a vURADataTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class UraSiegeCompletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vURADataTable)
        End Get
    End Property
End Class

''' <summary>
''' Result is a pEstResponsableDataTable, the only class here with that table type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class EstResponsableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.pEstResponsableDataTable
        Get
            Me.RaiseExceptionIfNecessary()
            ' The cast demands exactly pEstResponsableDataTable or a subclass. A vURADataTable or
            ' vEMPLOYESDataTable placed in element 0 throws InvalidCastException.
            Return CType(Me.results(0), structureData.pEstResponsableDataTable)
        End Get
    End Property
End Class

''' <summary>
''' Unlike its neighbours, Result is the Ura type rather than a structureData table.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class UraDataTV19CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As Ura
        Get
            Me.RaiseExceptionIfNecessary()
            ' Element 0 must hold a Ura instance. Apart from the target type, the error check and
            ' cast behave exactly as in the table-returning classes.
            Return CType(Me.results(0), Ura)
        End Get
    End Property
End Class

''' <summary>
''' Result is a vRESPONSABLESDataTable, used by no other class here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class UnResponsableSiegeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' A handler reading this property gets the vRESPONSABLESDataTable from element 0, or the
    ''' base-class exception when the call failed or was cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As structureData.vRESPONSABLESDataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.vRESPONSABLESDataTable)
        End Get
    End Property
End Class

''' <summary>
''' Result is a VCTCOPO_CC_DA_DSDataTable, the only class here with that return type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ListeCTCOPO_CCDADSCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.VCTCOPO_CC_DA_DSDataTable
        Get
            ' The error check has to run first, here as in every class, because the results array
            ' can still be supplied when an error or cancellation is recorded.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), structureData.VCTCOPO_CC_DA_DSDataTable)
        End Get
    End Property
End Class

''' <summary>
''' Returns vEMPLOYESDataTable again, like the employee-list classes at the top, even though it sits
''' after the other return types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class UnResponsableAgenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
        Get
            Me.RaiseExceptionIfNecessary()
            ' Throws InvalidCastException if element 0 holds a different table type, for example a
            ' vRESPONSABLESDataTable.
            Return CType(Me.results(0), structureData.vEMPLOYESDataTable)
        End Get
    End Property
End Class
