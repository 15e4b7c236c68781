Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsStructureLANVITOR
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListeDesAgencesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values; only index 0 is used by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments. The exception,
        ''' cancelled and userState values go to the base class, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState comes back untouched through UserState, so code that starts several calls
            ' reporting to one handler can tell them apart by the object it passed when starting
            ' each call.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept as passed, with no copy. A later change to its first
            ' element by the code that built it shows through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' This must run before the results array is read. If the call failed, it throws a
                ' TargetInvocationException whose InnerException is the error passed to the
                ' constructor. If the call was cancelled, it throws InvalidOperationException. A
                ' handler of the completed event can test Error and Cancelled first instead of
                ' catching these exceptions.
                Me.RaiseExceptionIfNecessary
                ' Only the first element of the array is read. A missing array throws
                ' NullReferenceException, and an empty one throws IndexOutOfRangeException. A
                ' Nothing element comes back as Nothing, and an element of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListeDesStructuresSiegesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Assigned only in the constructor; nothing in this class writes to the array afterwards,
        ''' and Result is the only way to reach it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' results may be Nothing when an exception is passed, because Result throws before it
        ''' touches the array in that case.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' When both an exception and cancelled True are given, the base class checks the error
            ' first, so reading Result throws TargetInvocationException rather than
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            ' The conversion to the table type is put off until Result is read, so an element of
            ' the wrong type is not caught here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' The error and cancellation check comes first, as in the branch list above, so a
                ' failed or cancelled call never reaches the cast.
                Me.RaiseExceptionIfNecessary
                ' With results = {table} and neither error nor cancellation, Result returns that
                ' same table on every read, so rows one reader changes are visible to the next.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListeDesSecteursCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a vURADataTable, the table type shared by ten of the
        ''' wrappers in this file, so one routine can process any of their results.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope keeps construction inside this assembly; code outside receives finished
        ''' instances only through the matching completed-event delegate declared below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are read-only on the base class, so the outcome
            ' recorded here cannot change for the life of the object.
            MyBase.New(exception, cancelled, userState)
            ' No validation happens at construction; an empty or mistyped array only fails later,
            ' inside Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' Because this throws before any array access, a handler that reads Result without
                ' first testing Error sees the failure as an exception, never as a Nothing table.
                Me.RaiseExceptionIfNecessary
                ' A Nothing returned here means the call succeeded with element 0 set to Nothing,
                ' since failures and cancellations throw on the line above.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListeDesSecteursPourUneDirectionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array stays private; a handler reaches the table only through Result and so always
        ''' passes the error check first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same argument order as every constructor in this file: results first, then the
        ''' exception, the cancelled flag and the caller's state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' The check runs on every read of Result, not once. Each read of a failed or
                ' cancelled result throws again, because the error and cancelled flag held by the
                ' base class do not change.
                Me.RaiseExceptionIfNecessary
                ' The table type matches ListeDesSecteursCompletedEventArgs.Result, so code that
                ' fills a list from either completion can take a vURADataTable parameter.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListeDesDirectionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values for this completion; when the call failed, the content of the
        ''' array is never examined.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructing the arguments does no work beyond storing the four values, so building one
        ''' is cheap even when the handler never reads Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancelled True with no exception still blocks Result; for a successful call both
            ' exception Nothing and cancelled False must be passed.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The same table object is returned each time, so a handler that binds it and
                ' another that edits it share one set of rows.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListeDesAgencesPourUnSecteurCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the constructor assigns this field; the class offers no way to replace the array
        ''' once the event arguments exist.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception passed here is the one a handler later finds in Error and as
        ''' InnerException of the exception thrown by Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' Reading Error or Cancelled does not throw; only Result performs this check, so a
                ' handler can inspect the outcome safely before asking for the table.
                Me.RaiseExceptionIfNecessary
                ' The cast adds no copy or conversion of rows; a vURADataTable at index 0 comes
                ' back as the very same object.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListeDesAgencesPourUneDirectionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 carries the result table; the array type is Object so one constructor
        ''' signature serves every wrapper in this file.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments with results Nothing and no exception or cancellation are accepted here, and
        ''' the problem shows up only as NullReferenceException when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' The base class decides here from the stored Error and Cancelled values alone;
                ' the contents of results play no part in whether this throws.
                Me.RaiseExceptionIfNecessary
                ' Like the other vURADataTable wrappers, a handler may treat this result and those
                ' of the unit, sector and direction lists with one routine.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UraDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private storage of the reply; for this completion element 0 is the unit table returned
        ''' by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor receives the exception and cancellation flag here; this class
        ''' stores only the results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' A handler that catches the exception thrown here should look at its
                ' InnerException for the cause of a failed call.
                Me.RaiseExceptionIfNecessary
                ' With results = {Nothing} and a successful call, Result returns Nothing rather
                ' than throwing, so a caller that binds the table should test for it.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UraAgenceCompletCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Assigned once in the constructor, like every results field in this file.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState may be Nothing; it is only passed on and never read by this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' Each read repeats the check, so reading Result twice on a failed call throws
                ' twice with the same inner error.
                Me.RaiseExceptionIfNecessary
                ' Shares vURADataTable with ten of the wrappers in this file, so its rows have the
                ' same columns as theirs.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UraSiegeCompletCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values for this completion; only the constructor assigns it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means a test or caller in another assembly cannot create these arguments
        ''' directly and must raise the completion through code in this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' If the call was cancelled without an error, this throws
                ' InvalidOperationException and the array is not read.
                Me.RaiseExceptionIfNecessary
                ' The returned object is the one stored at index 0, so changes made through it are
                ' seen by any later reader of Result.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EstResponsableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' For this completion element 0 is expected to be a pEstResponsableDataTable, not the
        ''' vURADataTable most wrappers here use.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same argument order and handling as the other constructors; only the type cast in Result
        ''' differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.pEstResponsableDataTable
            Get
                ' The error and cancellation check runs before the cast, so a failed call never
                ' reports InvalidCastException even when element 0 is of the wrong type.
                Me.RaiseExceptionIfNecessary
                ' This table type differs from the vURADataTable used by the wrappers above. The
                ' object placed at index 0 for this call must be a pEstResponsableDataTable, or
                ' reading Result throws InvalidCastException.
                Return CType(Me.results(0),structureData.pEstResponsableDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UraDataTV19CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds an Ura object for this completion, so the array may carry a single
        ''' object rather than a table.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A failed call may pass results Nothing here without harm, since Result throws before
        ''' indexing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Ura
            Get
                ' Failures throw here, so a Nothing returned below is a successful reply without a
                ' value, not a failure.
                Me.RaiseExceptionIfNecessary
                ' Result here is an Ura object rather than a data table, so the value at index 0
                ' must be an Ura; Nothing is returned as Nothing.
                Return CType(Me.results(0),Ura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UnResponsableSiegeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' For this completion element 0 is expected to be a vRESPONSABLESDataTable.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction performs no cast, so a wrong table type at index 0 is accepted here and
        ''' fails only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vRESPONSABLESDataTable
            Get
                ' A handler should test Error or catch TargetInvocationException here before
                ' relying on the table's rows.
                Me.RaiseExceptionIfNecessary
                ' The cast target is vRESPONSABLESDataTable, not vURADataTable. The table at index
                ' 0 must be of that type for Result to succeed.
                Return CType(Me.results(0),structureData.vRESPONSABLESDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ListeCTCOPO_CCDADSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' For this completion element 0 is expected to be a VCTCOPO_CC_DA_DSDataTable, the only
        ''' wrapper in this file using that type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outcome once; the base class keeps Error, Cancelled and UserState and this
        ''' class keeps the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.VCTCOPO_CC_DA_DSDataTable
            Get
                ' With a cancelled call, this throws InvalidOperationException before the table
                ' type is checked.
                Me.RaiseExceptionIfNecessary
                ' The cast target is VCTCOPO_CC_DA_DSDataTable. A table of any other type at index
                ' 0 throws InvalidCastException when Result is read, even if the call itself
                ' succeeded.
                Return CType(Me.results(0),structureData.VCTCOPO_CC_DA_DSDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class UnResponsableAgenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' For this completion element 0 is expected to be a vEMPLOYESDataTable.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same four values as every other constructor here; results is kept as given and read
        ''' only by Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                ' Every read repeats this check, so the outcome given to the constructor decides
                ' each read of Result the same way.
                Me.RaiseExceptionIfNecessary
                ' The cast target is vEMPLOYESDataTable, unlike
                ' UnResponsableSiegeCompletedEventArgs, which uses vRESPONSABLESDataTable. Code
                ' that handles both results cannot share one table type.
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesEmployesPourUnMetierCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesEmployesPourUnMetierCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesEmployesPourUneUraCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesEmployesPourUneUraCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesEmployesPourUneUraSansDoublonCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesEmployesPourUneUraSansDoublonCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesEmployesCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesEmployesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesResponsablesAgenceCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesResponsablesAgenceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesDirecteursDeSecteurCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesDirecteursDeSecteurCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesAgencesCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesAgencesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesStructuresSiegesCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesStructuresSiegesCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesSecteursCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesSecteursCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesSecteursPourUneDirectionCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesSecteursPourUneDirectionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesDirectionsCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesDirectionsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesAgencesPourUnSecteurCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesAgencesPourUnSecteurCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeDesAgencesPourUneDirectionCompletedEventHandler(ByVal sender As Object, ByVal e As ListeDesAgencesPourUneDirectionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UraDataCompletedEventHandler(ByVal sender As Object, ByVal e As UraDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UraAgenceCompletCompletedEventHandler(ByVal sender As Object, ByVal e As UraAgenceCompletCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UraSiegeCompletCompletedEventHandler(ByVal sender As Object, ByVal e As UraSiegeCompletCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub EstResponsableCompletedEventHandler(ByVal sender As Object, ByVal e As EstResponsableCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UnResponsableSiegeCompletedEventHandler(ByVal sender As Object, ByVal e As UnResponsableSiegeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ListeCTCOPO_CCDADSCompletedEventHandler(ByVal sender As Object, ByVal e As ListeCTCOPO_CCDADSCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UnResponsableAgenceCompletedEventHandler(ByVal sender As Object, ByVal e As UnResponsableAgenceCompletedEventArgs)
End Namespace
