Option Strict Off
Option Explicit On

Namespace WsStructureBS
<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeUraCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Ura
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Ura)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeCollaborateurUraCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeCollaborateurCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeCollaborateurCopoCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeNomCollaborateurCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EstReseauOuSiegeCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EstAgenceOuSecteurOuDirectionOuSiegeCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CollaborateurDataCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeDirecteurDeSecteurCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeDirecteurDAgenceCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChargeSousDirecteurDAgenceCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesEmployesPourUnMetierCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesEmployesPourUneUraCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesEmployesPourUneUraSansDoublonCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesEmployesCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesResponsablesAgenceCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesDirecteursDeSecteurCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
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

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesAgencesCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesStructuresSiegesCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesSecteursCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesSecteursPourUneDirectionCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesDirectionsCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesAgencesPourUnSecteurCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListeDesAgencesPourUneDirectionCompletedEventArgs
    Inherits Global.System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Global.System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As structureData.vURADataTable
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),structureData.vURADataTable)
        End Get
    End Property
End Class

End Namespace
