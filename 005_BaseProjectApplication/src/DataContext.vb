' LINQ to SQL context for the TEMPLATE database that exposes the PARAMETRES table and can switch
' which bank it reads. Each constructor hands the connection and mapping to the base class and
' then calls the OnCreated hook. Setting banque afterwards points the same connection at the
' configured string named after that bank.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq.SqlClient
<Database(Name:="TEMPLATE")>  _
Partial Public Class DataContext
	Inherits System.Data.Linq.DataContext
    ''' <summary>
    ''' Starts at LANVITOR to match the connection string the parameterless constructor reads.
    ''' </summary>
    Private _banque As String = "LANVITOR"
    ''' <summary>
    ''' Shared by every instance, so the attribute mapping for this class and PARAMETRES is built
    ''' once rather than once per context.
    ''' </summary>
    Private Shared mappingSource As MappingSource = New AttributeMappingSource()
	
	#Region "Extensibility Method Definitions"
    Partial Private Sub OnCreated()
    End Sub
	#End Region
	
	Public Sub New()
        MyBase.New(System.Configuration.ConfigurationManager.ConnectionStrings("LANVITORConnectionString").ConnectionString, mappingSource)
		OnCreated
	End Sub
	
	''' <summary>
	''' These constructors leave banque at LANVITOR whatever connection they receive.
	''' </summary>
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As IDbConnection)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As IDbConnection, ByVal mappingSource As MappingSource)
		MyBase.New(connection, mappingSource)
		OnCreated
    End Sub

    Public Property banque() As String
        Get
            Return Me._banque
        End Get
        Set(ByVal value As String)
            Me._banque = value
            ' The configuration key is the bank name plus "ConnectionString", so setting "BS"
            ' reads "BSConnectionString". _banque is assigned first, so it holds the new name even
            ' if this lookup fails.
            Me.Connection.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings(value + "ConnectionString").ConnectionString
        End Set
    End Property

    Public ReadOnly Property PARAMETRES() As Table(Of PARAMETRES)
        Get
            Return Me.GetTable(Of PARAMETRES)()
        End Get
    End Property
End Class
