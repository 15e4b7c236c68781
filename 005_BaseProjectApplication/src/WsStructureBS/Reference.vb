' Carries the outcome of asynchronous web service calls back to completion handlers. Each class
' derives from AsyncCompletedEventArgs and pairs the call's object array of results with the
' error, cancellation flag and user state kept by the base class. The constructors are Friend, so
' only code in the same assembly can create these objects. A handler reads Result, which first
' lets the base class throw if the call failed or was cancelled, then casts element 0 of the array
' to a typed table or to Ura. All eight classes share this shape and differ only in the type that
' Result returns.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsStructureBS
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class UraDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values; Result reads only element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor stores exception, cancelled and userState, and
        ''' RaiseExceptionIfNecessary later checks them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference itself is kept, not a copy, so later changes to the caller's
            ' array show through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' Any failed call throws before the cast: the base class throws
                ' TargetInvocationException wrapping Error when an error was recorded, and
                ' otherwise InvalidOperationException when the call was cancelled.
                Me.RaiseExceptionIfNecessary
                ' If element 0 is Nothing, Result returns Nothing. An element of another type
                ' throws InvalidCastException, and an empty or Nothing array throws before any
                ' cast.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class UraAgenceCompletCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Built the same way as UraDataCompletedEventArgs, with an identical constructor contract.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                ' Reading Result on a failed or cancelled call throws here, so a handler should
                ' check Error or Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Uses the same table type as the UraData result, so one handler body can process
                ' either reply.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class UraSiegeCompletCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the two classes above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vURADataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Again casts to vURADataTable. This is the third of three classes that share this
                ' result type.
                Return CType(Me.results(0),structureData.vURADataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class EstResponsableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancelled and userState arguments go unchanged to
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.pEstResponsableDataTable
            Get
                ' This guard runs on every read of Result, so repeated reads after a failure throw
                ' each time.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to pEstResponsableDataTable, not to the vURADataTable used by
                ' the classes above.
                Return CType(Me.results(0),structureData.pEstResponsableDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class UraDataTV19CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Same base initialisation as the other classes.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Ura
            Get
                ' Throws before the cast whenever the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' This is the only Result here that returns Ura rather than a table type from
                ' structureData.
                Return CType(Me.results(0),Ura)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class UnResponsableSiegeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the error state in the base class and the reply array in results.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vRESPONSABLESDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to vRESPONSABLESDataTable once the guard has passed.
                Return CType(Me.results(0),structureData.vRESPONSABLESDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class ListeCTCOPO_CCDADSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The same constructor contract as every class in this file.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.VCTCOPO_CC_DA_DSDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a VCTCOPO_CC_DA_DSDataTable or Nothing, or the cast throws
                ' InvalidCastException.
                Return CType(Me.results(0),structureData.VCTCOPO_CC_DA_DSDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class UnResponsableAgenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The last class follows the same pattern.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As structureData.vEMPLOYESDataTable
            Get
                ' Checks the error and cancellation state before touching results.
                Me.RaiseExceptionIfNecessary
                ' Casts to vEMPLOYESDataTable, not vRESPONSABLESDataTable, even though the two
                ' classes have similar names.
                Return CType(Me.results(0),structureData.vEMPLOYESDataTable)
            End Get
        End Property
    End Class
    
End Namespace
