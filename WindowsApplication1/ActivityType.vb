' Maps the dbo.ActivityType table for LINQ to SQL: a two-character primary key, a name, and the
' one-to-many set of Employer rows linked through ID_ActivityTypeTEmployers. Each scalar setter
' raises PropertyChanging before storing and PropertyChanged after, and only when the value
' actually differs, so a change tracker sees every real edit. The Employers set carries attach and
' detach callbacks that keep each Employer's ActivityType back-reference in step with membership.
Option Strict Off
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System
Imports System.ComponentModel

<Table(Name:="dbo.ActivityType")> _
Public Class ActivityType
    Implements INotifyPropertyChanging, INotifyPropertyChanged
	
	''' <summary>
	''' One shared instance with an empty property name is reused for every changing notification,
	''' so listeners learn that something is about to change but not which property.
	''' </summary>
	Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
	Private _ID_ActivityType As String
	
	Private _ActivityType As String
	
	Private _Employers As EntitySet(Of Employer)
	
	Public Sub New()
		MyBase.New
		' The two callbacks fire whenever an Employer is added to or removed from this set.
		Me._Employers = New EntitySet(Of Employer)(AddressOf Me.attach_Employers, AddressOf Me.detach_Employers)
	End Sub
	
	<Column(Storage:="_ID_ActivityType", DbType:="VarChar(2) NOT NULL", CanBeNull:=false, IsPrimaryKey:=true)>  _
	Public Property ID_ActivityType() As String
		Get
			Return Me._ID_ActivityType
		End Get
		Set
			' String.Equals treats two Nothing values as equal, so assigning the current value
			' raises no events.
			If (String.Equals(Me._ID_ActivityType, value) = false) Then
				Me.SendPropertyChanging
				Me._ID_ActivityType = value
				Me.SendPropertyChanged("ID_ActivityType")
			End If
		End Set
	End Property
	
	<Column(Storage:="_ActivityType", DbType:="VarChar(100) NOT NULL", CanBeNull:=false)>  _
	Public Property ActivityType() As String
		Get
			Return Me._ActivityType
		End Get
		Set
			If (String.Equals(Me._ActivityType, value) = false) Then
				Me.SendPropertyChanging
				Me._ActivityType = value
				Me.SendPropertyChanged("ActivityType")
			End If
		End Set
	End Property
	
	<Association(Name:="ActivityType_Employer", Storage:="_Employers", OtherKey:="ID_ActivityTypeTEmployers")>  _
	Public Property Employers() As EntitySet(Of Employer)
		Get
			Return Me._Employers
		End Get
		Set
			' Assign replaces the contents of the existing set rather than the reference, so the
			' attach and detach callbacks wired in the constructor stay in effect.
			Me._Employers.Assign(value)
		End Set
	End Property
	
	Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
	
	Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
	
	Protected Overridable Sub SendPropertyChanging()
		If ((Me.PropertyChangingEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
		End If
	End Sub
	
	Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
		If ((Me.PropertyChangedEvent Is Nothing)  _
					= false) Then
			RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
		End If
	End Sub
	
	Private Sub attach_Employers(ByVal entity As Employer)
		Me.SendPropertyChanging
		' Adding an Employer to Employers points its ActivityType back at this instance.
		entity.ActivityType = Me
	End Sub
	
	Private Sub detach_Employers(ByVal entity As Employer)
		Me.SendPropertyChanging
		entity.ActivityType = Nothing
	End Sub
End Class
