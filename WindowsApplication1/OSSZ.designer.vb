Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

<Table(Name:="dbo.OSSZ")>  _
Public Class OSSZ
	Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID_OSSZ As Integer
	
	Private _Name As String
	
	Private _PKNPs As EntitySet(Of PKNP)
	
	Public Sub New()
		MyBase.New
		Me._PKNPs = New EntitySet(Of PKNP)(AddressOf Me.attach_PKNPs, AddressOf Me.detach_PKNPs)
	End Sub
	
	<Column(Storage:="_ID_OSSZ", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
	Public Property ID_OSSZ() As Integer
		Get
			Return Me._ID_OSSZ
		End Get
		Set
			If ((Me._ID_OSSZ = value)  _
						= false) Then
				Me.SendPropertyChanging
				Me._ID_OSSZ = value
				Me.SendPropertyChanged("ID_OSSZ")
			End If
		End Set
	End Property
	
	<Column(Storage:="_Name", DbType:="VarChar(200) NOT NULL", CanBeNull:=false)>  _
	Public Property Name() As String
		Get
			Return Me._Name
		End Get
		Set
			If (String.Equals(Me._Name, value) = false) Then
				Me.SendPropertyChanging
				Me._Name = value
				Me.SendPropertyChanged("Name")
			End If
		End Set
	End Property
	
	<Association(Name:="OSSZ_PKNP", Storage:="_PKNPs", OtherKey:="ID_OSSZTPKNP")>  _
	Public Property PKNPs() As EntitySet(Of PKNP)
		Get
			Return Me._PKNPs
		End Get
		Set
			Me._PKNPs.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
		If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
					= true) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_PKNPs(ByVal entity As PKNP)
		Me.SendPropertyChanging
		entity.OSSZ = Me
	End Sub
	
	Private Sub detach_PKNPs(ByVal entity As PKNP)
		Me.SendPropertyChanging
		entity.OSSZ = Nothing
	End Sub
End Class
