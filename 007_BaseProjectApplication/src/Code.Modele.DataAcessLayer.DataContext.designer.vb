Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Database(Name:="TEMPLATE")>  _
Partial Public Class DataContext
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As MappingSource = New AttributeMappingSource()
	
	Partial Private Sub OnCreated()
	End Sub
	
	Public Sub New() 
		MyBase.New(Global.System.Configuration.ConfigurationManager.ConnectionStrings("LANVITORConnectionString").ConnectionString, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String) 
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection) 
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource) 
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource) 
		MyBase.New(connection, mappingSource)
		OnCreated
	End Sub
	
	Public ReadOnly Property PARAMETRES() As System.Data.Linq.Table(Of PARAMETRES)
		Get
			Return Me.GetTable(Of PARAMETRES)
		End Get
	End Property
End Class

<Table(Name:="dbo.PARAMETRES")>  _
Public Class PARAMETRES
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _PARAM As String
	
	Private _VALUE As String
	
	Public Sub New() 
		MyBase.New
	End Sub
	
	<Column(Storage:="_PARAM", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property PARAM() As String
		Get
			Return Me._PARAM
		End Get
		Set
			If (String.Equals(Me._PARAM, value) = false) Then
				Me.SendPropertyChanging
				Me._PARAM = value
				Me.SendPropertyChanged("PARAM")
			End If
		End Set
	End Property
	
	<Column(Storage:="_VALUE", DbType:="NVarChar(150)")>  _
	Public Property VALUE() As String
		Get
			Return Me._VALUE
		End Get
		Set
			If (String.Equals(Me._VALUE, value) = false) Then
				Me.SendPropertyChanging
				Me._VALUE = value
				Me.SendPropertyChanged("VALUE")
			End If
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging() 
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String]) 
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
End Class
