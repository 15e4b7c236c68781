' Maps one row of dbo.PARAMETRES, a named parameter and its value, for LINQ to SQL. A setter
' raises events only when the new value differs from the stored one. It raises PropertyChanging
' before assigning and PropertyChanged after, so the context's change tracker can mark the row as
' modified and bound consumers can refresh.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports System.Data.Linq.SqlClient
<Table(Name:="dbo.PARAMETRES")>  _
Partial Public Class PARAMETRES
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging notice,
    ''' because the notice only has to say that some column is about to change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    Private _PARAM As String
    Private _VALUE As String
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

#Region "Extensibility Method Definitions"
    Partial Private Sub OnCreated()
    End Sub
#End Region

    Public Sub New()
        MyBase.New()
        OnCreated()
    End Sub

    ''' <summary>
    ''' PARAM is the primary key, at most 30 characters and NOT NULL in the database, while VALUE
    ''' below may be null.
    ''' </summary>
    <Column(Storage:="_PARAM", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False, IsPrimaryKey:=True)> _
    Public Property PARAM() As String
        Get
            Return Me._PARAM
        End Get
        Set(ByVal value As String)
            ' String.Equals accepts Nothing on either side, so assigning the same text, or Nothing
            ' over Nothing, raises no events.
            If Not String.Equals(Me._PARAM, value) Then
                Me.SendPropertyChanging()
                Me._PARAM = value
                Me.SendPropertyChanged("PARAM")
            End If
        End Set
    End Property

    <Column(Storage:="_VALUE", DbType:="NVarChar(150)")> _
    Public Property VALUE() As String
        Get
            Return Me._VALUE
        End Get
        Set(ByVal value As String)
            If Not String.Equals(Me._VALUE, value) Then
                Me.SendPropertyChanging()
                Me._VALUE = value
                Me.SendPropertyChanged("VALUE")
            End If
        End Set
    End Property

#Region "Change Tracking - Added to Partial class of Table with INotifyPropertyChanged implemented"
    Protected Overridable Sub SendPropertyChanging()
        ' PropertyChangingEvent is the delegate field behind the event, and it stays Nothing until
        ' a handler is attached.
        If Not PropertyChangingEvent Is Nothing Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If Not PropertyChangedEvent Is Nothing Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub

#End Region
End Class
